Option Explicit On

Imports System.ComponentModel


Partial Public Class F65xx
    Implements INotifyPropertyChanged
    ''' <summary>
    ''' Loads the F6521R2 power-on defaults into the cached register fields, in register address
    ''' order as the CS table lists them. Only fields are written here, so no property setter runs
    ''' and no PropertyChanged event is raised for these values, and nothing is sent to the chip.
    ''' RESET_IDLE_STATE is the one member set without the pvt_ prefix.
    ''' </summary>
    Protected Sub setDeviceDefaultsF6521R2()
        'Registers organized by CS table
        '0x00 RSV_ADC_CTRL1
        'NOTE: RESET_IDLE_STATE (set to true for 0x00-0x0F)
        RESET_IDLE_STATE = True
        'TMUX_0
        pvt_OSC_EN = 0          'unused in CS table 
        ' These fields have no register in the CS table. They are still zeroed here, so they hold
        ' the same value after every call.
        pvt_OSC_FREQ = 0        'unused in CS table 
        pvt_PDET_1 = 0          'unused in CS table 
        pvt_PDET_2 = 0          'unused in CS table 
        pvt_PDET_3 = 0          'unused in CS table 
        pvt_PDET_4 = 0          'unused in CS table 
        pvt_PDET_5 = 0          'unused in CS table 
        pvt_PDET_6 = 0          'unused in CS table 
        pvt_PDET_7 = 0          'unused in CS table 
        pvt_PDET_8 = 0          'unused in CS table 
        pvt_RSV_ADC_CTRL2 = 0   'unused in CS table 
        pvt_TEMP = 0            'unused in CS table 
        pvt_TEST_MUX = 0        'unused in CS table 
        '0x01 RSV_ADC_CTRL2
        'ADC3_CTRL
        pvt_ADC_I_X2 = 1
        ' ADC_I_X2 and CHOPPER_EN are the only fields of 0x01 that default to 1. Everything else
        ' in that register is 0.
        pvt_AOUT_EN = 0
        pvt_AOUT_SEL = 0
        pvt_CHOPPER_EN = 1
        pvt_RSV_ADC_TEST = 0
        '0x02 TD_LSB
        'RSV_ADC_TD_LSB
        pvt_TD_LSB = 0
        '0x03 RSV_CHIP_ID_VER 
        'CHIP_ID
        pvt_CHIP_ID = 0 'should be left at 0
        ' The remaining fields of 0x03 are zeroed along with CHIP_ID rather than set to this
        ' part's values.
        pvt_FREQ_BAND = 0
        pvt_MASK_VER = 0
        pvt_NUM_CHANNELS = 0
        pvt_RSV_CHIP_ID_VER = 0
        pvt_TX_RX_TRX = 0
        '0x04 CH_BIAS_1
        'PA_BIAS_1
        pvt_CH_BIAS_1 = 2
        ' Channel n's registers sit at fixed offsets: CH_BIAS at 0x03+n, CH_MODE at 0x0B+n,
        ' RSV_PDET at 0x13+n, CH_PWD at 0x23+n and PDET_CTRL at 0x43+n. For example, channel 5
        ' uses 0x08, 0x10, 0x18, 0x28 and 0x48. All eight channels get the same bias values (CH 2,
        ' DR 3, PA 8, PS 5, VGA1 5), so a changed default has to be repeated in all eight blocks.
        pvt_DR_BIAS_1 = 3
        pvt_PA_BIAS_1 = 8
        pvt_PS_BIAS_1 = 5
        pvt_VGA1_BIAS_1 = 5
        '0x05 CH_BIAS_2
        'PA_BIAS_2
        pvt_CH_BIAS_2 = 2
        pvt_DR_BIAS_2 = 3
        pvt_PA_BIAS_2 = 8
        pvt_PS_BIAS_2 = 5
        pvt_VGA1_BIAS_2 = 5
        '0x06 CH_BIAS_3
        'PA_BIAS_3
        pvt_CH_BIAS_3 = 2
        pvt_DR_BIAS_3 = 3
        pvt_PA_BIAS_3 = 8
        pvt_PS_BIAS_3 = 5
        pvt_VGA1_BIAS_3 = 5
        '0x07 CH_BIAS_4
        'PA_BIAS_4
        pvt_CH_BIAS_4 = 2
        pvt_DR_BIAS_4 = 3
        pvt_PA_BIAS_4 = 8
        pvt_PS_BIAS_4 = 5
        pvt_VGA1_BIAS_4 = 5
        '0x08 CH_BIAS_5
        'PA_BIAS_5
        pvt_CH_BIAS_5 = 2
        pvt_DR_BIAS_5 = 3
        pvt_PA_BIAS_5 = 8
        pvt_PS_BIAS_5 = 5
        pvt_VGA1_BIAS_5 = 5
        '0x09 CH_BIAS_6
        'PA_BIAS_6
        pvt_CH_BIAS_6 = 2
        pvt_DR_BIAS_6 = 3
        pvt_PA_BIAS_6 = 8
        pvt_PS_BIAS_6 = 5
        pvt_VGA1_BIAS_6 = 5
        '0x0A CH_BIAS_7
        'PA_BIAS_7
        pvt_CH_BIAS_7 = 2
        pvt_DR_BIAS_7 = 3
        pvt_PA_BIAS_7 = 8
        pvt_PS_BIAS_7 = 5
        pvt_VGA1_BIAS_7 = 5
        '0x0B CH_BIAS_8
        'PA_BIAS_8
        pvt_CH_BIAS_8 = 2
        pvt_DR_BIAS_8 = 3
        pvt_PA_BIAS_8 = 8
        pvt_PS_BIAS_8 = 5
        pvt_VGA1_BIAS_8 = 5
        '0x0C CH_MODE_1
        'PA_CTRL_1
        pvt_CH_MODE_1 = 1
        ' CH_MODE_n is 1, and the DR, PA, PS and VGA1 enables are all 1 with their modes 0. This
        ' is the same for channels 1 to 8.
        pvt_DR_EN_1 = 1
        pvt_DR_MODE_1 = 0
        ' The drive setting is split across two registers: DR_SET_LSB_n is in CH_MODE_n, and
        ' DR_SET_MSB_n is in CH_PWD_n at 0x24-0x2B. Both default to 3, and changing the default
        ' means editing both halves for every channel.
        pvt_DR_SET_LSB_1 = 3
        pvt_PA_EN_1 = 1
        pvt_PA_MODE_1 = 0
        pvt_PA_PT_BG_1 = 1
        pvt_PS_EN_1 = 1
        pvt_PS_MODE_1 = 0
        pvt_PS_TRIM_1 = 0
        pvt_RSV_CTRL_1 = 0
        pvt_VGA1_EN_1 = 1
        pvt_VGA1_MODE_1 = 0
        '0x0D CH_MODE_2
        'PA_CTRL_2
        pvt_CH_MODE_2 = 1
        pvt_DR_EN_2 = 1
        pvt_DR_MODE_2 = 0
        pvt_DR_SET_LSB_2 = 3
        pvt_PA_EN_2 = 1
        pvt_PA_MODE_2 = 0
        pvt_PA_PT_BG_2 = 1
        pvt_PS_EN_2 = 1
        pvt_PS_MODE_2 = 0
        pvt_PS_TRIM_2 = 0
        pvt_RSV_CTRL_2 = 0
        pvt_VGA1_EN_2 = 1
        pvt_VGA1_MODE_2 = 0
        '0x0E CH_MODE_3
        'PA_CTRL_3
        pvt_CH_MODE_3 = 1
        pvt_DR_EN_3 = 1
        pvt_DR_MODE_3 = 0
        pvt_DR_SET_LSB_3 = 3
        pvt_PA_EN_3 = 1
        pvt_PA_MODE_3 = 0
        pvt_PA_PT_BG_3 = 1
        pvt_PS_EN_3 = 1
        pvt_PS_MODE_3 = 0
        pvt_PS_TRIM_3 = 0
        pvt_RSV_CTRL_3 = 0
        pvt_VGA1_EN_3 = 1
        pvt_VGA1_MODE_3 = 0
        '0x0F CH_MODE_4
        'PA_CTRL_4
        pvt_CH_MODE_4 = 1
        pvt_DR_EN_4 = 1
        pvt_DR_MODE_4 = 0
        pvt_DR_SET_LSB_4 = 3
        pvt_PA_EN_4 = 1
        pvt_PA_MODE_4 = 0
        pvt_PA_PT_BG_4 = 1
        pvt_PS_EN_4 = 1
        pvt_PS_MODE_4 = 0
        pvt_PS_TRIM_4 = 0
        pvt_RSV_CTRL_4 = 0
        pvt_VGA1_EN_4 = 1
        pvt_VGA1_MODE_4 = 0
        '0x10 CH_MODE_5
        'PA_CTRL_5
        pvt_CH_MODE_5 = 1
        pvt_DR_EN_5 = 1
        pvt_DR_MODE_5 = 0
        pvt_DR_SET_LSB_5 = 3
        pvt_PA_EN_5 = 1
        pvt_PA_MODE_5 = 0
        pvt_PA_PT_BG_5 = 1
        pvt_PS_EN_5 = 1
        pvt_PS_MODE_5 = 0
        pvt_PS_TRIM_5 = 0
        pvt_RSV_CTRL_5 = 0
        pvt_VGA1_EN_5 = 1
        pvt_VGA1_MODE_5 = 0
        '0x11 CH_MODE_6
        'PA_CTRL_6
        pvt_CH_MODE_6 = 1
        pvt_DR_EN_6 = 1
        pvt_DR_MODE_6 = 0
        pvt_DR_SET_LSB_6 = 3
        pvt_PA_EN_6 = 1
        pvt_PA_MODE_6 = 0
        pvt_PA_PT_BG_6 = 1
        pvt_PS_EN_6 = 1
        pvt_PS_MODE_6 = 0
        pvt_PS_TRIM_6 = 0
        pvt_RSV_CTRL_6 = 0
        pvt_VGA1_EN_6 = 1
        pvt_VGA1_MODE_6 = 0
        '0x12 CH_MODE_7
        'PA_CTRL_7
        pvt_CH_MODE_7 = 1
        pvt_DR_EN_7 = 1
        pvt_DR_MODE_7 = 0
        pvt_DR_SET_LSB_7 = 3
        pvt_PA_EN_7 = 1
        pvt_PA_MODE_7 = 0
        pvt_PA_PT_BG_7 = 1
        pvt_PS_EN_7 = 1
        pvt_PS_MODE_7 = 0
        pvt_PS_TRIM_7 = 0
        pvt_RSV_CTRL_7 = 0
        pvt_VGA1_EN_7 = 1
        pvt_VGA1_MODE_7 = 0
        '0x13 CH_MODE_8
        'PA_CTRL_8
        pvt_CH_MODE_8 = 1
        pvt_DR_EN_8 = 1
        pvt_DR_MODE_8 = 0
        pvt_DR_SET_LSB_8 = 3
        pvt_PA_EN_8 = 1
        pvt_PA_MODE_8 = 0
        pvt_PA_PT_BG_8 = 1
        pvt_PS_EN_8 = 1
        pvt_PS_MODE_8 = 0
        pvt_PS_TRIM_8 = 0
        pvt_RSV_CTRL_8 = 0
        pvt_VGA1_EN_8 = 1
        pvt_VGA1_MODE_8 = 0
        '0x14 RSV_PDET_1 
        pvt_ADC_DONE_PDET_1 = 0
        ' RSV_PDET_1 to RSV_PDET_8 at 0x14-0x1B each have the same three fields, and all of them
        ' start at 0.
        pvt_DATA_PDET_1 = 0
        pvt_RSV_PDET_1 = 0
        '0x15 RSV_PDET_2 
        pvt_ADC_DONE_PDET_2 = 0
        pvt_DATA_PDET_2 = 0
        pvt_RSV_PDET_2 = 0
        '0x16 RSV_PDET_3 
        pvt_ADC_DONE_PDET_3 = 0
        pvt_DATA_PDET_3 = 0
        pvt_RSV_PDET_3 = 0
        '0x17 RSV_PDET_4 
        pvt_ADC_DONE_PDET_4 = 0
        pvt_DATA_PDET_4 = 0
        pvt_RSV_PDET_4 = 0
        '0x18 RSV_PDET_5 
        pvt_ADC_DONE_PDET_5 = 0
        pvt_DATA_PDET_5 = 0
        pvt_RSV_PDET_5 = 0
        '0x19 RSV_PDET_6 
        pvt_ADC_DONE_PDET_6 = 0
        pvt_DATA_PDET_6 = 0
        pvt_RSV_PDET_6 = 0
        '0x1A RSV_PDET_7 
        pvt_ADC_DONE_PDET_7 = 0
        pvt_DATA_PDET_7 = 0
        pvt_RSV_PDET_7 = 0
        '0x1B RSV_PDET_8 
        pvt_ADC_DONE_PDET_8 = 0
        pvt_DATA_PDET_8 = 0
        pvt_RSV_PDET_8 = 0
        '0x1C RSV_MISC_CTRL_1 
        pvt_RSV_MISC_CTRL_1 = 0
        '0x1D RSV_MISC_CTRL_2 
        pvt_RSV_MISC_CTRL_2 = 0
        '0x1E RSV_MISC_CTRL_3 
        pvt_RSV_MISC_CTRL_3 = 0
        '0x1F RSV_MISC_CTRL_4 
        pvt_RSV_MISC_CTRL_4 = 0
        '0x20 RSV_MISC_CTRL_5 
        pvt_RSV_MISC_CTRL_5 = 0
        '0x21 RSV_MISC_CTRL_6 
        pvt_RSV_MISC_CTRL_6 = 0
        '0x22 RSV_MISC_CTRL_7 
        pvt_RSV_MISC_CTRL_7 = 0
        '0x23 RSV_MISC_CTRL_8 
        pvt_RSV_MISC_CTRL_8 = 0
        '0x24 
        'CH_PWD_1 
        pvt_CH_PWD_1 = 1
        ' CH_PWD_n starts at 1, as does GLOBAL_PWD at 0x3E. Each channel therefore has its own
        ' power-down bit set by default, in addition to the global one.
        pvt_DR_SET_MSB_1 = 3
        pvt_PS_SET_1 = 0
        ' 127 sets all seven low bits. This is the largest VGA_SET value of any field in this
        ' method.
        pvt_VGA_SET_1 = 127
        '0x25
        'CH_PWD_2 
        pvt_CH_PWD_2 = 1
        pvt_DR_SET_MSB_2 = 3
        pvt_PS_SET_2 = 0
        pvt_VGA_SET_2 = 127
        '0x26
        'CH_PWD_3 
        pvt_CH_PWD_3 = 1
        pvt_DR_SET_MSB_3 = 3
        pvt_PS_SET_3 = 0
        pvt_VGA_SET_3 = 127
        '0x27
        'CH_PWD_4 
        pvt_CH_PWD_4 = 1
        pvt_DR_SET_MSB_4 = 3
        pvt_PS_SET_4 = 0
        pvt_VGA_SET_4 = 127
        '0x28
        'CH_PWD_5
        pvt_CH_PWD_5 = 1
        pvt_DR_SET_MSB_5 = 3
        pvt_PS_SET_5 = 0
        pvt_VGA_SET_5 = 127
        '0x29
        'CH_PWD_6
        pvt_CH_PWD_6 = 1
        pvt_DR_SET_MSB_6 = 3
        pvt_PS_SET_6 = 0
        pvt_VGA_SET_6 = 127
        '0x2A
        'CH_PWD_7
        pvt_CH_PWD_7 = 1
        pvt_DR_SET_MSB_7 = 3
        pvt_PS_SET_7 = 0
        pvt_VGA_SET_7 = 127
        '0x2B
        'CH_PWD_8
        pvt_CH_PWD_8 = 1
        pvt_DR_SET_MSB_8 = 3
        pvt_PS_SET_8 = 0
        pvt_VGA_SET_8 = 127
        '0x2C
        'RSV_SPARE1
        pvt_RSV_SPARE_1 = 0
        '0x2D
        'RSV_SPARE2
        pvt_RSV_SPARE_2 = 0
        '0x2E
        'RSV_SPARE3
        pvt_RSV_SPARE_3 = 0
        '0x2F
        'RSV_SPARE4
        pvt_RSV_SPARE_4 = 0
        '0x30
        'RSV_SPARE5
        pvt_RSV_SPARE_5 = 0
        '0x31
        'RSV_SPARE6
        pvt_RSV_SPARE_6 = 0
        '0x32
        'RSV_SPARE7
        pvt_RSV_SPARE_7 = 0
        '0x33
        'RSV_SPARE8
        pvt_RSV_SPARE_8 = 0
        '0x34
        'CLK_CTRL
        pvt_ADC_CLK_HIGH = 3
        ' The clock defaults are ADC_CLK_HIGH 3, ADC_CLK_LOW 0 and BASE_CLK_CTRL 11. These are the
        ' only nonzero fields between 0x2C and 0x3D.
        pvt_ADC_CLK_LOW = 0
        pvt_BASE_CLK_CTRL = 11
        pvt_RSV_CLK_CTRL = 0
        '0x35
        'RSV_COMM_SPARE1
        pvt_RSV_COMM_SPARE_1 = 0
        '0x36
        'RSV_COMM_SPARE2
        pvt_RSV_COMM_SPARE_2 = 0
        '0x37
        'RSV_COMM_SPARE3
        pvt_RSV_COMM_SPARE_3 = 0
        '0x38
        'RSV_COMM_SPARE4
        pvt_RSV_COMM_SPARE_4 = 0
        '0x39
        'RSV_COMM_SPARE5
        pvt_RSV_COMM_SPARE_5 = 0
        '0x3A
        'RSV_COMM_SPARE6
        pvt_RSV_COMM_SPARE_6 = 0
        '0x3B
        'RSV_COMM_SPARE7
        pvt_RSV_COMM_SPARE_7 = 0
        '0x3C
        'RSV_COMM_SPARE8
        pvt_RSV_COMM_SPARE_8 = 0
        '0x3D
        'CRC_RESULT
        pvt_CRC_RESULT = 0
        '0x3E
        'GLOBAL
        pvt_GLOBAL_PWD = 1
        ' 0x3E is the last register before the LUT_ONLY range noted just below.
        pvt_RSV_GLOBAL = 0
        '0x3F
        'NOTE: LUT_ONLY (set to true for 0x40 - 0x46)
        'ACTIVE
        'SA_INDEX
        'NOTE: SA Memory table entries (for 0x40 and 0x41) must be verified or set to specific values
        pvt_SA_INDEX = 0
        ' The ACTIVE register at 0x3F is cleared entirely, including the scan mode and LUT state.
        pvt_SCAN_MODE = 0
        pvt_ACTIVE_LUT_STATE = 0
        pvt_ACTIVE_MODE = 0
        pvt_RSV_ACTIVE = 0
        '0x40
        'PCM_CTRL
        pvt_PCM_CH_SEL = 0
        ' PCM_CTRL starts with the channel select, clock divider and start field all at 0.
        pvt_PCM_CLK_DIV = 0
        pvt_PCM_START = 0
        pvt_RSV_PCM_CTRL = 0
        '0x41
        'PCM_DATA_1
        pvt_PCM_DATA_1 = 0
        pvt_RSV_PCM_DATA_1 = 0
        '0x42
        'PCM_DATA_2
        pvt_PCM_DATA_2 = 0
        pvt_RSV_PCM_DATA_2 = 0
        '0x43
        'PCM_DATA_3
        pvt_PCM_DATA_3 = 0
        pvt_RSV_PCM_DATA_3 = 0
        '0x44
        'PDET_CTRL_1
        pvt_PDET_ATEST_1 = 0
        pvt_PDET_EN_1 = 0
        ' Only the detector enable is off. IBIAS and VCM_BIAS keep their nonzero default of 4, so
        ' they are already set when PDET_EN_n is turned on. PDET_CTRL_1 to PDET_CTRL_8 all repeat
        ' this pattern.
        pvt_PDET_IBIAS_1 = 4
        pvt_PDET_VCM_BIAS_1 = 4
        pvt_RSV_PDET_CTRL_1 = 0
        '0x45
        'PDET_CTRL_2
        pvt_PDET_ATEST_2 = 0
        pvt_PDET_EN_2 = 0
        pvt_PDET_IBIAS_2 = 4
        pvt_PDET_VCM_BIAS_2 = 4
        pvt_RSV_PDET_CTRL_2 = 0
        '0x46
        'PDET_CTRL_3
        pvt_PDET_ATEST_3 = 0
        pvt_PDET_EN_3 = 0
        pvt_PDET_IBIAS_3 = 4
        pvt_PDET_VCM_BIAS_3 = 4
        pvt_RSV_PDET_CTRL_3 = 0
        '0x47
        'PDET_CTRL_4
        pvt_PDET_ATEST_4 = 0
        pvt_PDET_EN_4 = 0
        pvt_PDET_IBIAS_4 = 4
        pvt_PDET_VCM_BIAS_4 = 4
        pvt_RSV_PDET_CTRL_4 = 0
        '0x48
        'PDET_CTRL_5
        pvt_PDET_ATEST_5 = 0
        pvt_PDET_EN_5 = 0
        pvt_PDET_IBIAS_5 = 4
        pvt_PDET_VCM_BIAS_5 = 4
        pvt_RSV_PDET_CTRL_5 = 0
        '0x49
        'PDET_CTRL_6
        pvt_PDET_ATEST_6 = 0
        pvt_PDET_EN_6 = 0
        pvt_PDET_IBIAS_6 = 4
        pvt_PDET_VCM_BIAS_6 = 4
        pvt_RSV_PDET_CTRL_6 = 0
        '0x4A
        'PDET_CTRL_7
        pvt_PDET_ATEST_7 = 0
        pvt_PDET_EN_7 = 0
        pvt_PDET_IBIAS_7 = 4
        pvt_PDET_VCM_BIAS_7 = 4
        pvt_RSV_PDET_CTRL_7 = 0
        '0x4B
        'PDET_CTRL_8
        pvt_PDET_ATEST_8 = 0
        pvt_PDET_EN_8 = 0
        pvt_PDET_IBIAS_8 = 4
        pvt_PDET_VCM_BIAS_8 = 4
        pvt_RSV_PDET_CTRL_8 = 0
        '0x4C
        'PTAT_CTRL_1
        pvt_MB_BG_SEL = 1
        ' MB_EN is 0, but the other PTAT_CTRL_1 fields keep nonzero defaults (BG_SEL 1, PT2_SLOPE
        ' 3, PT_ADJ 4). This follows the same pattern as the power detectors.
        pvt_MB_EN = 0
        pvt_MB_PT2_EN = 0
        pvt_MB_PT2_SLOPE = 3
        pvt_MB_PT_ADJ = 4
        pvt_MB_R_SEL = 0
        '0x4D
        'PTAT_CTRL_2
        pvt_RSV_PTAT_15_12 = 0
        '0x4E
        'PTAT_CTRL_4
        pvt_RSV_PTAT_2 = 0
        '0x4F
        'RSV_PTAT_4
        pvt_RSV_PTAT_4 = 0
        '0x50
        'SCRATCH
        pvt_SCRATCH = 0
        '0x51
        'RSV_TEMP 
        pvt_ADC_DONE_TEMP = 0
        pvt_DATA_TEMP = 0
        pvt_RSV_TEMP = 0
        '0x52
        'TEST_CTRL
        pvt_IO_TEST = 0
        pvt_RSV_TEST_CTRL = 0
        pvt_SRAM_BIST = 0
        pvt_SRAM_CRC = 0
        ' All SRAM test and status fields in TEST_CTRL are cleared together with IO_TEST.
        pvt_SRAM_DONE = 0
        pvt_SRAM_ERR = 0
        pvt_SRAM_INIT = 0
        '0x53
        'TMUX_1
        pvt_TEST_MUX1 = 0
        '0x54
        'NOTE: LUT_ONLY (0x54)
        'TMUX_2
        pvt_TEST_MUX2 = 0
        '0x55
        'TMUX_3
        pvt_TEST_MUX3 = 0
        '0x56
        'TMUX_4
        pvt_TEST_MUX4 = 0
        '0x57
        'TMUX_5
        pvt_TEST_MUX5 = 0
        '0x58
        'TMUX_6
        pvt_TEST_MUX6 = 0
        '0x59
        'TMUX_7
        pvt_TEST_MUX7 = 0
        '0x5A
        'TMUX_8
        pvt_TEST_MUX8 = 0
        '0x5B
        'TMUX_9
        pvt_TEST_MUX9 = 0
        '0x5C
        'TMUX_10
        pvt_TEST_MUX10 = 0
        '0x5D
        'TMUX_11
        pvt_TEST_MUX11 = 0
        '0x5E
        '_TMUX_12 
        pvt_TEST_MUX12 = 0
        '0x5F
        'TMUX_13
        pvt_TEST_MUX13 = 0
        '0x60
        'TMUX_14
        pvt_TEST_MUX14 = 0
        '0x61
        'TMUX_15
        pvt_TEST_MUX15 = 0
        '0x62
        'TMUX_16
        pvt_TEST_MUX16 = 0
        '0x63
        'RSV_TMUX_1  
        pvt_ADC_DONE_TMUX_1 = 0
        ' RSV_TMUX_1 is at 0x63, directly after the last TMUX register at 0x62.
        pvt_DATA_TMUX_1 = 0
        pvt_RSV_TMUX_1 = 0
        '0x64 
        'RSV_TMUX_10  
        pvt_ADC_DONE_TMUX_10 = 0
        ' From 0x64 the RSV_TMUX suffixes run 10 to 16 and then 2 to 9, in text sort order. The
        ' suffix is therefore not an offset from 0x63: 0x64 is TMUX_10 and 0x6B is TMUX_2.
        pvt_DATA_TMUX_10 = 0
        pvt_RSV_TMUX_10 = 0
        '0x65
        'RSV_TMUX_11  
        pvt_ADC_DONE_TMUX_11 = 0
        pvt_DATA_TMUX_11 = 0
        pvt_RSV_TMUX_11 = 0
        '0x66
        'RSV_TMUX_12  
        pvt_ADC_DONE_TMUX_12 = 0
        pvt_DATA_TMUX_12 = 0
        pvt_RSV_TMUX_12 = 0
        '0x67
        'RSV_TMUX_13  
        pvt_ADC_DONE_TMUX_13 = 0
        pvt_DATA_TMUX_13 = 0
        pvt_RSV_TMUX_13 = 0
        '0x68
        'RSV_TMUX_14  
        pvt_ADC_DONE_TMUX_14 = 0
        pvt_DATA_TMUX_14 = 0
        pvt_RSV_TMUX_14 = 0
        '0x69 
        'RSV_TMUX_15
        pvt_ADC_DONE_TMUX_15 = 0
        pvt_DATA_TMUX_15 = 0
        pvt_RSV_TMUX_15 = 0
        '0x6A
        'RSV_TMUX_16
        pvt_ADC_DONE_TMUX_16 = 0
        pvt_DATA_TMUX_16 = 0
        pvt_RSV_TMUX_16 = 0
        '0x6B
        'RSV_TMUX_2  
        pvt_ADC_DONE_TMUX_2 = 0
        pvt_DATA_TMUX_2 = 0
        pvt_RSV_TMUX_2 = 0
        '0x6C
        'RSV_TMUX_3  
        pvt_ADC_DONE_TMUX_3 = 0
        pvt_DATA_TMUX_3 = 0
        pvt_RSV_TMUX_3 = 0
        '0x6D
        'RSV_TMUX_4  
        pvt_ADC_DONE_TMUX_4 = 0
        pvt_DATA_TMUX_4 = 0
        pvt_RSV_TMUX_4 = 0
        '0x6E
        'RSV_TMUX_5  
        pvt_ADC_DONE_TMUX_5 = 0
        pvt_DATA_TMUX_5 = 0
        pvt_RSV_TMUX_5 = 0
        '0x6F
        'RSV_TMUX_6  
        pvt_ADC_DONE_TMUX_6 = 0
        pvt_DATA_TMUX_6 = 0
        pvt_RSV_TMUX_6 = 0
        '0x70
        'RSV_TMUX_7  
        pvt_ADC_DONE_TMUX_7 = 0
        pvt_DATA_TMUX_7 = 0
        pvt_RSV_TMUX_7 = 0
        '0x71
        'RSV_TMUX_8  
        pvt_ADC_DONE_TMUX_8 = 0
        pvt_DATA_TMUX_8 = 0
        pvt_RSV_TMUX_8 = 0
        '0x72
        'RSV_TMUX_9  
        pvt_ADC_DONE_TMUX_9 = 0
        pvt_DATA_TMUX_9 = 0
        pvt_RSV_TMUX_9 = 0
    End Sub
End Class
