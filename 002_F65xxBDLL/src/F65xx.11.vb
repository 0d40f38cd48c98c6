' Decodes hardware register values into per-field members of F65xx. Each read_ method looks up its
' register address by name through reflection on meType, calls ReadRegister once with that
' address, and splits the returned value into bit fields by mask and shift. Each result is stored
' into an instance field that is also found by name. Methods that take a channel insert the
' channel number into both the address property name and the field names, so one method serves
' every channel for which matching members exist. Fields are written through FieldInfo.SetValue
' rather than through properties, so no property setter runs during a read.
Option Explicit On
Imports System.Reflection

Partial Public Class F65xx
    Implements System.ComponentModel.INotifyPropertyChanged

#Region " Member Functions (Methods)"

#Region "Other Registers"

#Region " Reading Register"
    '------------------------------------------------------------------------------------------------- 
    '   Reading Register Values into Parameters
    '------------------------------------------------------------------------------------------------- 

#Region "ADC_CTRL"
    ''' <summary>
    ''' Bits 0–7 hold PDET_1 through PDET_8 one bit each, bit 8 TEMP, bit 9 TEST_MUX, bit 10 OSC_EN,
    ''' bits 11–12 OSC_FREQ and bits 13–15 the reserved field. The masks cover all 16 low bits with
    ''' no overlap, and anything ReadRegister returns above bit 15 is dropped.
    ''' </summary>
    Public Sub read_ADC_CTRL()
        ' The address comes from an instance property found by name. GetProperty returns Nothing
        ' for an unknown name, which makes GetValue throw before any register is read. CByte
        ' throws OverflowException if the property holds a value above 255.
        Dim addr As Byte = CByte(meType.GetProperty("REG_ADC_CTRL_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        ' Lookups include non-public members but not static ones, so each pvt_ field must be an
        ' instance field. A misspelled name yields Nothing here and only fails later at SetValue,
        ' after the register has already been read.
        Dim ADC_CTRL_Field_OSC_EN As System.Reflection.FieldInfo = meType.GetField("pvt_OSC_EN", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_CTRL_Field_OSC_FREQ As System.Reflection.FieldInfo = meType.GetField("pvt_OSC_FREQ", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_CTRL_Field_PDET_1 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_1", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_CTRL_Field_PDET_2 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_2", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_CTRL_Field_PDET_3 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_3", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_CTRL_Field_PDET_4 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_4", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_CTRL_Field_PDET_5 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_5", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_CTRL_Field_PDET_6 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_6", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_CTRL_Field_PDET_7 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_7", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_CTRL_Field_PDET_8 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_8", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_CTRL_Field_RSV_ADC_CTRL2 As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_ADC_CTRL2", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_CTRL_Field_TEMP As System.Reflection.FieldInfo = meType.GetField("pvt_TEMP", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_CTRL_Field_TEST_MUX As System.Reflection.FieldInfo = meType.GetField("pvt_TEST_MUX", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        ' A single read feeds every field below, so all of them reflect the same snapshot of the
        ' register.
        Dim value As UInt32 = ReadRegister(addr)
        ' Each field is masked, widened to Long, shifted down to bit 0, then narrowed to UInt16.
        ' The narrowing cannot overflow because every mask lies within the low 16 bits.
        Call ADC_CTRL_Field_OSC_EN.SetValue(Me, CType((CType((value And &H400UI), Long)) >> &HA, UInt16))
        ' Two-bit field: for a register value of &H1C00, masking with &H1800 leaves &H1800, and
        ' shifting right by 11 gives 3, the largest value this field can hold.
        Call ADC_CTRL_Field_OSC_FREQ.SetValue(Me, CType((CType((value And &H1800UI), Long)) >> &HB, UInt16))
        ' A shift of 0 changes nothing; it keeps the same decode pattern as every other field, so
        ' a mask or position can be edited in one place without restructuring the line.
        Call ADC_CTRL_Field_PDET_1.SetValue(Me, CType((CType((value And &H1UI), Long)) >> &H0, UInt16))
        Call ADC_CTRL_Field_PDET_2.SetValue(Me, CType((CType((value And &H2UI), Long)) >> &H1, UInt16))
        Call ADC_CTRL_Field_PDET_3.SetValue(Me, CType((CType((value And &H4UI), Long)) >> &H2, UInt16))
        Call ADC_CTRL_Field_PDET_4.SetValue(Me, CType((CType((value And &H8UI), Long)) >> &H3, UInt16))
        Call ADC_CTRL_Field_PDET_5.SetValue(Me, CType((CType((value And &H10UI), Long)) >> &H4, UInt16))
        Call ADC_CTRL_Field_PDET_6.SetValue(Me, CType((CType((value And &H20UI), Long)) >> &H5, UInt16))
        Call ADC_CTRL_Field_PDET_7.SetValue(Me, CType((CType((value And &H40UI), Long)) >> &H6, UInt16))
        Call ADC_CTRL_Field_PDET_8.SetValue(Me, CType((CType((value And &H80UI), Long)) >> &H7, UInt16))
        ' Fields are stored one after another. If a SetValue throws partway, the fields set before
        ' it keep their new values and the later ones keep their old ones.
        Call ADC_CTRL_Field_RSV_ADC_CTRL2.SetValue(Me, CType((CType((value And &HE000UI), Long)) >> &HD, UInt16))
        Call ADC_CTRL_Field_TEMP.SetValue(Me, CType((CType((value And &H100UI), Long)) >> &H8, UInt16))
        Call ADC_CTRL_Field_TEST_MUX.SetValue(Me, CType((CType((value And &H200UI), Long)) >> &H9, UInt16))
    End Sub

#End Region ' ADC_CTRL

#Region "ADC_TEST"
    ''' <summary>
    ''' Bit 0 is ADC_I_X2, bit 1 CHOPPER_EN, bit 2 TD_LSB, bit 3 AOUT_EN, bits 4–5 AOUT_SEL and bits
    ''' 6–15 the reserved field, so every one of the 16 low bits lands in exactly one field.
    ''' </summary>
    Public Sub read_ADC_TEST()
        Dim addr As Byte = CByte(meType.GetProperty("REG_ADC_TEST_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim ADC_TEST_Field_ADC_I_X2 As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_I_X2", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_TEST_Field_AOUT_EN As System.Reflection.FieldInfo = meType.GetField("pvt_AOUT_EN", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_TEST_Field_AOUT_SEL As System.Reflection.FieldInfo = meType.GetField("pvt_AOUT_SEL", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_TEST_Field_CHOPPER_EN As System.Reflection.FieldInfo = meType.GetField("pvt_CHOPPER_EN", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_TEST_Field_RSV_ADC_TEST As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_ADC_TEST", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim ADC_TEST_Field_TD_LSB As System.Reflection.FieldInfo = meType.GetField("pvt_TD_LSB", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        ' The address and all field handles are resolved before this read, but only the address
        ' lookup can throw at that stage; a missing field surfaces after the read.
        Dim value As UInt32 = ReadRegister(addr)
        Call ADC_TEST_Field_ADC_I_X2.SetValue(Me, CType((CType((value And &H1UI), Long)) >> &H0, UInt16))
        Call ADC_TEST_Field_AOUT_EN.SetValue(Me, CType((CType((value And &H8UI), Long)) >> &H3, UInt16))
        ' AOUT_SEL is two bits wide, so it ranges 0 to 3. A value of &H0028 gives &H0028 And &H30
        ' = &H20, shifted right by 4 = 2, while bit 3 of the same value sets AOUT_EN to 1.
        Call ADC_TEST_Field_AOUT_SEL.SetValue(Me, CType((CType((value And &H30UI), Long)) >> &H4, UInt16))
        Call ADC_TEST_Field_CHOPPER_EN.SetValue(Me, CType((CType((value And &H2UI), Long)) >> &H1, UInt16))
        ' The reserved field spans ten bits, 6 through 15, so it takes values from 0 to 1023.
        Call ADC_TEST_Field_RSV_ADC_TEST.SetValue(Me, CType((CType((value And &HFFC0UI), Long)) >> &H6, UInt16))
        Call ADC_TEST_Field_TD_LSB.SetValue(Me, CType((CType((value And &H4UI), Long)) >> &H2, UInt16))
    End Sub

#End Region ' ADC_TEST

#Region "CHIP_ID_VER"
    ''' <summary>
    ''' Six fields share 16 bits: bit 0 reserved, bits 1–2 NUM_CHANNELS, bits 3–4 TX_RX_TRX, bits
    ''' 5–7 FREQ_BAND, bits 8–11 CHIP_ID and bits 12–15 MASK_VER.
    ''' </summary>
    Public Sub read_CHIP_ID_VER()
        Dim addr As Byte = CByte(meType.GetProperty("REG_CHIP_ID_VER_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim CHIP_ID_VER_Field_CHIP_ID As System.Reflection.FieldInfo = meType.GetField("pvt_CHIP_ID", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CHIP_ID_VER_Field_FREQ_BAND As System.Reflection.FieldInfo = meType.GetField("pvt_FREQ_BAND", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CHIP_ID_VER_Field_MASK_VER As System.Reflection.FieldInfo = meType.GetField("pvt_MASK_VER", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CHIP_ID_VER_Field_NUM_CHANNELS As System.Reflection.FieldInfo = meType.GetField("pvt_NUM_CHANNELS", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CHIP_ID_VER_Field_RSV_CHIP_ID_VER As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_CHIP_ID_VER", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CHIP_ID_VER_Field_TX_RX_TRX As System.Reflection.FieldInfo = meType.GetField("pvt_TX_RX_TRX", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        ' Worked value: &H3A56 decodes to MASK_VER 3 and CHIP_ID 10. The low byte &H56 gives
        ' FREQ_BAND 2, TX_RX_TRX 2, NUM_CHANNELS 3 and reserved bit 0.
        Dim value As UInt32 = ReadRegister(addr)
        Call CHIP_ID_VER_Field_CHIP_ID.SetValue(Me, CType((CType((value And &HF00UI), Long)) >> &H8, UInt16))
        Call CHIP_ID_VER_Field_FREQ_BAND.SetValue(Me, CType((CType((value And &HE0UI), Long)) >> &H5, UInt16))
        Call CHIP_ID_VER_Field_MASK_VER.SetValue(Me, CType((CType((value And &HF000UI), Long)) >> &HC, UInt16))
        ' NUM_CHANNELS keeps the raw two-bit code 0 to 3 exactly as read; no offset or table is
        ' applied here.
        Call CHIP_ID_VER_Field_NUM_CHANNELS.SetValue(Me, CType((CType((value And &H6UI), Long)) >> &H1, UInt16))
        Call CHIP_ID_VER_Field_RSV_CHIP_ID_VER.SetValue(Me, CType((CType((value And &H1UI), Long)) >> &H0, UInt16))
        Call CHIP_ID_VER_Field_TX_RX_TRX.SetValue(Me, CType((CType((value And &H18UI), Long)) >> &H3, UInt16))
    End Sub

#End Region ' CHIP_ID_VER

#Region "CH_BIAS"
    ''' <summary>
    ''' The channel number is formatted in decimal into both the address property name and the field
    ''' names. Channel 3 reads its address from REG_CH_BIAS_3_ADDR and writes pvt_CH_BIAS_3,
    ''' pvt_DR_BIAS_3 and so on. A channel without such members makes the address lookup throw.
    ''' channel is passed ByRef but is only read, never assigned.
    ''' </summary>
    Public Sub read_CH_BIAS(ByRef channel As Byte)
        Dim addr As Byte = CByte(meType.GetProperty(String.Format("REG_CH_BIAS_{0}_ADDR", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim CH_BIAS_Field_CH_BIAS As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_CH_BIAS_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_BIAS_Field_DR_BIAS As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_DR_BIAS_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_BIAS_Field_PA_BIAS As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_PA_BIAS_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_BIAS_Field_PS_BIAS As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_PS_BIAS_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_BIAS_Field_VGA1_BIAS As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_VGA1_BIAS_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        ' Bits 0–2 are CH_BIAS, 3–5 VGA1_BIAS, 6–8 PS_BIAS, 9–11 DR_BIAS and 12–15 PA_BIAS. The
        ' first four fields range 0 to 7 and PA_BIAS ranges 0 to 15.
        Dim value As UInt32 = ReadRegister(addr)
        Call CH_BIAS_Field_CH_BIAS.SetValue(Me, CType((CType((value And &H7UI), Long)) >> &H0, UInt16))
        Call CH_BIAS_Field_DR_BIAS.SetValue(Me, CType((CType((value And &HE00UI), Long)) >> &H9, UInt16))
        ' Example: &H5249 gives PA_BIAS 5 from bits 12–15, and DR_BIAS, PS_BIAS, VGA1_BIAS and
        ' CH_BIAS each 1.
        Call CH_BIAS_Field_PA_BIAS.SetValue(Me, CType((CType((value And &HF000UI), Long)) >> &HC, UInt16))
        Call CH_BIAS_Field_PS_BIAS.SetValue(Me, CType((CType((value And &H1C0UI), Long)) >> &H6, UInt16))
        Call CH_BIAS_Field_VGA1_BIAS.SetValue(Me, CType((CType((value And &H38UI), Long)) >> &H3, UInt16))
    End Sub

#End Region ' CH_BIAS

#Region "CH_CTRL"
    ''' <summary>
    ''' Bits 0–3 are the VGA1, PS, DR and PA enables in that order. Then come bit 4 VGA1_MODE, bit 5
    ''' DR_MODE, bit 6 CH_MODE, bits 7–8 PS_TRIM, bit 9 PS_MODE, bits 10–11 DR_SET_LSB, bit 12
    ''' PA_PT_BG, bit 13 reserved and bits 14–15 PA_MODE.
    ''' </summary>
    Public Sub read_CH_CTRL(ByRef channel As Byte)
        Dim addr As Byte = CByte(meType.GetProperty(String.Format("REG_CH_CTRL_{0}_ADDR", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim CH_CTRL_Field_CH_MODE As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_CH_MODE_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_CTRL_Field_DR_EN As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_DR_EN_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_CTRL_Field_DR_MODE As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_DR_MODE_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_CTRL_Field_DR_SET_LSB As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_DR_SET_LSB_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_CTRL_Field_PA_EN As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_PA_EN_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_CTRL_Field_PA_MODE As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_PA_MODE_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_CTRL_Field_PA_PT_BG As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_PA_PT_BG_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_CTRL_Field_PS_EN As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_PS_EN_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_CTRL_Field_PS_MODE As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_PS_MODE_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_CTRL_Field_PS_TRIM As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_PS_TRIM_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_CTRL_Field_RSV_CTRL As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_CTRL_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_CTRL_Field_VGA1_EN As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_VGA1_EN_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_CTRL_Field_VGA1_MODE As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_VGA1_MODE_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        Dim value As UInt32 = ReadRegister(addr)
        Call CH_CTRL_Field_CH_MODE.SetValue(Me, CType((CType((value And &H40UI), Long)) >> &H6, UInt16))
        Call CH_CTRL_Field_DR_EN.SetValue(Me, CType((CType((value And &H4UI), Long)) >> &H2, UInt16))
        Call CH_CTRL_Field_DR_MODE.SetValue(Me, CType((CType((value And &H20UI), Long)) >> &H5, UInt16))
        ' Only the two bits at positions 10–11 are stored here. The field named DR_SET_MSB is
        ' filled by read_CH_SET from a different register, and neither method combines the two.
        Call CH_CTRL_Field_DR_SET_LSB.SetValue(Me, CType((CType((value And &HC00UI), Long)) >> &HA, UInt16))
        Call CH_CTRL_Field_PA_EN.SetValue(Me, CType((CType((value And &H8UI), Long)) >> &H3, UInt16))
        ' Example: &HC000 gives PA_MODE 3 and every other field in this register 0.
        Call CH_CTRL_Field_PA_MODE.SetValue(Me, CType((CType((value And &HC000UI), Long)) >> &HE, UInt16))
        Call CH_CTRL_Field_PA_PT_BG.SetValue(Me, CType((CType((value And &H1000UI), Long)) >> &HC, UInt16))
        Call CH_CTRL_Field_PS_EN.SetValue(Me, CType((CType((value And &H2UI), Long)) >> &H1, UInt16))
        Call CH_CTRL_Field_PS_MODE.SetValue(Me, CType((CType((value And &H200UI), Long)) >> &H9, UInt16))
        ' PS_TRIM spans bits 7 and 8, so a value of &H180 shifted right by 7 yields its maximum of
        ' 3.
        Call CH_CTRL_Field_PS_TRIM.SetValue(Me, CType((CType((value And &H180UI), Long)) >> &H7, UInt16))
        Call CH_CTRL_Field_RSV_CTRL.SetValue(Me, CType((CType((value And &H2000UI), Long)) >> &HD, UInt16))
        Call CH_CTRL_Field_VGA1_EN.SetValue(Me, CType((CType((value And &H1UI), Long)) >> &H0, UInt16))
        Call CH_CTRL_Field_VGA1_MODE.SetValue(Me, CType((CType((value And &H10UI), Long)) >> &H4, UInt16))
    End Sub

#End Region ' CH_CTRL

#Region "CH_DATA"
    ''' <summary>
    ''' Bits 0–9 are DATA_PDET, bit 10 ADC_DONE_PDET and bits 11–15 reserved.
    ''' </summary>
    Public Sub read_CH_DATA(ByRef channel As Byte)
        Dim addr As Byte = CByte(meType.GetProperty(String.Format("REG_CH_DATA_{0}_ADDR", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim CH_DATA_Field_ADC_DONE_PDET As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_ADC_DONE_PDET_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_DATA_Field_DATA_PDET As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_DATA_PDET_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_DATA_Field_RSV_PDET As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_PDET_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        ' Flag and data are decoded from this one value. The pvt_ADC_DONE_PDET_n bit a caller sees
        ' was read together with pvt_DATA_PDET_n, not in a separate access.
        Dim value As UInt32 = ReadRegister(addr)
        Call CH_DATA_Field_ADC_DONE_PDET.SetValue(Me, CType((CType((value And &H400UI), Long)) >> &HA, UInt16))
        ' DATA_PDET is ten bits wide, 0 to 1023. A value of &H07FF yields 1023 here, ADC_DONE_PDET
        ' 1 and reserved 0.
        Call CH_DATA_Field_DATA_PDET.SetValue(Me, CType((CType((value And &H3FFUI), Long)) >> &H0, UInt16))
        Call CH_DATA_Field_RSV_PDET.SetValue(Me, CType((CType((value And &HF800UI), Long)) >> &HB, UInt16))
    End Sub

#End Region ' CH_DATA

#Region "CH_MISC_CTRL"
    ''' <summary>
    ''' This register is kept whole as one reserved field per channel, selected the same way as the
    ''' other channel methods.
    ''' </summary>
    Public Sub read_CH_MISC_CTRL(ByRef channel As Byte)
        Dim addr As Byte = CByte(meType.GetProperty(String.Format("REG_CH_MISC_CTRL_{0}_ADDR", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim CH_MISC_CTRL_Field_RSV_MISC_CTRL As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_MISC_CTRL_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        Dim value As UInt32 = ReadRegister(addr)
        ' Masking with &HFFFF keeps exactly bits 0–15, so only bits above 15 of the returned value
        ' are lost.
        Call CH_MISC_CTRL_Field_RSV_MISC_CTRL.SetValue(Me, CType((CType((value And &HFFFFUI), Long)) >> &H0, UInt16))
    End Sub

#End Region ' CH_MISC_CTRL

#Region "CH_SET"
    ''' <summary>
    ''' Bit 0 is CH_PWD, bits 1–7 VGA_SET, bits 8–9 DR_SET_MSB and bits 10–15 PS_SET.
    ''' </summary>
    Public Sub read_CH_SET(ByRef channel As Byte)
        Dim addr As Byte = CByte(meType.GetProperty(String.Format("REG_CH_SET_{0}_ADDR", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim CH_SET_Field_CH_PWD As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_CH_PWD_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_SET_Field_DR_SET_MSB As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_DR_SET_MSB_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_SET_Field_PS_SET As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_PS_SET_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CH_SET_Field_VGA_SET As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_VGA_SET_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        Dim value As UInt32 = ReadRegister(addr)
        Call CH_SET_Field_CH_PWD.SetValue(Me, CType((CType((value And &H1UI), Long)) >> &H0, UInt16))
        Call CH_SET_Field_DR_SET_MSB.SetValue(Me, CType((CType((value And &H300UI), Long)) >> &H8, UInt16))
        ' PS_SET takes six bits (0 to 63) and VGA_SET seven bits (0 to 127). &HFC00 gives PS_SET
        ' 63, while &H00FE gives VGA_SET 127 and leaves CH_PWD 0.
        Call CH_SET_Field_PS_SET.SetValue(Me, CType((CType((value And &HFC00UI), Long)) >> &HA, UInt16))
        Call CH_SET_Field_VGA_SET.SetValue(Me, CType((CType((value And &HFEUI), Long)) >> &H1, UInt16))
    End Sub

#End Region ' CH_SET

#Region "CH_SPARE"
    ''' <summary>
    ''' The address property name carries SPARE1 while the field name does not. Both names must
    ''' exist exactly as formatted for the chosen channel, or the lookup yields Nothing.
    ''' </summary>
    Public Sub read_CH_SPARE(ByRef channel As Byte)
        Dim addr As Byte = CByte(meType.GetProperty(String.Format("REG_CH_SPARE1_{0}_ADDR", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim CH_SPARE_Field_RSV_SPARE As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_SPARE_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        Dim value As UInt32 = ReadRegister(addr)
        ' The whole 16-bit value goes into one field, with no per-bit decoding.
        Call CH_SPARE_Field_RSV_SPARE.SetValue(Me, CType((CType((value And &HFFFFUI), Long)) >> &H0, UInt16))
    End Sub

#End Region ' CH_SPARE

#Region "CLK_CTRL"
    ''' <summary>
    ''' Four four-bit fields, each ranging 0 to 15: ADC_CLK_LOW is bits 0–3, ADC_CLK_HIGH 4–7,
    ''' BASE_CLK_CTRL 8–11 and the reserved field 12–15.
    ''' </summary>
    Public Sub read_CLK_CTRL()
        Dim addr As Byte = CByte(meType.GetProperty("REG_CLK_CTRL_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim CLK_CTRL_Field_ADC_CLK_HIGH As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_CLK_HIGH", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CLK_CTRL_Field_ADC_CLK_LOW As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_CLK_LOW", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CLK_CTRL_Field_BASE_CLK_CTRL As System.Reflection.FieldInfo = meType.GetField("pvt_BASE_CLK_CTRL", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CLK_CTRL_Field_RSV_CLK_CTRL As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_CLK_CTRL", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        Dim value As UInt32 = ReadRegister(addr)
        ' Example: &H0A35 gives ADC_CLK_HIGH 3, ADC_CLK_LOW 5, BASE_CLK_CTRL 10 and reserved 0.
        Call CLK_CTRL_Field_ADC_CLK_HIGH.SetValue(Me, CType((CType((value And &HF0UI), Long)) >> &H4, UInt16))
        Call CLK_CTRL_Field_ADC_CLK_LOW.SetValue(Me, CType((CType((value And &HFUI), Long)) >> &H0, UInt16))
        Call CLK_CTRL_Field_BASE_CLK_CTRL.SetValue(Me, CType((CType((value And &HF00UI), Long)) >> &H8, UInt16))
        Call CLK_CTRL_Field_RSV_CLK_CTRL.SetValue(Me, CType((CType((value And &HF000UI), Long)) >> &HC, UInt16))
    End Sub

#End Region ' CLK_CTRL

#Region "COMM_SPARE"
    ''' <summary>
    ''' The channel argument here only selects which numbered address property and field are used.
    ''' Each index maps to one whole 16-bit field.
    ''' </summary>
    Public Sub read_COMM_SPARE(ByRef channel As Byte)
        Dim addr As Byte = CByte(meType.GetProperty(String.Format("REG_COMM_SPARE_{0}_ADDR", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim COMM_SPARE_Field_RSV_COMM_SPARE As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_COMM_SPARE_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        Dim value As UInt32 = ReadRegister(addr)
        Call COMM_SPARE_Field_RSV_COMM_SPARE.SetValue(Me, CType((CType((value And &HFFFFUI), Long)) >> &H0, UInt16))
    End Sub

#End Region ' COMM_SPARE

#Region "CRC_RESULT"
    ''' <summary>
    ''' The stored value is copied from the register as read; nothing is computed or compared here.
    ''' </summary>
    Public Sub read_CRC_RESULT()
        Dim addr As Byte = CByte(meType.GetProperty("REG_CRC_RESULT_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim CRC_RESULT_Field_CRC_RESULT As System.Reflection.FieldInfo = meType.GetField("pvt_CRC_RESULT", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        Dim value As UInt32 = ReadRegister(addr)
        Call CRC_RESULT_Field_CRC_RESULT.SetValue(Me, CType((CType((value And &HFFFFUI), Long)) >> &H0, UInt16))
    End Sub

#End Region ' CRC_RESULT

#Region "CTRL_CFG"
    ''' <summary>
    ''' Bits 0–2 are SA_INDEX (0 to 7), bit 3 SCAN_MODE, bit 4 GLOBAL_PWD and bits 5–15 reserved.
    ''' </summary>
    Public Sub read_CTRL_CFG()
        Dim addr As Byte = CByte(meType.GetProperty("REG_CTRL_CFG_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim CTRL_CFG_Field_GLOBAL_PWD As System.Reflection.FieldInfo = meType.GetField("pvt_GLOBAL_PWD", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CTRL_CFG_Field_RSV_GLOBAL As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_GLOBAL", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CTRL_CFG_Field_SA_INDEX As System.Reflection.FieldInfo = meType.GetField("pvt_SA_INDEX", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim CTRL_CFG_Field_SCAN_MODE As System.Reflection.FieldInfo = meType.GetField("pvt_SCAN_MODE", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        Dim value As UInt32 = ReadRegister(addr)
        Call CTRL_CFG_Field_GLOBAL_PWD.SetValue(Me, CType((CType((value And &H10UI), Long)) >> &H4, UInt16))
        ' The reserved field is eleven bits wide, so &HFFE0 shifted right by 5 gives its maximum
        ' of 2047.
        Call CTRL_CFG_Field_RSV_GLOBAL.SetValue(Me, CType((CType((value And &HFFE0UI), Long)) >> &H5, UInt16))
        Call CTRL_CFG_Field_SA_INDEX.SetValue(Me, CType((CType((value And &H7UI), Long)) >> &H0, UInt16))
        Call CTRL_CFG_Field_SCAN_MODE.SetValue(Me, CType((CType((value And &H8UI), Long)) >> &H3, UInt16))
    End Sub

#End Region ' CTRL_CFG

#Region "MO_MEM_ACT"
    ''' <summary>
    ''' Bits 0–4 are reserved, bits 5–12 ACTIVE_LUT_STATE and bits 13–15 ACTIVE_MODE.
    ''' </summary>
    Public Sub read_MO_MEM_ACT()
        Dim addr As Byte = CByte(meType.GetProperty("REG_MO_MEM_ACT_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim MO_MEM_ACT_Field_ACTIVE_LUT_STATE As System.Reflection.FieldInfo = meType.GetField("pvt_ACTIVE_LUT_STATE", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim MO_MEM_ACT_Field_ACTIVE_MODE As System.Reflection.FieldInfo = meType.GetField("pvt_ACTIVE_MODE", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim MO_MEM_ACT_Field_RSV_ACTIVE As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_ACTIVE", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        Dim value As UInt32 = ReadRegister(addr)
        ' ACTIVE_LUT_STATE is eight bits, so &H1FE0 shifted by 5 gives 255. For &H6040 this line
        ' yields 2 and the next yields ACTIVE_MODE 3.
        Call MO_MEM_ACT_Field_ACTIVE_LUT_STATE.SetValue(Me, CType((CType((value And &H1FE0UI), Long)) >> &H5, UInt16))
        Call MO_MEM_ACT_Field_ACTIVE_MODE.SetValue(Me, CType((CType((value And &HE000UI), Long)) >> &HD, UInt16))
        Call MO_MEM_ACT_Field_RSV_ACTIVE.SetValue(Me, CType((CType((value And &H1FUI), Long)) >> &H0, UInt16))
    End Sub

#End Region ' MO_MEM_ACT

#Region "PCM_CTRL"
    ''' <summary>
    ''' Bit 0 is PCM_START, bits 1–2 PCM_CH_SEL, bits 3–6 PCM_CLK_DIV and bits 7–15 reserved.
    ''' </summary>
    Public Sub read_PCM_CTRL()
        Dim addr As Byte = CByte(meType.GetProperty("REG_PCM_CTRL_ADDR", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim PCM_CTRL_Field_PCM_CH_SEL As System.Reflection.FieldInfo = meType.GetField("pvt_PCM_CH_SEL", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim PCM_CTRL_Field_PCM_CLK_DIV As System.Reflection.FieldInfo = meType.GetField("pvt_PCM_CLK_DIV", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim PCM_CTRL_Field_PCM_START As System.Reflection.FieldInfo = meType.GetField("pvt_PCM_START", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim PCM_CTRL_Field_RSV_PCM_CTRL As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_PCM_CTRL", BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        Dim value As UInt32 = ReadRegister(addr)
        Call PCM_CTRL_Field_PCM_CH_SEL.SetValue(Me, CType((CType((value And &H6UI), Long)) >> &H1, UInt16))
        ' Example: &H0053 gives PCM_CLK_DIV 10 (&H50 shifted right by 3), PCM_CH_SEL 1 and
        ' PCM_START 1.
        Call PCM_CTRL_Field_PCM_CLK_DIV.SetValue(Me, CType((CType((value And &H78UI), Long)) >> &H3, UInt16))
        Call PCM_CTRL_Field_PCM_START.SetValue(Me, CType((CType((value And &H1UI), Long)) >> &H0, UInt16))
        Call PCM_CTRL_Field_RSV_PCM_CTRL.SetValue(Me, CType((CType((value And &HFF80UI), Long)) >> &H7, UInt16))
    End Sub

#End Region ' PCM_CTRL

#Region "PCM_DATA"
    ''' <summary>
    ''' Bits 0–11 of each channel's register are PCM_DATA and bits 12–15 are reserved.
    ''' </summary>
    Public Sub read_PCM_DATA(ByRef channel As Byte)
        Dim addr As Byte = CByte(meType.GetProperty(String.Format("REG_PCM_DATA_{0}_ADDR", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).GetValue(Me))
        Dim PCM_DATA_Field_PCM_DATA As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_PCM_DATA_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Dim PCM_DATA_Field_RSV_PCM_DATA As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_RSV_PCM_DATA_{0}", channel), BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)


        Dim value As UInt32 = ReadRegister(addr)
        ' PCM_DATA is stored unsigned with no sign extension, so &H0FFF gives 4095, never a
        ' negative number.
        Call PCM_DATA_Field_PCM_DATA.SetValue(Me, CType((CType((value And &HFFFUI), Long)) >> &H0, UInt16))
        Call PCM_DATA_Field_RSV_PCM_DATA.SetValue(Me, CType((CType((value And &HF000UI), Long)) >> &HC, UInt16))
    End Sub

#End Region ' PCM_DATA

#End Region ' Reading Register

#End Region ' Other Registers

#End Region ' Member Function (Methods)

End Class
