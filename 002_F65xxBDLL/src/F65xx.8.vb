' Presents a set of UShort fields, grouped under the numbers 2, 3 and 4, as bindable properties
' whose getters and setters go through the group routines read_CH_BIAS, read_CH_CTRL, read_CH_SET,
' read_CH_MISC_CTRL, read_PDET_CTRL and read_CH_SPARE and their write_ counterparts. Each getter
' calls its group's read routine with the group number, but only when IoInterface is open, and
' then returns the matching pvt_ field. Each setter stores the value in that pvt_ field, calls the
' group's write routine when the interface is open, and then raises NotifyPropertyChanged with the
' property's own name. The write routines receive only the group number, so whatever they send has
' to come from the stored pvt_ fields; the properties of one group therefore share state, and a
' setter must store before it writes. The DR_MSB_VGA_SET properties are packed views that split
' one value into the DR_SET_MSB and VGA_SET fields of the same group.
Imports System.ComponentModel

Partial Public Class F65xx
    Implements INotifyPropertyChanged

#Region "  V A R S  :  P R O P E R T I E S "

    ''' <summary>
    ''' CH_BIAS_2 is served by the read_CH_BIAS/write_CH_BIAS pair with argument 2. PA_BIAS,
    ''' DR_BIAS, PS_BIAS, VGA1_BIAS and CH_BIAS use the same pair for groups 3 and 4.
    ''' </summary>
    Public Property CH_BIAS_2 As UShort
        Get
            ' The read runs on every get, so a view that reads several fields of one group makes
            ' one read_CH_BIAS call per field. When IoInterface is closed no call is made, and the
            ' getter returns whatever was last stored.
            If IoInterface.IsOpen Then read_CH_BIAS(2)
            Return pvt_CH_BIAS_2
        End Get
        Set(value As UShort)
            ' The value is stored before the write because write_CH_BIAS receives only the number
            ' 2; the new value can reach it only through the stored field.
            pvt_CH_BIAS_2 = value
            ' When IoInterface is closed the value is kept only in memory. Nothing in this setter
            ' sends it again later, once the interface opens.
            If IoInterface.IsOpen Then write_CH_BIAS(2)
            ' The notification is raised whether or not the write ran, so bound views show the
            ' stored value even while the interface is closed. The string must match the property
            ' name exactly, or bindings to it will not refresh.
            NotifyPropertyChanged("CH_BIAS_2")
        End Set
    End Property

    ''' <summary>
    ''' PA_MODE_2 and the twelve properties after it, through VGA1_EN_2, all go through
    ''' read_CH_CTRL(2) and write_CH_CTRL(2). Setting any one of them triggers the same
    ''' write_CH_CTRL(2) call.
    ''' </summary>
    Public Property PA_MODE_2 As UShort
        Get
            ' Reading PA_MODE_2 calls the same read_CH_CTRL(2) refresh as every other group-2
            ' CH_CTRL field. Reading all thirteen in a row therefore costs thirteen calls.
            If IoInterface.IsOpen Then read_CH_CTRL(2)
            Return pvt_PA_MODE_2
        End Get
        Set(value As UShort)
            pvt_PA_MODE_2 = value
            If IoInterface.IsOpen Then write_CH_CTRL(2)
            NotifyPropertyChanged("PA_MODE_2")
        End Set
    End Property

    Public Property RSV_CTRL_2 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(2)
            Return pvt_RSV_CTRL_2
        End Get
        Set(value As UShort)
            pvt_RSV_CTRL_2 = value
            If IoInterface.IsOpen Then write_CH_CTRL(2)
            NotifyPropertyChanged("RSV_CTRL_2")
        End Set
    End Property

    Public Property PA_PT_BG_2 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(2)
            Return pvt_PA_PT_BG_2
        End Get
        Set(value As UShort)
            pvt_PA_PT_BG_2 = value
            If IoInterface.IsOpen Then write_CH_CTRL(2)
            NotifyPropertyChanged("PA_PT_BG_2")
        End Set
    End Property

    ''' <summary>
    ''' DR_SET_LSB_2 is refreshed and written through the CH_CTRL routines, while DR_SET_MSB_2 goes
    ''' through the CH_SET routines. Changing both fields therefore takes two setters and two
    ''' different write calls.
    ''' </summary>
    Public Property DR_SET_LSB_2 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(2)
            Return pvt_DR_SET_LSB_2
        End Get
        Set(value As UShort)
            pvt_DR_SET_LSB_2 = value
            If IoInterface.IsOpen Then write_CH_CTRL(2)
            NotifyPropertyChanged("DR_SET_LSB_2")
        End Set
    End Property

    Public Property PS_MODE_2 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(2)
            Return pvt_PS_MODE_2
        End Get
        Set(value As UShort)
            pvt_PS_MODE_2 = value
            If IoInterface.IsOpen Then write_CH_CTRL(2)
            NotifyPropertyChanged("PS_MODE_2")
        End Set
    End Property

    Public Property PS_TRIM_2 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(2)
            Return pvt_PS_TRIM_2
        End Get
        Set(value As UShort)
            pvt_PS_TRIM_2 = value
            If IoInterface.IsOpen Then write_CH_CTRL(2)
            NotifyPropertyChanged("PS_TRIM_2")
        End Set
    End Property

    Public Property CH_MODE_2 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(2)
            Return pvt_CH_MODE_2
        End Get
        Set(value As UShort)
            pvt_CH_MODE_2 = value
            If IoInterface.IsOpen Then write_CH_CTRL(2)
            NotifyPropertyChanged("CH_MODE_2")
        End Set
    End Property

    '---------------------------------------------------------------------------

    Public Property DR_MODE_2 As UShort
        Get
            ' Despite the separator above, DR_MODE_2 through VGA1_EN_2 belong to the same CH_CTRL
            ' group as the fields before them. They use the same read and write calls with 2.
            If IoInterface.IsOpen Then read_CH_CTRL(2)
            Return pvt_DR_MODE_2
        End Get
        Set(value As UShort)
            pvt_DR_MODE_2 = value
            If IoInterface.IsOpen Then write_CH_CTRL(2)
            NotifyPropertyChanged("DR_MODE_2")
        End Set
    End Property

    Public Property VGA1_MODE_2 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(2)
            Return pvt_VGA1_MODE_2
        End Get
        Set(value As UShort)
            pvt_VGA1_MODE_2 = value
            If IoInterface.IsOpen Then write_CH_CTRL(2)
            NotifyPropertyChanged("VGA1_MODE_2")
        End Set
    End Property

    Public Property PA_EN_2 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(2)
            Return pvt_PA_EN_2
        End Get
        Set(value As UShort)
            pvt_PA_EN_2 = value
            If IoInterface.IsOpen Then write_CH_CTRL(2)
            NotifyPropertyChanged("PA_EN_2")
        End Set
    End Property

    Public Property DR_EN_2 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(2)
            Return pvt_DR_EN_2
        End Get
        Set(value As UShort)
            pvt_DR_EN_2 = value
            If IoInterface.IsOpen Then write_CH_CTRL(2)
            NotifyPropertyChanged("DR_EN_2")
        End Set
    End Property

    Public Property PS_EN_2 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(2)
            Return pvt_PS_EN_2
        End Get
        Set(value As UShort)
            pvt_PS_EN_2 = value
            If IoInterface.IsOpen Then write_CH_CTRL(2)
            NotifyPropertyChanged("PS_EN_2")
        End Set
    End Property

    Public Property VGA1_EN_2 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(2)
            Return pvt_VGA1_EN_2
        End Get
        Set(value As UShort)
            pvt_VGA1_EN_2 = value
            If IoInterface.IsOpen Then write_CH_CTRL(2)
            NotifyPropertyChanged("VGA1_EN_2")
        End Set
    End Property

    '---------------------------------------------------------------------------

    Public Property PS_SET_2 As UShort
        Get
            ' PS_SET_2, DR_SET_MSB_2, VGA_SET_2, DR_MSB_VGA_SET_2 and CH_PWD_2 form the CH_SET
            ' group for 2. Each is refreshed by read_CH_SET(2) and sent with write_CH_SET(2).
            If IoInterface.IsOpen Then read_CH_SET(2)
            Return pvt_PS_SET_2
        End Get
        Set(value As UShort)
            pvt_PS_SET_2 = value
            If IoInterface.IsOpen Then write_CH_SET(2)
            NotifyPropertyChanged("PS_SET_2")
        End Set
    End Property

    ''' <summary>
    ''' DR_SET_MSB_2 shares its stored field with DR_MSB_VGA_SET_2. Setting the packed property
    ''' overwrites this field with bits 7 and 8 of the packed value, and this field supplies bits 7
    ''' and up of the packed getter's result.
    ''' </summary>
    Public Property DR_SET_MSB_2 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(2)
            Return pvt_DR_SET_MSB_2
        End Get
        Set(value As UShort)
            pvt_DR_SET_MSB_2 = value
            If IoInterface.IsOpen Then write_CH_SET(2)
            NotifyPropertyChanged("DR_SET_MSB_2")
        End Set
    End Property

    ''' <summary>
    ''' VGA_SET_2 is the low seven bits of DR_MSB_VGA_SET_2. Setting the packed property replaces
    ''' this field with value And 127.
    ''' </summary>
    Public Property VGA_SET_2 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(2)
            Return pvt_VGA_SET_2
        End Get
        Set(value As UShort)
            pvt_VGA_SET_2 = value
            If IoInterface.IsOpen Then write_CH_SET(2)
            NotifyPropertyChanged("VGA_SET_2")
        End Set
    End Property

    ''' <summary>
    ''' Packed view of DR_SET_MSB_2 and VGA_SET_2: bits 0 to 6 carry VGA_SET and bits 7 and 8 carry
    ''' DR_SET_MSB. Setting through it updates both fields with a single write_CH_SET(2) call
    ''' instead of two.
    ''' </summary>
    Public Property DR_MSB_VGA_SET_2 As UShort
        Get
            ' The refresh runs first, so the packed result is built from the fields as
            ' read_CH_SET(2) leaves them rather than from the last values set.
            If IoInterface.IsOpen Then read_CH_SET(2)
            ' The result is rebuilt from the two fields instead of returning pvt_DR_MSB_VGA_SET_2.
            ' For example, DR_SET_MSB_2 = 2 and VGA_SET_2 = 44 give (2 << 7) Or 44 = 256 Or 44 =
            ' 300. A VGA_SET_2 above 127, set directly, spills into bit 7 and up, where it is ORed
            ' with the DR_SET_MSB_2 bits.
            Return CType(pvt_DR_SET_MSB_2 << 7, UInt16) Or pvt_VGA_SET_2
        End Get
        Set(value As UShort)
            ' The raw value is kept in pvt_DR_MSB_VGA_SET_2, but the getter never returns it, so
            ' bits above bit 8 are lost on the round trip. For example, setting 600 reads back as
            ' 88 if read_CH_SET leaves the fields unchanged.
            pvt_DR_MSB_VGA_SET_2 = value
            ' 384 is 0x180, the mask for bits 7 and 8; shifting right by 7 leaves a number from 0
            ' to 3. For example, 300 And 384 = 256, and 256 >> 7 = 2.
            pvt_DR_SET_MSB_2 = CType((value And 384) >> 7, UInt16)
            ' 127 is 0x7F, the low seven bits, so 300 And 127 = 44. Setting 300 therefore stores
            ' DR_SET_MSB_2 = 2 and VGA_SET_2 = 44.
            pvt_VGA_SET_2 = CType((value And 127), UInt16)
            ' Both parts are stored before the single write_CH_SET(2) call, so the write sees them
            ' together.
            If IoInterface.IsOpen Then write_CH_SET(2)
            ' Only DR_MSB_VGA_SET_2 is announced here. Bindings to DR_SET_MSB_2 and VGA_SET_2 are
            ' not told their values changed, and setting those two directly does not announce the
            ' packed property either.
            NotifyPropertyChanged("DR_MSB_VGA_SET_2")
        End Set
    End Property

    ''' <summary>
    ''' CH_PWD_2 calls the same write_CH_SET(2) as the packed and split DR_SET_MSB and VGA_SET
    ''' properties.
    ''' </summary>
    Public Property CH_PWD_2 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(2)
            Return pvt_CH_PWD_2
        End Get
        Set(value As UShort)
            pvt_CH_PWD_2 = value
            If IoInterface.IsOpen Then write_CH_SET(2)
            NotifyPropertyChanged("CH_PWD_2")
        End Set
    End Property

    '---------------------------------------------------------------------------

    Public Property RSV_MISC_CTRL_2 As UShort
        Get
            ' RSV_MISC_CTRL_2 is the only property that calls read_CH_MISC_CTRL and
            ' write_CH_MISC_CTRL with 2.
            If IoInterface.IsOpen Then read_CH_MISC_CTRL(2)
            Return pvt_RSV_MISC_CTRL_2
        End Get
        Set(value As UShort)
            pvt_RSV_MISC_CTRL_2 = value
            If IoInterface.IsOpen Then write_CH_MISC_CTRL(2)
            NotifyPropertyChanged("RSV_MISC_CTRL_2")
        End Set
    End Property

    '---------------------------------------------------------------------------

    Public Property RSV_PDET_CTRL_2 As UShort
        Get
            ' RSV_PDET_CTRL_2, PDET_ATEST_2, PDET_VCM_BIAS_2, PDET_IBIAS_2 and PDET_EN_2 all use
            ' read_PDET_CTRL(2) and write_PDET_CTRL(2). This pair's name has no CH_ prefix, unlike
            ' the other groups, so a search for CH_ routines will not find it.
            If IoInterface.IsOpen Then read_PDET_CTRL(2)
            Return pvt_RSV_PDET_CTRL_2
        End Get
        Set(value As UShort)
            pvt_RSV_PDET_CTRL_2 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(2)
            NotifyPropertyChanged("RSV_PDET_CTRL_2")
        End Set
    End Property

    Public Property PDET_ATEST_2 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(2)
            Return pvt_PDET_ATEST_2
        End Get
        Set(value As UShort)
            pvt_PDET_ATEST_2 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(2)
            NotifyPropertyChanged("PDET_ATEST_2")
        End Set
    End Property

    Public Property PDET_VCM_BIAS_2 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(2)
            Return pvt_PDET_VCM_BIAS_2
        End Get
        Set(value As UShort)
            pvt_PDET_VCM_BIAS_2 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(2)
            NotifyPropertyChanged("PDET_VCM_BIAS_2")
        End Set
    End Property

    Public Property PDET_IBIAS_2 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(2)
            Return pvt_PDET_IBIAS_2
        End Get
        Set(value As UShort)
            pvt_PDET_IBIAS_2 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(2)
            NotifyPropertyChanged("PDET_IBIAS_2")
        End Set
    End Property

    Public Property PDET_EN_2 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(2)
            Return pvt_PDET_EN_2
        End Get
        Set(value As UShort)
            pvt_PDET_EN_2 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(2)
            NotifyPropertyChanged("PDET_EN_2")
        End Set
    End Property

    '---------------------------------------------------------------------------

    Public Property RSV_SPARE_2 As UShort
        Get
            ' RSV_SPARE_2 is the only property that calls read_CH_SPARE and write_CH_SPARE with 2.
            If IoInterface.IsOpen Then read_CH_SPARE(2)
            Return pvt_RSV_SPARE_2
        End Get
        Set(value As UShort)
            pvt_RSV_SPARE_2 = value
            If IoInterface.IsOpen Then write_CH_SPARE(2)
            NotifyPropertyChanged("RSV_SPARE_2")
        End Set
    End Property

    '---------------------------------------------------------------------------

    Public Property PA_BIAS_3 As UShort
        Get
            ' From here the same layout repeats for 3: five CH_BIAS, thirteen CH_CTRL, five
            ' CH_SET, one CH_MISC_CTRL, five PDET_CTRL and one CH_SPARE property. Each passes 3 to
            ' its group routine. A copy that keeps a 2 would read or write the other group while
            ' notifying under the 3 name.
            If IoInterface.IsOpen Then read_CH_BIAS(3)
            Return pvt_PA_BIAS_3
        End Get
        Set(value As UShort)
            pvt_PA_BIAS_3 = value
            If IoInterface.IsOpen Then write_CH_BIAS(3)
            NotifyPropertyChanged("PA_BIAS_3")
        End Set
    End Property

    Public Property DR_BIAS_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(3)
            Return pvt_DR_BIAS_3
        End Get
        Set(value As UShort)
            pvt_DR_BIAS_3 = value
            If IoInterface.IsOpen Then write_CH_BIAS(3)
            NotifyPropertyChanged("DR_BIAS_3")
        End Set
    End Property

    Public Property PS_BIAS_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(3)
            Return pvt_PS_BIAS_3
        End Get
        Set(value As UShort)
            pvt_PS_BIAS_3 = value
            If IoInterface.IsOpen Then write_CH_BIAS(3)
            NotifyPropertyChanged("PS_BIAS_3")
        End Set
    End Property

    Public Property VGA1_BIAS_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(3)
            Return pvt_VGA1_BIAS_3
        End Get
        Set(value As UShort)
            pvt_VGA1_BIAS_3 = value
            If IoInterface.IsOpen Then write_CH_BIAS(3)
            NotifyPropertyChanged("VGA1_BIAS_3")
        End Set
    End Property

    ''' <summary>
    ''' CH_BIAS_3 shares read_CH_BIAS(3) with the four properties above it, so each of the five
    ''' getters makes its own call.
    ''' </summary>
    Public Property CH_BIAS_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(3)
            Return pvt_CH_BIAS_3
        End Get
        Set(value As UShort)
            pvt_CH_BIAS_3 = value
            If IoInterface.IsOpen Then write_CH_BIAS(3)
            NotifyPropertyChanged("CH_BIAS_3")
        End Set
    End Property

    '---------------------------------------------------------------------------

    Public Property PA_MODE_3 As UShort
        Get
            ' PA_MODE_3 opens the group-3 CH_CTRL set of thirteen properties, which ends at
            ' VGA1_EN_3. Every one of them triggers write_CH_CTRL(3) when set.
            If IoInterface.IsOpen Then read_CH_CTRL(3)
            Return pvt_PA_MODE_3
        End Get
        Set(value As UShort)
            pvt_PA_MODE_3 = value
            If IoInterface.IsOpen Then write_CH_CTRL(3)
            NotifyPropertyChanged("PA_MODE_3")
        End Set
    End Property

    Public Property RSV_CTRL_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(3)
            Return pvt_RSV_CTRL_3
        End Get
        Set(value As UShort)
            pvt_RSV_CTRL_3 = value
            If IoInterface.IsOpen Then write_CH_CTRL(3)
            NotifyPropertyChanged("RSV_CTRL_3")
        End Set
    End Property

    Public Property PA_PT_BG_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(3)
            Return pvt_PA_PT_BG_3
        End Get
        Set(value As UShort)
            pvt_PA_PT_BG_3 = value
            If IoInterface.IsOpen Then write_CH_CTRL(3)
            NotifyPropertyChanged("PA_PT_BG_3")
        End Set
    End Property

    ''' <summary>
    ''' DR_SET_LSB_3 goes through the CH_CTRL routines, while DR_SET_MSB_3 goes through CH_SET. The
    ''' packed DR_MSB_VGA_SET_3 therefore never changes this field.
    ''' </summary>
    Public Property DR_SET_LSB_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(3)
            Return pvt_DR_SET_LSB_3
        End Get
        Set(value As UShort)
            pvt_DR_SET_LSB_3 = value
            If IoInterface.IsOpen Then write_CH_CTRL(3)
            NotifyPropertyChanged("DR_SET_LSB_3")
        End Set
    End Property

    Public Property PS_MODE_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(3)
            Return pvt_PS_MODE_3
        End Get
        Set(value As UShort)
            pvt_PS_MODE_3 = value
            If IoInterface.IsOpen Then write_CH_CTRL(3)
            NotifyPropertyChanged("PS_MODE_3")
        End Set
    End Property

    Public Property PS_TRIM_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(3)
            Return pvt_PS_TRIM_3
        End Get
        Set(value As UShort)
            pvt_PS_TRIM_3 = value
            If IoInterface.IsOpen Then write_CH_CTRL(3)
            NotifyPropertyChanged("PS_TRIM_3")
        End Set
    End Property

    Public Property CH_MODE_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(3)
            Return pvt_CH_MODE_3
        End Get
        Set(value As UShort)
            pvt_CH_MODE_3 = value
            If IoInterface.IsOpen Then write_CH_CTRL(3)
            NotifyPropertyChanged("CH_MODE_3")
        End Set
    End Property

    '---------------------------------------------------------------------------

    Public Property DR_MODE_3 As UShort
        Get
            ' Despite the separator above, DR_MODE_3 through VGA1_EN_3 remain in the group-3
            ' CH_CTRL set and use the same read and write calls with 3.
            If IoInterface.IsOpen Then read_CH_CTRL(3)
            Return pvt_DR_MODE_3
        End Get
        Set(value As UShort)
            pvt_DR_MODE_3 = value
            If IoInterface.IsOpen Then write_CH_CTRL(3)
            NotifyPropertyChanged("DR_MODE_3")
        End Set
    End Property

    Public Property VGA1_MODE_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(3)
            Return pvt_VGA1_MODE_3
        End Get
        Set(value As UShort)
            pvt_VGA1_MODE_3 = value
            If IoInterface.IsOpen Then write_CH_CTRL(3)
            NotifyPropertyChanged("VGA1_MODE_3")
        End Set
    End Property

    Public Property PA_EN_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(3)
            Return pvt_PA_EN_3
        End Get
        Set(value As UShort)
            pvt_PA_EN_3 = value
            If IoInterface.IsOpen Then write_CH_CTRL(3)
            NotifyPropertyChanged("PA_EN_3")
        End Set
    End Property

    Public Property DR_EN_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(3)
            Return pvt_DR_EN_3
        End Get
        Set(value As UShort)
            pvt_DR_EN_3 = value
            If IoInterface.IsOpen Then write_CH_CTRL(3)
            NotifyPropertyChanged("DR_EN_3")
        End Set
    End Property

    Public Property PS_EN_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(3)
            Return pvt_PS_EN_3
        End Get
        Set(value As UShort)
            pvt_PS_EN_3 = value
            If IoInterface.IsOpen Then write_CH_CTRL(3)
            NotifyPropertyChanged("PS_EN_3")
        End Set
    End Property

    Public Property VGA1_EN_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(3)
            Return pvt_VGA1_EN_3
        End Get
        Set(value As UShort)
            pvt_VGA1_EN_3 = value
            If IoInterface.IsOpen Then write_CH_CTRL(3)
            NotifyPropertyChanged("VGA1_EN_3")
        End Set
    End Property

    '---------------------------------------------------------------------------

    Public Property PS_SET_3 As UShort
        Get
            ' PS_SET_3 starts the group-3 CH_SET set of five properties, ending at CH_PWD_3, all
            ' refreshed by read_CH_SET(3).
            If IoInterface.IsOpen Then read_CH_SET(3)
            Return pvt_PS_SET_3
        End Get
        Set(value As UShort)
            pvt_PS_SET_3 = value
            If IoInterface.IsOpen Then write_CH_SET(3)
            NotifyPropertyChanged("PS_SET_3")
        End Set
    End Property

    Public Property DR_SET_MSB_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(3)
            Return pvt_DR_SET_MSB_3
        End Get
        Set(value As UShort)
            pvt_DR_SET_MSB_3 = value
            If IoInterface.IsOpen Then write_CH_SET(3)
            NotifyPropertyChanged("DR_SET_MSB_3")
        End Set
    End Property

    Public Property VGA_SET_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(3)
            Return pvt_VGA_SET_3
        End Get
        Set(value As UShort)
            pvt_VGA_SET_3 = value
            If IoInterface.IsOpen Then write_CH_SET(3)
            NotifyPropertyChanged("VGA_SET_3")
        End Set
    End Property

    ''' <summary>
    ''' Same packing as DR_MSB_VGA_SET_2, applied to group 3: bits 0 to 6 go to VGA_SET_3 and bits 7
    ''' and 8 go to DR_SET_MSB_3.
    ''' </summary>
    Public Property DR_MSB_VGA_SET_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(3)
            ' For example, DR_SET_MSB_3 = 3 and VGA_SET_3 = 127 give 384 Or 127 = 511, the largest
            ' value two in-range parts can form.
            Return CType(pvt_DR_SET_MSB_3 << 7, UInt16) Or pvt_VGA_SET_3
        End Get
        Set(value As UShort)
            pvt_DR_MSB_VGA_SET_3 = value
            ' Setting 129 gives 129 And 384 = 128, and 128 >> 7 = 1.
            pvt_DR_SET_MSB_3 = CType((value And 384) >> 7, UInt16)
            ' 129 And 127 = 1, so both fields become 1, and the getter rebuilds (1 << 7) Or 1 =
            ' 129.
            pvt_VGA_SET_3 = CType((value And 127), UInt16)
            If IoInterface.IsOpen Then write_CH_SET(3)
            ' As for group 2, bindings to DR_SET_MSB_3 and VGA_SET_3 receive no notification from
            ' this setter.
            NotifyPropertyChanged("DR_MSB_VGA_SET_3")
        End Set
    End Property

    Public Property CH_PWD_3 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(3)
            Return pvt_CH_PWD_3
        End Get
        Set(value As UShort)
            pvt_CH_PWD_3 = value
            If IoInterface.IsOpen Then write_CH_SET(3)
            NotifyPropertyChanged("CH_PWD_3")
        End Set
    End Property

    '---------------------------------------------------------------------------

    Public Property RSV_MISC_CTRL_3 As UShort
        Get
            ' RSV_MISC_CTRL_3 is the only property that uses the CH_MISC_CTRL routines with 3.
            If IoInterface.IsOpen Then read_CH_MISC_CTRL(3)
            Return pvt_RSV_MISC_CTRL_3
        End Get
        Set(value As UShort)
            pvt_RSV_MISC_CTRL_3 = value
            If IoInterface.IsOpen Then write_CH_MISC_CTRL(3)
            NotifyPropertyChanged("RSV_MISC_CTRL_3")
        End Set
    End Property

    '---------------------------------------------------------------------------

    Public Property RSV_PDET_CTRL_3 As UShort
        Get
            ' RSV_PDET_CTRL_3 through PDET_EN_3 share read_PDET_CTRL(3) and write_PDET_CTRL(3),
            ' the same as the group-2 PDET set.
            If IoInterface.IsOpen Then read_PDET_CTRL(3)
            Return pvt_RSV_PDET_CTRL_3
        End Get
        Set(value As UShort)
            pvt_RSV_PDET_CTRL_3 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(3)
            NotifyPropertyChanged("RSV_PDET_CTRL_3")
        End Set
    End Property

    Public Property PDET_ATEST_3 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(3)
            Return pvt_PDET_ATEST_3
        End Get
        Set(value As UShort)
            pvt_PDET_ATEST_3 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(3)
            NotifyPropertyChanged("PDET_ATEST_3")
        End Set
    End Property

    Public Property PDET_VCM_BIAS_3 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(3)
            Return pvt_PDET_VCM_BIAS_3
        End Get
        Set(value As UShort)
            pvt_PDET_VCM_BIAS_3 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(3)
            NotifyPropertyChanged("PDET_VCM_BIAS_3")
        End Set
    End Property

    Public Property PDET_IBIAS_3 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(3)
            Return pvt_PDET_IBIAS_3
        End Get
        Set(value As UShort)
            pvt_PDET_IBIAS_3 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(3)
            NotifyPropertyChanged("PDET_IBIAS_3")
        End Set
    End Property

    Public Property PDET_EN_3 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(3)
            Return pvt_PDET_EN_3
        End Get
        Set(value As UShort)
            pvt_PDET_EN_3 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(3)
            NotifyPropertyChanged("PDET_EN_3")
        End Set
    End Property

    '---------------------------------------------------------------------------

    Public Property RSV_SPARE_3 As UShort
        Get
            ' RSV_SPARE_3 is the only property that uses the CH_SPARE routines with 3.
            If IoInterface.IsOpen Then read_CH_SPARE(3)
            Return pvt_RSV_SPARE_3
        End Get
        Set(value As UShort)
            pvt_RSV_SPARE_3 = value
            If IoInterface.IsOpen Then write_CH_SPARE(3)
            NotifyPropertyChanged("RSV_SPARE_3")
        End Set
    End Property

    '---------------------------------------------------------------------------

    Public Property PA_BIAS_4 As UShort
        Get
            ' Group 4 begins here with the five CH_BIAS properties and the CH_CTRL properties from
            ' PA_MODE_4 through CH_MODE_4, each passing 4 to its routine.
            If IoInterface.IsOpen Then read_CH_BIAS(4)
            Return pvt_PA_BIAS_4
        End Get
        Set(value As UShort)
            pvt_PA_BIAS_4 = value
            If IoInterface.IsOpen Then write_CH_BIAS(4)
            NotifyPropertyChanged("PA_BIAS_4")
        End Set
    End Property

    Public Property DR_BIAS_4 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(4)
            Return pvt_DR_BIAS_4
        End Get
        Set(value As UShort)
            pvt_DR_BIAS_4 = value
            If IoInterface.IsOpen Then write_CH_BIAS(4)
            NotifyPropertyChanged("DR_BIAS_4")
        End Set
    End Property

    Public Property PS_BIAS_4 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(4)
            Return pvt_PS_BIAS_4
        End Get
        Set(value As UShort)
            pvt_PS_BIAS_4 = value
            If IoInterface.IsOpen Then write_CH_BIAS(4)
            NotifyPropertyChanged("PS_BIAS_4")
        End Set
    End Property

    Public Property VGA1_BIAS_4 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(4)
            Return pvt_VGA1_BIAS_4
        End Get
        Set(value As UShort)
            pvt_VGA1_BIAS_4 = value
            If IoInterface.IsOpen Then write_CH_BIAS(4)
            NotifyPropertyChanged("VGA1_BIAS_4")
        End Set
    End Property

    ''' <summary>
    ''' CH_BIAS_4 closes the group-4 bias set; like the other four, it triggers its own
    ''' read_CH_BIAS(4) on every get.
    ''' </summary>
    Public Property CH_BIAS_4 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(4)
            Return pvt_CH_BIAS_4
        End Get
        Set(value As UShort)
            pvt_CH_BIAS_4 = value
            If IoInterface.IsOpen Then write_CH_BIAS(4)
            NotifyPropertyChanged("CH_BIAS_4")
        End Set
    End Property

    '---------------------------------------------------------------------------

    Public Property PA_MODE_4 As UShort
        Get
            ' PA_MODE_4 through CH_MODE_4 all go through read_CH_CTRL(4) and write_CH_CTRL(4), so
            ' a write from any of them uses the stored values of these fields together.
            If IoInterface.IsOpen Then read_CH_CTRL(4)
            Return pvt_PA_MODE_4
        End Get
        Set(value As UShort)
            pvt_PA_MODE_4 = value
            If IoInterface.IsOpen Then write_CH_CTRL(4)
            NotifyPropertyChanged("PA_MODE_4")
        End Set
    End Property

    Public Property RSV_CTRL_4 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(4)
            Return pvt_RSV_CTRL_4
        End Get
        Set(value As UShort)
            pvt_RSV_CTRL_4 = value
            If IoInterface.IsOpen Then write_CH_CTRL(4)
            NotifyPropertyChanged("RSV_CTRL_4")
        End Set
    End Property

    Public Property PA_PT_BG_4 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(4)
            Return pvt_PA_PT_BG_4
        End Get
        Set(value As UShort)
            pvt_PA_PT_BG_4 = value
            If IoInterface.IsOpen Then write_CH_CTRL(4)
            NotifyPropertyChanged("PA_PT_BG_4")
        End Set
    End Property

    ''' <summary>
    ''' DR_SET_LSB_4 is refreshed by the CH_CTRL routines, not by read_CH_SET, as with groups 2 and
    ''' 3.
    ''' </summary>
    Public Property DR_SET_LSB_4 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(4)
            Return pvt_DR_SET_LSB_4
        End Get
        Set(value As UShort)
            pvt_DR_SET_LSB_4 = value
            If IoInterface.IsOpen Then write_CH_CTRL(4)
            NotifyPropertyChanged("DR_SET_LSB_4")
        End Set
    End Property

    Public Property PS_MODE_4 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(4)
            Return pvt_PS_MODE_4
        End Get
        Set(value As UShort)
            pvt_PS_MODE_4 = value
            If IoInterface.IsOpen Then write_CH_CTRL(4)
            NotifyPropertyChanged("PS_MODE_4")
        End Set
    End Property

    Public Property PS_TRIM_4 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(4)
            Return pvt_PS_TRIM_4
        End Get
        Set(value As UShort)
            pvt_PS_TRIM_4 = value
            If IoInterface.IsOpen Then write_CH_CTRL(4)
            NotifyPropertyChanged("PS_TRIM_4")
        End Set
    End Property

    Public Property CH_MODE_4 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(4)
            Return pvt_CH_MODE_4
        End Get
        Set(value As UShort)
            ' As in every setter here, the field is stored before write_CH_CTRL(4) runs, and the
            ' notification below follows even when the interface is closed.
            pvt_CH_MODE_4 = value
            If IoInterface.IsOpen Then write_CH_CTRL(4)
            NotifyPropertyChanged("CH_MODE_4")
        End Set
    End Property

#End Region

End Class
