' Exposes chip register fields as change-notifying properties and packs cached field values into
' register words for the device. Each setter stores its value in a pvt_ backing field, writes the
' register holding that field when IoInterface is open, then raises PropertyChanged. Each getter
' first refreshes the backing field from the device when the interface is open; otherwise it
' returns the cached value. The write_ functions find the register address and the field backing
' stores by name through reflection on meType. They record each field's name and value in a list
' that starts with the register address, mask and shift the fields into one word, and send it
' through WriteRegister.
Option Explicit On
Option Strict Off

Imports System.Runtime.InteropServices
Imports System.Reflection

Partial Public Class F65xx
    Implements System.ComponentModel.INotifyPropertyChanged



    ''' <summary>
    ''' PDET_IBIAS_8 and PDET_EN_8 both go through write_PDET_CTRL(8) and read_PDET_CTRL(8), so a
    ''' change to either one writes the same channel 8 PDET_CTRL register.
    ''' </summary>
    Public Property PDET_IBIAS_8() As UInt16
        Set(value As UInt16)
            ' The backing field is assigned before anything else. With no interface open, this
            ' cached value is the only thing that changes, and the getter keeps returning it until
            ' a device is open.
            pvt_PDET_IBIAS_8 = value
            ' The device write is skipped while the interface is closed, and this setter never
            ' sends the value again later.
            If IoInterface.IsOpen Then write_PDET_CTRL(8)
            ' The notification is raised whether or not the device write happened, so bound views
            ' update even when offline.
            NotifyPropertyChanged("PDET_IBIAS_8")
        End Set
        Get
            ' Each get is a device read while the interface is open. Reading PDET_IBIAS_8 and then
            ' PDET_EN_8 reads the same register twice.
            If IoInterface.IsOpen Then read_PDET_CTRL(8)
            Return pvt_PDET_IBIAS_8
        End Get
    End Property
    ''' <summary>
    ''' Same register and read/write calls as PDET_IBIAS_8; only the backing field and the notified
    ''' name differ.
    ''' </summary>
    Public Property PDET_EN_8() As UInt16
        Set(value As UInt16)
            pvt_PDET_EN_8 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(8)
            NotifyPropertyChanged("PDET_EN_8")
        End Set
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(8)
            Return pvt_PDET_EN_8
        End Get
    End Property
    ''' <summary>
    ''' The channel 8 spare field goes through write_CH_SPARE(8) and read_CH_SPARE(8) with the same
    ''' store, write, notify order as the other setters.
    ''' </summary>
    Public Overloads Property RSV_SPARE_8() As UInt16
        Set(ByVal Value As UInt16)
            pvt_RSV_SPARE_8 = Value
            If IoInterface.IsOpen Then write_CH_SPARE(8)
            NotifyPropertyChanged("RSV_SPARE_8")
        End Set
        Get
            If IoInterface.IsOpen Then read_CH_SPARE(8)
            Return pvt_RSV_SPARE_8

        End Get
    End Property

    ''' <summary>
    ''' The eight RSV_COMM_SPARE_n properties differ only in the index passed to write_COMM_SPARE
    ''' and read_COMM_SPARE, which matches the number in their name.
    ''' </summary>
    Public Property RSV_COMM_SPARE_1() As UInt16
        Set(ByVal Value As UInt16)
            pvt_RSV_COMM_SPARE_1 = Value
            If IoInterface.IsOpen Then write_COMM_SPARE(1)
            NotifyPropertyChanged("RSV_COMM_SPARE_1")
        End Set
        Get
            If IoInterface.IsOpen Then read_COMM_SPARE(1)
            Return pvt_RSV_COMM_SPARE_1
        End Get
    End Property

    Public Property RSV_COMM_SPARE_2() As UInt16
        Set(ByVal Value As UInt16)
            pvt_RSV_COMM_SPARE_2 = Value
            If IoInterface.IsOpen Then write_COMM_SPARE(2)
            NotifyPropertyChanged("RSV_COMM_SPARE_2")
        End Set
        Get
            If IoInterface.IsOpen Then read_COMM_SPARE(2)
            Return pvt_RSV_COMM_SPARE_2
        End Get
    End Property

    Public Property RSV_COMM_SPARE_3() As UInt16
        Set(ByVal Value As UInt16)
            pvt_RSV_COMM_SPARE_3 = Value
            If IoInterface.IsOpen Then write_COMM_SPARE(3)
            NotifyPropertyChanged("RSV_COMM_SPARE_3")
        End Set
        Get
            If IoInterface.IsOpen Then read_COMM_SPARE(3)
            Return pvt_RSV_COMM_SPARE_3
        End Get
    End Property

    Public Property RSV_COMM_SPARE_4() As UInt16
        Set(ByVal Value As UInt16)
            pvt_RSV_COMM_SPARE_4 = Value
            If IoInterface.IsOpen Then write_COMM_SPARE(4)
            NotifyPropertyChanged("RSV_COMM_SPARE_4")
        End Set
        Get
            If IoInterface.IsOpen Then read_COMM_SPARE(4)
            Return pvt_RSV_COMM_SPARE_4
        End Get
    End Property

    Public Property RSV_COMM_SPARE_5() As UInt16
        Set(ByVal Value As UInt16)
            pvt_RSV_COMM_SPARE_5 = Value
            If IoInterface.IsOpen Then write_COMM_SPARE(5)
            NotifyPropertyChanged("RSV_COMM_SPARE_5")
        End Set
        Get
            If IoInterface.IsOpen Then read_COMM_SPARE(5)
            Return pvt_RSV_COMM_SPARE_5
        End Get
    End Property

    Public Property RSV_COMM_SPARE_6() As UInt16
        Set(ByVal Value As UInt16)
            pvt_RSV_COMM_SPARE_6 = Value
            If IoInterface.IsOpen Then write_COMM_SPARE(6)
            NotifyPropertyChanged("RSV_COMM_SPARE_6")
        End Set
        Get
            If IoInterface.IsOpen Then read_COMM_SPARE(6)
            Return pvt_RSV_COMM_SPARE_6
        End Get
    End Property

    Public Property RSV_COMM_SPARE_7() As UInt16
        Set(ByVal Value As UInt16)
            pvt_RSV_COMM_SPARE_7 = Value
            If IoInterface.IsOpen Then write_COMM_SPARE(7)
            NotifyPropertyChanged("RSV_COMM_SPARE_7")
        End Set
        Get
            If IoInterface.IsOpen Then read_COMM_SPARE(7)
            Return pvt_RSV_COMM_SPARE_7
        End Get
    End Property

    Public Property RSV_COMM_SPARE_8() As UInt16
        Set(ByVal Value As UInt16)
            pvt_RSV_COMM_SPARE_8 = Value
            If IoInterface.IsOpen Then write_COMM_SPARE(8)
            NotifyPropertyChanged("RSV_COMM_SPARE_8")
        End Set
        Get
            If IoInterface.IsOpen Then read_COMM_SPARE(8)
            Return pvt_RSV_COMM_SPARE_8
        End Get
    End Property

    ''' <summary>
    ''' Read-only, so there is no setter and no notification. pvt_RSV_PCM_CTRL changes only through
    ''' read_PCM_CTRL, and only while the interface is open.
    ''' </summary>
    Public ReadOnly Property RSV_PCM_CTRL() As UInt16
        Get
            If IoInterface.IsOpen Then read_PCM_CTRL()
            Return pvt_RSV_PCM_CTRL
        End Get
    End Property

    ''' <summary>
    ''' PCM_CLK_DIV, PCM_CH_SEL and PCM_START all use the parameterless write_PCM_CTRL and
    ''' read_PCM_CTRL, so setting any one of them causes a write of that same register.
    ''' </summary>
    Public Property PCM_CLK_DIV() As UInt16
        Set(ByVal Value As UInt16)
            pvt_PCM_CLK_DIV = Value
            If IoInterface.IsOpen Then write_PCM_CTRL()
            NotifyPropertyChanged("PCM_CLK_DIV")
        End Set
        Get
            If IoInterface.IsOpen Then read_PCM_CTRL()
            Return pvt_PCM_CLK_DIV
        End Get
    End Property

    Public Property PCM_CH_SEL() As UInt16
        Set(ByVal Value As UInt16)
            pvt_PCM_CH_SEL = Value
            If IoInterface.IsOpen Then write_PCM_CTRL()
            NotifyPropertyChanged("PCM_CH_SEL")
        End Set
        Get
            If IoInterface.IsOpen Then read_PCM_CTRL()
            Return pvt_PCM_CH_SEL
        End Get
    End Property

    ''' <summary>
    ''' PCM_START follows the same store, write, notify order; setting it writes the PCM_CTRL
    ''' register again even if the value is unchanged.
    ''' </summary>
    Public Property PCM_START() As UInt16
        Set(ByVal Value As UInt16)
            pvt_PCM_START = Value
            If IoInterface.IsOpen Then write_PCM_CTRL()
            NotifyPropertyChanged("PCM_START")
        End Set
        Get
            If IoInterface.IsOpen Then read_PCM_CTRL()
            Return pvt_PCM_START
        End Get
    End Property

    ''' <summary>
    ''' RSV_PCM_DATA_1 and PCM_DATA_1 are both refreshed by read_PCM_DATA(1). Reading the pair costs
    ''' two device reads of the same register.
    ''' </summary>
    Public ReadOnly Property RSV_PCM_DATA_1() As UInt16
        Get
            If IoInterface.IsOpen Then read_PCM_DATA(1)
            Return pvt_RSV_PCM_DATA_1
        End Get
    End Property


    Public ReadOnly Property PCM_DATA_1() As UInt16
        Get
            If IoInterface.IsOpen Then read_PCM_DATA(1)
            Return pvt_PCM_DATA_1
        End Get
    End Property


    ''' <summary>
    ''' Index 2 of the same pattern: RSV_PCM_DATA_2 and PCM_DATA_2 share read_PCM_DATA(2).
    ''' </summary>
    Public ReadOnly Property RSV_PCM_DATA_2() As UInt16
        Get
            If IoInterface.IsOpen Then read_PCM_DATA(2)
            Return pvt_RSV_PCM_DATA_2
        End Get
    End Property


    Public ReadOnly Property PCM_DATA_2() As UInt16
        Get
            If IoInterface.IsOpen Then read_PCM_DATA(2)
            Return pvt_PCM_DATA_2
        End Get
    End Property


    ''' <summary>
    ''' Index 3 of the same pattern: RSV_PCM_DATA_3 and PCM_DATA_3 share read_PCM_DATA(3).
    ''' </summary>
    Public ReadOnly Property RSV_PCM_DATA_3() As UInt16
        Get
            If IoInterface.IsOpen Then read_PCM_DATA(3)
            Return pvt_RSV_PCM_DATA_3
        End Get
    End Property


    Public ReadOnly Property PCM_DATA_3() As UInt16
        Get
            If IoInterface.IsOpen Then read_PCM_DATA(3)
            Return pvt_PCM_DATA_3
        End Get
    End Property

    'ADC control register
    Public Function write_ADC_CTRL() As List(Of KeyValuePair(Of String, UInt16))
        ' The returned list records what was written, one entry per field, in the order the fields
        ' are added below.
        Dim fld_values As New List(Of KeyValuePair(Of String, UInt16))
        ' If no property named REG_ADC_CTRL_ADDR exists, GetProperty returns Nothing and GetValue
        ' throws NullReferenceException. Option Strict Off lets the Object result narrow to Byte
        ' implicitly, which throws OverflowException for a value above 255.
        Dim reg_addr As Byte = meType.GetProperty("REG_ADC_CTRL_ADDR", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Me)

        ' The first list entry is always the register address under the key REGISTER, ahead of the
        ' field entries.
        fld_values.Add(New KeyValuePair(Of String, UInt16)("REGISTER", reg_addr))

        Dim FIELD_OSC_EN As System.Reflection.FieldInfo = meType.GetField("pvt_OSC_EN", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        ' A missing pvt_OSC_EN field makes GetField return Nothing, so this line throws. The list
        ' gets the raw cached value, not the masked bits that go into the register word.
        Dim _OSC_EN As UInt16 = FIELD_OSC_EN.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("OSC_EN", _OSC_EN))

        Dim FIELD_OSC_FREQ As System.Reflection.FieldInfo = meType.GetField("pvt_OSC_FREQ", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _OSC_FREQ As UInt16 = FIELD_OSC_FREQ.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("OSC_FREQ", _OSC_FREQ))

        Dim FIELD_PDET_1 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_1", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _PDET_1 As UInt16 = FIELD_PDET_1.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("PDET_1", _PDET_1))

        Dim FIELD_PDET_2 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_2", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _PDET_2 As UInt16 = FIELD_PDET_2.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("PDET_2", _PDET_2))

        Dim FIELD_PDET_3 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_3", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _PDET_3 As UInt16 = FIELD_PDET_3.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("PDET_3", _PDET_3))

        Dim FIELD_PDET_4 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_4", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _PDET_4 As UInt16 = FIELD_PDET_4.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("PDET_4", _PDET_4))

        Dim FIELD_PDET_5 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_5", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _PDET_5 As UInt16 = FIELD_PDET_5.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("PDET_5", _PDET_5))

        Dim FIELD_PDET_6 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_6", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _PDET_6 As UInt16 = FIELD_PDET_6.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("PDET_6", _PDET_6))

        Dim FIELD_PDET_7 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_7", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _PDET_7 As UInt16 = FIELD_PDET_7.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("PDET_7", _PDET_7))

        Dim FIELD_PDET_8 As System.Reflection.FieldInfo = meType.GetField("pvt_PDET_8", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _PDET_8 As UInt16 = FIELD_PDET_8.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("PDET_8", _PDET_8))

        ' The reserved field is read from pvt_RSV_ADC_CTRL2 but recorded under the key
        ' RSV_ADC_CTRL. Its three bits land at 13 to 15.
        Dim FIELD_RSV_ADC_CTRL2 As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_ADC_CTRL2", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _RSV_ADC_CTRL2 As UInt16 = FIELD_RSV_ADC_CTRL2.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("RSV_ADC_CTRL", _RSV_ADC_CTRL2))

        Dim FIELD_TEMP As System.Reflection.FieldInfo = meType.GetField("pvt_TEMP", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _TEMP As UInt16 = FIELD_TEMP.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("TEMP", _TEMP))

        Dim FIELD_TEST_MUX As System.Reflection.FieldInfo = meType.GetField("pvt_TEST_MUX", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _TEST_MUX As UInt16 = FIELD_TEST_MUX.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("TEST_MUX", _TEST_MUX))

        ' Layout: PDET_1 to PDET_8 fill bits 0 to 7, TEMP bit 8, TEST_MUX bit 9, OSC_EN bit 10,
        ' OSC_FREQ bits 11 to 12, and reserved bits 13 to 15. The masked fields never overlap, so
        ' + acts as bitwise Or. Each field is masked before shifting, so out-of-range values are
        ' cut down: OSC_FREQ 5 And 3 gives 1. Example: OSC_EN 1, OSC_FREQ 2 and PDET_1 1 give
        ' &H400 + &H1000 + &H1 = &H1401.
        Dim reg_value As UInt32 = (((CUInt(FIELD_OSC_EN.GetValue(Me)) And &H1UI) << 10) + _
                                      ((CUInt(FIELD_OSC_FREQ.GetValue(Me)) And &H3UI) << 11) + _
                                      ((CUInt(FIELD_PDET_1.GetValue(Me)) And &H1UI) << 0) + _
                                      ((CUInt(FIELD_PDET_2.GetValue(Me)) And &H1UI) << 1) + _
                                      ((CUInt(FIELD_PDET_3.GetValue(Me)) And &H1UI) << 2) + _
                                      ((CUInt(FIELD_PDET_4.GetValue(Me)) And &H1UI) << 3) + _
                                      ((CUInt(FIELD_PDET_5.GetValue(Me)) And &H1UI) << 4) + _
                                      ((CUInt(FIELD_PDET_6.GetValue(Me)) And &H1UI) << 5) + _
                                      ((CUInt(FIELD_PDET_7.GetValue(Me)) And &H1UI) << 6) + _
                                      ((CUInt(FIELD_PDET_8.GetValue(Me)) And &H1UI) << 7) + _
                                      ((CUInt(FIELD_RSV_ADC_CTRL2.GetValue(Me)) And &H7UI) << 13) + _
                                      ((CUInt(FIELD_TEMP.GetValue(Me)) And &H1UI) << 8) + _
                                      ((CUInt(FIELD_TEST_MUX.GetValue(Me)) And &H1UI) << 9) + _
                                      &H0UI)
        '   Now that we've assembled the register value, write it .....
        WriteRegister(reg_addr, reg_value, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
        ' No check of IoInterface.IsOpen is made here, so callers must decide whether a device
        ' write is wanted. Any result of WriteRegister is not passed back.
        Return (fld_values)
    End Function

    'ADC_TEST register
    Public Function write_ADC_TEST() As List(Of KeyValuePair(Of String, UInt16))
        Dim fld_values As New List(Of KeyValuePair(Of String, UInt16))
        ' The address lookup has the same failure cases as in write_ADC_CTRL: a missing property
        ' throws NullReferenceException, and a value above 255 throws OverflowException.
        Dim reg_addr As Byte = meType.GetProperty("REG_ADC_TEST_ADDR", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Me)

        fld_values.Add(New KeyValuePair(Of String, UInt16)("REGISTER", reg_addr))
        ' Each FieldInfo is kept so the same field can be read a second time when the register
        ' word is assembled below.
        Dim FIELD_ADC_I_X2 As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_I_X2", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _ADC_I_X2 As UInt16 = FIELD_ADC_I_X2.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("ADC_I_X2", _ADC_I_X2))

        Dim FIELD_AOUT_EN As System.Reflection.FieldInfo = meType.GetField("pvt_AOUT_EN", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _AOUT_EN As UInt16 = FIELD_AOUT_EN.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("AOUT_EN", _AOUT_EN))

        Dim FIELD_AOUT_SEL As System.Reflection.FieldInfo = meType.GetField("pvt_AOUT_SEL", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _AOUT_SEL As UInt16 = FIELD_AOUT_SEL.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("AOUT_SEL", _AOUT_SEL))

        Dim FIELD_CHOPPER_EN As System.Reflection.FieldInfo = meType.GetField("pvt_CHOPPER_EN", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _CHOPPER_EN As UInt16 = FIELD_CHOPPER_EN.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("CHOPPER_EN", _CHOPPER_EN))

        Dim FIELD_RSV_ADC_TEST As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_ADC_TEST", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _RSV_ADC_TEST As UInt16 = FIELD_RSV_ADC_TEST.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("RSV_ADC_TEST", _RSV_ADC_TEST))

        Dim FIELD_TD_LSB As System.Reflection.FieldInfo = meType.GetField("pvt_TD_LSB", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _TD_LSB As UInt16 = FIELD_TD_LSB.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)("TD_LSB", _TD_LSB))


        ' Layout: ADC_I_X2 bit 0, CHOPPER_EN bit 1, TD_LSB bit 2, AOUT_EN bit 3, AOUT_SEL bits 4
        ' to 5, and RSV_ADC_TEST bits 6 to 15 under mask &H3FF. Example: AOUT_EN 1 and AOUT_SEL 3
        ' with the rest zero give &H8 + &H30 = &H38. A reserved value of &H401 keeps only &H1,
        ' which becomes &H40.
        Dim reg_value As UInt32 = (((CUInt(FIELD_ADC_I_X2.GetValue(Me)) And &H1UI) << 0) + _
                                      ((CUInt(FIELD_AOUT_EN.GetValue(Me)) And &H1UI) << 3) + _
                                      ((CUInt(FIELD_AOUT_SEL.GetValue(Me)) And &H3UI) << 4) + _
                                      ((CUInt(FIELD_CHOPPER_EN.GetValue(Me)) And &H1UI) << 1) + _
                                      ((CUInt(FIELD_RSV_ADC_TEST.GetValue(Me)) And &H3FFUI) << 6) + _
                                      ((CUInt(FIELD_TD_LSB.GetValue(Me)) And &H1UI) << 2) + _
                                     &H0UI)
        '   Now that we've assembled the register value, write it .....
        WriteRegister(reg_addr, reg_value, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
        ' The list holds REGISTER plus six fields, each with its unmasked cached value.
        Return (fld_values)
    End Function

    'CH_BIAS_X register
    Public Function write_CH_BIAS(ByRef channel As Byte) As List(Of KeyValuePair(Of String, UInt16))
        Dim fld_values As New List(Of KeyValuePair(Of String, UInt16))
        ' The channel number is formatted into every member name, so channel 3 looks up
        ' REG_CH_BIAS_3_ADDR and pvt_CH_BIAS_3. A channel with no such members makes the lookup
        ' return Nothing and throw. The ByRef channel is only read here.
        Dim reg_addr As Byte = meType.GetProperty(String.Format("REG_CH_BIAS_{0}_ADDR", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Me)

        fld_values.Add(New KeyValuePair(Of String, UInt16)("REGISTER", reg_addr))
        Dim FIELD_CH_BIAS As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_CH_BIAS_{0}", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _CH_BIAS As UInt16 = FIELD_CH_BIAS.GetValue(Me)
        ' The list keys carry the channel suffix too, such as CH_BIAS_3, so lists from different
        ' channels stay distinguishable.
        fld_values.Add(New KeyValuePair(Of String, UInt16)(String.Format("CH_BIAS_{0}", channel), _CH_BIAS))

        Dim FIELD_DR_BIAS As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_DR_BIAS_{0}", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _DR_BIAS As UInt16 = FIELD_DR_BIAS.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)(String.Format("DR_BIAS_{0}", channel), _DR_BIAS))

        Dim FIELD_PA_BIAS As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_PA_BIAS_{0}", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _PA_BIAS As UInt16 = FIELD_PA_BIAS.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)(String.Format("PA_BIAS_{0}", channel), _PA_BIAS))

        Dim FIELD_PS_BIAS As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_PS_BIAS_{0}", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _PS_BIAS As UInt16 = FIELD_PS_BIAS.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)(String.Format("PS_BIAS_{0}", channel), _PS_BIAS))

        Dim FIELD_VGA1_BIAS As System.Reflection.FieldInfo = meType.GetField(String.Format("pvt_VGA1_BIAS_{0}", channel), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Dim _VGA1_BIAS As UInt16 = FIELD_VGA1_BIAS.GetValue(Me)
        fld_values.Add(New KeyValuePair(Of String, UInt16)(String.Format("VGA1_BIAS_{0}", channel), _VGA1_BIAS))

        ' Layout: CH_BIAS bits 0 to 2, VGA1_BIAS bits 3 to 5, PS_BIAS bits 6 to 8, DR_BIAS bits 9
        ' to 11, and PA_BIAS bits 12 to 15 under a four-bit mask. Example: CH_BIAS 5 and PA_BIAS
        ' &HA with the rest zero give &H5 + &HA000 = &HA005. A CH_BIAS of 9 keeps only 9 And 7 =
        ' 1.
        Dim reg_value As UInt32 = (((CUInt(FIELD_CH_BIAS.GetValue(Me)) And &H7UI) << 0) + _
                                      ((CUInt(FIELD_DR_BIAS.GetValue(Me)) And &H7UI) << 9) + _
                                      ((CUInt(FIELD_PA_BIAS.GetValue(Me)) And &HFUI) << 12) + _
                                      ((CUInt(FIELD_PS_BIAS.GetValue(Me)) And &H7UI) << 6) + _
                                      ((CUInt(FIELD_VGA1_BIAS.GetValue(Me)) And &H7UI) << 3) + _
                                     &H0UI)
        '   Now that we've assembled the register value, write it .....
        WriteRegister(reg_addr, reg_value, F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE, F65XX_SPI_MODE.LOCAL_REG_WRITE)
        ' The list holds the address and the five channel fields, and WriteRegister has already
        ' been called by the time it is returned.
        Return (fld_values)
    End Function

End Class
