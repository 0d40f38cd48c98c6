' Puts the F65xx object's stored state back to one fixed set of defaults by assigning a literal to
' each pvt_ member in turn inside setDeviceDefaultsF6522R2. No value comes from an argument or a
' device, so the resulting values depend only on the literals written here. RESET_IDLE_STATE is
' set before any member is touched. Members repeated per channel get identical values for channels
' 1 through 8, and most members, including the reserved and readback-named ones, end at 0. Option
' Strict Off lets each Integer hex literal convert implicitly to its target's type, and Option
' Explicit On makes a misspelled member name a compile error rather than a new variable.
Option Strict Off
Option Explicit On

Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Windows.Forms

Partial Public Class F65xx
    Implements INotifyPropertyChanged

#Region "Device Default States"
    ''' <summary>
    '''  Set all object parameters in Object state to their default values.
    ''' </summary>
    Protected Sub setDeviceDefaultsF6522R2()
        ' This method sets RESET_IDLE_STATE to True and never sets it back to False, so it is
        ' still True when the method returns.
        RESET_IDLE_STATE = True

        Me.pvt_OSC_EN = &H0
        Me.pvt_OSC_FREQ = &H0
        ' These eight pvt_PDET_n members are separate from the DATA_PDET_n, ADC_DONE_PDET_n and
        ' PDET_EN_n groups assigned further down, and each of the eight starts at 0.
        Me.pvt_PDET_1 = &H0
        Me.pvt_PDET_2 = &H0
        Me.pvt_PDET_3 = &H0
        Me.pvt_PDET_4 = &H0
        Me.pvt_PDET_5 = &H0
        Me.pvt_PDET_6 = &H0
        Me.pvt_PDET_7 = &H0
        Me.pvt_PDET_8 = &H0
        Me.pvt_RSV_ADC_CTRL2 = &H0
        Me.pvt_TEMP = &H0
        Me.pvt_TEST_MUX = &H0
        ' ADC_I_X2 here and CHOPPER_EN below are the only members of this opening block, OSC_EN
        ' through TX_RX_TRX, that start at 1; every other member in it starts at 0.
        Me.pvt_ADC_I_X2 = &H1
        Me.pvt_AOUT_EN = &H0
        Me.pvt_AOUT_SEL = &H0
        Me.pvt_CHOPPER_EN = &H1
        Me.pvt_RSV_ADC_TEST = &H0
        Me.pvt_TD_LSB = &H0
        ' The members from CHIP_ID to TX_RX_TRX are zeroed as well, so after this call they hold 0
        ' rather than any value stored in them earlier.
        Me.pvt_CHIP_ID = &H0
        Me.pvt_FREQ_BAND = &H0
        Me.pvt_MASK_VER = &H0
        Me.pvt_NUM_CHANNELS = &H0
        Me.pvt_RSV_CHIP_ID_VER = &H0
        Me.pvt_TX_RX_TRX = &H0
        ' Bias block with five members per channel (CH 2, DR 4, PA 10 from &HA, PS 4, VGA1 3),
        ' repeated unchanged for channels 1 to 8; a default meant for every channel has to be
        ' edited in all eight copies.
        Me.pvt_CH_BIAS_1 = &H2
        Me.pvt_DR_BIAS_1 = &H4
        Me.pvt_PA_BIAS_1 = &HA
        Me.pvt_PS_BIAS_1 = &H4
        Me.pvt_VGA1_BIAS_1 = &H3
        Me.pvt_CH_BIAS_2 = &H2
        Me.pvt_DR_BIAS_2 = &H4
        Me.pvt_PA_BIAS_2 = &HA
        Me.pvt_PS_BIAS_2 = &H4
        Me.pvt_VGA1_BIAS_2 = &H3
        Me.pvt_CH_BIAS_3 = &H2
        Me.pvt_DR_BIAS_3 = &H4
        Me.pvt_PA_BIAS_3 = &HA
        Me.pvt_PS_BIAS_3 = &H4
        Me.pvt_VGA1_BIAS_3 = &H3
        Me.pvt_CH_BIAS_4 = &H2
        Me.pvt_DR_BIAS_4 = &H4
        Me.pvt_PA_BIAS_4 = &HA
        Me.pvt_PS_BIAS_4 = &H4
        Me.pvt_VGA1_BIAS_4 = &H3
        Me.pvt_CH_BIAS_5 = &H2
        Me.pvt_DR_BIAS_5 = &H4
        Me.pvt_PA_BIAS_5 = &HA
        Me.pvt_PS_BIAS_5 = &H4
        Me.pvt_VGA1_BIAS_5 = &H3
        Me.pvt_CH_BIAS_6 = &H2
        Me.pvt_DR_BIAS_6 = &H4
        Me.pvt_PA_BIAS_6 = &HA
        Me.pvt_PS_BIAS_6 = &H4
        Me.pvt_VGA1_BIAS_6 = &H3
        Me.pvt_CH_BIAS_7 = &H2
        Me.pvt_DR_BIAS_7 = &H4
        Me.pvt_PA_BIAS_7 = &HA
        Me.pvt_PS_BIAS_7 = &H4
        Me.pvt_VGA1_BIAS_7 = &H3
        Me.pvt_CH_BIAS_8 = &H2
        Me.pvt_DR_BIAS_8 = &H4
        Me.pvt_PA_BIAS_8 = &HA
        Me.pvt_PS_BIAS_8 = &H4
        Me.pvt_VGA1_BIAS_8 = &H3
        ' Control block with thirteen members per channel, identical for channels 1 to 8: every EN
        ' and MODE member starts at 1 except PA_MODE, which starts at 0, as do PA_PT_BG, PS_TRIM
        ' and RSV_CTRL.
        Me.pvt_CH_MODE_1 = &H1
        Me.pvt_DR_EN_1 = &H1
        Me.pvt_DR_MODE_1 = &H1
        ' DR_SET_LSB_n starts at 3 here, and DR_SET_MSB_n is also given 3 in a later block, so
        ' changing this default means finding its counterpart further down.
        Me.pvt_DR_SET_LSB_1 = &H3
        Me.pvt_PA_EN_1 = &H1
        Me.pvt_PA_MODE_1 = &H0
        Me.pvt_PA_PT_BG_1 = &H0
        Me.pvt_PS_EN_1 = &H1
        Me.pvt_PS_MODE_1 = &H1
        Me.pvt_PS_TRIM_1 = &H0
        Me.pvt_RSV_CTRL_1 = &H0
        Me.pvt_VGA1_EN_1 = &H1
        Me.pvt_VGA1_MODE_1 = &H1
        Me.pvt_CH_MODE_2 = &H1
        Me.pvt_DR_EN_2 = &H1
        Me.pvt_DR_MODE_2 = &H1
        Me.pvt_DR_SET_LSB_2 = &H3
        Me.pvt_PA_EN_2 = &H1
        Me.pvt_PA_MODE_2 = &H0
        Me.pvt_PA_PT_BG_2 = &H0
        Me.pvt_PS_EN_2 = &H1
        Me.pvt_PS_MODE_2 = &H1
        Me.pvt_PS_TRIM_2 = &H0
        Me.pvt_RSV_CTRL_2 = &H0
        Me.pvt_VGA1_EN_2 = &H1
        Me.pvt_VGA1_MODE_2 = &H1
        Me.pvt_CH_MODE_3 = &H1
        Me.pvt_DR_EN_3 = &H1
        Me.pvt_DR_MODE_3 = &H1
        Me.pvt_DR_SET_LSB_3 = &H3
        Me.pvt_PA_EN_3 = &H1
        Me.pvt_PA_MODE_3 = &H0
        Me.pvt_PA_PT_BG_3 = &H0
        Me.pvt_PS_EN_3 = &H1
        Me.pvt_PS_MODE_3 = &H1
        Me.pvt_PS_TRIM_3 = &H0
        Me.pvt_RSV_CTRL_3 = &H0
        Me.pvt_VGA1_EN_3 = &H1
        Me.pvt_VGA1_MODE_3 = &H1
        Me.pvt_CH_MODE_4 = &H1
        Me.pvt_DR_EN_4 = &H1
        Me.pvt_DR_MODE_4 = &H1
        Me.pvt_DR_SET_LSB_4 = &H3
        Me.pvt_PA_EN_4 = &H1
        Me.pvt_PA_MODE_4 = &H0
        Me.pvt_PA_PT_BG_4 = &H0
        Me.pvt_PS_EN_4 = &H1
        Me.pvt_PS_MODE_4 = &H1
        Me.pvt_PS_TRIM_4 = &H0
        Me.pvt_RSV_CTRL_4 = &H0
        Me.pvt_VGA1_EN_4 = &H1
        Me.pvt_VGA1_MODE_4 = &H1
        Me.pvt_CH_MODE_5 = &H1
        Me.pvt_DR_EN_5 = &H1
        Me.pvt_DR_MODE_5 = &H1
        Me.pvt_DR_SET_LSB_5 = &H3
        Me.pvt_PA_EN_5 = &H1
        Me.pvt_PA_MODE_5 = &H0
        Me.pvt_PA_PT_BG_5 = &H0
        Me.pvt_PS_EN_5 = &H1
        Me.pvt_PS_MODE_5 = &H1
        Me.pvt_PS_TRIM_5 = &H0
        Me.pvt_RSV_CTRL_5 = &H0
        Me.pvt_VGA1_EN_5 = &H1
        Me.pvt_VGA1_MODE_5 = &H1
        Me.pvt_CH_MODE_6 = &H1
        Me.pvt_DR_EN_6 = &H1
        Me.pvt_DR_MODE_6 = &H1
        Me.pvt_DR_SET_LSB_6 = &H3
        Me.pvt_PA_EN_6 = &H1
        Me.pvt_PA_MODE_6 = &H0
        Me.pvt_PA_PT_BG_6 = &H0
        Me.pvt_PS_EN_6 = &H1
        Me.pvt_PS_MODE_6 = &H1
        Me.pvt_PS_TRIM_6 = &H0
        Me.pvt_RSV_CTRL_6 = &H0
        Me.pvt_VGA1_EN_6 = &H1
        Me.pvt_VGA1_MODE_6 = &H1
        Me.pvt_CH_MODE_7 = &H1
        Me.pvt_DR_EN_7 = &H1
        Me.pvt_DR_MODE_7 = &H1
        Me.pvt_DR_SET_LSB_7 = &H3
        Me.pvt_PA_EN_7 = &H1
        Me.pvt_PA_MODE_7 = &H0
        Me.pvt_PA_PT_BG_7 = &H0
        Me.pvt_PS_EN_7 = &H1
        Me.pvt_PS_MODE_7 = &H1
        Me.pvt_PS_TRIM_7 = &H0
        Me.pvt_RSV_CTRL_7 = &H0
        Me.pvt_VGA1_EN_7 = &H1
        Me.pvt_VGA1_MODE_7 = &H1
        Me.pvt_CH_MODE_8 = &H1
        Me.pvt_DR_EN_8 = &H1
        Me.pvt_DR_MODE_8 = &H1
        Me.pvt_DR_SET_LSB_8 = &H3
        Me.pvt_PA_EN_8 = &H1
        Me.pvt_PA_MODE_8 = &H0
        Me.pvt_PA_PT_BG_8 = &H0
        Me.pvt_PS_EN_8 = &H1
        Me.pvt_PS_MODE_8 = &H1
        Me.pvt_PS_TRIM_8 = &H0
        Me.pvt_RSV_CTRL_8 = &H0
        Me.pvt_VGA1_EN_8 = &H1
        Me.pvt_VGA1_MODE_8 = &H1
        ' For each of the eight PDET channels the ADC_DONE_, DATA_ and RSV_ members are cleared to
        ' 0, so no earlier reading survives this call.
        Me.pvt_ADC_DONE_PDET_1 = &H0
        Me.pvt_DATA_PDET_1 = &H0
        Me.pvt_RSV_PDET_1 = &H0
        Me.pvt_ADC_DONE_PDET_2 = &H0
        Me.pvt_DATA_PDET_2 = &H0
        Me.pvt_RSV_PDET_2 = &H0
        Me.pvt_ADC_DONE_PDET_3 = &H0
        Me.pvt_DATA_PDET_3 = &H0
        Me.pvt_RSV_PDET_3 = &H0
        Me.pvt_ADC_DONE_PDET_4 = &H0
        Me.pvt_DATA_PDET_4 = &H0
        Me.pvt_RSV_PDET_4 = &H0
        Me.pvt_ADC_DONE_PDET_5 = &H0
        Me.pvt_DATA_PDET_5 = &H0
        Me.pvt_RSV_PDET_5 = &H0
        Me.pvt_ADC_DONE_PDET_6 = &H0
        Me.pvt_DATA_PDET_6 = &H0
        Me.pvt_RSV_PDET_6 = &H0
        Me.pvt_ADC_DONE_PDET_7 = &H0
        Me.pvt_DATA_PDET_7 = &H0
        Me.pvt_RSV_PDET_7 = &H0
        Me.pvt_ADC_DONE_PDET_8 = &H0
        Me.pvt_DATA_PDET_8 = &H0
        Me.pvt_RSV_PDET_8 = &H0
        ' All eight RSV_MISC_CTRL members start at 0.
        Me.pvt_RSV_MISC_CTRL_1 = &H0
        Me.pvt_RSV_MISC_CTRL_2 = &H0
        Me.pvt_RSV_MISC_CTRL_3 = &H0
        Me.pvt_RSV_MISC_CTRL_4 = &H0
        Me.pvt_RSV_MISC_CTRL_5 = &H0
        Me.pvt_RSV_MISC_CTRL_6 = &H0
        Me.pvt_RSV_MISC_CTRL_7 = &H0
        Me.pvt_RSV_MISC_CTRL_8 = &H0
        ' Four members per channel, identical for channels 1 to 8: CH_PWD 1, DR_SET_MSB 3, PS_SET
        ' 0 and VGA_SET &H7F.
        Me.pvt_CH_PWD_1 = &H1
        Me.pvt_DR_SET_MSB_1 = &H3
        Me.pvt_PS_SET_1 = &H0
        ' &H7F is 127, binary 0111 1111, so the member receiving it must hold at least seven bits.
        Me.pvt_VGA_SET_1 = &H7F
        Me.pvt_CH_PWD_2 = &H1
        Me.pvt_DR_SET_MSB_2 = &H3
        Me.pvt_PS_SET_2 = &H0
        Me.pvt_VGA_SET_2 = &H7F
        Me.pvt_CH_PWD_3 = &H1
        Me.pvt_DR_SET_MSB_3 = &H3
        Me.pvt_PS_SET_3 = &H0
        Me.pvt_VGA_SET_3 = &H7F
        Me.pvt_CH_PWD_4 = &H1
        Me.pvt_DR_SET_MSB_4 = &H3
        Me.pvt_PS_SET_4 = &H0
        Me.pvt_VGA_SET_4 = &H7F
        Me.pvt_CH_PWD_5 = &H1
        Me.pvt_DR_SET_MSB_5 = &H3
        Me.pvt_PS_SET_5 = &H0
        Me.pvt_VGA_SET_5 = &H7F
        Me.pvt_CH_PWD_6 = &H1
        Me.pvt_DR_SET_MSB_6 = &H3
        Me.pvt_PS_SET_6 = &H0
        Me.pvt_VGA_SET_6 = &H7F
        Me.pvt_CH_PWD_7 = &H1
        Me.pvt_DR_SET_MSB_7 = &H3
        Me.pvt_PS_SET_7 = &H0
        Me.pvt_VGA_SET_7 = &H7F
        Me.pvt_CH_PWD_8 = &H1
        Me.pvt_DR_SET_MSB_8 = &H3
        Me.pvt_PS_SET_8 = &H0
        Me.pvt_VGA_SET_8 = &H7F
        ' The eight RSV_SPARE members all start at 0.
        Me.pvt_RSV_SPARE_1 = &H0
        Me.pvt_RSV_SPARE_2 = &H0
        Me.pvt_RSV_SPARE_3 = &H0
        Me.pvt_RSV_SPARE_4 = &H0
        Me.pvt_RSV_SPARE_5 = &H0
        Me.pvt_RSV_SPARE_6 = &H0
        Me.pvt_RSV_SPARE_7 = &H0
        Me.pvt_RSV_SPARE_8 = &H0
        ' In the clock group only ADC_CLK_HIGH (3) and BASE_CLK_CTRL (&HB, which is 11) are
        ' nonzero; ADC_CLK_LOW, RSV_CLK_CTRL and the eight RSV_COMM_SPARE members that follow
        ' start at 0.
        Me.pvt_ADC_CLK_HIGH = &H3
        Me.pvt_ADC_CLK_LOW = &H0
        Me.pvt_BASE_CLK_CTRL = &HB
        Me.pvt_RSV_CLK_CTRL = &H0
        Me.pvt_RSV_COMM_SPARE_1 = &H0
        Me.pvt_RSV_COMM_SPARE_2 = &H0
        Me.pvt_RSV_COMM_SPARE_3 = &H0
        Me.pvt_RSV_COMM_SPARE_4 = &H0
        Me.pvt_RSV_COMM_SPARE_5 = &H0
        Me.pvt_RSV_COMM_SPARE_6 = &H0
        Me.pvt_RSV_COMM_SPARE_7 = &H0
        Me.pvt_RSV_COMM_SPARE_8 = &H0
        Me.pvt_CRC_RESULT = &H0
        ' GLOBAL_PWD is the only member from CRC_RESULT through RSV_PCM_DATA_3 that starts at 1;
        ' SA_INDEX, SCAN_MODE, the ACTIVE members and the PCM members are all 0.
        Me.pvt_GLOBAL_PWD = &H1
        Me.pvt_RSV_GLOBAL = &H0
        Me.pvt_SA_INDEX = &H0
        Me.pvt_SCAN_MODE = &H0
        Me.pvt_ACTIVE_LUT_STATE = &H0
        Me.pvt_ACTIVE_MODE = &H0
        Me.pvt_RSV_ACTIVE = &H0
        Me.pvt_PCM_CH_SEL = &H0
        Me.pvt_PCM_CLK_DIV = &H0
        Me.pvt_PCM_START = &H0
        Me.pvt_RSV_PCM_CTRL = &H0
        Me.pvt_PCM_DATA_1 = &H0
        Me.pvt_RSV_PCM_DATA_1 = &H0
        Me.pvt_PCM_DATA_2 = &H0
        Me.pvt_RSV_PCM_DATA_2 = &H0
        Me.pvt_PCM_DATA_3 = &H0
        Me.pvt_RSV_PCM_DATA_3 = &H0
        ' PDET control block, identical for channels 1 to 8: ATEST 0, EN 0, IBIAS 4, VCM_BIAS 4,
        ' RSV 0. PDET_EN_n starts at 0 here even though the per-channel EN members in the control
        ' block start at 1.
        Me.pvt_PDET_ATEST_1 = &H0
        Me.pvt_PDET_EN_1 = &H0
        Me.pvt_PDET_IBIAS_1 = &H4
        Me.pvt_PDET_VCM_BIAS_1 = &H4
        Me.pvt_RSV_PDET_CTRL_1 = &H0
        Me.pvt_PDET_ATEST_2 = &H0
        Me.pvt_PDET_EN_2 = &H0
        Me.pvt_PDET_IBIAS_2 = &H4
        Me.pvt_PDET_VCM_BIAS_2 = &H4
        Me.pvt_RSV_PDET_CTRL_2 = &H0
        Me.pvt_PDET_ATEST_3 = &H0
        Me.pvt_PDET_EN_3 = &H0
        Me.pvt_PDET_IBIAS_3 = &H4
        Me.pvt_PDET_VCM_BIAS_3 = &H4
        Me.pvt_RSV_PDET_CTRL_3 = &H0
        Me.pvt_PDET_ATEST_4 = &H0
        Me.pvt_PDET_EN_4 = &H0
        Me.pvt_PDET_IBIAS_4 = &H4
        Me.pvt_PDET_VCM_BIAS_4 = &H4
        Me.pvt_RSV_PDET_CTRL_4 = &H0
        Me.pvt_PDET_ATEST_5 = &H0
        Me.pvt_PDET_EN_5 = &H0
        Me.pvt_PDET_IBIAS_5 = &H4
        Me.pvt_PDET_VCM_BIAS_5 = &H4
        Me.pvt_RSV_PDET_CTRL_5 = &H0
        Me.pvt_PDET_ATEST_6 = &H0
        Me.pvt_PDET_EN_6 = &H0
        Me.pvt_PDET_IBIAS_6 = &H4
        Me.pvt_PDET_VCM_BIAS_6 = &H4
        Me.pvt_RSV_PDET_CTRL_6 = &H0
        Me.pvt_PDET_ATEST_7 = &H0
        Me.pvt_PDET_EN_7 = &H0
        Me.pvt_PDET_IBIAS_7 = &H4
        Me.pvt_PDET_VCM_BIAS_7 = &H4
        Me.pvt_RSV_PDET_CTRL_7 = &H0
        Me.pvt_PDET_ATEST_8 = &H0
        Me.pvt_PDET_EN_8 = &H0
        Me.pvt_PDET_IBIAS_8 = &H4
        Me.pvt_PDET_VCM_BIAS_8 = &H4
        Me.pvt_RSV_PDET_CTRL_8 = &H0
        ' MB_BG_SEL 1, MB_PT2_SLOPE 3 and MB_PT_ADJ 4 are the last nonzero values in the method;
        ' every member assigned after them, from the RSV_PTAT members to the final TMUX group,
        ' starts at 0.
        Me.pvt_MB_BG_SEL = &H1
        Me.pvt_MB_EN = &H0
        Me.pvt_MB_PT2_EN = &H0
        Me.pvt_MB_PT2_SLOPE = &H3
        Me.pvt_MB_PT_ADJ = &H4
        Me.pvt_MB_R_SEL = &H0
        Me.pvt_RSV_PTAT_15_12 = &H0
        Me.pvt_RSV_PTAT_2 = &H0
        Me.pvt_RSV_PTAT_4 = &H0
        ' SCRATCH and the TEMP readback members ADC_DONE_TEMP, DATA_TEMP and RSV_TEMP are cleared
        ' to 0 with everything else in this tail section.
        Me.pvt_SCRATCH = &H0
        Me.pvt_ADC_DONE_TEMP = &H0
        Me.pvt_DATA_TEMP = &H0
        Me.pvt_RSV_TEMP = &H0
        Me.pvt_IO_TEST = &H0
        Me.pvt_RSV_TEST_CTRL = &H0
        ' The SRAM members BIST, CRC, DONE, ERR and INIT all start at 0.
        Me.pvt_SRAM_BIST = &H0
        Me.pvt_SRAM_CRC = &H0
        Me.pvt_SRAM_DONE = &H0
        Me.pvt_SRAM_ERR = &H0
        Me.pvt_SRAM_INIT = &H0
        ' TEST_MUX1 to TEST_MUX16 are listed in text order (1, 10 to 16, then 2 to 9), so all
        ' sixteen are present though not in numeric order; they are distinct from the single
        ' pvt_TEST_MUX member assigned near the top.
        Me.pvt_TEST_MUX1 = &H0
        Me.pvt_TEST_MUX10 = &H0
        Me.pvt_TEST_MUX11 = &H0
        Me.pvt_TEST_MUX12 = &H0
        Me.pvt_TEST_MUX13 = &H0
        Me.pvt_TEST_MUX14 = &H0
        Me.pvt_TEST_MUX15 = &H0
        Me.pvt_TEST_MUX16 = &H0
        Me.pvt_TEST_MUX2 = &H0
        Me.pvt_TEST_MUX3 = &H0
        Me.pvt_TEST_MUX4 = &H0
        Me.pvt_TEST_MUX5 = &H0
        Me.pvt_TEST_MUX6 = &H0
        Me.pvt_TEST_MUX7 = &H0
        Me.pvt_TEST_MUX8 = &H0
        Me.pvt_TEST_MUX9 = &H0
        ' The sixteen TMUX groups follow the same text order, each with ADC_DONE_, DATA_ and RSV_
        ' members, and all forty-eight start at 0.
        Me.pvt_ADC_DONE_TMUX_1 = &H0
        Me.pvt_DATA_TMUX_1 = &H0
        Me.pvt_RSV_TMUX_1 = &H0
        Me.pvt_ADC_DONE_TMUX_10 = &H0
        Me.pvt_DATA_TMUX_10 = &H0
        Me.pvt_RSV_TMUX_10 = &H0
        Me.pvt_ADC_DONE_TMUX_11 = &H0
        Me.pvt_DATA_TMUX_11 = &H0
        Me.pvt_RSV_TMUX_11 = &H0
        Me.pvt_ADC_DONE_TMUX_12 = &H0
        Me.pvt_DATA_TMUX_12 = &H0
        Me.pvt_RSV_TMUX_12 = &H0
        Me.pvt_ADC_DONE_TMUX_13 = &H0
        Me.pvt_DATA_TMUX_13 = &H0
        Me.pvt_RSV_TMUX_13 = &H0
        Me.pvt_ADC_DONE_TMUX_14 = &H0
        Me.pvt_DATA_TMUX_14 = &H0
        Me.pvt_RSV_TMUX_14 = &H0
        Me.pvt_ADC_DONE_TMUX_15 = &H0
        Me.pvt_DATA_TMUX_15 = &H0
        Me.pvt_RSV_TMUX_15 = &H0
        Me.pvt_ADC_DONE_TMUX_16 = &H0
        Me.pvt_DATA_TMUX_16 = &H0
        Me.pvt_RSV_TMUX_16 = &H0
        Me.pvt_ADC_DONE_TMUX_2 = &H0
        Me.pvt_DATA_TMUX_2 = &H0
        Me.pvt_RSV_TMUX_2 = &H0
        Me.pvt_ADC_DONE_TMUX_3 = &H0
        Me.pvt_DATA_TMUX_3 = &H0
        Me.pvt_RSV_TMUX_3 = &H0
        Me.pvt_ADC_DONE_TMUX_4 = &H0
        Me.pvt_DATA_TMUX_4 = &H0
        Me.pvt_RSV_TMUX_4 = &H0
        Me.pvt_ADC_DONE_TMUX_5 = &H0
        Me.pvt_DATA_TMUX_5 = &H0
        Me.pvt_RSV_TMUX_5 = &H0
        Me.pvt_ADC_DONE_TMUX_6 = &H0
        Me.pvt_DATA_TMUX_6 = &H0
        Me.pvt_RSV_TMUX_6 = &H0
        Me.pvt_ADC_DONE_TMUX_7 = &H0
        Me.pvt_DATA_TMUX_7 = &H0
        Me.pvt_RSV_TMUX_7 = &H0
        Me.pvt_ADC_DONE_TMUX_8 = &H0
        Me.pvt_DATA_TMUX_8 = &H0
        Me.pvt_RSV_TMUX_8 = &H0
        Me.pvt_ADC_DONE_TMUX_9 = &H0
        Me.pvt_DATA_TMUX_9 = &H0
        Me.pvt_RSV_TMUX_9 = &H0

    End Sub

#End Region

End Class
