' Mirrors the device's registers as properties of the partial F65xx class, each register property
' backed by a private pvt_ field that caches the last value read or set. A getter first refreshes
' its field through the read routine of the register holding it, but only while
' IoInterface.IsOpen; otherwise it returns the cached value. A register setter stores into the
' field, writes that register when the interface is open, and raises PropertyChanged either way,
' so bound views update even when offline. Several properties map onto one register and share its
' read and write routines. The three frequency properties sit outside that scheme.
Option Explicit On
Option Strict Off
Option Infer Off


Imports System.ComponentModel
Imports System.Runtime.CompilerServices


''' <summary>Object Interface to the F65xx PWR family.</summary>
''' <remarks>
''' <para>
''' An instance of the F65xx object captures all the F65xx internal registers.  
''' Reading a register is done by getting the property value.  
''' Writing a register is done by setting the property value.  
''' Virtual bit-fields are also available as properties, this object abstracts the complexity 
''' of the internal reality of the device.
''' </para>
''' </remarks>
Partial Public Class F65xx
    Implements INotifyPropertyChanged


    ''' <summary>The INotifyPropertyChanged Event Callback</summary>
    Private Sub NotifyPropertyChanged(<CallerMemberName> Optional propertyName As String = Nothing)
        ' The setters pass their own name explicitly, so the CallerMemberName default only matters
        ' for a call without an argument, where it supplies the calling member's name. With no
        ' subscribers attached, RaiseEvent does nothing.
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

#Region "Events and Delegates"

#End Region

    ''' <summary>
    ''' Returns idValue. It touches neither the device nor the register cache, and raises no
    ''' notification.
    ''' </summary>
    Public ReadOnly Property ID As Guid
        Get
            Return idValue
        End Get
    End Property

#Region "Virtual Properites AKA composite properties, bit-fields/bit-slices that do not correlate to physical registers"

    ' =================================================================================
    ' Virtual Properites AKA composite properties, bit-fields/bit-slices that do not 
    ' correlate to physical registers.
    ' =================================================================================

    Public Property ReadFrequencyMHz As Double
        Get
            ' Returns the cached value with no device access, whatever the interface state.
            Return pvt_readClockFrequencyMHz
        End Get
        Set(value As Double)
            ' Stored in memory only. The setter raises no PropertyChanged, so a bound view will
            ' not see a change made here unless it reads the property again.
            pvt_readClockFrequencyMHz = value
        End Set
    End Property

    ''' <summary>
    ''' Same in-memory pattern as ReadFrequencyMHz. Setting one of the three frequency properties
    ''' leaves the other two unchanged.
    ''' </summary>
    Public Property WriteFrequencyMHz As Double
        Get
            Return pvt_writeClockFrequencyMHz
        End Get
        Set(value As Double)
            pvt_writeClockFrequencyMHz = value
        End Set
    End Property

    Public Property ClockFrequencyMHz As Double
        Get
            ' Returns the last value set, not one queried from the interface.
            Return pvt_clockFrequencyMHz
        End Get
        Set(value As Double)
            ' The interface is called before the cache is updated and without an IsOpen check. If
            ' SetClockFrequencyMHz throws, pvt_clockFrequencyMHz keeps its old value and the
            ' getter keeps reporting the previous frequency.
            IoInterface.SetClockFrequencyMHz(value)
            ' No PropertyChanged is raised here, unlike the register setters below.
            pvt_clockFrequencyMHz = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Read-only field of CTRL_CFG. RSV_GLOBAL, GLOBAL_PWD, SCAN_MODE and SA_INDEX all go through
    ''' the CTRL_CFG routines.
    ''' </summary>
    Public ReadOnly Property RSV_GLOBAL As UShort
        Get
            ' The register is re-read on every get, so reading several CTRL_CFG fields in a row
            ' costs one device read each. When the interface is closed, the value from the last
            ' read or set is returned unchanged.
            If IoInterface.IsOpen Then
                read_CTRL_CFG()
            End If
            Return pvt_RSV_GLOBAL
        End Get
    End Property

    Public Property GLOBAL_PWD As UShort
        Get
            If IoInterface.IsOpen Then
                read_CTRL_CFG()
            End If
            Return pvt_GLOBAL_PWD
        End Get
        Set(value As UShort)
            ' write_CTRL_CFG takes no argument, so the new value must be in pvt_GLOBAL_PWD before
            ' it runs. The setter does not re-read CTRL_CFG first, so the sibling fields hold
            ' whatever was last read or set.
            pvt_GLOBAL_PWD = value
            If IoInterface.IsOpen Then
                write_CTRL_CFG()
            End If
            ' Raised after the write and whether or not the interface is open. A handler that
            ' reads GLOBAL_PWD back while open therefore triggers a fresh read_CTRL_CFG.
            NotifyPropertyChanged("GLOBAL_PWD")
        End Set
    End Property

    ''' <summary>
    ''' Write-only: with no getter, pvt_SCAN_MODE is the only record of the last value set, and
    ''' nothing here reads it back from the device.
    ''' </summary>
    Public WriteOnly Property SCAN_MODE As UShort
        Set(value As UShort)
            pvt_SCAN_MODE = value
            If IoInterface.IsOpen Then
                write_CTRL_CFG()
            End If
            NotifyPropertyChanged("SCAN_MODE")
        End Set
    End Property

    ''' <summary>
    ''' Same refresh-on-get and store-write-notify pattern as GLOBAL_PWD, on the CTRL_CFG register.
    ''' </summary>
    Public Property SA_INDEX As UShort
        Get
            If IoInterface.IsOpen Then
                read_CTRL_CFG()
            End If
            Return pvt_SA_INDEX
        End Get
        Set(value As UShort)
            pvt_SA_INDEX = value
            If IoInterface.IsOpen Then
                write_CTRL_CFG()
            End If
            NotifyPropertyChanged("SA_INDEX")
        End Set
    End Property

    ''' <summary>
    ''' Start of the PTAT_BIAS_CFG group. RSV_PTAT_15_12 through MB_R_SEL all refresh through
    ''' read_PTAT_BIAS_CFG and write through write_PTAT_BIAS_CFG, so setting any one of them issues
    ''' a write of that shared register.
    ''' </summary>
    Public Property RSV_PTAT_15_12 As UShort
        Get
            If IoInterface.IsOpen Then
                read_PTAT_BIAS_CFG()
            End If
            Return pvt_RSV_PTAT_15_12
        End Get
        Set(value As UShort)
            ' No range check is made here; any UShort from 0 to 65535 is stored as given.
            pvt_RSV_PTAT_15_12 = value
            If IoInterface.IsOpen Then
                write_PTAT_BIAS_CFG()
            End If
            NotifyPropertyChanged("RSV_PTAT_15_12")
        End Set
    End Property

    Public Property MB_PT2_SLOPE As UShort
        Get
            If IoInterface.IsOpen Then
                read_PTAT_BIAS_CFG()
            End If
            Return pvt_MB_PT2_SLOPE
        End Get
        Set(value As UShort)
            ' Offline example: setting MB_PT2_SLOPE = 3 while IsOpen is False stores 3 in
            ' pvt_MB_PT2_SLOPE and raises PropertyChanged, but nothing reaches the device. A later
            ' get, after the interface opens, returns whatever read_PTAT_BIAS_CFG leaves in the
            ' field.
            pvt_MB_PT2_SLOPE = value
            If IoInterface.IsOpen Then
                write_PTAT_BIAS_CFG()
            End If
            NotifyPropertyChanged("MB_PT2_SLOPE")
        End Set
    End Property

    Public Property MB_PT2_EN As UShort
        Get
            If IoInterface.IsOpen Then
                read_PTAT_BIAS_CFG()
            End If
            Return pvt_MB_PT2_EN
        End Get
        Set(value As UShort)
            ' Setting several fields of this register one after another makes one
            ' write_PTAT_BIAS_CFG call per assignment, in the order of the assignments.
            pvt_MB_PT2_EN = value
            If IoInterface.IsOpen Then
                write_PTAT_BIAS_CFG()
            End If
            NotifyPropertyChanged("MB_PT2_EN")
        End Set
    End Property

    Public Property MB_PT_ADJ As UShort
        Get
            If IoInterface.IsOpen Then
                read_PTAT_BIAS_CFG()
            End If
            Return pvt_MB_PT_ADJ
        End Get
        Set(value As UShort)
            pvt_MB_PT_ADJ = value
            If IoInterface.IsOpen Then
                write_PTAT_BIAS_CFG()
            End If
            NotifyPropertyChanged("MB_PT_ADJ")
        End Set
    End Property

    ''' <summary>
    ''' Although named as reserved, this field has a setter like its neighbours and triggers the
    ''' same register write.
    ''' </summary>
    Public Property RSV_PTAT_4 As UShort
        Get
            If IoInterface.IsOpen Then
                read_PTAT_BIAS_CFG()
            End If
            Return pvt_RSV_PTAT_4
        End Get
        Set(value As UShort)
            pvt_RSV_PTAT_4 = value
            If IoInterface.IsOpen Then
                write_PTAT_BIAS_CFG()
            End If
            NotifyPropertyChanged("RSV_PTAT_4")
        End Set
    End Property

    Public Property MB_EN As UShort
        Get
            If IoInterface.IsOpen Then
                read_PTAT_BIAS_CFG()
            End If
            Return pvt_MB_EN
        End Get
        Set(value As UShort)
            ' Like the other setters, the device write happens before the notification, so
            ' listeners run after the register has been written when open.
            pvt_MB_EN = value
            If IoInterface.IsOpen Then
                write_PTAT_BIAS_CFG()
            End If
            NotifyPropertyChanged("MB_EN")
        End Set
    End Property

    Public Property RSV_PTAT_2 As UShort
        Get
            If IoInterface.IsOpen Then
                read_PTAT_BIAS_CFG()
            End If
            Return pvt_RSV_PTAT_2
        End Get
        Set(value As UShort)
            ' Writable reserved field. Its get also costs a full read_PTAT_BIAS_CFG while open.
            pvt_RSV_PTAT_2 = value
            If IoInterface.IsOpen Then
                write_PTAT_BIAS_CFG()
            End If
            NotifyPropertyChanged("RSV_PTAT_2")
        End Set
    End Property

    Public Property MB_BG_SEL As UShort
        Get
            If IoInterface.IsOpen Then
                read_PTAT_BIAS_CFG()
            End If
            Return pvt_MB_BG_SEL
        End Get
        Set(value As UShort)
            pvt_MB_BG_SEL = value
            If IoInterface.IsOpen Then
                write_PTAT_BIAS_CFG()
            End If
            NotifyPropertyChanged("MB_BG_SEL")
        End Set
    End Property

    Public Property MB_R_SEL As UShort
        Get
            If IoInterface.IsOpen Then
                read_PTAT_BIAS_CFG()
            End If
            Return pvt_MB_R_SEL
        End Get
        Set(value As UShort)
            ' Last field of the PTAT_BIAS_CFG group.
            pvt_MB_R_SEL = value
            If IoInterface.IsOpen Then
                write_PTAT_BIAS_CFG()
            End If
            NotifyPropertyChanged("MB_R_SEL")
        End Set
    End Property

    ''' <summary>
    ''' SCRATCH is the only property mapped to read_SCRATCH and write_SCRATCH.
    ''' </summary>
    Public Property SCRATCH As UShort
        Get
            If IoInterface.IsOpen Then
                read_SCRATCH()
            End If
            Return pvt_SCRATCH
        End Get
        Set(value As UShort)
            ' A set followed by a get while open goes to the device both ways, so the get returns
            ' the value read back, not the one just stored.
            pvt_SCRATCH = value
            If IoInterface.IsOpen Then
                write_SCRATCH()
            End If
            NotifyPropertyChanged("SCRATCH")
        End Set
    End Property

    ''' <summary>
    ''' ACTIVE_MODE, ACTIVE_LUT_STATE and RSV_ACTIVE are read-only views of MO_MEM_ACT. Each get
    ''' re-reads the register while open, so two consecutive gets can report different states if the
    ''' device changes between them.
    ''' </summary>
    Public ReadOnly Property ACTIVE_MODE As UShort
        Get
            If IoInterface.IsOpen Then
                read_MO_MEM_ACT()
            End If
            Return pvt_ACTIVE_MODE
        End Get
    End Property

    Public ReadOnly Property ACTIVE_LUT_STATE As UShort
        Get
            If IoInterface.IsOpen Then
                read_MO_MEM_ACT()
            End If
            Return pvt_ACTIVE_LUT_STATE
        End Get
    End Property

    Public ReadOnly Property RSV_ACTIVE As UShort
        Get
            If IoInterface.IsOpen Then
                read_MO_MEM_ACT()
            End If
            Return pvt_RSV_ACTIVE
        End Get
    End Property

    ''' <summary>
    ''' The CHIP_ID_VER fields have no setters. With the interface closed they return the cached
    ''' values, which are whatever the fields held before any read.
    ''' </summary>
    Public ReadOnly Property MASK_VER As UShort
        Get
            If IoInterface.IsOpen Then
                read_CHIP_ID_VER()
            End If
            Return pvt_MASK_VER
        End Get
    End Property

    ''' <summary>
    ''' Reading CHIP_ID, FREQ_BAND, TX_RX_TRX and NUM_CHANNELS one after another triggers four
    ''' separate read_CHIP_ID_VER calls.
    ''' </summary>
    Public ReadOnly Property CHIP_ID As UShort
        Get
            If IoInterface.IsOpen Then
                read_CHIP_ID_VER()
            End If
            Return pvt_CHIP_ID
        End Get
    End Property

    Public ReadOnly Property FREQ_BAND As UShort
        Get
            If IoInterface.IsOpen Then
                read_CHIP_ID_VER()
            End If
            Return pvt_FREQ_BAND
        End Get
    End Property

    Public ReadOnly Property TX_RX_TRX As UShort
        Get
            If IoInterface.IsOpen Then
                read_CHIP_ID_VER()
            End If
            Return pvt_TX_RX_TRX
        End Get
    End Property

    Public ReadOnly Property NUM_CHANNELS As UShort
        Get
            If IoInterface.IsOpen Then
                read_CHIP_ID_VER()
            End If
            Return pvt_NUM_CHANNELS
        End Get
    End Property

    Public ReadOnly Property RSV_CHIP_ID_VER As UShort
        Get
            If IoInterface.IsOpen Then
                read_CHIP_ID_VER()
            End If
            Return pvt_RSV_CHIP_ID_VER
        End Get
    End Property

    ''' <summary>
    ''' Only the reserved field of CLK_CTRL is read-only. BASE_CLK_CTRL, ADC_CLK_HIGH and
    ''' ADC_CLK_LOW below write the register back through write_CLK_CTRL.
    ''' </summary>
    Public ReadOnly Property RSV_CLK_CTRL As UShort
        Get
            If IoInterface.IsOpen Then
                read_CLK_CTRL()
            End If
            Return pvt_RSV_CLK_CTRL
        End Get
    End Property

    Public Property BASE_CLK_CTRL As UShort
        Get
            If IoInterface.IsOpen Then
                read_CLK_CTRL()
            End If
            Return pvt_BASE_CLK_CTRL
        End Get
        Set(value As UShort)
            ' Stored first so that write_CLK_CTRL, which takes no argument, sees the new value.
            pvt_BASE_CLK_CTRL = value
            If IoInterface.IsOpen Then
                write_CLK_CTRL()
            End If
            NotifyPropertyChanged("BASE_CLK_CTRL")
        End Set
    End Property

    Public Property ADC_CLK_HIGH As UShort
        Get
            If IoInterface.IsOpen Then
                read_CLK_CTRL()
            End If
            Return pvt_ADC_CLK_HIGH
        End Get
        Set(value As UShort)
            ' ADC_CLK_HIGH and ADC_CLK_LOW are set independently; changing both means two CLK_CTRL
            ' writes, and between them the device holds the first new value alongside the old
            ' second one.
            pvt_ADC_CLK_HIGH = value
            If IoInterface.IsOpen Then
                write_CLK_CTRL()
            End If
            NotifyPropertyChanged("ADC_CLK_HIGH")
        End Set
    End Property

    Public Property ADC_CLK_LOW As UShort
        Get
            If IoInterface.IsOpen Then
                read_CLK_CTRL()
            End If
            Return pvt_ADC_CLK_LOW
        End Get
        Set(value As UShort)
            pvt_ADC_CLK_LOW = value
            If IoInterface.IsOpen Then
                write_CLK_CTRL()
            End If
            NotifyPropertyChanged("ADC_CLK_LOW")
        End Set
    End Property

    ''' <summary>
    ''' Start of the ADC_CTRL group. OSC_FREQ, OSC_EN, TEST_MUX, TEMP and PDET_8 down to PDET_1 all
    ''' refresh and write through the ADC_CTRL routines; RSV_ADC_CTRL2 has only a getter.
    ''' </summary>
    Public ReadOnly Property RSV_ADC_CTRL2 As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_CTRL()
            End If
            Return pvt_RSV_ADC_CTRL2
        End Get
    End Property

    Public Property OSC_FREQ As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_CTRL()
            End If
            Return pvt_OSC_FREQ
        End Get
        Set(value As UShort)
            pvt_OSC_FREQ = value
            If IoInterface.IsOpen Then
                write_ADC_CTRL()
            End If
            NotifyPropertyChanged("OSC_FREQ")
        End Set
    End Property

    Public Property OSC_EN As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_CTRL()
            End If
            Return pvt_OSC_EN
        End Get
        Set(value As UShort)
            ' Each ADC_CTRL setter is an independent register write, so there is no batching of
            ' field changes.
            pvt_OSC_EN = value
            If IoInterface.IsOpen Then
                write_ADC_CTRL()
            End If
            NotifyPropertyChanged("OSC_EN")
        End Set
    End Property

    ''' <summary>
    ''' This TEST_MUX belongs to ADC_CTRL. It is separate from TEST_MUX1 to TEST_MUX16, which use
    ''' read_TEST_MUX and write_TEST_MUX.
    ''' </summary>
    Public Property TEST_MUX As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_CTRL()
            End If
            Return pvt_TEST_MUX
        End Get
        Set(value As UShort)
            pvt_TEST_MUX = value
            If IoInterface.IsOpen Then
                write_ADC_CTRL()
            End If
            NotifyPropertyChanged("TEST_MUX")
        End Set
    End Property

    ''' <summary>
    ''' TEMP is an ADC_CTRL field. The read-only TEMP_DATA fields further down come from a different
    ''' routine, read_TEMP_DATA.
    ''' </summary>
    Public Property TEMP As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_CTRL()
            End If
            Return pvt_TEMP
        End Get
        Set(value As UShort)
            pvt_TEMP = value
            If IoInterface.IsOpen Then
                write_ADC_CTRL()
            End If
            NotifyPropertyChanged("TEMP")
        End Set
    End Property

    ''' <summary>
    ''' PDET_1 to PDET_8 are ADC_CTRL fields. DATA_PDET_1 below comes from read_CH_DATA(1) instead,
    ''' so the two are refreshed by different device reads.
    ''' </summary>
    Public Property PDET_8 As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_CTRL()
            End If
            Return pvt_PDET_8
        End Get
        Set(value As UShort)
            pvt_PDET_8 = value
            If IoInterface.IsOpen Then
                write_ADC_CTRL()
            End If
            NotifyPropertyChanged("PDET_8")
        End Set
    End Property

    Public Property PDET_7 As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_CTRL()
            End If
            Return pvt_PDET_7
        End Get
        Set(value As UShort)
            pvt_PDET_7 = value
            If IoInterface.IsOpen Then
                write_ADC_CTRL()
            End If
            NotifyPropertyChanged("PDET_7")
        End Set
    End Property

    Public Property PDET_6 As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_CTRL()
            End If
            Return pvt_PDET_6
        End Get
        Set(value As UShort)
            pvt_PDET_6 = value
            If IoInterface.IsOpen Then
                write_ADC_CTRL()
            End If
            NotifyPropertyChanged("PDET_6")
        End Set
    End Property

    Public Property PDET_5 As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_CTRL()
            End If
            Return pvt_PDET_5
        End Get
        Set(value As UShort)
            pvt_PDET_5 = value
            If IoInterface.IsOpen Then
                write_ADC_CTRL()
            End If
            NotifyPropertyChanged("PDET_5")
        End Set
    End Property

    Public Property PDET_4 As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_CTRL()
            End If
            Return pvt_PDET_4
        End Get
        Set(value As UShort)
            pvt_PDET_4 = value
            If IoInterface.IsOpen Then
                write_ADC_CTRL()
            End If
            NotifyPropertyChanged("PDET_4")
        End Set
    End Property

    Public Property PDET_3 As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_CTRL()
            End If
            Return pvt_PDET_3
        End Get
        Set(value As UShort)
            pvt_PDET_3 = value
            If IoInterface.IsOpen Then
                write_ADC_CTRL()
            End If
            NotifyPropertyChanged("PDET_3")
        End Set
    End Property

    Public Property PDET_2 As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_CTRL()
            End If
            Return pvt_PDET_2
        End Get
        Set(value As UShort)
            pvt_PDET_2 = value
            If IoInterface.IsOpen Then
                write_ADC_CTRL()
            End If
            NotifyPropertyChanged("PDET_2")
        End Set
    End Property

    ''' <summary>
    ''' Last writable field of ADC_CTRL.
    ''' </summary>
    Public Property PDET_1 As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_CTRL()
            End If
            Return pvt_PDET_1
        End Get
        Set(value As UShort)
            pvt_PDET_1 = value
            If IoInterface.IsOpen Then
                write_ADC_CTRL()
            End If
            NotifyPropertyChanged("PDET_1")
        End Set
    End Property

    ''' <summary>
    ''' Like the RSV_PTAT fields and unlike the other reserved fields, RSV_TEST_CTRL has a setter.
    ''' TEST_CTRL mixes writable fields with the read-only SRAM_DONE and SRAM_ERR.
    ''' </summary>
    Public Property RSV_TEST_CTRL As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_CTRL()
            End If
            Return pvt_RSV_TEST_CTRL
        End Get
        Set(value As UShort)
            pvt_RSV_TEST_CTRL = value
            If IoInterface.IsOpen Then
                write_TEST_CTRL()
            End If
            NotifyPropertyChanged("RSV_TEST_CTRL")
        End Set
    End Property

    ''' <summary>
    ''' Read-only status field. While open, each get re-reads TEST_CTRL, so repeated gets are what
    ''' pick up a change; while closed it keeps returning the cached value.
    ''' </summary>
    Public ReadOnly Property SRAM_DONE As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_CTRL()
            End If
            Return pvt_SRAM_DONE
        End Get
    End Property

    ''' <summary>
    ''' SRAM_DONE and SRAM_ERR are fetched by separate gets, each re-reading TEST_CTRL, so the two
    ''' values can come from different reads of the register.
    ''' </summary>
    Public ReadOnly Property SRAM_ERR As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_CTRL()
            End If
            Return pvt_SRAM_ERR
        End Get
    End Property

    Public Property IO_TEST As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_CTRL()
            End If
            Return pvt_IO_TEST
        End Get
        Set(value As UShort)
            pvt_IO_TEST = value
            If IoInterface.IsOpen Then
                write_TEST_CTRL()
            End If
            NotifyPropertyChanged("IO_TEST")
        End Set
    End Property

    Public Property SRAM_CRC As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_CTRL()
            End If
            Return pvt_SRAM_CRC
        End Get
        Set(value As UShort)
            pvt_SRAM_CRC = value
            If IoInterface.IsOpen Then
                write_TEST_CTRL()
            End If
            NotifyPropertyChanged("SRAM_CRC")
        End Set
    End Property

    Public Property SRAM_BIST As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_CTRL()
            End If
            Return pvt_SRAM_BIST
        End Get
        Set(value As UShort)
            ' IO_TEST, SRAM_CRC, SRAM_BIST and SRAM_INIT each trigger their own write_TEST_CTRL
            ' call. Setting two of them in sequence means two device writes, in the order of the
            ' assignments.
            pvt_SRAM_BIST = value
            If IoInterface.IsOpen Then
                write_TEST_CTRL()
            End If
            NotifyPropertyChanged("SRAM_BIST")
        End Set
    End Property

    Public Property SRAM_INIT As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_CTRL()
            End If
            Return pvt_SRAM_INIT
        End Get
        Set(value As UShort)
            pvt_SRAM_INIT = value
            If IoInterface.IsOpen Then
                write_TEST_CTRL()
            End If
            NotifyPropertyChanged("SRAM_INIT")
        End Set
    End Property

    ''' <summary>
    ''' CRC_RESULT has its own read routine and no setter. It is separate from the SRAM_CRC field of
    ''' TEST_CTRL.
    ''' </summary>
    Public ReadOnly Property CRC_RESULT As UShort
        Get
            If IoInterface.IsOpen Then
                read_CRC_RESULT()
            End If
            Return pvt_CRC_RESULT
        End Get
    End Property

    ''' <summary>
    ''' TEST_MUX16 down to TEST_MUX1 share read_TEST_MUX and write_TEST_MUX. Each get is a separate
    ''' read and each set a separate write, so updating all sixteen costs sixteen writes.
    ''' </summary>
    Public Property TEST_MUX16 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX16
        End Get
        Set(value As UShort)
            ' No range check; the UShort is stored as given before write_TEST_MUX runs.
            pvt_TEST_MUX16 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX16")
        End Set
    End Property

    Public Property TEST_MUX15 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX15
        End Get
        Set(value As UShort)
            pvt_TEST_MUX15 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX15")
        End Set
    End Property

    Public Property TEST_MUX14 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX14
        End Get
        Set(value As UShort)
            pvt_TEST_MUX14 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX14")
        End Set
    End Property

    Public Property TEST_MUX13 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX13
        End Get
        Set(value As UShort)
            pvt_TEST_MUX13 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX13")
        End Set
    End Property

    Public Property TEST_MUX12 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX12
        End Get
        Set(value As UShort)
            pvt_TEST_MUX12 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX12")
        End Set
    End Property

    Public Property TEST_MUX11 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX11
        End Get
        Set(value As UShort)
            pvt_TEST_MUX11 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX11")
        End Set
    End Property

    Public Property TEST_MUX10 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX10
        End Get
        Set(value As UShort)
            pvt_TEST_MUX10 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX10")
        End Set
    End Property

    Public Property TEST_MUX9 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX9
        End Get
        Set(value As UShort)
            pvt_TEST_MUX9 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX9")
        End Set
    End Property

    Public Property TEST_MUX8 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX8
        End Get
        Set(value As UShort)
            pvt_TEST_MUX8 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX8")
        End Set
    End Property

    Public Property TEST_MUX7 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX7
        End Get
        Set(value As UShort)
            pvt_TEST_MUX7 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX7")
        End Set
    End Property

    Public Property TEST_MUX6 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX6
        End Get
        Set(value As UShort)
            pvt_TEST_MUX6 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX6")
        End Set
    End Property

    Public Property TEST_MUX5 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX5
        End Get
        Set(value As UShort)
            pvt_TEST_MUX5 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX5")
        End Set
    End Property

    Public Property TEST_MUX4 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX4
        End Get
        Set(value As UShort)
            pvt_TEST_MUX4 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX4")
        End Set
    End Property

    Public Property TEST_MUX3 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX3
        End Get
        Set(value As UShort)
            pvt_TEST_MUX3 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX3")
        End Set
    End Property

    Public Property TEST_MUX2 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX2
        End Get
        Set(value As UShort)
            pvt_TEST_MUX2 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX2")
        End Set
    End Property

    ''' <summary>
    ''' Last of the TEST_MUX fields; same pattern as TEST_MUX16.
    ''' </summary>
    Public Property TEST_MUX1 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEST_MUX()
            End If
            Return pvt_TEST_MUX1
        End Get
        Set(value As UShort)
            pvt_TEST_MUX1 = value
            If IoInterface.IsOpen Then
                write_TEST_MUX()
            End If
            NotifyPropertyChanged("TEST_MUX1")
        End Set
    End Property

    ''' <summary>
    ''' Start of the ADC_TEST group. AOUT_SEL, AOUT_EN, TD_LSB, CHOPPER_EN and ADC_I_X2 are
    ''' writable, while RSV_ADC_TEST has only a getter.
    ''' </summary>
    Public ReadOnly Property RSV_ADC_TEST As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_TEST()
            End If
            Return pvt_RSV_ADC_TEST
        End Get
    End Property

    Public Property AOUT_SEL As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_TEST()
            End If
            Return pvt_AOUT_SEL
        End Get
        Set(value As UShort)
            pvt_AOUT_SEL = value
            If IoInterface.IsOpen Then
                write_ADC_TEST()
            End If
            NotifyPropertyChanged("AOUT_SEL")
        End Set
    End Property

    Public Property AOUT_EN As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_TEST()
            End If
            Return pvt_AOUT_EN
        End Get
        Set(value As UShort)
            ' Setting AOUT_SEL and AOUT_EN in turn makes two write_ADC_TEST calls; the device sees
            ' the intermediate state between them.
            pvt_AOUT_EN = value
            If IoInterface.IsOpen Then
                write_ADC_TEST()
            End If
            NotifyPropertyChanged("AOUT_EN")
        End Set
    End Property

    Public Property TD_LSB As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_TEST()
            End If
            Return pvt_TD_LSB
        End Get
        Set(value As UShort)
            pvt_TD_LSB = value
            If IoInterface.IsOpen Then
                write_ADC_TEST()
            End If
            NotifyPropertyChanged("TD_LSB")
        End Set
    End Property

    Public Property CHOPPER_EN As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_TEST()
            End If
            Return pvt_CHOPPER_EN
        End Get
        Set(value As UShort)
            pvt_CHOPPER_EN = value
            If IoInterface.IsOpen Then
                write_ADC_TEST()
            End If
            NotifyPropertyChanged("CHOPPER_EN")
        End Set
    End Property

    Public Property ADC_I_X2 As UShort
        Get
            If IoInterface.IsOpen Then
                read_ADC_TEST()
            End If
            Return pvt_ADC_I_X2
        End Get
        Set(value As UShort)
            pvt_ADC_I_X2 = value
            If IoInterface.IsOpen Then
                write_ADC_TEST()
            End If
            NotifyPropertyChanged("ADC_I_X2")
        End Set
    End Property

    ''' <summary>
    ''' The TEMP_DATA fields are all read-only and come from read_TEMP_DATA, unlike TEMP, which
    ''' lives in ADC_CTRL.
    ''' </summary>
    Public ReadOnly Property RSV_TEMP As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEMP_DATA()
            End If
            Return pvt_RSV_TEMP
        End Get
    End Property

    ''' <summary>
    ''' ADC_DONE_TEMP and DATA_TEMP are fetched by separate gets, each re-reading TEMP_DATA, so a
    ''' done flag and the data read after it can come from different reads of the register.
    ''' </summary>
    Public ReadOnly Property ADC_DONE_TEMP As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEMP_DATA()
            End If
            Return pvt_ADC_DONE_TEMP
        End Get
    End Property

    Public ReadOnly Property DATA_TEMP As UShort
        Get
            If IoInterface.IsOpen Then
                read_TEMP_DATA()
            End If
            Return pvt_DATA_TEMP
        End Get
    End Property

    ''' <summary>
    ''' read_CH_DATA takes a channel argument, and the three _PDET_1 properties always pass 1.
    ''' </summary>
    Public ReadOnly Property RSV_PDET_1 As UShort
        Get
            If IoInterface.IsOpen Then
                read_CH_DATA(1)
            End If
            Return pvt_RSV_PDET_1
        End Get
    End Property

    Public ReadOnly Property ADC_DONE_PDET_1 As UShort
        Get
            If IoInterface.IsOpen Then
                read_CH_DATA(1)
            End If
            Return pvt_ADC_DONE_PDET_1
        End Get
    End Property

    ''' <summary>
    ''' Same separate-read caveat as DATA_TEMP: ADC_DONE_PDET_1 and DATA_PDET_1 each trigger their
    ''' own read_CH_DATA(1).
    ''' </summary>
    Public ReadOnly Property DATA_PDET_1 As UShort
        Get
            If IoInterface.IsOpen Then
                read_CH_DATA(1)
            End If
            Return pvt_DATA_PDET_1
        End Get
    End Property

    ''' <summary>
    ''' Reads through read_TMUX_DATA with the constant 1, the same indexed form as read_CH_DATA.
    ''' There is no setter.
    ''' </summary>
    Public ReadOnly Property RSV_TMUX_1 As UShort
        Get
            If IoInterface.IsOpen Then
                read_TMUX_DATA(1)
            End If
            Return pvt_RSV_TMUX_1
        End Get
    End Property

End Class
