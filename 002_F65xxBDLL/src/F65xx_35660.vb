' Exposes per-channel hardware register fields of F65xx as bindable UShort properties, here for
' channels 6, 7 and 8. Each property keeps its value in a private backing field and reaches the
' hardware through a group call keyed by channel number. The getter runs the group's read call
' when IoInterface is open and then returns the field. The setter stores the field first, runs the
' group's write call when open, and then raises PropertyChanged for its own name. Properties of
' one group share one read/write pair, and when the interface is closed they act as a plain cache
' that still notifies bindings.
Imports System.ComponentModel
Partial Public Class F65xx
    Implements INotifyPropertyChanged
#Region "3. F65xx"
#Region "3.6. Memory mapped modules"

    ''' <summary>
    ''' VGA_SET_6 belongs to the CH_SET group of channel 6, together with CH_PWD_6 and the packed
    ''' DR_MSB_VGA_SET_6 view. All of them go through read_CH_SET(6) and write_CH_SET(6).
    ''' </summary>
    Public Property VGA_SET_6 As UShort
        Get
            ' The read is skipped while IoInterface is closed, so the getter then returns whatever
            ' was last stored, either by a setter or by an earlier read. With the interface open,
            ' every get costs one read_CH_SET call, even when several fields of the same group are
            ' read back to back.
            If IoInterface.IsOpen Then read_CH_SET(6)
            Return pvt_VGA_SET_6
        End Get
        Set(value As UShort)
            ' The field is assigned before the write because write_CH_SET receives only the
            ' channel number, so the new value has to be in the backing fields before that call
            ' runs.
            pvt_VGA_SET_6 = value
            If IoInterface.IsOpen Then write_CH_SET(6)
            ' PropertyChanged is raised on every set, whether or not the value changed and whether
            ' or not the hardware was reached. Only this property's name is reported, so bindings
            ' to other fields of the same group are not told.
            NotifyPropertyChanged("VGA_SET_6")
        End Set
    End Property

    ''' <summary>
    ''' Packed 9-bit view of the channel-6 DR_SET_MSB part (bits 7..8) and VGA_SET part (bits 0..6).
    ''' Its getter is rebuilt from the two part fields on every get.
    ''' </summary>
    Public Property DR_MSB_VGA_SET_6 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(6)
            ' Shift binds tighter than Or in Visual Basic, so this is (MSB << 7) Or VGA. With MSB
            ' = 3 and VGA = &H25 the result is 384 Or 37 = 421 (&H1A5). The result is exact only
            ' while VGA_SET_6 stays within 0..&H7F. A larger value set through VGA_SET_6 directly
            ' is not masked here and overlaps the MSB bits.
            Return pvt_DR_SET_MSB_6 << 7 Or pvt_VGA_SET_6
        End Get
        Set(value As UShort)
            ' The raw value is kept in its own field, but the getter above rebuilds its result
            ' from the two part fields set next instead of returning this one.
            pvt_DR_MSB_VGA_SET_6 = value
            ' Bits 7 and 8 become DR_SET_MSB_6 in the range 0..3. For &H1A5, &H1A5 And &H180 =
            ' &H180, and shifting right by 7 gives 3. Bits above 8 are dropped, so setting &H2A5
            ' (677) gives 1 here, and the getter later returns 128 Or 37 = 165.
            pvt_DR_SET_MSB_6 = (value And &H180) >> 7
            ' The low seven bits become VGA_SET_6; for &H1A5 this is &H25 (37).
            pvt_VGA_SET_6 = value And &H7F
            ' Both part fields are updated before this one call, so a single write_CH_SET(6) sees
            ' the new MSB and VGA parts together rather than two separate writes each carrying one
            ' half.
            If IoInterface.IsOpen Then write_CH_SET(6)
            ' Only the packed name is notified. Bindings on VGA_SET_6 pick up the new part only on
            ' their next get.
            NotifyPropertyChanged("DR_MSB_VGA_SET_6")
        End Set
    End Property

    ''' <summary>
    ''' CH_PWD_6 is another CH_SET field, so reading or writing it runs the same read_CH_SET(6) or
    ''' write_CH_SET(6) as VGA_SET_6 and the packed view.
    ''' </summary>
    Public Property CH_PWD_6 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(6)
            Return pvt_CH_PWD_6
        End Get
        Set(value As UShort)
            pvt_CH_PWD_6 = value
            If IoInterface.IsOpen Then write_CH_SET(6)
            NotifyPropertyChanged("CH_PWD_6")
        End Set
    End Property

    ''' <summary>
    ''' RSV_MISC_CTRL_6 is the only channel-6 field here in the CH_MISC_CTRL group, reached through
    ''' read_CH_MISC_CTRL(6) and write_CH_MISC_CTRL(6).
    ''' </summary>
    Public Property RSV_MISC_CTRL_6 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_MISC_CTRL(6)
            Return pvt_RSV_MISC_CTRL_6
        End Get
        Set(value As UShort)
            pvt_RSV_MISC_CTRL_6 = value
            If IoInterface.IsOpen Then write_CH_MISC_CTRL(6)
            NotifyPropertyChanged("RSV_MISC_CTRL_6")
        End Set
    End Property

    ''' <summary>
    ''' RSV_PDET_CTRL_6, PDET_ATEST_6, PDET_VCM_BIAS_6, PDET_IBIAS_6 and PDET_EN_6 share
    ''' read_PDET_CTRL(6) and write_PDET_CTRL(6). Setting any one of them issues one write of that
    ''' group.
    ''' </summary>
    Public Property RSV_PDET_CTRL_6 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(6)
            Return pvt_RSV_PDET_CTRL_6
        End Get
        Set(value As UShort)
            pvt_RSV_PDET_CTRL_6 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(6)
            NotifyPropertyChanged("RSV_PDET_CTRL_6")
        End Set
    End Property

    ''' <summary>
    ''' Like its neighbours, this getter returns the cached field right after the group read. Its
    ''' value reflects the hardware only if the interface was open for that read.
    ''' </summary>
    Public Property PDET_ATEST_6 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(6)
            Return pvt_PDET_ATEST_6

        End Get
        Set(value As UShort)
            pvt_PDET_ATEST_6 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(6)
            NotifyPropertyChanged("PDET_ATEST_6")
        End Set
    End Property

    Public Property PDET_VCM_BIAS_6 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(6)
            Return pvt_PDET_VCM_BIAS_6
        End Get
        Set(value As UShort)
            pvt_PDET_VCM_BIAS_6 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(6)
            NotifyPropertyChanged("PDET_VCM_BIAS_6")
        End Set
    End Property

    Public Property PDET_IBIAS_6 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(6)
            Return pvt_PDET_IBIAS_6
        End Get
        Set(value As UShort)
            pvt_PDET_IBIAS_6 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(6)
            NotifyPropertyChanged("PDET_IBIAS_6")
        End Set
    End Property

    Public Property PDET_EN_6 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(6)
            Return pvt_PDET_EN_6
        End Get
        Set(value As UShort)
            pvt_PDET_EN_6 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(6)
            NotifyPropertyChanged("PDET_EN_6")
        End Set
    End Property


    ''' <summary>
    ''' RSV_SPARE_6 has a group of its own, read and written through read_CH_SPARE(6) and
    ''' write_CH_SPARE(6).
    ''' </summary>
    Public Property RSV_SPARE_6 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SPARE(6)
            Return pvt_RSV_SPARE_6
        End Get
        Set(value As UShort)
            pvt_RSV_SPARE_6 = value
            If IoInterface.IsOpen Then write_CH_SPARE(6)
            NotifyPropertyChanged("RSV_SPARE_6")
        End Set
    End Property

    ''' <summary>
    ''' Channel 7 repeats the same pattern with 7 as the channel argument. The bias fields
    ''' PA_BIAS_7, DR_BIAS_7, PS_BIAS_7, VGA1_BIAS_7 and CH_BIAS_7 all go through read_CH_BIAS(7)
    ''' and write_CH_BIAS(7).
    ''' </summary>
    Public Property PA_BIAS_7 As UShort
        Get
            ' When copying a property for another channel, the number must change in the read
            ' call, the write call, the backing field and the notified name alike. Nothing but the
            ' source text ties these four together.
            If IoInterface.IsOpen Then read_CH_BIAS(7)
            Return pvt_PA_BIAS_7
        End Get
        Set(value As UShort)
            ' With the interface open, setting one bias field causes a write_CH_BIAS(7). Changing
            ' several bias fields in a row therefore issues one write per property set.
            pvt_PA_BIAS_7 = value
            If IoInterface.IsOpen Then write_CH_BIAS(7)
            NotifyPropertyChanged("PA_BIAS_7")
        End Set
    End Property

    Public Property DR_BIAS_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(7)
            Return pvt_DR_BIAS_7
        End Get
        Set(value As UShort)
            pvt_DR_BIAS_7 = value
            If IoInterface.IsOpen Then write_CH_BIAS(7)
            NotifyPropertyChanged("DR_BIAS_7")
        End Set
    End Property

    Public Property PS_BIAS_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(7)
            Return pvt_PS_BIAS_7
        End Get
        Set(value As UShort)
            pvt_PS_BIAS_7 = value
            If IoInterface.IsOpen Then write_CH_BIAS(7)
            NotifyPropertyChanged("PS_BIAS_7")
        End Set
    End Property

    Public Property VGA1_BIAS_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(7)
            Return pvt_VGA1_BIAS_7
        End Get
        Set(value As UShort)
            pvt_VGA1_BIAS_7 = value
            If IoInterface.IsOpen Then write_CH_BIAS(7)
            NotifyPropertyChanged("VGA1_BIAS_7")
        End Set
    End Property

    Public Property CH_BIAS_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(7)
            Return pvt_CH_BIAS_7
        End Get
        Set(value As UShort)
            pvt_CH_BIAS_7 = value
            If IoInterface.IsOpen Then write_CH_BIAS(7)
            NotifyPropertyChanged("CH_BIAS_7")
        End Set
    End Property

    ''' <summary>
    ''' The CH_CTRL group of channel 7 holds thirteen fields, from PA_MODE_7 through VGA1_EN_7, each
    ''' using read_CH_CTRL(7) and write_CH_CTRL(7). This makes it the largest group here.
    ''' </summary>
    Public Property PA_MODE_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(7)
            Return pvt_PA_MODE_7
        End Get
        Set(value As UShort)
            pvt_PA_MODE_7 = value
            If IoInterface.IsOpen Then write_CH_CTRL(7)
            NotifyPropertyChanged("PA_MODE_7")
        End Set
    End Property

    Public Property RSV_CTRL_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(7)
            Return pvt_RSV_CTRL_7
        End Get
        Set(value As UShort)
            pvt_RSV_CTRL_7 = value
            If IoInterface.IsOpen Then write_CH_CTRL(7)
            NotifyPropertyChanged("RSV_CTRL_7")
        End Set
    End Property

    Public Property PA_PT_BG_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(7)
            Return pvt_PA_PT_BG_7
        End Get
        Set(value As UShort)
            pvt_PA_PT_BG_7 = value
            If IoInterface.IsOpen Then write_CH_CTRL(7)
            NotifyPropertyChanged("PA_PT_BG_7")
        End Set
    End Property

    ''' <summary>
    ''' DR_SET_LSB_7 sits in the CH_CTRL group while DR_SET_MSB_7 sits in CH_SET, so the two halves
    ''' are read and written by different calls. The packed DR_MSB_VGA_SET_7 view combines only the
    ''' MSB part with VGA_SET_7 and leaves the LSB out.
    ''' </summary>
    Public Property DR_SET_LSB_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(7)
            Return pvt_DR_SET_LSB_7
        End Get
        Set(value As UShort)
            pvt_DR_SET_LSB_7 = value
            If IoInterface.IsOpen Then write_CH_CTRL(7)
            NotifyPropertyChanged("DR_SET_LSB_7")
        End Set
    End Property

    Public Property PS_MODE_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(7)
            Return pvt_PS_MODE_7
        End Get
        Set(value As UShort)
            pvt_PS_MODE_7 = value
            If IoInterface.IsOpen Then write_CH_CTRL(7)
            NotifyPropertyChanged("PS_MODE_7")
        End Set
    End Property

    Public Property PS_TRIM_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(7)
            Return pvt_PS_TRIM_7
        End Get
        Set(value As UShort)
            pvt_PS_TRIM_7 = value
            If IoInterface.IsOpen Then write_CH_CTRL(7)
            NotifyPropertyChanged("PS_TRIM_7")
        End Set
    End Property

    Public Property CH_MODE_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(7)
            Return pvt_CH_MODE_7
        End Get
        Set(value As UShort)
            pvt_CH_MODE_7 = value
            If IoInterface.IsOpen Then write_CH_CTRL(7)
            NotifyPropertyChanged("CH_MODE_7")
        End Set
    End Property

    Public Property DR_MODE_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(7)
            Return pvt_DR_MODE_7
        End Get
        Set(value As UShort)
            pvt_DR_MODE_7 = value
            If IoInterface.IsOpen Then write_CH_CTRL(7)
            NotifyPropertyChanged("DR_MODE_7")
        End Set
    End Property

    Public Property VGA1_MODE_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(7)
            Return pvt_VGA1_MODE_7
        End Get
        Set(value As UShort)
            pvt_VGA1_MODE_7 = value
            If IoInterface.IsOpen Then write_CH_CTRL(7)
            NotifyPropertyChanged("VGA1_MODE_7")
        End Set
    End Property

    ''' <summary>
    ''' The enable fields PA_EN_7, DR_EN_7, PS_EN_7 and VGA1_EN_7 are plain UShort values with no
    ''' range check. Whatever is set is stored and handed to write_CH_CTRL(7) unchanged.
    ''' </summary>
    Public Property PA_EN_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(7)
            Return pvt_PA_EN_7
        End Get
        Set(value As UShort)
            pvt_PA_EN_7 = value
            If IoInterface.IsOpen Then write_CH_CTRL(7)
            NotifyPropertyChanged("PA_EN_7")
        End Set
    End Property

    Public Property DR_EN_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(7)
            Return pvt_DR_EN_7
        End Get
        Set(value As UShort)
            pvt_DR_EN_7 = value
            If IoInterface.IsOpen Then write_CH_CTRL(7)
            NotifyPropertyChanged("DR_EN_7")
        End Set
    End Property

    Public Property PS_EN_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(7)
            Return pvt_PS_EN_7
        End Get
        Set(value As UShort)
            pvt_PS_EN_7 = value
            If IoInterface.IsOpen Then write_CH_CTRL(7)
            NotifyPropertyChanged("PS_EN_7")
        End Set
    End Property

    Public Property VGA1_EN_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(7)
            Return pvt_VGA1_EN_7
        End Get
        Set(value As UShort)
            pvt_VGA1_EN_7 = value
            If IoInterface.IsOpen Then write_CH_CTRL(7)
            NotifyPropertyChanged("VGA1_EN_7")
        End Set
    End Property

    ''' <summary>
    ''' PS_SET_7 opens the channel-7 CH_SET group. Its five properties, PS_SET_7, DR_SET_MSB_7,
    ''' VGA_SET_7, the packed view and CH_PWD_7, all route through read_CH_SET(7) and
    ''' write_CH_SET(7).
    ''' </summary>
    Public Property PS_SET_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(7)
            Return pvt_PS_SET_7
        End Get
        Set(value As UShort)
            pvt_PS_SET_7 = value
            If IoInterface.IsOpen Then write_CH_SET(7)
            NotifyPropertyChanged("PS_SET_7")
        End Set
    End Property

    ''' <summary>
    ''' This property and the packed view set the same backing field, so a value set here shows up
    ''' in bits 7..8 of DR_MSB_VGA_SET_7 on its next get. Values above 3 are not clamped here and
    ''' reach bit 9 and above of that view.
    ''' </summary>
    Public Property DR_SET_MSB_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(7)
            Return pvt_DR_SET_MSB_7
        End Get
        Set(value As UShort)
            pvt_DR_SET_MSB_7 = value
            If IoInterface.IsOpen Then write_CH_SET(7)
            NotifyPropertyChanged("DR_SET_MSB_7")
        End Set
    End Property

    Public Property VGA_SET_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(7)
            Return pvt_VGA_SET_7
        End Get
        Set(value As UShort)
            pvt_VGA_SET_7 = value
            If IoInterface.IsOpen Then write_CH_SET(7)
            NotifyPropertyChanged("VGA_SET_7")
        End Set
    End Property

    ''' <summary>
    ''' Same packing as the channel-6 view: bits 7..8 map to DR_SET_MSB_7 and bits 0..6 map to
    ''' VGA_SET_7.
    ''' </summary>
    Public Property DR_MSB_VGA_SET_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(7)
            ' With DR_SET_MSB_7 = 2 and VGA_SET_7 = 5 this returns 256 Or 5 = 261 (&H105). Setting
            ' 261 back splits into (&H105 And &H180) >> 7 = 2 and &H105 And &H7F = 5. The round
            ' trip holds for any value in 0..&H1FF.
            Return pvt_DR_SET_MSB_7 << 7 Or pvt_VGA_SET_7
        End Get
        Set(value As UShort)
            pvt_DR_MSB_VGA_SET_7 = value
            ' The mask &H180 keeps exactly bits 7 and 8, and the shift brings them down to 0..3.
            ' Clearing everything else here keeps the getter's Or of the two parts from
            ' overlapping.
            pvt_DR_SET_MSB_7 = (value And &H180) >> 7
            pvt_VGA_SET_7 = value And &H7F
            If IoInterface.IsOpen Then write_CH_SET(7)
            ' As with channel 6, only the packed name is notified, although DR_SET_MSB_7 and
            ' VGA_SET_7 both changed.
            NotifyPropertyChanged("DR_MSB_VGA_SET_7")
        End Set
    End Property

    Public Property CH_PWD_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(7)
            Return pvt_CH_PWD_7
        End Get
        Set(value As UShort)
            pvt_CH_PWD_7 = value
            If IoInterface.IsOpen Then write_CH_SET(7)
            NotifyPropertyChanged("CH_PWD_7")
        End Set
    End Property

    ''' <summary>
    ''' RSV_MISC_CTRL_7 is the single channel-7 field of the CH_MISC_CTRL group.
    ''' </summary>
    Public Property RSV_MISC_CTRL_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_MISC_CTRL(7)
            Return pvt_RSV_MISC_CTRL_7
        End Get
        Set(value As UShort)
            pvt_RSV_MISC_CTRL_7 = value
            If IoInterface.IsOpen Then write_CH_MISC_CTRL(7)
            NotifyPropertyChanged("RSV_MISC_CTRL_7")
        End Set
    End Property

    ''' <summary>
    ''' The five channel-7 PDET properties share read_PDET_CTRL(7) and write_PDET_CTRL(7), in the
    ''' same order as for channel 6.
    ''' </summary>
    Public Property RSV_PDET_CTRL_7 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(7)
            Return pvt_RSV_PDET_CTRL_7
        End Get
        Set(value As UShort)
            pvt_RSV_PDET_CTRL_7 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(7)
            NotifyPropertyChanged("RSV_PDET_CTRL_7")
        End Set
    End Property

    Public Property PDET_ATEST_7 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(7)
            Return pvt_PDET_ATEST_7

        End Get
        Set(value As UShort)
            pvt_PDET_ATEST_7 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(7)
            NotifyPropertyChanged("PDET_ATEST_7")
        End Set
    End Property

    Public Property PDET_VCM_BIAS_7 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(7)
            Return pvt_PDET_VCM_BIAS_7
        End Get
        Set(value As UShort)
            pvt_PDET_VCM_BIAS_7 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(7)
            NotifyPropertyChanged("PDET_VCM_BIAS_7")
        End Set
    End Property

    Public Property PDET_IBIAS_7 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(7)
            Return pvt_PDET_IBIAS_7
        End Get
        Set(value As UShort)
            pvt_PDET_IBIAS_7 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(7)
            NotifyPropertyChanged("PDET_IBIAS_7")
        End Set
    End Property

    Public Property PDET_EN_7 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(7)
            Return pvt_PDET_EN_7
        End Get
        Set(value As UShort)
            pvt_PDET_EN_7 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(7)
            NotifyPropertyChanged("PDET_EN_7")
        End Set
    End Property


    ''' <summary>
    ''' RSV_SPARE_7 uses read_CH_SPARE(7) and write_CH_SPARE(7), separate from every other group of
    ''' the channel.
    ''' </summary>
    Public Property RSV_SPARE_7 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SPARE(7)
            Return pvt_RSV_SPARE_7
        End Get
        Set(value As UShort)
            pvt_RSV_SPARE_7 = value
            If IoInterface.IsOpen Then write_CH_SPARE(7)
            NotifyPropertyChanged("RSV_SPARE_7")
        End Set
    End Property

    ''' <summary>
    ''' Channel 8 follows the same layout. Its bias fields use read_CH_BIAS(8) and write_CH_BIAS(8).
    ''' </summary>
    Public Property PA_BIAS_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(8)
            Return pvt_PA_BIAS_8
        End Get
        Set(value As UShort)
            pvt_PA_BIAS_8 = value
            If IoInterface.IsOpen Then write_CH_BIAS(8)
            NotifyPropertyChanged("PA_BIAS_8")
        End Set
    End Property

    Public Property DR_BIAS_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(8)
            Return pvt_DR_BIAS_8
        End Get
        Set(value As UShort)
            pvt_DR_BIAS_8 = value
            If IoInterface.IsOpen Then write_CH_BIAS(8)
            NotifyPropertyChanged("DR_BIAS_8")
        End Set
    End Property

    Public Property PS_BIAS_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(8)
            Return pvt_PS_BIAS_8
        End Get
        Set(value As UShort)
            pvt_PS_BIAS_8 = value
            If IoInterface.IsOpen Then write_CH_BIAS(8)
            NotifyPropertyChanged("PS_BIAS_8")
        End Set
    End Property

    Public Property VGA1_BIAS_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(8)
            Return pvt_VGA1_BIAS_8
        End Get
        Set(value As UShort)
            pvt_VGA1_BIAS_8 = value
            If IoInterface.IsOpen Then write_CH_BIAS(8)
            NotifyPropertyChanged("VGA1_BIAS_8")
        End Set
    End Property

    Public Property CH_BIAS_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(8)
            Return pvt_CH_BIAS_8
        End Get
        Set(value As UShort)
            pvt_CH_BIAS_8 = value
            If IoInterface.IsOpen Then write_CH_BIAS(8)
            NotifyPropertyChanged("CH_BIAS_8")
        End Set
    End Property

    ''' <summary>
    ''' The channel-8 CH_CTRL fields, PA_MODE_8 through VGA1_EN_8, share read_CH_CTRL(8) and
    ''' write_CH_CTRL(8). Reading several of them in a row repeats that read once per get.
    ''' </summary>
    Public Property PA_MODE_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(8)
            Return pvt_PA_MODE_8
        End Get
        Set(value As UShort)
            pvt_PA_MODE_8 = value
            If IoInterface.IsOpen Then write_CH_CTRL(8)
            NotifyPropertyChanged("PA_MODE_8")
        End Set
    End Property

    Public Property RSV_CTRL_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(8)
            Return pvt_RSV_CTRL_8
        End Get
        Set(value As UShort)
            pvt_RSV_CTRL_8 = value
            If IoInterface.IsOpen Then write_CH_CTRL(8)
            NotifyPropertyChanged("RSV_CTRL_8")
        End Set
    End Property

    Public Property PA_PT_BG_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(8)
            Return pvt_PA_PT_BG_8
        End Get
        Set(value As UShort)
            pvt_PA_PT_BG_8 = value
            If IoInterface.IsOpen Then write_CH_CTRL(8)
            NotifyPropertyChanged("PA_PT_BG_8")
        End Set
    End Property

    ''' <summary>
    ''' As with channel 7, DR_SET_LSB_8 belongs to CH_CTRL while DR_SET_MSB_8 belongs to CH_SET, and
    ''' the packed view leaves the LSB out.
    ''' </summary>
    Public Property DR_SET_LSB_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(8)
            Return pvt_DR_SET_LSB_8
        End Get
        Set(value As UShort)
            pvt_DR_SET_LSB_8 = value
            If IoInterface.IsOpen Then write_CH_CTRL(8)
            NotifyPropertyChanged("DR_SET_LSB_8")
        End Set
    End Property

    Public Property PS_MODE_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(8)
            Return pvt_PS_MODE_8
        End Get
        Set(value As UShort)
            pvt_PS_MODE_8 = value
            If IoInterface.IsOpen Then write_CH_CTRL(8)
            NotifyPropertyChanged("PS_MODE_8")
        End Set
    End Property

    Public Property PS_TRIM_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(8)
            Return pvt_PS_TRIM_8
        End Get
        Set(value As UShort)
            pvt_PS_TRIM_8 = value
            If IoInterface.IsOpen Then write_CH_CTRL(8)
            NotifyPropertyChanged("PS_TRIM_8")
        End Set
    End Property

    Public Property CH_MODE_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(8)
            Return pvt_CH_MODE_8
        End Get
        Set(value As UShort)
            pvt_CH_MODE_8 = value
            If IoInterface.IsOpen Then write_CH_CTRL(8)
            NotifyPropertyChanged("CH_MODE_8")
        End Set
    End Property

    Public Property DR_MODE_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(8)
            Return pvt_DR_MODE_8
        End Get
        Set(value As UShort)
            pvt_DR_MODE_8 = value
            If IoInterface.IsOpen Then write_CH_CTRL(8)
            NotifyPropertyChanged("DR_MODE_8")
        End Set
    End Property

    Public Property VGA1_MODE_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(8)
            Return pvt_VGA1_MODE_8
        End Get
        Set(value As UShort)
            pvt_VGA1_MODE_8 = value
            If IoInterface.IsOpen Then write_CH_CTRL(8)
            NotifyPropertyChanged("VGA1_MODE_8")
        End Set
    End Property

    Public Property PA_EN_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(8)
            Return pvt_PA_EN_8
        End Get
        Set(value As UShort)
            pvt_PA_EN_8 = value
            If IoInterface.IsOpen Then write_CH_CTRL(8)
            NotifyPropertyChanged("PA_EN_8")
        End Set
    End Property

    Public Property DR_EN_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(8)
            Return pvt_DR_EN_8
        End Get
        Set(value As UShort)
            pvt_DR_EN_8 = value
            If IoInterface.IsOpen Then write_CH_CTRL(8)
            NotifyPropertyChanged("DR_EN_8")
        End Set
    End Property

    Public Property PS_EN_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(8)
            Return pvt_PS_EN_8
        End Get
        Set(value As UShort)
            pvt_PS_EN_8 = value
            If IoInterface.IsOpen Then write_CH_CTRL(8)
            NotifyPropertyChanged("PS_EN_8")
        End Set
    End Property

    Public Property VGA1_EN_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(8)
            Return pvt_VGA1_EN_8
        End Get
        Set(value As UShort)
            pvt_VGA1_EN_8 = value
            If IoInterface.IsOpen Then write_CH_CTRL(8)
            NotifyPropertyChanged("VGA1_EN_8")
        End Set
    End Property

    Public Property PS_SET_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(8)
            Return pvt_PS_SET_8
        End Get
        Set(value As UShort)
            pvt_PS_SET_8 = value
            If IoInterface.IsOpen Then write_CH_SET(8)
            NotifyPropertyChanged("PS_SET_8")
        End Set
    End Property

    ''' <summary>
    ''' DR_SET_MSB_8 shares its backing field with bits 7..8 of DR_MSB_VGA_SET_8. Setting either one
    ''' changes what the other returns on its next get.
    ''' </summary>
    Public Property DR_SET_MSB_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(8)
            Return pvt_DR_SET_MSB_8
        End Get
        Set(value As UShort)
            pvt_DR_SET_MSB_8 = value
            If IoInterface.IsOpen Then write_CH_SET(8)
            NotifyPropertyChanged("DR_SET_MSB_8")
        End Set
    End Property

    Public Property VGA_SET_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(8)
            Return pvt_VGA_SET_8
        End Get
        Set(value As UShort)
            pvt_VGA_SET_8 = value
            If IoInterface.IsOpen Then write_CH_SET(8)
            NotifyPropertyChanged("VGA_SET_8")
        End Set
    End Property

    ''' <summary>
    ''' Packed view for channel 8, built and split the same way as the channel-6 and channel-7
    ''' views.
    ''' </summary>
    Public Property DR_MSB_VGA_SET_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(8)
            ' With DR_SET_MSB_8 = 1 and VGA_SET_8 = &H7F this gives 128 Or 127 = 255.
            Return pvt_DR_SET_MSB_8 << 7 Or pvt_VGA_SET_8
        End Get
        Set(value As UShort)
            pvt_DR_MSB_VGA_SET_8 = value
            ' Setting 255 back gives (&HFF And &H180) >> 7 = 1, matching the example above.
            pvt_DR_SET_MSB_8 = (value And &H180) >> 7
            pvt_VGA_SET_8 = value And &H7F
            ' The write runs only after both parts are updated, so write_CH_SET(8) never sees a
            ' new MSB paired with an old VGA part.
            If IoInterface.IsOpen Then write_CH_SET(8)
            NotifyPropertyChanged("DR_MSB_VGA_SET_8")
        End Set
    End Property

    ''' <summary>
    ''' CH_PWD_8 completes the channel-8 CH_SET group and uses the same read_CH_SET(8) and
    ''' write_CH_SET(8) pair as the packed view.
    ''' </summary>
    Public Property CH_PWD_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_SET(8)
            Return pvt_CH_PWD_8
        End Get
        Set(value As UShort)
            pvt_CH_PWD_8 = value
            If IoInterface.IsOpen Then write_CH_SET(8)
            NotifyPropertyChanged("CH_PWD_8")
        End Set
    End Property

    Public Property RSV_MISC_CTRL_8 As UShort
        Get
            If IoInterface.IsOpen Then read_CH_MISC_CTRL(8)
            Return pvt_RSV_MISC_CTRL_8
        End Get
        Set(value As UShort)
            pvt_RSV_MISC_CTRL_8 = value
            If IoInterface.IsOpen Then write_CH_MISC_CTRL(8)
            NotifyPropertyChanged("RSV_MISC_CTRL_8")
        End Set
    End Property

    Public Property RSV_PDET_CTRL_8 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(8)
            Return pvt_RSV_PDET_CTRL_8
        End Get
        Set(value As UShort)
            pvt_RSV_PDET_CTRL_8 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(8)
            NotifyPropertyChanged("RSV_PDET_CTRL_8")
        End Set
    End Property

    Public Property PDET_ATEST_8 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(8)
            Return pvt_PDET_ATEST_8

        End Get
        Set(value As UShort)
            pvt_PDET_ATEST_8 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(8)
            NotifyPropertyChanged("PDET_ATEST_8")
        End Set
    End Property

    ''' <summary>
    ''' PDET_VCM_BIAS_8 shares read_PDET_CTRL(8) and write_PDET_CTRL(8) with RSV_PDET_CTRL_8 and
    ''' PDET_ATEST_8.
    ''' </summary>
    Public Property PDET_VCM_BIAS_8 As UShort
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(8)
            Return pvt_PDET_VCM_BIAS_8
        End Get
        Set(value As UShort)
            pvt_PDET_VCM_BIAS_8 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(8)
            ' As everywhere here, the name passed must match the property name exactly, since it
            ' is a string and a mismatch would not be caught when compiling.
            NotifyPropertyChanged("PDET_VCM_BIAS_8")
        End Set
    End Property

#End Region
#End Region
End Class
