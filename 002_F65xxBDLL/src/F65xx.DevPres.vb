' Exposes device register fields for channels 4, 5 and 6 as bindable UInt16 properties, each
' backed by a private pvt_ field that acts as a cache. When Me.IoInterface is open, a getter first
' calls the read_ method of its register group (CH_BIAS, CH_CTRL, CH_SET, CH_MISC_CTRL, PDET_CTRL
' or CH_SPARE), passing the channel number, and then returns the cached field; when the interface
' is closed it returns the cache as is. A setter stores the value in the cache first. It then
' calls the matching write_ method with the channel number, but only when the interface is open,
' and finally raises PropertyChanged under the property's own name. All properties of one group
' call the same read and write method, so a get or set on any of them triggers the same device
' transfer for that channel. The DR_MSB_VGA_SET properties pack DR_SET_MSB and VGA_SET into one
' nine-bit value and split it again on set.
Partial Public Class F65xx
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Property DR_MODE_4 As UInt16
        Get
            ' Every get goes to the device while the interface is open, so the returned value
            ' reflects the hardware rather than only what this object last wrote; with the
            ' interface closed the getter returns whatever was last set or last read into
            ' pvt_DR_MODE_4.
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(4)
            End If
            Return pvt_DR_MODE_4
        End Get
        Set
            ' The cache is assigned before write_CH_CTRL(4) is called because that call receives
            ' only the channel number, so the new value has to already be in pvt_DR_MODE_4 when
            ' the write runs.
            pvt_DR_MODE_4 = Value
            ' With the interface closed, only the cache changes and nothing is sent; the value
            ' reaches the device only through a later write_CH_CTRL(4) made while the interface is
            ' open.
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(4)
            End If
            ' The notification follows the write and is raised whether or not the interface is
            ' open; if the write throws, the cache already holds the new value and no event is
            ' raised. The string must match the property name exactly for bindings to refresh.
            NotifyPropertyChanged("DR_MODE_4")
        End Set
    End Property

    ''' <summary>
    ''' VGA1_MODE_4 belongs to the same CH_CTRL group as DR_MODE_4, so reading both in sequence
    ''' performs two read_CH_CTRL(4) calls on the device, one per getter.
    ''' </summary>
    Public Property VGA1_MODE_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(4)
            End If
            Return pvt_VGA1_MODE_4
        End Get
        Set
            ' Because write_CH_CTRL(4) is given only the channel, it works from this channel's
            ' cached CH_CTRL fields. The neighbours of VGA1_MODE_4 therefore go out with whatever
            ' values the cache holds at that moment.
            pvt_VGA1_MODE_4 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(4)
            End If
            ' Only "VGA1_MODE_4" is announced, even though the write may also have pushed the
            ' other CH_CTRL fields of channel 4; views bound to those fields are not told.
            NotifyPropertyChanged("VGA1_MODE_4")
        End Set
    End Property

    Public Property PA_EN_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(4)
            End If
            Return pvt_PA_EN_4
        End Get
        Set
            ' The setter does not mask or range-check the value, so the full UInt16 is cached; any
            ' narrowing to the field's bit width, if there is one, happens outside this property.
            pvt_PA_EN_4 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(4)
            End If
            NotifyPropertyChanged("PA_EN_4")
        End Set
    End Property

    Public Property DR_EN_4 As UInt16
        Get
            ' Reading PA_EN_4 just after setting it re-reads the group from the device, so the
            ' returned value shows what the hardware actually accepted, not simply the value
            ' passed in.
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(4)
            End If
            Return pvt_DR_EN_4
        End Get
        Set
            ' The order of these three steps is the same in every setter here: cache, conditional
            ' write, notify. Keep that order when adding new fields, or the write would send a
            ' stale cache.
            pvt_DR_EN_4 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(4)
            End If
            NotifyPropertyChanged("DR_EN_4")
        End Set
    End Property

    Public Property PS_EN_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(4)
            End If
            Return pvt_PS_EN_4
        End Get
        Set
            ' PS_EN_4 uses the same CH_CTRL transfer as its neighbours, so toggling this enable
            ' also rewrites the mode and other enable fields of channel 4 from their cached
            ' values.
            pvt_PS_EN_4 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(4)
            End If
            NotifyPropertyChanged("PS_EN_4")
        End Set
    End Property

    Public Property VGA1_EN_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(4)
            End If
            Return pvt_VGA1_EN_4
        End Get
        Set
            ' A set made while the interface is closed still raises the notification, so a bound
            ' view shows the new value even though the device has not received it yet.
            pvt_VGA1_EN_4 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(4)
            End If
            NotifyPropertyChanged("VGA1_EN_4")
        End Set
    End Property

    ' CH_SET Properties
    Public Property PS_SET_4 As UInt16
        Get
            ' The channel 4 CH_SET properties shown here (PS_SET_4, DR_SET_MSB_4, VGA_SET_4,
            ' DR_MSB_VGA_SET_4 and CH_PWD_4) all call read_CH_SET(4), so any one of them refreshes
            ' the fields that the others return.
            If Me.IoInterface.IsOpen Then
                read_CH_SET(4)
            End If
            Return pvt_PS_SET_4
        End Get
        Set
            pvt_PS_SET_4 = Value
            If Me.IoInterface.IsOpen Then
                ' A set of PS_SET_4 sends the CH_SET group for channel 4, including the cached
                ' DR_SET_MSB_4, VGA_SET_4 and CH_PWD_4 values.
                write_CH_SET(4)
            End If
            NotifyPropertyChanged("PS_SET_4")
        End Set
    End Property

    Public Property DR_SET_MSB_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' DR_SET_MSB_4 carries the upper part of a split DR setting; for the other
                ' channels the lower part appears as DR_SET_LSB in the CH_CTRL group, so a full
                ' change there spans two different write calls.
                read_CH_SET(4)
            End If
            Return pvt_DR_SET_MSB_4
        End Get
        Set
            ' Unlike the combined setter, which limits this field to 0..3 through the &H180 mask
            ' and shift, a direct set stores the value unmasked.
            pvt_DR_SET_MSB_4 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_SET(4)
            End If
            NotifyPropertyChanged("DR_SET_MSB_4")
        End Set
    End Property

    Public Property VGA_SET_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_SET(4)
            End If
            Return pvt_VGA_SET_4
        End Get
        Set
            ' VGA_SET_4 is stored unmasked here, while the combined setter keeps only its low
            ' seven bits (0..127). A value above 127 set here changes what DR_MSB_VGA_SET_4
            ' returns, because the two parts then overlap when ORed together.
            pvt_VGA_SET_4 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_SET(4)
            End If
            NotifyPropertyChanged("VGA_SET_4")
        End Set
    End Property

    Public Property DR_MSB_VGA_SET_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' Reading the combined value refreshes both parts from the device in one
                ' read_CH_SET(4) call before they are packed.
                read_CH_SET(4)
            End If
            ' The packed value is rebuilt from the two part fields on every get, not taken from
            ' pvt_DR_MSB_VGA_SET_4. For example, DR_SET_MSB 2 and VGA_SET 37 give (2 << 7) Or 37 =
            ' 256 + 37 = 293. The result is a clean packing only while the MSB part stays within
            ' 0..3 and the VGA part within 0..127.
            Return (pvt_DR_SET_MSB_4 << 7) Or pvt_VGA_SET_4
        End Get
        Set
            ' pvt_DR_MSB_VGA_SET_4 keeps the raw input, but the getter above does not return it;
            ' bits outside 0..8 survive only in that field.
            pvt_DR_MSB_VGA_SET_4 = Value
            ' Mask &H180 keeps bits 7 and 8, and the shift moves them down to 0..3. For example,
            ' 421 (&H1A5) And &H180 = 384, and 384 >> 7 = 3.
            pvt_DR_SET_MSB_4 = CUShort((Value And &H180) >> 7)
            ' The low seven bits become VGA_SET. Continuing the example, 421 And &H7F = 37, and
            ' the getter rebuilds 3 << 7 Or 37 = 421. An input of 677 (&H2A5) loses bit 9 and is
            ' read back as 165.
            pvt_VGA_SET_4 = CUShort(Value And &H7F)
            ' Both parts are already in the cache before this call, so a single write_CH_SET(4)
            ' sends DR_SET_MSB_4 and VGA_SET_4 together.
            If Me.IoInterface.IsOpen Then
                write_CH_SET(4)
            End If
            ' Only the combined name is announced; views bound to DR_SET_MSB_4 or VGA_SET_4 are
            ' not notified of the changes made to those fields just above.
            NotifyPropertyChanged("DR_MSB_VGA_SET_4")
        End Set
    End Property

    Public Property CH_PWD_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_SET(4)
            End If
            Return pvt_CH_PWD_4
        End Get
        Set
            ' Although CH_PWD_4 sits in the CH_SET group, setting it resends the cached PS_SET_4,
            ' DR_SET_MSB_4 and VGA_SET_4 values of channel 4 as well.
            pvt_CH_PWD_4 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_SET(4)
            End If
            NotifyPropertyChanged("CH_PWD_4")
        End Set
    End Property

    ' CH_MISC_CTRL Properties
    Public Property RSV_MISC_CTRL_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' RSV_MISC_CTRL_4 is the only property here that calls read_CH_MISC_CTRL(4), so
                ' each get of it costs one device read for this group.
                read_CH_MISC_CTRL(4)
            End If
            Return pvt_RSV_MISC_CTRL_4
        End Get
        Set
            pvt_RSV_MISC_CTRL_4 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_MISC_CTRL(4)
            End If
            NotifyPropertyChanged("RSV_MISC_CTRL_4")
        End Set
    End Property

    ' PDET_CTRL Properties
    Public Property RSV_PDET_CTRL_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' The channel 4 PDET_CTRL properties shown (RSV_PDET_CTRL_4, PDET_ATEST_4,
                ' PDET_VCM_BIAS_4, PDET_IBIAS_4 and PDET_EN_4) all share read_PDET_CTRL(4) and
                ' write_PDET_CTRL(4).
                read_PDET_CTRL(4)
            End If
            Return pvt_RSV_PDET_CTRL_4
        End Get
        Set
            pvt_RSV_PDET_CTRL_4 = Value
            If Me.IoInterface.IsOpen Then
                write_PDET_CTRL(4)
            End If
            NotifyPropertyChanged("RSV_PDET_CTRL_4")
        End Set
    End Property

    Public Property PDET_ATEST_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_PDET_CTRL(4)
            End If
            Return pvt_PDET_ATEST_4
        End Get
        Set
            pvt_PDET_ATEST_4 = Value
            If Me.IoInterface.IsOpen Then
                ' Setting PDET_ATEST_4 sends the whole cached PDET_CTRL group of channel 4, so the
                ' bias and enable fields go out as they stand in the cache.
                write_PDET_CTRL(4)
            End If
            NotifyPropertyChanged("PDET_ATEST_4")
        End Set
    End Property

    Public Property PDET_VCM_BIAS_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_PDET_CTRL(4)
            End If
            Return pvt_PDET_VCM_BIAS_4
        End Get
        Set
            pvt_PDET_VCM_BIAS_4 = Value
            If Me.IoInterface.IsOpen Then
                write_PDET_CTRL(4)
            End If
            NotifyPropertyChanged("PDET_VCM_BIAS_4")
        End Set
    End Property

    Public Property PDET_IBIAS_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_PDET_CTRL(4)
            End If
            Return pvt_PDET_IBIAS_4
        End Get
        Set
            pvt_PDET_IBIAS_4 = Value
            If Me.IoInterface.IsOpen Then
                ' The bias value is cached as given, without scaling or limits; whatever width the
                ' register field has is handled in write_PDET_CTRL.
                write_PDET_CTRL(4)
            End If
            NotifyPropertyChanged("PDET_IBIAS_4")
        End Set
    End Property

    Public Property PDET_EN_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_PDET_CTRL(4)
            End If
            Return pvt_PDET_EN_4
        End Get
        Set
            pvt_PDET_EN_4 = Value
            If Me.IoInterface.IsOpen Then
                ' Changing the enable takes the same path as the bias fields, so no separate
                ' sequencing between enable and bias writes exists at this level.
                write_PDET_CTRL(4)
            End If
            NotifyPropertyChanged("PDET_EN_4")
        End Set
    End Property

    ' CH_SPARE Properties
    Public Property RSV_SPARE_4 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' RSV_SPARE_4 reads through read_CH_SPARE(4), a separate device transfer from the
                ' other channel 4 groups.
                read_CH_SPARE(4)
            End If
            Return pvt_RSV_SPARE_4
        End Get
        Set
            pvt_RSV_SPARE_4 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_SPARE(4)
            End If
            NotifyPropertyChanged("RSV_SPARE_4")
        End Set
    End Property

    ' CH_BIAS Properties
    Public Property PA_BIAS_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' From here on the channel 5 properties follow the same scheme; only the channel
                ' argument passed to the shared read_ and write_ methods changes from 4 to 5.
                read_CH_BIAS(5)
            End If
            Return pvt_PA_BIAS_5
        End Get
        Set
            pvt_PA_BIAS_5 = Value
            If Me.IoInterface.IsOpen Then
                ' A set of PA_BIAS_5 sends the CH_BIAS group of channel 5 from its cached
                ' DR_BIAS_5, PS_BIAS_5, VGA1_BIAS_5 and CH_BIAS_5 values as well.
                write_CH_BIAS(5)
            End If
            NotifyPropertyChanged("PA_BIAS_5")
        End Set
    End Property

    Public Property DR_BIAS_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_BIAS(5)
            End If
            Return pvt_DR_BIAS_5
        End Get
        Set
            pvt_DR_BIAS_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_BIAS(5)
            End If
            NotifyPropertyChanged("DR_BIAS_5")
        End Set
    End Property

    Public Property PS_BIAS_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_BIAS(5)
            End If
            Return pvt_PS_BIAS_5
        End Get
        Set
            pvt_PS_BIAS_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_BIAS(5)
            End If
            NotifyPropertyChanged("PS_BIAS_5")
        End Set
    End Property

    Public Property VGA1_BIAS_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_BIAS(5)
            End If
            Return pvt_VGA1_BIAS_5
        End Get
        Set
            pvt_VGA1_BIAS_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_BIAS(5)
            End If
            NotifyPropertyChanged("VGA1_BIAS_5")
        End Set
    End Property

    Public Property CH_BIAS_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' CH_BIAS_5 shares its name with its group but is one field within it, refreshed
                ' by the same read_CH_BIAS(5) call as the other bias properties.
                read_CH_BIAS(5)
            End If
            Return pvt_CH_BIAS_5
        End Get
        Set
            pvt_CH_BIAS_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_BIAS(5)
            End If
            NotifyPropertyChanged("CH_BIAS_5")
        End Set
    End Property

    ' CH_CTRL Properties
    Public Property PA_MODE_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(5)
            End If
            Return pvt_PA_MODE_5
        End Get
        Set
            pvt_PA_MODE_5 = Value
            If Me.IoInterface.IsOpen Then
                ' PA_MODE_5 starts the channel 5 CH_CTRL group, whose thirteen properties shown
                ' here all call read_CH_CTRL(5) and write_CH_CTRL(5).
                write_CH_CTRL(5)
            End If
            NotifyPropertyChanged("PA_MODE_5")
        End Set
    End Property

    Public Property RSV_CTRL_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(5)
            End If
            Return pvt_RSV_CTRL_5
        End Get
        Set
            pvt_RSV_CTRL_5 = Value
            If Me.IoInterface.IsOpen Then
                ' The reserved field is still written back on every CH_CTRL(5) write, so the value
                ' last read or set here is what gets sent.
                write_CH_CTRL(5)
            End If
            NotifyPropertyChanged("RSV_CTRL_5")
        End Set
    End Property

    Public Property PA_PT_BG_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(5)
            End If
            Return pvt_PA_PT_BG_5
        End Get
        Set
            pvt_PA_PT_BG_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(5)
            End If
            NotifyPropertyChanged("PA_PT_BG_5")
        End Set
    End Property

    Public Property DR_SET_LSB_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(5)
            End If
            ' DR_SET_LSB_5 lives in CH_CTRL while DR_SET_MSB_5 lives in CH_SET, and
            ' DR_MSB_VGA_SET_5 covers only the MSB part. Changing the whole DR setting therefore
            ' takes a set here plus a set in CH_SET.
            Return pvt_DR_SET_LSB_5
        End Get
        Set
            ' Setting the low part sends only the CH_CTRL group; the CH_SET group holding the high
            ' part is not rewritten by this call.
            pvt_DR_SET_LSB_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(5)
            End If
            NotifyPropertyChanged("DR_SET_LSB_5")
        End Set
    End Property

    Public Property PS_MODE_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(5)
            End If
            Return pvt_PS_MODE_5
        End Get
        Set
            pvt_PS_MODE_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(5)
            End If
            NotifyPropertyChanged("PS_MODE_5")
        End Set
    End Property

    Public Property PS_TRIM_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(5)
            End If
            Return pvt_PS_TRIM_5
        End Get
        Set
            ' PS_TRIM_5 is cached unmasked, as are the other CH_CTRL fields; no range is enforced
            ' in this property.
            pvt_PS_TRIM_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(5)
            End If
            NotifyPropertyChanged("PS_TRIM_5")
        End Set
    End Property

    Public Property CH_MODE_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(5)
            End If
            Return pvt_CH_MODE_5
        End Get
        Set
            pvt_CH_MODE_5 = Value
            If Me.IoInterface.IsOpen Then
                ' A set of CH_MODE_5 goes through the same write_CH_CTRL(5) call as the enables,
                ' so the mode and enable fields of channel 5 reach the device together.
                write_CH_CTRL(5)
            End If
            NotifyPropertyChanged("CH_MODE_5")
        End Set
    End Property

    Public Property DR_MODE_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(5)
            End If
            Return pvt_DR_MODE_5
        End Get
        Set
            pvt_DR_MODE_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(5)
            End If
            NotifyPropertyChanged("DR_MODE_5")
        End Set
    End Property

    Public Property VGA1_MODE_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(5)
            End If
            Return pvt_VGA1_MODE_5
        End Get
        Set
            pvt_VGA1_MODE_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(5)
            End If
            NotifyPropertyChanged("VGA1_MODE_5")
        End Set
    End Property

    Public Property PA_EN_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(5)
            End If
            Return pvt_PA_EN_5
        End Get
        Set
            pvt_PA_EN_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(5)
            End If
            NotifyPropertyChanged("PA_EN_5")
        End Set
    End Property

    Public Property DR_EN_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(5)
            End If
            Return pvt_DR_EN_5
        End Get
        Set
            pvt_DR_EN_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(5)
            End If
            NotifyPropertyChanged("DR_EN_5")
        End Set
    End Property

    Public Property PS_EN_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(5)
            End If
            Return pvt_PS_EN_5
        End Get
        Set
            pvt_PS_EN_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(5)
            End If
            NotifyPropertyChanged("PS_EN_5")
        End Set
    End Property

    Public Property VGA1_EN_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(5)
            End If
            Return pvt_VGA1_EN_5
        End Get
        Set
            pvt_VGA1_EN_5 = Value
            If Me.IoInterface.IsOpen Then
                ' As with the other setters, this write happens only while IoInterface.IsOpen is
                ' true; otherwise the value waits in pvt_VGA1_EN_5.
                write_CH_CTRL(5)
            End If
            NotifyPropertyChanged("VGA1_EN_5")
        End Set
    End Property

    ' CH_SET Properties
    Public Property PS_SET_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' The channel 5 CH_SET properties share read_CH_SET(5), so getting PS_SET_5 also
                ' refreshes the cached DR_SET_MSB_5, VGA_SET_5 and CH_PWD_5 fields.
                read_CH_SET(5)
            End If
            Return pvt_PS_SET_5
        End Get
        Set
            pvt_PS_SET_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_SET(5)
            End If
            NotifyPropertyChanged("PS_SET_5")
        End Set
    End Property

    Public Property DR_SET_MSB_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_SET(5)
            End If
            Return pvt_DR_SET_MSB_5
        End Get
        Set
            pvt_DR_SET_MSB_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_SET(5)
            End If
            NotifyPropertyChanged("DR_SET_MSB_5")
        End Set
    End Property

    Public Property VGA_SET_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_SET(5)
            End If
            Return pvt_VGA_SET_5
        End Get
        Set
            pvt_VGA_SET_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_SET(5)
            End If
            NotifyPropertyChanged("VGA_SET_5")
        End Set
    End Property

    Public Property DR_MSB_VGA_SET_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_SET(5)
            End If
            ' Same packing as for channel 4: for example, DR_SET_MSB_5 = 1 and VGA_SET_5 = 100
            ' give 128 + 100 = 228.
            Return (pvt_DR_SET_MSB_5 << 7) Or pvt_VGA_SET_5
        End Get
        Set
            pvt_DR_MSB_VGA_SET_5 = Value
            ' For example, 228 And &H180 = 128, and 128 >> 7 = 1, so only bits 7 and 8 reach
            ' DR_SET_MSB_5.
            pvt_DR_SET_MSB_5 = CUShort((Value And &H180) >> 7)
            ' Continuing the example, 228 And &H7F = 100, which restores VGA_SET_5; the two masks
            ' cover bits 0..8 without overlap.
            pvt_VGA_SET_5 = CUShort(Value And &H7F)
            If Me.IoInterface.IsOpen Then
                write_CH_SET(5)
            End If
            ' Only "DR_MSB_VGA_SET_5" is raised, so the separately bound DR_SET_MSB_5 and
            ' VGA_SET_5 are not refreshed by this set.
            NotifyPropertyChanged("DR_MSB_VGA_SET_5")
        End Set
    End Property

    Public Property CH_PWD_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_SET(5)
            End If
            Return pvt_CH_PWD_5
        End Get
        Set
            ' Setting CH_PWD_5 also resends the cached PS_SET_5, DR_SET_MSB_5 and VGA_SET_5 values
            ' of channel 5.
            pvt_CH_PWD_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_SET(5)
            End If
            NotifyPropertyChanged("CH_PWD_5")
        End Set
    End Property

    ' CH_MISC_CTRL Properties
    Public Property RSV_MISC_CTRL_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' The single MISC_CTRL property of channel 5 reads through read_CH_MISC_CTRL(5),
                ' its own transfer separate from the other groups.
                read_CH_MISC_CTRL(5)
            End If
            Return pvt_RSV_MISC_CTRL_5
        End Get
        Set
            pvt_RSV_MISC_CTRL_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_MISC_CTRL(5)
            End If
            NotifyPropertyChanged("RSV_MISC_CTRL_5")
        End Set
    End Property

    ' PDET_CTRL Properties
    Public Property RSV_PDET_CTRL_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_PDET_CTRL(5)
            End If
            Return pvt_RSV_PDET_CTRL_5
        End Get
        Set
            pvt_RSV_PDET_CTRL_5 = Value
            If Me.IoInterface.IsOpen Then
                ' The channel 5 PDET_CTRL properties share write_PDET_CTRL(5), so this reserved
                ' field is written back together with the detector bias and enable fields.
                write_PDET_CTRL(5)
            End If
            NotifyPropertyChanged("RSV_PDET_CTRL_5")
        End Set
    End Property

    Public Property PDET_ATEST_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_PDET_CTRL(5)
            End If
            Return pvt_PDET_ATEST_5
        End Get
        Set
            pvt_PDET_ATEST_5 = Value
            If Me.IoInterface.IsOpen Then
                write_PDET_CTRL(5)
            End If
            NotifyPropertyChanged("PDET_ATEST_5")
        End Set
    End Property

    Public Property PDET_VCM_BIAS_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_PDET_CTRL(5)
            End If
            Return pvt_PDET_VCM_BIAS_5
        End Get
        Set
            pvt_PDET_VCM_BIAS_5 = Value
            If Me.IoInterface.IsOpen Then
                write_PDET_CTRL(5)
            End If
            NotifyPropertyChanged("PDET_VCM_BIAS_5")
        End Set
    End Property

    Public Property PDET_IBIAS_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_PDET_CTRL(5)
            End If
            Return pvt_PDET_IBIAS_5
        End Get
        Set
            pvt_PDET_IBIAS_5 = Value
            If Me.IoInterface.IsOpen Then
                write_PDET_CTRL(5)
            End If
            NotifyPropertyChanged("PDET_IBIAS_5")
        End Set
    End Property

    Public Property PDET_EN_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_PDET_CTRL(5)
            End If
            Return pvt_PDET_EN_5
        End Get
        Set
            pvt_PDET_EN_5 = Value
            If Me.IoInterface.IsOpen Then
                ' Like every setter here, the enable is cached before the write and announced
                ' afterwards, even when the interface is closed.
                write_PDET_CTRL(5)
            End If
            NotifyPropertyChanged("PDET_EN_5")
        End Set
    End Property

    ' CH_SPARE Properties
    Public Property RSV_SPARE_5 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' The spare group of channel 5 is refreshed through read_CH_SPARE(5) on every get
                ' while the interface is open.
                read_CH_SPARE(5)
            End If
            Return pvt_RSV_SPARE_5
        End Get
        Set
            pvt_RSV_SPARE_5 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_SPARE(5)
            End If
            NotifyPropertyChanged("RSV_SPARE_5")
        End Set
    End Property

    ' CH_BIAS Properties
    Public Property PA_BIAS_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' Channel 6 repeats the layout with argument 6, so the CH_BIAS properties below
                ' share read_CH_BIAS(6) and write_CH_BIAS(6).
                read_CH_BIAS(6)
            End If
            Return pvt_PA_BIAS_6
        End Get
        Set
            pvt_PA_BIAS_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_BIAS(6)
            End If
            NotifyPropertyChanged("PA_BIAS_6")
        End Set
    End Property

    Public Property DR_BIAS_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_BIAS(6)
            End If
            Return pvt_DR_BIAS_6
        End Get
        Set
            pvt_DR_BIAS_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_BIAS(6)
            End If
            NotifyPropertyChanged("DR_BIAS_6")
        End Set
    End Property

    Public Property PS_BIAS_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_BIAS(6)
            End If
            Return pvt_PS_BIAS_6
        End Get
        Set
            pvt_PS_BIAS_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_BIAS(6)
            End If
            NotifyPropertyChanged("PS_BIAS_6")
        End Set
    End Property

    Public Property VGA1_BIAS_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_BIAS(6)
            End If
            Return pvt_VGA1_BIAS_6
        End Get
        Set
            pvt_VGA1_BIAS_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_BIAS(6)
            End If
            NotifyPropertyChanged("VGA1_BIAS_6")
        End Set
    End Property

    Public Property CH_BIAS_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' Reading CH_BIAS_6 performs a full read_CH_BIAS(6) transfer of its own, even if
                ' another bias getter of channel 6 has just refreshed the same group.
                read_CH_BIAS(6)
            End If
            Return pvt_CH_BIAS_6
        End Get
        Set
            pvt_CH_BIAS_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_BIAS(6)
            End If
            NotifyPropertyChanged("CH_BIAS_6")
        End Set
    End Property

    ' CH_CTRL Properties
    Public Property PA_MODE_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' The channel 6 CH_CTRL properties all call read_CH_CTRL(6) and write_CH_CTRL(6),
                ' so a set of any one of them rewrites the others from cache.
                read_CH_CTRL(6)
            End If
            Return pvt_PA_MODE_6
        End Get
        Set
            pvt_PA_MODE_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(6)
            End If
            NotifyPropertyChanged("PA_MODE_6")
        End Set
    End Property

    Public Property RSV_CTRL_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(6)
            End If
            Return pvt_RSV_CTRL_6
        End Get
        Set
            pvt_RSV_CTRL_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(6)
            End If
            NotifyPropertyChanged("RSV_CTRL_6")
        End Set
    End Property

    Public Property PA_PT_BG_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(6)
            End If
            Return pvt_PA_PT_BG_6
        End Get
        Set
            pvt_PA_PT_BG_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(6)
            End If
            NotifyPropertyChanged("PA_PT_BG_6")
        End Set
    End Property

    Public Property DR_SET_LSB_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' As for channel 5, the low DR part sits in CH_CTRL(6), while its high part,
                ' DR_SET_MSB_6, is in CH_SET(6).
                read_CH_CTRL(6)
            End If
            Return pvt_DR_SET_LSB_6
        End Get
        Set
            pvt_DR_SET_LSB_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(6)
            End If
            NotifyPropertyChanged("DR_SET_LSB_6")
        End Set
    End Property

    Public Property PS_MODE_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(6)
            End If
            Return pvt_PS_MODE_6
        End Get
        Set
            pvt_PS_MODE_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(6)
            End If
            NotifyPropertyChanged("PS_MODE_6")
        End Set
    End Property

    Public Property PS_TRIM_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(6)
            End If
            Return pvt_PS_TRIM_6
        End Get
        Set
            pvt_PS_TRIM_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(6)
            End If
            NotifyPropertyChanged("PS_TRIM_6")
        End Set
    End Property

    Public Property CH_MODE_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(6)
            End If
            Return pvt_CH_MODE_6
        End Get
        Set
            pvt_CH_MODE_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(6)
            End If
            NotifyPropertyChanged("CH_MODE_6")
        End Set
    End Property

    Public Property DR_MODE_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(6)
            End If
            Return pvt_DR_MODE_6
        End Get
        Set
            pvt_DR_MODE_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(6)
            End If
            NotifyPropertyChanged("DR_MODE_6")
        End Set
    End Property

    Public Property VGA1_MODE_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(6)
            End If
            Return pvt_VGA1_MODE_6
        End Get
        Set
            pvt_VGA1_MODE_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(6)
            End If
            NotifyPropertyChanged("VGA1_MODE_6")
        End Set
    End Property

    Public Property PA_EN_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(6)
            End If
            Return pvt_PA_EN_6
        End Get
        Set
            pvt_PA_EN_6 = Value
            If Me.IoInterface.IsOpen Then
                ' The enable is written together with the mode fields of channel 6 in one
                ' write_CH_CTRL(6) call.
                write_CH_CTRL(6)
            End If
            NotifyPropertyChanged("PA_EN_6")
        End Set
    End Property

    Public Property DR_EN_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(6)
            End If
            Return pvt_DR_EN_6
        End Get
        Set
            pvt_DR_EN_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(6)
            End If
            NotifyPropertyChanged("DR_EN_6")
        End Set
    End Property

    Public Property PS_EN_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(6)
            End If
            Return pvt_PS_EN_6
        End Get
        Set
            pvt_PS_EN_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(6)
            End If
            NotifyPropertyChanged("PS_EN_6")
        End Set
    End Property

    Public Property VGA1_EN_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_CTRL(6)
            End If
            Return pvt_VGA1_EN_6
        End Get
        Set
            pvt_VGA1_EN_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_CTRL(6)
            End If
            NotifyPropertyChanged("VGA1_EN_6")
        End Set
    End Property

    ' CH_SET Properties
    Public Property PS_SET_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                ' The CH_SET(6) group is refreshed as a whole by read_CH_SET(6), shared by
                ' PS_SET_6 and DR_SET_MSB_6.
                read_CH_SET(6)
            End If
            Return pvt_PS_SET_6
        End Get
        Set
            pvt_PS_SET_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_SET(6)
            End If
            NotifyPropertyChanged("PS_SET_6")
        End Set
    End Property

    Public Property DR_SET_MSB_6 As UInt16
        Get
            If Me.IoInterface.IsOpen Then
                read_CH_SET(6)
            End If
            Return pvt_DR_SET_MSB_6
        End Get
        Set
            ' A direct set of the high DR part is stored without the 0..3 limit that the combined
            ' setters apply through the &H180 mask.
            pvt_DR_SET_MSB_6 = Value
            If Me.IoInterface.IsOpen Then
                write_CH_SET(6)
            End If
            ' The name string must stay identical to the property name; a rename that misses this
            ' literal silently stops bound views from updating.
            NotifyPropertyChanged("DR_SET_MSB_6")
        End Set
    End Property

End Class
