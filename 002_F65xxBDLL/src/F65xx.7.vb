' Exposes the device's register fields as properties of F65xx, each backed by a cached pvt_ field
' and grouped by the register block it belongs to. A getter first refreshes its whole block
' through the matching read_ method when IoInterface.IsOpen is true, then returns the cached
' field; with the interface closed it just returns the cache. A setter stores the new value in the
' cache, then calls the block's write_ method with only the block index, so the cache is how the
' value reaches the device. It then raises PropertyChanged through NotifyPropertyChanged whether
' or not anything was written.
Imports System.ComponentModel

Partial Public Class F65xx
    Implements INotifyPropertyChanged


#Region " Register Properties "


#Region " TMUX_DATA1 "

    ''' <summary>
    ''' Read-only status field of TMUX block 1. It has no setter, so the only way its cache changes
    ''' is a read_TMUX_DATA(1) call made here or elsewhere in the class.
    ''' </summary>
    Public ReadOnly Property ADC_DONE_TMUX_1 As UInt16
        Get
            ' The IsOpen guard keeps the getter usable with no connection: it then skips the
            ' hardware access and returns whatever the cache last held.
            If IoInterface.IsOpen Then read_TMUX_DATA(1)
            Return pvt_ADC_DONE_TMUX_1
        End Get
    End Property


    ''' <summary>
    ''' Each getter refreshes the block again on its own. Reading ADC_DONE_TMUX_1 and then
    ''' DATA_TMUX_1 costs two calls to read_TMUX_DATA(1), so the two values can come from different
    ''' reads.
    ''' </summary>
    Public ReadOnly Property DATA_TMUX_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(1)
            Return pvt_DATA_TMUX_1
        End Get
    End Property


#End Region ' TMUX_DATA1


#Region " CH_DATA2 "

    ''' <summary>
    ''' CH_DATA blocks use the same refresh-then-return pattern through read_CH_DATA, with the block
    ''' number passed as the argument. Here it is 2, matching the _2 suffix.
    ''' </summary>
    Public ReadOnly Property RSV_PDET_2 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(2)
            Return pvt_RSV_PDET_2
        End Get
    End Property

    ''' <summary>
    ''' Shares read_CH_DATA(2) with RSV_PDET_2 and DATA_PDET_2. Polling all three fields of the
    ''' block means three separate reads.
    ''' </summary>
    Public ReadOnly Property ADC_DONE_PDET_2 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(2)
            Return pvt_ADC_DONE_PDET_2
        End Get
    End Property

    ''' <summary>
    ''' Returns whatever pvt_DATA_PDET_2 holds after the refresh. No scaling or masking is applied
    ''' here.
    ''' </summary>
    Public ReadOnly Property DATA_PDET_2 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(2)
            Return pvt_DATA_PDET_2
        End Get
    End Property

#End Region ' CH_DATA2


#Region " TMUX_DATA2 "

    ''' <summary>
    ''' From block 2 onward the TMUX groups also expose an RSV field. All three fields still come
    ''' from one read_TMUX_DATA call per getter.
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_2 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(2)
            Return pvt_RSV_TMUX_2
        End Get
    End Property


    ''' <summary>
    ''' Same index 2 as the other TMUX_DATA2 properties. The index passed to the read method must
    ''' match the suffix, or the getter would refresh a different block than the one whose cache it
    ''' returns.
    ''' </summary>
    Public ReadOnly Property ADC_DONE_TMUX_2 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(2)
            Return pvt_ADC_DONE_TMUX_2
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_2 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(2)
            Return pvt_DATA_TMUX_2
        End Get
    End Property


#End Region ' TMUX_DATA2


#Region " CH_DATA3 "

    ''' <summary>
    ''' Block 3 of the CH_DATA family. The argument 3 selects the block that read_CH_DATA refreshes.
    ''' </summary>
    Public ReadOnly Property RSV_PDET_3 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(3)
            Return pvt_RSV_PDET_3
        End Get
    End Property

    Public ReadOnly Property ADC_DONE_PDET_3 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(3)
            Return pvt_ADC_DONE_PDET_3
        End Get
    End Property

    Public ReadOnly Property DATA_PDET_3 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(3)
            Return pvt_DATA_PDET_3
        End Get
    End Property

#End Region ' CH_DATA3


#Region " TMUX_DATA3 "

    ''' <summary>
    ''' TMUX block 3. Its field set and read pattern match TMUX block 2, differing only in the index
    ''' passed and the cache field returned.
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_3 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(3)
            Return pvt_RSV_TMUX_3
        End Get
    End Property


    Public ReadOnly Property ADC_DONE_TMUX_3 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(3)
            Return pvt_ADC_DONE_TMUX_3
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_3 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(3)
            Return pvt_DATA_TMUX_3
        End Get
    End Property


#End Region ' TMUX_DATA3


#Region " CH_DATA4 "

    ''' <summary>
    ''' CH_DATA block 4. With the interface closed, the value returned is the cache as left by the
    ''' last refresh or by other code in the class.
    ''' </summary>
    Public ReadOnly Property RSV_PDET_4 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(4)
            Return pvt_RSV_PDET_4
        End Get
    End Property

    Public ReadOnly Property ADC_DONE_PDET_4 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(4)
            Return pvt_ADC_DONE_PDET_4
        End Get
    End Property

    Public ReadOnly Property DATA_PDET_4 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(4)
            Return pvt_DATA_PDET_4
        End Get
    End Property

#End Region ' CH_DATA4


#Region " TMUX_DATA4 "

    ''' <summary>
    ''' TMUX block 4, read through read_TMUX_DATA(4).
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_4 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(4)
            Return pvt_RSV_TMUX_4
        End Get
    End Property


    Public ReadOnly Property ADC_DONE_TMUX_4 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(4)
            Return pvt_ADC_DONE_TMUX_4
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_4 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(4)
            Return pvt_DATA_TMUX_4
        End Get
    End Property


#End Region ' TMUX_DATA4


#Region " CH_DATA5 "

    ''' <summary>
    ''' CH_DATA block 5. Each of its three getters triggers its own read_CH_DATA(5).
    ''' </summary>
    Public ReadOnly Property RSV_PDET_5 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(5)
            Return pvt_RSV_PDET_5
        End Get
    End Property

    Public ReadOnly Property ADC_DONE_PDET_5 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(5)
            Return pvt_ADC_DONE_PDET_5
        End Get
    End Property

    Public ReadOnly Property DATA_PDET_5 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(5)
            Return pvt_DATA_PDET_5
        End Get
    End Property

#End Region ' CH_DATA5


#Region " TMUX_DATA5 "

    ''' <summary>
    ''' TMUX block 5, read through read_TMUX_DATA(5).
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_5 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(5)
            Return pvt_RSV_TMUX_5
        End Get
    End Property


    Public ReadOnly Property ADC_DONE_TMUX_5 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(5)
            Return pvt_ADC_DONE_TMUX_5
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_5 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(5)
            Return pvt_DATA_TMUX_5
        End Get
    End Property


#End Region ' TMUX_DATA5


#Region " CH_DATA6 "

    ''' <summary>
    ''' CH_DATA block 6, read through read_CH_DATA(6).
    ''' </summary>
    Public ReadOnly Property RSV_PDET_6 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(6)
            Return pvt_RSV_PDET_6
        End Get
    End Property

    Public ReadOnly Property ADC_DONE_PDET_6 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(6)
            Return pvt_ADC_DONE_PDET_6
        End Get
    End Property

    Public ReadOnly Property DATA_PDET_6 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(6)
            Return pvt_DATA_PDET_6
        End Get
    End Property

#End Region ' CH_DATA6


#Region " TMUX_DATA6 "

    ''' <summary>
    ''' TMUX block 6, read through read_TMUX_DATA(6).
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_6 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(6)
            Return pvt_RSV_TMUX_6
        End Get
    End Property


    Public ReadOnly Property ADC_DONE_TMUX_6 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(6)
            Return pvt_ADC_DONE_TMUX_6
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_6 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(6)
            Return pvt_DATA_TMUX_6
        End Get
    End Property


#End Region ' TMUX_DATA6


#Region " CH_DATA7 "

    ''' <summary>
    ''' CH_DATA block 7, read through read_CH_DATA(7).
    ''' </summary>
    Public ReadOnly Property RSV_PDET_7 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(7)
            Return pvt_RSV_PDET_7
        End Get
    End Property

    Public ReadOnly Property ADC_DONE_PDET_7 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(7)
            Return pvt_ADC_DONE_PDET_7
        End Get
    End Property

    Public ReadOnly Property DATA_PDET_7 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(7)
            Return pvt_DATA_PDET_7
        End Get
    End Property

#End Region ' CH_DATA7


#Region " TMUX_DATA7 "

    ''' <summary>
    ''' TMUX block 7, read through read_TMUX_DATA(7).
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_7 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(7)
            Return pvt_RSV_TMUX_7
        End Get
    End Property


    Public ReadOnly Property ADC_DONE_TMUX_7 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(7)
            Return pvt_ADC_DONE_TMUX_7
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_7 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(7)
            Return pvt_DATA_TMUX_7
        End Get
    End Property


#End Region ' TMUX_DATA7


#Region " CH_DATA8 "

    ''' <summary>
    ''' CH_DATA block 8 is the highest CH_DATA index in this file.
    ''' </summary>
    Public ReadOnly Property RSV_PDET_8 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(8)
            Return pvt_RSV_PDET_8
        End Get
    End Property

    Public ReadOnly Property ADC_DONE_PDET_8 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(8)
            Return pvt_ADC_DONE_PDET_8
        End Get
    End Property

    Public ReadOnly Property DATA_PDET_8 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_DATA(8)
            Return pvt_DATA_PDET_8
        End Get
    End Property

#End Region ' CH_DATA8


#Region " TMUX_DATA8 "

    ''' <summary>
    ''' TMUX block 8, read through read_TMUX_DATA(8).
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_8 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(8)
            Return pvt_RSV_TMUX_8
        End Get
    End Property


    Public ReadOnly Property ADC_DONE_TMUX_8 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(8)
            Return pvt_ADC_DONE_TMUX_8
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_8 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(8)
            Return pvt_DATA_TMUX_8
        End Get
    End Property


#End Region ' TMUX_DATA8


#Region " TMUX_DATA9 "

    ''' <summary>
    ''' TMUX blocks continue from 9 up to 16 with no CH_DATA counterpart. Each block is still a
    ''' separate read_TMUX_DATA call keyed by its number.
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_9 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(9)
            Return pvt_RSV_TMUX_9
        End Get
    End Property


    Public ReadOnly Property ADC_DONE_TMUX_9 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(9)
            Return pvt_ADC_DONE_TMUX_9
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_9 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(9)
            Return pvt_DATA_TMUX_9
        End Get
    End Property


#End Region ' TMUX_DATA9


#Region " TMUX_DATA10 "

    ''' <summary>
    ''' TMUX block 10. A copied block must have its index changed in all three getters, or one field
    ''' would read a neighbouring block.
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_10 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(10)
            Return pvt_RSV_TMUX_10
        End Get
    End Property


    Public ReadOnly Property ADC_DONE_TMUX_10 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(10)
            Return pvt_ADC_DONE_TMUX_10
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_10 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(10)
            Return pvt_DATA_TMUX_10
        End Get
    End Property


#End Region ' TMUX_DATA10


#Region " TMUX_DATA11 "

    ''' <summary>
    ''' TMUX block 11, read through read_TMUX_DATA(11).
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_11 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(11)
            Return pvt_RSV_TMUX_11
        End Get
    End Property


    Public ReadOnly Property ADC_DONE_TMUX_11 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(11)
            Return pvt_ADC_DONE_TMUX_11
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_11 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(11)
            Return pvt_DATA_TMUX_11
        End Get
    End Property


#End Region ' TMUX_DATA11


#Region " TMUX_DATA12 "

    ''' <summary>
    ''' TMUX block 12, read through read_TMUX_DATA(12).
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_12 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(12)
            Return pvt_RSV_TMUX_12
        End Get
    End Property


    Public ReadOnly Property ADC_DONE_TMUX_12 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(12)
            Return pvt_ADC_DONE_TMUX_12
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_12 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(12)
            Return pvt_DATA_TMUX_12
        End Get
    End Property


#End Region ' TMUX_DATA12


#Region " TMUX_DATA13 "

    ''' <summary>
    ''' TMUX block 13, read through read_TMUX_DATA(13).
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_13 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(13)
            Return pvt_RSV_TMUX_13
        End Get
    End Property


    Public ReadOnly Property ADC_DONE_TMUX_13 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(13)
            Return pvt_ADC_DONE_TMUX_13
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_13 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(13)
            Return pvt_DATA_TMUX_13
        End Get
    End Property


#End Region ' TMUX_DATA13


#Region " TMUX_DATA14 "

    ''' <summary>
    ''' TMUX block 14, read through read_TMUX_DATA(14).
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_14 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(14)
            Return pvt_RSV_TMUX_14
        End Get
    End Property


    Public ReadOnly Property ADC_DONE_TMUX_14 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(14)
            Return pvt_ADC_DONE_TMUX_14
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_14 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(14)
            Return pvt_DATA_TMUX_14
        End Get
    End Property


#End Region ' TMUX_DATA14


#Region " TMUX_DATA15 "

    ''' <summary>
    ''' TMUX block 15, read through read_TMUX_DATA(15).
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_15 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(15)
            Return pvt_RSV_TMUX_15
        End Get
    End Property


    Public ReadOnly Property ADC_DONE_TMUX_15 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(15)
            Return pvt_ADC_DONE_TMUX_15
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_15 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(15)
            Return pvt_DATA_TMUX_15
        End Get
    End Property


#End Region ' TMUX_DATA15


#Region " TMUX_DATA16 "

    ''' <summary>
    ''' TMUX block 16 is the last TMUX block exposed here.
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_16 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(16)
            Return pvt_RSV_TMUX_16
        End Get
    End Property


    Public ReadOnly Property ADC_DONE_TMUX_16 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(16)
            Return pvt_ADC_DONE_TMUX_16
        End Get
    End Property


    Public ReadOnly Property DATA_TMUX_16 As UInt16
        Get
            If IoInterface.IsOpen Then read_TMUX_DATA(16)
            Return pvt_DATA_TMUX_16
        End Get
    End Property


#End Region ' TMUX_DATA16


#Region " CH_BIAS1 "

    ''' <summary>
    ''' First writable field. The getter refreshes the CH_BIAS block 1 like the status fields do,
    ''' and the setter writes the whole block back.
    ''' </summary>
    Public Property PA_BIAS_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(1)
            Return pvt_PA_BIAS_1
        End Get
        Set(value As UInt16)
            ' The cache must be updated before the write, because write_CH_BIAS takes only the
            ' block index and has no other way to receive the new value.
            pvt_PA_BIAS_1 = value
            ' While the interface is closed the value stays only in the cache. It reaches the
            ' device the next time block 1 is written through any of its setters.
            If IoInterface.IsOpen Then write_CH_BIAS(1)
            ' The name passed must match the property name exactly, or bound listeners will not
            ' update. Renaming the property needs the string changed too.
            NotifyPropertyChanged("PA_BIAS_1")
        End Set
    End Property


    ''' <summary>
    ''' Setting PA_BIAS_1 and then DR_BIAS_1 produces two full writes of block 1, one per setter.
    ''' </summary>
    Public Property DR_BIAS_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(1)
            Return pvt_DR_BIAS_1
        End Get
        Set(value As UInt16)
            pvt_DR_BIAS_1 = value
            If IoInterface.IsOpen Then write_CH_BIAS(1)
            NotifyPropertyChanged("DR_BIAS_1")
        End Set
    End Property


    ''' <summary>
    ''' The setter stores the full UInt16 unmasked; no range check is applied before the write.
    ''' </summary>
    Public Property PS_BIAS_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(1)
            Return pvt_PS_BIAS_1
        End Get
        Set(value As UInt16)
            pvt_PS_BIAS_1 = value
            If IoInterface.IsOpen Then write_CH_BIAS(1)
            NotifyPropertyChanged("PS_BIAS_1")
        End Set
    End Property

    ''' <summary>
    ''' Same block as the other CH_BIAS_1-region fields. Any of their setters sends this field's
    ''' cached value along with its own.
    ''' </summary>
    Public Property VGA1_BIAS_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(1)
            Return pvt_VGA1_BIAS_1
        End Get
        Set(value As UInt16)
            pvt_VGA1_BIAS_1 = value
            If IoInterface.IsOpen Then write_CH_BIAS(1)
            NotifyPropertyChanged("VGA1_BIAS_1")
        End Set
    End Property

    ''' <summary>
    ''' This field has the same name stem as its block, but it is handled like any other field of
    ''' the block.
    ''' </summary>
    Public Property CH_BIAS_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(1)
            Return pvt_CH_BIAS_1
        End Get
        Set(value As UInt16)
            pvt_CH_BIAS_1 = value
            If IoInterface.IsOpen Then write_CH_BIAS(1)
            NotifyPropertyChanged("CH_BIAS_1")
        End Set
    End Property

#End Region ' CH_BIAS1


#Region " CH_CTRL1 "

    ''' <summary>
    ''' CH_CTRL block 1 holds thirteen fields in this file. Each setter performs a separate
    ''' write_CH_CTRL(1), so configuring several fields means several block writes in the order the
    ''' setters are called.
    ''' </summary>
    Public Property PA_MODE_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(1)
            Return pvt_PA_MODE_1
        End Get
        Set(value As UInt16)
            pvt_PA_MODE_1 = value
            If IoInterface.IsOpen Then write_CH_CTRL(1)
            NotifyPropertyChanged("PA_MODE_1")
        End Set
    End Property

    ''' <summary>
    ''' Reserved field still has a setter. Whatever is cached here goes to the device with every
    ''' write of the block.
    ''' </summary>
    Public Property RSV_CTRL_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(1)
            Return pvt_RSV_CTRL_1
        End Get
        Set(value As UInt16)
            pvt_RSV_CTRL_1 = value
            If IoInterface.IsOpen Then write_CH_CTRL(1)
            NotifyPropertyChanged("RSV_CTRL_1")
        End Set
    End Property

    ''' <summary>
    ''' Refreshes and writes through the same CH_CTRL block 1 methods as its neighbours.
    ''' </summary>
    Public Property PA_PT_BG_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(1)
            Return pvt_PA_PT_BG_1
        End Get
        Set(value As UInt16)
            pvt_PA_PT_BG_1 = value
            If IoInterface.IsOpen Then write_CH_CTRL(1)
            NotifyPropertyChanged("PA_PT_BG_1")
        End Set
    End Property

    ''' <summary>
    ''' The low part of the DR setting is in CH_CTRL block 1, while DR_SET_MSB_1 is in CH_SET block
    ''' 1. Changing both takes writes to two different blocks.
    ''' </summary>
    Public Property DR_SET_LSB_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(1)
            Return pvt_DR_SET_LSB_1
        End Get
        Set(value As UInt16)
            pvt_DR_SET_LSB_1 = value
            If IoInterface.IsOpen Then write_CH_CTRL(1)
            NotifyPropertyChanged("DR_SET_LSB_1")
        End Set
    End Property

    ''' <summary>
    ''' Same read, write and notify sequence as the rest of the CH_CTRL_1 region.
    ''' </summary>
    Public Property PS_MODE_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(1)
            Return pvt_PS_MODE_1
        End Get
        Set(value As UInt16)
            pvt_PS_MODE_1 = value
            If IoInterface.IsOpen Then write_CH_CTRL(1)
            NotifyPropertyChanged("PS_MODE_1")
        End Set
    End Property

    ''' <summary>
    ''' The value is stored unmasked; the setter adds no limit.
    ''' </summary>
    Public Property PS_TRIM_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(1)
            Return pvt_PS_TRIM_1
        End Get
        Set(value As UInt16)
            pvt_PS_TRIM_1 = value
            If IoInterface.IsOpen Then write_CH_CTRL(1)
            NotifyPropertyChanged("PS_TRIM_1")
        End Set
    End Property

    ''' <summary>
    ''' The mode field has no enumeration here, so callers pass raw numbers.
    ''' </summary>
    Public Property CH_MODE_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(1)
            Return pvt_CH_MODE_1
        End Get
        Set(value As UInt16)
            pvt_CH_MODE_1 = value
            If IoInterface.IsOpen Then write_CH_CTRL(1)
            NotifyPropertyChanged("CH_MODE_1")
        End Set
    End Property

    ''' <summary>
    ''' DR_MODE_1 shares block writes with DR_SET_LSB_1 in the same CH_CTRL block.
    ''' </summary>
    Public Property DR_MODE_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(1)
            Return pvt_DR_MODE_1
        End Get
        Set(value As UInt16)
            pvt_DR_MODE_1 = value
            If IoInterface.IsOpen Then write_CH_CTRL(1)
            NotifyPropertyChanged("DR_MODE_1")
        End Set
    End Property

    ''' <summary>
    ''' Same read, write and notify sequence as the rest of the CH_CTRL_1 region.
    ''' </summary>
    Public Property VGA1_MODE_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(1)
            Return pvt_VGA1_MODE_1
        End Get
        Set(value As UInt16)
            pvt_VGA1_MODE_1 = value
            If IoInterface.IsOpen Then write_CH_CTRL(1)
            NotifyPropertyChanged("VGA1_MODE_1")
        End Set
    End Property

    ''' <summary>
    ''' Enable fields are plain UInt16 like the others. Nothing here restricts them to 0 or 1.
    ''' </summary>
    Public Property PA_EN_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(1)
            Return pvt_PA_EN_1
        End Get
        Set(value As UInt16)
            pvt_PA_EN_1 = value
            If IoInterface.IsOpen Then write_CH_CTRL(1)
            NotifyPropertyChanged("PA_EN_1")
        End Set
    End Property

    ''' <summary>
    ''' Same read, write and notify sequence as the rest of the CH_CTRL_1 region.
    ''' </summary>
    Public Property DR_EN_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(1)
            Return pvt_DR_EN_1
        End Get
        Set(value As UInt16)
            pvt_DR_EN_1 = value
            If IoInterface.IsOpen Then write_CH_CTRL(1)
            NotifyPropertyChanged("DR_EN_1")
        End Set
    End Property

    ''' <summary>
    ''' Same read, write and notify sequence as the rest of the CH_CTRL_1 region.
    ''' </summary>
    Public Property PS_EN_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(1)
            Return pvt_PS_EN_1
        End Get
        Set(value As UInt16)
            pvt_PS_EN_1 = value
            If IoInterface.IsOpen Then write_CH_CTRL(1)
            NotifyPropertyChanged("PS_EN_1")
        End Set
    End Property

    ''' <summary>
    ''' Last field of CH_CTRL block 1 in this file.
    ''' </summary>
    Public Property VGA1_EN_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_CTRL(1)
            Return pvt_VGA1_EN_1
        End Get
        Set(value As UInt16)
            pvt_VGA1_EN_1 = value
            If IoInterface.IsOpen Then write_CH_CTRL(1)
            NotifyPropertyChanged("VGA1_EN_1")
        End Set
    End Property

#End Region ' CH_CTRL1


#Region " CH_SET1 "

    ''' <summary>
    ''' CH_SET block 1, refreshed by read_CH_SET(1) and written by write_CH_SET(1).
    ''' </summary>
    Public Property PS_SET_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_SET(1)
            Return pvt_PS_SET_1
        End Get
        Set(value As UInt16)
            pvt_PS_SET_1 = value
            If IoInterface.IsOpen Then write_CH_SET(1)
            NotifyPropertyChanged("PS_SET_1")
        End Set
    End Property

    ''' <summary>
    ''' This cache field is also filled by the DR_MSB_VGA_SET_1 setter, so either property can
    ''' change the value this getter returns.
    ''' </summary>
    Public Property DR_SET_MSB_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_SET(1)
            Return pvt_DR_SET_MSB_1
        End Get
        Set(value As UInt16)
            pvt_DR_SET_MSB_1 = value
            If IoInterface.IsOpen Then write_CH_SET(1)
            NotifyPropertyChanged("DR_SET_MSB_1")
        End Set
    End Property

    ''' <summary>
    ''' Shares its cache field with the low seven bits of DR_MSB_VGA_SET_1.
    ''' </summary>
    Public Property VGA_SET_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_SET(1)
            Return pvt_VGA_SET_1
        End Get
        Set(value As UInt16)
            pvt_VGA_SET_1 = value
            If IoInterface.IsOpen Then write_CH_SET(1)
            NotifyPropertyChanged("VGA_SET_1")
        End Set
    End Property


    ''' <summary>
    ''' Combined view of two CH_SET_1 fields: DR_SET_MSB_1 is bits 7 to 8 and VGA_SET_1 is bits 0 to
    ''' 6 of one value. The getter builds it from the refreshed caches rather than reading a field
    ''' of its own.
    ''' </summary>
    Public Property DR_MSB_VGA_SET_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_SET(1)
            ' Example: DR_SET_MSB = 3 and VGA_SET = 69 give 3 << 7 = 384, and 384 Or 69 = 453
            ' (&H1C5). The Or only matches the split done in the setter while VGA_SET stays below
            ' 128.
            Return CType((pvt_DR_SET_MSB_1 << 7) Or pvt_VGA_SET_1, UInt16)
        End Get
        Set(value As UInt16)
            ' The setter splits the value into the two field caches, which is what write_CH_SET
            ' then uses.
            pvt_DR_MSB_VGA_SET_1 = value
            ' Mask &H180 keeps bits 7 and 8, and the shift gives 0 to 3. For 453 (&H1C5): 453 And
            ' &H180 = 384, and 384 >> 7 = 3. Bits 9 and above are dropped, so 512 yields 0 here.
            pvt_DR_SET_MSB_1 = CType((value And &H180) >> 7, UInt16)
            ' Mask &H7F keeps bits 0 to 6. For 453 this gives 69 (&H45), so reading back returns
            ' 453.
            pvt_VGA_SET_1 = CType(value And &H7F, UInt16)
            ' Both parts are already in the caches, so one block write carries them together.
            If IoInterface.IsOpen Then write_CH_SET(1)
            NotifyPropertyChanged("DR_MSB_VGA_SET_1")
        End Set
    End Property

    ''' <summary>
    ''' Last CH_SET block 1 field in this file, written along with the DR and VGA parts.
    ''' </summary>
    Public Property CH_PWD_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_SET(1)
            Return pvt_CH_PWD_1
        End Get
        Set(value As UInt16)
            pvt_CH_PWD_1 = value
            If IoInterface.IsOpen Then write_CH_SET(1)
            NotifyPropertyChanged("CH_PWD_1")
        End Set
    End Property

#End Region ' CH_SET1


#Region " CH_MISC_CTRL1 "

    ''' <summary>
    ''' CH_MISC_CTRL block 1 has a single reserved field here, read and written through its own pair
    ''' of methods.
    ''' </summary>
    Public Property RSV_MISC_CTRL_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_MISC_CTRL(1)
            Return pvt_RSV_MISC_CTRL_1
        End Get
        Set(value As UInt16)
            pvt_RSV_MISC_CTRL_1 = value
            If IoInterface.IsOpen Then write_CH_MISC_CTRL(1)
            NotifyPropertyChanged("RSV_MISC_CTRL_1")
        End Set
    End Property

#End Region ' CH_MISC_CTRL1


#Region " PDET_CTRL1 "

    ''' <summary>
    ''' PDET_CTRL block 1 groups five fields. Each setter writes the whole block, carrying the
    ''' cached values of the other four.
    ''' </summary>
    Public Property RSV_PDET_CTRL_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(1)
            Return pvt_RSV_PDET_CTRL_1
        End Get
        Set(value As UInt16)
            pvt_RSV_PDET_CTRL_1 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(1)
            NotifyPropertyChanged("RSV_PDET_CTRL_1")
        End Set
    End Property

    ''' <summary>
    ''' Same read, write and notify sequence as the rest of the PDET_CTRL_1 region.
    ''' </summary>
    Public Property PDET_ATEST_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(1)
            Return pvt_PDET_ATEST_1
        End Get
        Set(value As UInt16)
            pvt_PDET_ATEST_1 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(1)
            NotifyPropertyChanged("PDET_ATEST_1")
        End Set
    End Property

    ''' <summary>
    ''' Same read, write and notify sequence as the rest of the PDET_CTRL_1 region.
    ''' </summary>
    Public Property PDET_VCM_BIAS_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(1)
            Return pvt_PDET_VCM_BIAS_1
        End Get
        Set(value As UInt16)
            pvt_PDET_VCM_BIAS_1 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(1)
            NotifyPropertyChanged("PDET_VCM_BIAS_1")
        End Set
    End Property

    ''' <summary>
    ''' Same read, write and notify sequence as the rest of the PDET_CTRL_1 region.
    ''' </summary>
    Public Property PDET_IBIAS_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(1)
            Return pvt_PDET_IBIAS_1
        End Get
        Set(value As UInt16)
            pvt_PDET_IBIAS_1 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(1)
            NotifyPropertyChanged("PDET_IBIAS_1")
        End Set
    End Property

    ''' <summary>
    ''' The value is stored unmasked, like the other fields of this block.
    ''' </summary>
    Public Property PDET_EN_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_PDET_CTRL(1)
            Return pvt_PDET_EN_1
        End Get
        Set(value As UInt16)
            pvt_PDET_EN_1 = value
            If IoInterface.IsOpen Then write_PDET_CTRL(1)
            NotifyPropertyChanged("PDET_EN_1")
        End Set
    End Property

#End Region ' PDET_CTRL1


#Region " CH_SPARE1 "

    ''' <summary>
    ''' CH_SPARE block 1 holds one reserved field, read and written through read_CH_SPARE(1) and
    ''' write_CH_SPARE(1).
    ''' </summary>
    Public Property RSV_SPARE_1 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_SPARE(1)
            Return pvt_RSV_SPARE_1
        End Get
        Set(value As UInt16)
            pvt_RSV_SPARE_1 = value
            If IoInterface.IsOpen Then write_CH_SPARE(1)
            NotifyPropertyChanged("RSV_SPARE_1")
        End Set
    End Property

#End Region ' CH_SPARE1


#Region " CH_BIAS2 "

    ''' <summary>
    ''' CH_BIAS for block 2 repeats the block 1 pattern with index 2 in both the read and the write.
    ''' A mismatch would refresh one block and write another.
    ''' </summary>
    Public Property PA_BIAS_2 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(2)
            Return pvt_PA_BIAS_2
        End Get
        Set(value As UInt16)
            pvt_PA_BIAS_2 = value
            If IoInterface.IsOpen Then write_CH_BIAS(2)
            NotifyPropertyChanged("PA_BIAS_2")
        End Set
    End Property

    ''' <summary>
    ''' Same read, write and notify sequence as the rest of the CH_BIAS_2 region.
    ''' </summary>
    Public Property DR_BIAS_2 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(2)
            Return pvt_DR_BIAS_2
        End Get
        Set(value As UInt16)
            pvt_DR_BIAS_2 = value
            If IoInterface.IsOpen Then write_CH_BIAS(2)
            NotifyPropertyChanged("DR_BIAS_2")
        End Set
    End Property

    ''' <summary>
    ''' Same read, write and notify sequence as the rest of the CH_BIAS_2 region.
    ''' </summary>
    Public Property PS_BIAS_2 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(2)
            Return pvt_PS_BIAS_2
        End Get
        Set(value As UInt16)
            pvt_PS_BIAS_2 = value
            If IoInterface.IsOpen Then write_CH_BIAS(2)
            NotifyPropertyChanged("PS_BIAS_2")
        End Set
    End Property

    ''' <summary>
    ''' Last field in this file. As elsewhere, the notification name must equal the property name.
    ''' </summary>
    Public Property VGA1_BIAS_2 As UInt16
        Get
            If IoInterface.IsOpen Then read_CH_BIAS(2)
            Return pvt_VGA1_BIAS_2
        End Get
        Set(value As UInt16)
            pvt_VGA1_BIAS_2 = value
            If IoInterface.IsOpen Then write_CH_BIAS(2)
            NotifyPropertyChanged("VGA1_BIAS_2")
        End Set
    End Property

#End Region ' CH_BIAS2


#End Region ' Register Properties


End Class
