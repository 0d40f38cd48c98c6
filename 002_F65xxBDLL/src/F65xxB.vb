Imports System.Windows.Forms
Imports System.ComponentModel
Imports F65xxB_DLL.FtdiMpsseSpi

Partial Public Class F65xx
    Implements INotifyPropertyChanged

#Region "F65xx Serial IO Register functions"
    ''' <summary>
    ''' Writes to a single LUT entry in the physical CHIP memory using the local set of commands (0xC0)
    ''' </summary>
    ''' <param name="lutAddress">a byte (0-127) that selects the memory location within the chip's LUT</param>
    ''' <param name="lutChannel">Value 1-8 for channels 1 - 8.</param>
    ''' <param name="lutDataEntry">LutEntry structure, made up of:  
    ''' Phase - Which phase to address (0 - 63)  
    ''' DriverSetMsb - Driver word control voltage set value upper two bits (0 - 3)  
    ''' Gain - Gain word (0 - 127)  
    ''' ChPwd - Channel power (0=off, 1=on)  
    ''' </param> 
    ''' <param name="chipAddress">The physical address of the CHIP as set in the hardware</param>
    ''' ''' <returns>nothing</returns>
    Public Sub WriteLutLocal(lutAddress As Byte, lutChannel As Byte, lutDataEntry As LutEntry, chipAddress As Byte)
        ' The local write frame is five bytes: command, chip address, LUT slot, phase byte, gain
        ' byte.
        Dim c(4) As Byte
        Dim read As Boolean = False

        ' A closed interface makes every method here return without sending anything and without
        ' raising an error.
        If IoInterface.IsOpen = False Then
            Exit Sub
        End If

        'Command byte
        c(0) = &HC0 Or ((lutChannel And &HF) << 1)
        'Chip address
        c(1) = chipAddress And &H7F
        'LUT slot address
        c(2) = lutAddress And &H7F
        'Phase value
        c(3) = ((lutDataEntry.phaseValue And &H3F) << 2) Or (lutDataEntry.driverSetMsb And &H3)
        'Gain value and channel power
        c(4) = ((lutDataEntry.gainValue And &H7F) << 1) Or (lutDataEntry.chPwd And &H1)

        ' Declared here rather than in the For header so the check after the loop can see how many
        ' passes ran.
        Dim readbackAttempts As Integer = 0
        For readbackAttempts = 1 To 5
            ' Cleared on every pass so the flag reflects only the last write's readback.
            read = False

            'Set SPI clock frequency 
            If (pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz) Then
                ' The property is only set when the current frequency differs, so back-to-back
                ' writes do not reconfigure the clock. A readback switches to the read clock, so
                ' this is checked before each write.
                ClockFrequencyMHz = pvt_writeClockFrequencyMHz
            End If

            IoInterface.WriteSpiBytes(c, c.Length, chipSelect)

            ' With readback off, the first write is final and no error can be reported.
            If READBACK_EVERY_WRITE = False Then
                'No readback
                Exit Sub
            End If

            Dim lutReadback As LutEntry

            ' This read uses the read clock frequency.
            lutReadback = ReadLocalLut_Struct(lutAddress, lutChannel, chipAddress)

            ' All four fields must match the requested entry. Values are compared as given by the
            ' caller, not after the masks applied when packing, so an out-of-range field such as
            ' phase 70 reads back as 6 and never matches.
            If (lutReadback.phaseValue <> lutDataEntry.phaseValue) Or (lutReadback.driverSetMsb <> lutDataEntry.driverSetMsb) Or (lutReadback.gainValue <> lutDataEntry.gainValue) Or (lutReadback.chPwd <> lutDataEntry.chPwd) Then
                ' There is an error somewhere in the reading or writing of the data; 
                '  Read back again to confirm.

                lutReadback = ReadLocalLut_Struct(lutAddress, lutChannel, chipAddress)

                ' A second read is taken before rewriting. If only the first read differed, the
                ' fault is treated as a read error, the entry as written, and the loop ends
                ' without another write.
                If (lutReadback.phaseValue <> lutDataEntry.phaseValue) Or (lutReadback.driverSetMsb <> lutDataEntry.driverSetMsb) Or (lutReadback.gainValue <> lutDataEntry.gainValue) Or (lutReadback.chPwd <> lutDataEntry.chPwd) Then
                    ' Readbacks turned out that there WAS an error.  
                    '   Set the Read flag and try writing again!
                    read = True
                Else
                    'There was no ultimate readback error; reading failed once, but next attempts worked.  No error; continue.
                    read = False
                    Exit For
                End If
            Else
                'No data error on readback.
                Exit For
            End If
        Next
        ' The For variable is declared outside the loop, so its value survives it. An Exit For
        ' leaves it at 1 to 5. Only five full passes without a confirmed match leave it at 6,
        ' which is the sole path to the exception.
        If (readbackAttempts > 5) Then
            If (read = True) Then
                ' At this point the chip has been written five times and read ten times, with two
                ' mismatching reads after every write. A single good pair of reads at any pass
                ' avoids this throw.
                Throw New Exception(String.Format("F65xxB.vb:  Readback error on lut address {0}.", lutAddress))
            End If
        End If

    End Sub


    ''' <summary>
    ''' Writes to a single LUT entry in the physical CHIP memory using the global set of commands (0x40)
    ''' </summary>
    ''' <param name="lutAddress">A byte (0-127) that selects the memory location within the chip's LUT</param>
    ''' <param name="lutMode">a single bit (0 or 1) that selects the LUT mode</param>
    ''' <param name="lutChannel">Selects all 8 channels for channels 1 - 8.  Value 0-15</param>
    ''' <param name="phaseValue">Which phase to address (0 - 63)  </param>
    ''' <param name="driverSetMsb">Driver word control voltage set value upper two bits (0 - 3)  </param>
    ''' <param name="gainValue">Gain word (0 - 127)  </param>
    ''' <param name="chPwd">Channel power (0=off, 1=on)  </param>
    ''' <returns>nothing</returns>
    Public Sub WriteLutGlobal(lutAddress As Byte, lutMode As Byte, lutChannel As Byte, phaseValue As Byte, driverSetMsb As Byte, gainValue As Byte, chPwd As Byte)
        ' The global frame is four bytes and carries no chip address.
        Dim c(3) As Byte

        If IoInterface.IsOpen = False Then
            Exit Sub
        End If

        'Command byte
        c(0) = &H40 Or ((lutMode And &H1) << 4) Or (lutChannel And &HF)
        'LUT slot address
        c(1) = lutAddress And &H7F
        'Phase value
        c(2) = ((phaseValue And &H3F) << 2) Or (driverSetMsb And &H3)
        'Gain value and channel power
        c(3) = ((gainValue And &H7F) << 1) Or (chPwd And &H1)

        'Set SPI clock frequency 
        If (pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz) Then
            ClockFrequencyMHz = pvt_writeClockFrequencyMHz
        End If

        ' Global writes are never read back, whatever READBACK_EVERY_WRITE is set to.
        IoInterface.WriteSpiBytes(c, c.Length, chipSelect)

    End Sub

    ''' <summary>
    ''' Writes to a single LUT entry in the physical CHIP memory using the global set of commands (0x40)
    ''' </summary>
    ''' <param name="lutAddress">A byte (0-127) that selects the memory location within the chip's LUT</param>
    ''' <param name="lutMode">a single bit (0 or 1) that selects the LUT mode</param>
    ''' <param name="lutChannel">Selects all 8 channels for channels 1 - 8.  Value 0-15</param>
    ''' <param name="lut">LutEntry structure, made up of:  
    ''' Phase - Which phase to address (0 - 63)  
    ''' DriverSetMsb - Driver word control voltage set value upper two bits (0 - 3)  
    ''' Gain - Gain word (0 - 127)  
    ''' ChPwd - Channel power (0=off, 1=on)  
    ''' </param>
    Public Sub WriteLutGlobal(lutAddress As Byte, lutMode As Byte, lutChannel As Byte, lut As LutEntry)
        ' This frame must stay identical to the field-by-field overload above. Only the source of
        ' the values differs.
        Dim c(3) As Byte

        If IoInterface.IsOpen = False Then
            Exit Sub
        End If

        'Command byte
        c(0) = &H40 Or ((lutMode And &H1) << 4) Or (lutChannel And &HF)
        'LUT slot address
        c(1) = lutAddress And &H7F
        'Phase value
        c(2) = ((lut.phaseValue And &H3F) << 2) Or (lut.driverSetMsb And &H3)
        'Gain value and channel power
        c(3) = ((lut.gainValue And &H7F) << 1) Or (lut.chPwd And &H1)

        'Set SPI clock frequency 
        If (pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz) Then
            ClockFrequencyMHz = pvt_writeClockFrequencyMHz
        End If

        IoInterface.WriteSpiBytes(c, c.Length, chipSelect)

    End Sub

    'FAST BEAM STEERING MODE
    '-----------------------

    ''' <summary>
    ''' Puts the physical CHIP into fast beam steering mode using LOCAL commands
    ''' </summary>
    ''' <param name="lutAddress">A byte (0-127) that selects the memory location within the chip's LUT</param>
    ''' <param name="rfLoad">An RF_LOAD enum stating when the RF write should occur.</param>
    Public Sub WriteFastBeamSteeringModeLocal(lutAddress As Byte, Optional rfLoad As F65XX_RF_LOAD = F65XX_RF_LOAD.RF_CHAN_REGISTER_IMMEDIATE)
        ' Uses the chipAddress member, not a parameter as in WriteLutLocal.
        Dim c(2) As Byte

        If Me.IoInterface.IsOpen = False Then
            Exit Sub
        End If

        'Command byte
        c(0) = &HA0 Or (rfLoad And &H3)
        'Chip address
        c(1) = chipAddress And &H7F
        'LUT SRAM Address Pointer
        c(2) = (lutAddress And &H7F) << 1

        'Set SPI clock frequency 
        If (pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz) Then
            ClockFrequencyMHz = pvt_writeClockFrequencyMHz
        End If

        IoInterface.WriteSpiBytes(c, c.Length, chipSelect)

    End Sub

    ''' <summary>
    ''' Puts the physical CHIP into fast beam steering mode using GLOBAL commands
    ''' </summary>
    ''' <param name="toggleEnable">Set true when the command is to be interpreted as a toggle command. False otherwise.</param>
    ''' <param name="subArrayEnable">Set true when SA_INDEX field should be updated to the value indicated in the package. False otherwise.</param>
    ''' <param name="subArrayIndex">If sub_array_enable is True, this will be the subarray's next value.  If sub_array_enable is false, this value is ignored.</param>
    ''' <param name="lutAddress">A byte (0-127) that selects the memory location within the chip's LUT</param>
    Public Sub WriteFastBeamSteeringModeGlobal(toggleEnable As Boolean, subArrayEnable As Boolean, subArrayIndex As Byte, lutAddress As Byte)
        ' The two-byte global steering frame has no chip address, so every chip on the chip select
        ' sees it.
        Dim c(1) As Byte

        If Me.IoInterface.IsOpen = False Then
            Exit Sub
        End If

        'Command byte
        c(0) = &H80 Or (Convert.ToByte(toggleEnable) << 4) Or (Convert.ToByte(subArrayEnable) << 3) Or (subArrayIndex And &H7)
        'LUT SRAM Address Pointer
        c(1) = (lutAddress And &H7F) << 1

        'Set SPI clock frequency 
        If (pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz) Then
            ClockFrequencyMHz = pvt_writeClockFrequencyMHz
        End If

        IoInterface.WriteSpiBytes(c, c.Length, chipSelect)

    End Sub

    ''' <summary>
    ''' Writes a CMD_B_GLOBAL command to set CHIP toggle mode and sub-array and toggle move to the next LUT entry.
    ''' </summary>
    Public Sub WriteFastBeamSteeringModeGlobalToggleModeNextLut()
        ' Both bytes stay zero, so the frame carries no fields. It goes through WriteSpiBits
        ' rather than WriteSpiBytes.
        Dim c(1) As Byte

        If Me.IoInterface.IsOpen = False Then
            Exit Sub
        End If

        'Set SPI clock frequency 
        If (pvt_writeClockFrequencyMHz <> pvt_clockFrequencyMHz) Then
            ClockFrequencyMHz = pvt_writeClockFrequencyMHz
        End If

        IoInterface.WriteSpiBits(c, c.Length, chipSelect, True, FtdiMpsseSpi.SpiWriteMode.ONE_WIRE)

    End Sub

    'REGISTER READS
    '--------------

    ''' <summary>
    ''' Reads from a single LUT entry in the physical CHIP memory using the local set of commands
    ''' </summary>
    ''' <param name="lutAddress">A byte (0-127) that selects the memory location within the chip's LUT</param>
    ''' <param name="lutChannel">Value 1-8 for channels 1 - 8.</param>
    ''' <param name="chipAddress">The physical address of the CHIP as set in the hardware</param>
    ''' <returns>lutData, a LutEntry structure made up of (among others):  
    ''' Phase - Which phase to address (0 - 63)  
    ''' DriverSetMsb - Driver word control voltage set value upper two bits (0 - 3)  
    ''' Gain - Gain word (0 - 127)  
    ''' ChPwd - Channel power (0=off, 1=on)  
    ''' </returns>
    Public Function ReadLocalLut_Struct(lutAddress As Byte, lutChannel As Byte, chipAddress As Byte) As LutEntry
        ' Same five-byte layout as the local write. The two zero bytes are filler clocked out
        ' while the chip returns the entry.
        Dim c(4) As Byte
        Dim r() As Byte

        If IoInterface.IsOpen = False Then
            ' When the interface is closed the caller gets Nothing instead of a read result.
            Return Nothing
        End If

        'Command byte
        c(0) = &HE0 Or (lutChannel And &HF)
        'Chip address
        c(1) = chipAddress And &H7F
        'LUT slot address
        c(2) = lutAddress And &H7F
        'Phase value
        c(3) = 0
        'Gain value and channel power
        c(4) = 0


        'Set SPI clock frequency 
        If (pvt_readClockFrequencyMHz <> pvt_clockFrequencyMHz) Then
            ClockFrequencyMHz = pvt_readClockFrequencyMHz
        End If


        ' The decode below reads bytes 3 and 4 of the returned buffer, the positions of the two
        ' filler bytes.
        r = IoInterface.WriteSpiBytesWithReadback(c, c.Length, chipSelect, SpiReadMode.FOUR_WIRE, SpiReadBufferBit.AC0, 1, SpiActiveReadBufferState.READ_ACTIVE_HIGH)

        ' This is the reverse of the write packing. For example, r(3) = &H2A gives phase 10 and
        ' driver MSB 2, and r(4) = &HC9 gives gain 100 and power 1. Shifting a Byte right needs no
        ' further mask.
        ReadLocalLut_Struct.phaseValue = (r(3) >> 2)
        ReadLocalLut_Struct.driverSetMsb = (r(3) And &H3)
        ReadLocalLut_Struct.gainValue = (r(4) >> 1)
        ReadLocalLut_Struct.chPwd = (r(4) And &H1)

    End Function

    ''' <summary>
    ''' Reads from a single LUT entry in the physical CHIP memory using the local set of commands
    ''' </summary>
    ''' <param name="lutAddress">A byte (0-127) that selects the memory location within the chip's LUT</param>
    ''' <param name="lutChannel">Value 1-8 for channels 1 - 8.</param>
    ''' <param name="chipAddress">The physical address of the CHIP as set in the hardware</param>
    ''' <returns>lutData in array format:  
    ''' lutData(0) = Phase - Which phase to address (0 - 63)  
    ''' lutData(1) = DriverSetMsb - Driver word control voltage set value upper two bits (0 - 3)  
    ''' lutData(2) = Gain - Gain word (0 - 127)  
    ''' lutData(3) = ChPwd - Channel power (0 or 1)  
    ''' </returns>
    Public Function ReadLocalLut_Array(lutAddress As Byte, lutChannel As Byte, chipAddress As Byte) As Byte()
        Dim c(4) As Byte
        Dim r() As Byte

        ' Four bytes in the order phase, driver MSB, gain, power. With a closed interface all four
        ' stay zero, the same as a real entry holding zeros.
        Dim rArr(3) As Byte

        If Me.IoInterface.IsOpen = False Then
            Return rArr
        End If

        'Command byte
        c(0) = &HE0 Or (lutChannel And &HF)
        'Chip address
        c(1) = chipAddress And &H7F
        'LUT slot address
        c(2) = lutAddress And &H7F
        'Phase value
        c(3) = 0
        'Gain value and channel power
        c(4) = 0


        'Set SPI clock frequency 
        If (pvt_readClockFrequencyMHz <> pvt_clockFrequencyMHz) Then
            ClockFrequencyMHz = pvt_readClockFrequencyMHz
        End If


        r = IoInterface.WriteSpiBytesWithReadback(c, c.Length, chipSelect, SpiReadMode.FOUR_WIRE, SpiReadBufferBit.AC0, 1, SpiActiveReadBufferState.READ_ACTIVE_HIGH)

        ' The packing must stay the same as in ReadLocalLut_Struct, so both readers decode an
        ' entry identically.
        rArr(0) = (r(3) >> 2)
        rArr(1) = (r(3) And &H3)
        rArr(2) = (r(4) >> 1)
        rArr(3) = (r(4) And &H1)

        Return rArr

    End Function

    ''' <summary>
    ''' This method only assigns values, and no IoInterface call appears in it.
    ''' </summary>
    Protected Sub setDeviceDefaultsF6521()

        ' Set before the register values.
        RESET_IDLE_STATE = False

        'REGISTER 0x4
        pvt_OSC_EN = &H0
        pvt_OSC_FREQ = &H0

        'REGISTER 0x6
        pvt_PDET_1 = &H0

        'REGISTER 0x7
        pvt_PDET_2 = &H0

        'REGISTER 0x8
        pvt_PDET_3 = &H0

        'REGISTER 0x9
        pvt_PDET_4 = &H0

        'REGISTER 0xA
        pvt_PDET_5 = &H0

        'REGISTER 0xB
        pvt_PDET_6 = &H0

        'REGISTER 0xC
        pvt_PDET_7 = &H0

        'REGISTER 0xD
        pvt_PDET_8 = &H0

        'REGISTER 0x12
        pvt_RSV_ADC_CTRL2 = &H0

        'REGISTER 0x13
        pvt_TEMP = &H0

        'REGISTER 0x14
        pvt_TEST_MUX = &H0

        'REGISTER 0x15
        pvt_ADC_I_X2 = &H1
        pvt_AOUT_EN = &H0
        pvt_AOUT_SEL = &H0
        pvt_CHOPPER_EN = &H1
        pvt_RSV_ADC_TEST = &H0

        'REGISTER 0x16
        pvt_TD_LSB = &H0

        'REGISTER 0x17
        pvt_CHIP_ID = &H0
        pvt_FREQ_BAND = &H0
        pvt_MASK_VER = &H0
        pvt_NUM_CHANNELS = &H0
        pvt_RSV_CHIP_ID_VER = &H0
        pvt_TX_RX_TRX = &H0

        'REGISTER 0xC0
        pvt_CH_BIAS_1 = &H2
        ' Registers &HC0 to &HC7 hold the bias fields, one register per channel, with the same
        ' defaults on all eight.
        pvt_DR_BIAS_1 = &H3
        pvt_PA_BIAS_1 = &H8
        pvt_PS_BIAS_1 = &H5
        pvt_VGA1_BIAS_1 = &H5

        'REGISTER 0xC1
        pvt_CH_BIAS_2 = &H2
        pvt_DR_BIAS_2 = &H3
        pvt_PA_BIAS_2 = &H8
        pvt_PS_BIAS_2 = &H5
        pvt_VGA1_BIAS_2 = &H5

        'REGISTER 0xC2
        pvt_CH_BIAS_3 = &H2
        pvt_DR_BIAS_3 = &H3
        pvt_PA_BIAS_3 = &H8
        pvt_PS_BIAS_3 = &H5
        pvt_VGA1_BIAS_3 = &H5

        'REGISTER 0xC3
        pvt_CH_BIAS_4 = &H2
        pvt_DR_BIAS_4 = &H3
        pvt_PA_BIAS_4 = &H8
        pvt_PS_BIAS_4 = &H5
        pvt_VGA1_BIAS_4 = &H5

        'REGISTER 0xC4
        pvt_CH_BIAS_5 = &H2
        pvt_DR_BIAS_5 = &H3
        pvt_PA_BIAS_5 = &H8
        pvt_PS_BIAS_5 = &H5
        pvt_VGA1_BIAS_5 = &H5

        'REGISTER 0xC5
        pvt_CH_BIAS_6 = &H2
        pvt_DR_BIAS_6 = &H3
        pvt_PA_BIAS_6 = &H8
        pvt_PS_BIAS_6 = &H5
        pvt_VGA1_BIAS_6 = &H5

        'REGISTER 0xC6
        pvt_CH_BIAS_7 = &H2
        pvt_DR_BIAS_7 = &H3
        pvt_PA_BIAS_7 = &H8
        pvt_PS_BIAS_7 = &H5
        pvt_VGA1_BIAS_7 = &H5

        'REGISTER 0xC7
        pvt_CH_BIAS_8 = &H2
        pvt_DR_BIAS_8 = &H3
        pvt_PA_BIAS_8 = &H8
        pvt_PS_BIAS_8 = &H5
        pvt_VGA1_BIAS_8 = &H5

        'REGISTER 0xC8
        pvt_CH_MODE_1 = &H1
        ' The channel control registers step by two, from &HC8 for channel 1 to &HD6 for channel
        ' 8.
        pvt_DR_EN_1 = &H1
        pvt_DR_MODE_1 = &H0
        pvt_DR_SET_LSB_1 = &H3
        pvt_PA_EN_1 = &H1
        pvt_PA_MODE_1 = &H0
        pvt_PA_PT_BG_1 = &H1
        pvt_PS_EN_1 = &H1
        pvt_PS_MODE_1 = &H0
        pvt_PS_TRIM_1 = &H0
        pvt_RSV_CTRL_1 = &H0
        pvt_VGA1_EN_1 = &H1
        pvt_VGA1_MODE_1 = &H0

        'REGISTER 0xCA
        pvt_CH_MODE_2 = &H1
        pvt_DR_EN_2 = &H1
        pvt_DR_MODE_2 = &H0
        pvt_DR_SET_LSB_2 = &H3
        pvt_PA_EN_2 = &H1
        pvt_PA_MODE_2 = &H0
        pvt_PA_PT_BG_2 = &H1
        pvt_PS_EN_2 = &H1
        pvt_PS_MODE_2 = &H0
        pvt_PS_TRIM_2 = &H0
        pvt_RSV_CTRL_2 = &H0
        pvt_VGA1_EN_2 = &H1
        pvt_VGA1_MODE_2 = &H0

        'REGISTER 0xCC
        pvt_CH_MODE_3 = &H1
        pvt_DR_EN_3 = &H1
        pvt_DR_MODE_3 = &H0
        pvt_DR_SET_LSB_3 = &H3
        pvt_PA_EN_3 = &H1
        pvt_PA_MODE_3 = &H0
        pvt_PA_PT_BG_3 = &H1
        pvt_PS_EN_3 = &H1
        pvt_PS_MODE_3 = &H0
        pvt_PS_TRIM_3 = &H0
        pvt_RSV_CTRL_3 = &H0
        pvt_VGA1_EN_3 = &H1
        pvt_VGA1_MODE_3 = &H0

        'REGISTER 0xCE
        pvt_CH_MODE_4 = &H1
        pvt_DR_EN_4 = &H1
        pvt_DR_MODE_4 = &H0
        pvt_DR_SET_LSB_4 = &H3
        pvt_PA_EN_4 = &H1
        pvt_PA_MODE_4 = &H0
        pvt_PA_PT_BG_4 = &H1
        pvt_PS_EN_4 = &H1
        pvt_PS_MODE_4 = &H0
        pvt_PS_TRIM_4 = &H0
        pvt_RSV_CTRL_4 = &H0
        pvt_VGA1_EN_4 = &H1
        pvt_VGA1_MODE_4 = &H0

        'REGISTER 0xD0
        pvt_CH_MODE_5 = &H1
        pvt_DR_EN_5 = &H1
        pvt_DR_MODE_5 = &H0
        pvt_DR_SET_LSB_5 = &H3
        pvt_PA_EN_5 = &H1
        pvt_PA_MODE_5 = &H0
        pvt_PA_PT_BG_5 = &H1
        pvt_PS_EN_5 = &H1
        pvt_PS_MODE_5 = &H0
        pvt_PS_TRIM_5 = &H0
        pvt_RSV_CTRL_5 = &H0
        pvt_VGA1_EN_5 = &H1
        pvt_VGA1_MODE_5 = &H0

        'REGISTER 0xD2
        pvt_CH_MODE_6 = &H1
        pvt_DR_EN_6 = &H1
        pvt_DR_MODE_6 = &H0
        pvt_DR_SET_LSB_6 = &H3
        pvt_PA_EN_6 = &H1
        pvt_PA_MODE_6 = &H0
        pvt_PA_PT_BG_6 = &H1
        pvt_PS_EN_6 = &H1
        pvt_PS_MODE_6 = &H0
        pvt_PS_TRIM_6 = &H0
        pvt_RSV_CTRL_6 = &H0
        pvt_VGA1_EN_6 = &H1
        pvt_VGA1_MODE_6 = &H0

        'REGISTER 0xD4
        pvt_CH_MODE_7 = &H1
        pvt_DR_EN_7 = &H1
        pvt_DR_MODE_7 = &H0
        pvt_DR_SET_LSB_7 = &H3
        pvt_PA_EN_7 = &H1
        pvt_PA_MODE_7 = &H0
        pvt_PA_PT_BG_7 = &H1
        pvt_PS_EN_7 = &H1
        pvt_PS_MODE_7 = &H0
        pvt_PS_TRIM_7 = &H0
        pvt_RSV_CTRL_7 = &H0
        pvt_VGA1_EN_7 = &H1
        pvt_VGA1_MODE_7 = &H0

        'REGISTER 0xD6
        pvt_CH_MODE_8 = &H1
        pvt_DR_EN_8 = &H1
        pvt_DR_MODE_8 = &H0
        pvt_DR_SET_LSB_8 = &H3
        pvt_PA_EN_8 = &H1
        pvt_PA_MODE_8 = &H0
        pvt_PA_PT_BG_8 = &H1
        pvt_PS_EN_8 = &H1
        pvt_PS_MODE_8 = &H0
        pvt_PS_TRIM_8 = &H0
        pvt_RSV_CTRL_8 = &H0
        pvt_VGA1_EN_8 = &H1
        pvt_VGA1_MODE_8 = &H0

        'REGISTER 0xDC
        pvt_ADC_DONE_PDET_1 = &H0
        ' The power detector result registers step by four, from &HDC to &HF8.
        pvt_DATA_PDET_1 = &H0
        pvt_RSV_PDET_1 = &H0

        'REGISTER 0xE0
        pvt_ADC_DONE_PDET_2 = &H0
        pvt_DATA_PDET_2 = &H0
        pvt_RSV_PDET_2 = &H0

        'REGISTER 0xE4
        pvt_ADC_DONE_PDET_3 = &H0
        pvt_DATA_PDET_3 = &H0
        pvt_RSV_PDET_3 = &H0

        'REGISTER 0xE8
        pvt_ADC_DONE_PDET_4 = &H0
        pvt_DATA_PDET_4 = &H0
        pvt_RSV_PDET_4 = &H0

        'REGISTER 0xEC
        pvt_ADC_DONE_PDET_5 = &H0
        pvt_DATA_PDET_5 = &H0
        pvt_RSV_PDET_5 = &H0

        'REGISTER 0xF0
        pvt_ADC_DONE_PDET_6 = &H0
        pvt_DATA_PDET_6 = &H0
        pvt_RSV_PDET_6 = &H0

        'REGISTER 0xF4
        pvt_ADC_DONE_PDET_7 = &H0
        pvt_DATA_PDET_7 = &H0
        pvt_RSV_PDET_7 = &H0

        'REGISTER 0xF8
        pvt_ADC_DONE_PDET_8 = &H0
        pvt_DATA_PDET_8 = &H0
        pvt_RSV_PDET_8 = &H0

        'REGISTER 0xFF
        pvt_RSV_MISC_CTRL_1 = &H0
        pvt_RSV_MISC_CTRL_2 = &H0
        pvt_RSV_MISC_CTRL_3 = &H0
        pvt_RSV_MISC_CTRL_4 = &H0
        pvt_RSV_MISC_CTRL_5 = &H0
        pvt_RSV_MISC_CTRL_6 = &H0
        pvt_RSV_MISC_CTRL_7 = &H0
        pvt_RSV_MISC_CTRL_8 = &H0

        'REGISTER 0x101
        pvt_CH_PWD_1 = &H1
        ' These defaults use the same field widths as a LUT entry. The driver MSB is 3, the
        ' largest 2-bit value, the gain is &H7F, the largest 7-bit value, the phase is 0 and the
        ' channel is on.
        pvt_DR_SET_MSB_1 = &H3
        pvt_PS_SET_1 = &H0
        pvt_VGA_SET_1 = &H7F

        'REGISTER 0x102
        pvt_CH_PWD_2 = &H1
        pvt_DR_SET_MSB_2 = &H3
        pvt_PS_SET_2 = &H0
        pvt_VGA_SET_2 = &H7F

        'REGISTER 0x103
        pvt_CH_PWD_3 = &H1
        pvt_DR_SET_MSB_3 = &H3
        pvt_PS_SET_3 = &H0
        pvt_VGA_SET_3 = &H7F

        'REGISTER 0x104
        pvt_CH_PWD_4 = &H1
        pvt_DR_SET_MSB_4 = &H3
        pvt_PS_SET_4 = &H0
        pvt_VGA_SET_4 = &H7F

        'REGISTER 0x105
        pvt_CH_PWD_5 = &H1
        pvt_DR_SET_MSB_5 = &H3
        pvt_PS_SET_5 = &H0
        pvt_VGA_SET_5 = &H7F

        'REGISTER 0x106
        pvt_CH_PWD_6 = &H1
        pvt_DR_SET_MSB_6 = &H3
        pvt_PS_SET_6 = &H0
        pvt_VGA_SET_6 = &H7F

        'REGISTER 0x107
        pvt_CH_PWD_7 = &H1
        pvt_DR_SET_MSB_7 = &H3
        pvt_PS_SET_7 = &H0
        pvt_VGA_SET_7 = &H7F

        'REGISTER 0x108
        pvt_CH_PWD_8 = &H1
        pvt_DR_SET_MSB_8 = &H3
        pvt_PS_SET_8 = &H0
        pvt_VGA_SET_8 = &H7F

        'REGISTER 0x131
        pvt_RSV_SPARE_1 = &H0
        pvt_RSV_SPARE_2 = &H0
        pvt_RSV_SPARE_3 = &H0
        pvt_RSV_SPARE_4 = &H0
        pvt_RSV_SPARE_5 = &H0
        pvt_RSV_SPARE_6 = &H0
        pvt_RSV_SPARE_7 = &H0
        pvt_RSV_SPARE_8 = &H0

        'REGISTER 0x138
        pvt_ADC_CLK_HIGH = &H3
        pvt_ADC_CLK_LOW = &H0
        pvt_BASE_CLK_CTRL = &HB
        pvt_RSV_CLK_CTRL = &H0

        'REGISTER 0x139
        pvt_RSV_COMM_SPARE_1 = &H0
        pvt_RSV_COMM_SPARE_2 = &H0
        pvt_RSV_COMM_SPARE_3 = &H0
        pvt_RSV_COMM_SPARE_4 = &H0
        pvt_RSV_COMM_SPARE_5 = &H0
        pvt_RSV_COMM_SPARE_6 = &H0
        pvt_RSV_COMM_SPARE_7 = &H0
        pvt_RSV_COMM_SPARE_8 = &H0

        'REGISTER 0x18A
        pvt_CRC_RESULT = &H0
        ' Global power starts at 1 while the per-channel power bits are also 1.
        pvt_GLOBAL_PWD = &H1
        pvt_RSV_GLOBAL = &H0

        'REGISTER 0x18B
        pvt_SA_INDEX = &H0
        pvt_SCAN_MODE = &H0

        'REGISTER 0x18C
        pvt_ACTIVE_LUT_STATE = &H0
        pvt_ACTIVE_MODE = &H0
        pvt_RSV_ACTIVE = &H0

        'REGISTER 0x18F
        pvt_PCM_CH_SEL = &H0
        pvt_PCM_CLK_DIV = &H0
        pvt_PCM_START = &H0
        pvt_RSV_PCM_CTRL = &H0

        'REGISTER 0x190
        pvt_PCM_DATA_1 = &H0
        pvt_RSV_PCM_DATA_1 = &H0

        'REGISTER 0x191
        pvt_PCM_DATA_2 = &H0
        pvt_RSV_PCM_DATA_2 = &H0

        'REGISTER 0x192
        pvt_PCM_DATA_3 = &H0
        pvt_RSV_PCM_DATA_3 = &H0

        'REGISTER 0x1B0
        pvt_PDET_ATEST_1 = &H0
        pvt_PDET_EN_1 = &H0
        ' Each detector starts disabled, with bias fields preset to 4.
        pvt_PDET_IBIAS_1 = &H4
        pvt_PDET_VCM_BIAS_1 = &H4
        pvt_RSV_PDET_CTRL_1 = &H0

        'REGISTER 0x1B1
        pvt_PDET_ATEST_2 = &H0
        pvt_PDET_EN_2 = &H0
        pvt_PDET_IBIAS_2 = &H4
        pvt_PDET_VCM_BIAS_2 = &H4
        pvt_RSV_PDET_CTRL_2 = &H0

        'REGISTER 0x1B2
        pvt_PDET_ATEST_3 = &H0
        pvt_PDET_EN_3 = &H0
        pvt_PDET_IBIAS_3 = &H4
        pvt_PDET_VCM_BIAS_3 = &H4
        pvt_RSV_PDET_CTRL_3 = &H0

        'REGISTER 0x1B3
        pvt_PDET_ATEST_4 = &H0
        pvt_PDET_EN_4 = &H0
        pvt_PDET_IBIAS_4 = &H4
        pvt_PDET_VCM_BIAS_4 = &H4
        pvt_RSV_PDET_CTRL_4 = &H0

        'REGISTER 0x1B4
        pvt_PDET_ATEST_5 = &H0
        pvt_PDET_EN_5 = &H0
        pvt_PDET_IBIAS_5 = &H4
        pvt_PDET_VCM_BIAS_5 = &H4
        pvt_RSV_PDET_CTRL_5 = &H0

        'REGISTER 0x1B5
        pvt_PDET_ATEST_6 = &H0
        pvt_PDET_EN_6 = &H0
        pvt_PDET_IBIAS_6 = &H4
        pvt_PDET_VCM_BIAS_6 = &H4
        pvt_RSV_PDET_CTRL_6 = &H0

        'REGISTER 0x1B6
        pvt_PDET_ATEST_7 = &H0
        pvt_PDET_EN_7 = &H0
        pvt_PDET_IBIAS_7 = &H4
        pvt_PDET_VCM_BIAS_7 = &H4
        pvt_RSV_PDET_CTRL_7 = &H0

        'REGISTER 0x1B7
        pvt_PDET_ATEST_8 = &H0
        pvt_PDET_EN_8 = &H0
        pvt_PDET_IBIAS_8 = &H4
        pvt_PDET_VCM_BIAS_8 = &H4
        pvt_RSV_PDET_CTRL_8 = &H0

        'REGISTER 0x1C2
        pvt_MB_BG_SEL = &H1

        'REGISTER 0x1C3
        pvt_MB_EN = &H0
        pvt_MB_PT2_EN = &H0
        pvt_MB_PT2_SLOPE = &H3
        pvt_MB_PT_ADJ = &H4
        pvt_MB_R_SEL = &H0
        pvt_RSV_PTAT_15_12 = &H0
        pvt_RSV_PTAT_2 = &H0
        pvt_RSV_PTAT_4 = &H0
        pvt_SCRATCH = &H0

        'REGISTER 0x1C4
        pvt_ADC_DONE_TEMP = &H0
        pvt_DATA_TEMP = &H0
        pvt_RSV_TEMP = &H0

        'REGISTER 0x1C5
        pvt_IO_TEST = &H0
        pvt_RSV_TEST_CTRL = &H0

        'REGISTER 0x1C6
        pvt_SRAM_BIST = &H0
        pvt_SRAM_CRC = &H0
        pvt_SRAM_DONE = &H0
        pvt_SRAM_ERR = &H0
        pvt_SRAM_INIT = &H0

        'REGISTER 0x1C7
        pvt_TEST_MUX1 = &H0
        ' The test mux fields are listed in text order of their names: 1, 10 to 16, then 2 to 9.
        pvt_TEST_MUX10 = &H0
        pvt_TEST_MUX11 = &H0
        pvt_TEST_MUX12 = &H0
        pvt_TEST_MUX13 = &H0
        pvt_TEST_MUX14 = &H0
        pvt_TEST_MUX15 = &H0
        pvt_TEST_MUX16 = &H0
        pvt_TEST_MUX2 = &H0
        pvt_TEST_MUX3 = &H0
        pvt_TEST_MUX4 = &H0
        pvt_TEST_MUX5 = &H0
        pvt_TEST_MUX6 = &H0
        pvt_TEST_MUX7 = &H0
        pvt_TEST_MUX8 = &H0
        pvt_TEST_MUX9 = &H0

        'REGISTER 0x1C8
        pvt_ADC_DONE_TMUX_1 = &H0
        pvt_DATA_TMUX_1 = &H0
        pvt_RSV_TMUX_1 = &H0

        'REGISTER 0x1C9
        pvt_ADC_DONE_TMUX_10 = &H0
        ' The TMUX result registers follow that same text order. TMUX_10 is at &H1C9 and TMUX_2
        ' only at &H1D0, so a channel number does not give its address by simple offset.
        pvt_DATA_TMUX_10 = &H0
        pvt_RSV_TMUX_10 = &H0

        'REGISTER 0x1CA
        pvt_ADC_DONE_TMUX_11 = &H0
        pvt_DATA_TMUX_11 = &H0
        pvt_RSV_TMUX_11 = &H0

        'REGISTER 0x1CB
        pvt_ADC_DONE_TMUX_12 = &H0
        pvt_DATA_TMUX_12 = &H0
        pvt_RSV_TMUX_12 = &H0

        'REGISTER 0x1CC
        pvt_ADC_DONE_TMUX_13 = &H0
        pvt_DATA_TMUX_13 = &H0
        pvt_RSV_TMUX_13 = &H0

        'REGISTER 0x1CD
        pvt_ADC_DONE_TMUX_14 = &H0
        pvt_DATA_TMUX_14 = &H0
        pvt_RSV_TMUX_14 = &H0

        'REGISTER 0x1CE
        pvt_ADC_DONE_TMUX_15 = &H0
        pvt_DATA_TMUX_15 = &H0
        pvt_RSV_TMUX_15 = &H0

        'REGISTER 0x1CF
        pvt_ADC_DONE_TMUX_16 = &H0
        pvt_DATA_TMUX_16 = &H0
        pvt_RSV_TMUX_16 = &H0

        'REGISTER 0x1D0
        pvt_ADC_DONE_TMUX_2 = &H0
        pvt_DATA_TMUX_2 = &H0
        pvt_RSV_TMUX_2 = &H0

        'REGISTER 0x1D1
        pvt_ADC_DONE_TMUX_3 = &H0
        pvt_DATA_TMUX_3 = &H0
        pvt_RSV_TMUX_3 = &H0

        'REGISTER 0x1D2
        pvt_ADC_DONE_TMUX_4 = &H0
        pvt_DATA_TMUX_4 = &H0
        pvt_RSV_TMUX_4 = &H0

        'REGISTER 0x1D3
        pvt_ADC_DONE_TMUX_5 = &H0
        pvt_DATA_TMUX_5 = &H0
        pvt_RSV_TMUX_5 = &H0

        'REGISTER 0x1D4
        pvt_ADC_DONE_TMUX_6 = &H0
        pvt_DATA_TMUX_6 = &H0
        pvt_RSV_TMUX_6 = &H0

        'REGISTER 0x1D5
        pvt_ADC_DONE_TMUX_7 = &H0
        pvt_DATA_TMUX_7 = &H0
        pvt_RSV_TMUX_7 = &H0

        'REGISTER 0x1D6
        pvt_ADC_DONE_TMUX_8 = &H0
        pvt_DATA_TMUX_8 = &H0
        pvt_RSV_TMUX_8 = &H0

        'REGISTER 0x1D7
        pvt_ADC_DONE_TMUX_9 = &H0
        pvt_DATA_TMUX_9 = &H0
        pvt_RSV_TMUX_9 = &H0

    End Sub

#End Region

End Class
