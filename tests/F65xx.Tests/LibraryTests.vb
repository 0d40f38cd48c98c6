Imports F65xxB_DLL
Imports F65xxB_DLL.IDTftdi

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The library as the GUI uses it, against the board stand-in in stubs/FTD2XX
''' </summary>
Public Class LibraryTests

    ''' <summary>Opens board "baseSerial" as Form1.OpenBoard does and starts from a cleared chip.</summary>
    Friend Shared Function OpenBoard(Optional baseSerial As String = "FT65XX01", Optional clearChip As Boolean = True) As F65xxB_DLL.F65xx
        ' Publishes this one base serial as the only connected board, so the "A" and "B" serials
        ' below both belong to it. The variable is process-wide, which is why the assembly turns
        ' off parallel test runs.
        Environment.SetEnvironmentVariable("F65XX_STUB_BOARDS", baseSerial)
        ' Removes F65XX_STUB_DEVICE from the process environment, so a value set by an earlier
        ' test does not carry into this open.
        Environment.SetEnvironmentVariable("F65XX_STUB_DEVICE", Nothing)
        Dim dut As New F65xxB_DLL.F65xx()
        ' Channel "A" opens as the interrupt interface and channel "B" as the SPI interface, each
        ' matched by its exact serial.
        Dim cfg1 As New FTDI_BOARD_CONFIGURATION With {.FT_SPECIFY_SERIAL_NUMBER = True, .FT_DESIRED_SERIAL = baseSerial & "A", .FT_DESCRIPTION = FT_ZALNORIA_DESCRIPTION.INTERRUPT}
        Dim cfg2 As New FTDI_BOARD_CONFIGURATION With {.FT_SPECIFY_SERIAL_NUMBER = True, .FT_DESIRED_SERIAL = baseSerial & "B", .FT_DESCRIPTION = FT_ZALNORIA_DESCRIPTION.SPI}
        dut.open(cfg1, cfg2, True)
        ' Reset zeroes the chip's registers and LUT, as ToggleResetLineClearsTheChip checks.
        ' Passing False keeps what an earlier session wrote.
        If clearChip Then dut.ToggleResetLine()
        Return dut
    End Function

    <Fact>
    Public Sub CountsBoardsAndOpensOneBySerial()
        Dim dut As New F65xxB_DLL.F65xx()
        ' Starting at 99 shows that GetNumberOfConnectedDevices really overwrote the ByRef count
        ' with 0.
        Dim count As UInt32 = 99
        ' "none" makes the enumeration report no boards at all.
        Environment.SetEnvironmentVariable("F65XX_STUB_BOARDS", "none")
        dut.GetNumberOfConnectedDevices(count)
        Assert.Equal(0UI, count)
        Assert.Empty(dut.GetSerialNumberArrayConfiguredDeviceType())

        Environment.SetEnvironmentVariable("F65XX_STUB_BOARDS", "BRD1,BRD2")
        dut.GetNumberOfConnectedDevices(count)
        Assert.Equal(2UI, count)
        ' The serial array holds the base serials in the order the variable lists them.
        Assert.Equal(New String() {"BRD1", "BRD2"}, dut.GetSerialNumberArrayConfiguredDeviceType())

        Dim missing As New FTDI_BOARD_CONFIGURATION With {.FT_SPECIFY_SERIAL_NUMBER = True, .FT_DESIRED_SERIAL = "BRD3A"}
        Dim present As New FTDI_BOARD_CONFIGURATION With {.FT_SPECIFY_SERIAL_NUMBER = True, .FT_DESIRED_SERIAL = "BRD2B"}
        ' BRD3A is not connected, so one missing channel is enough to leave IsOpen False, even
        ' though BRD2B exists.
        dut.open(missing, present, True)
        Assert.False(dut.IsOpen)

        dut = OpenBoard("BRD2")
        Try
            Assert.True(dut.IsOpen)
        Finally
            dut.close()
        End Try
        ' This check runs after the Finally, so it only runs once close has returned.
        Assert.False(dut.IsOpen)
    End Sub

    <Fact>
    Public Sub FieldPropertyIsWrittenToTheChipAndReadBack()
        Dim dut = OpenBoard()
        Try
            dut.PDET_EN_8 = 1
            ' EN=1 sits in bit 0 and IBIAS=5 (binary 101) in bits 1-3, which gives 1 + (5 << 1) =
            ' 0xB. The mask ignores the register's other bits.
            dut.PDET_IBIAS_8 = 5
            ' EN is bit 0 and IBIAS bits 1-3 of PDET_CTRL_8
            Assert.Equal(CUInt(&HB), dut.ReadRegister(dut.getPropertyValue("REG_PDET_CTRL_8_ADDR")) And &HF)

            ' The getter reads the chip, so a value written behind the class's back shows up
            dut.WriteRegister(dut.getPropertyValue("REG_PDET_CTRL_8_ADDR"), &H6)
            ' 0x6 is binary 0110. Bit 0 (EN) is 0, and bits 1-3 read as 011 = 3.
            Assert.Equal(CUShort(3), dut.PDET_IBIAS_8)
            Assert.Equal(CUShort(0), dut.PDET_EN_8)
        Finally
            dut.close()
        End Try
    End Sub

    <Fact>
    Public Sub ReadRegisterReadsOneOrConsecutiveRegisters()
        Dim dut = OpenBoard()
        Dim reads As New List(Of UInteger)
        ' The handler records only addresses, in the order the RegisterRead events fire.
        AddHandler dut.RegisterRead, Sub(sender, address, value) reads.Add(address)
        Try
            dut.WriteRegister(&HC, &H1111)
            dut.WriteRegister(&HD, &H2222)
            dut.WriteRegister(&HE, &H3333)
            Assert.Equal(CUInt(&H2222), dut.ReadRegister(&HD))
            ' The two-argument form reads the given number of consecutive registers from the start
            ' address and returns them in address order.
            Assert.Equal(New UInteger() {&H1111, &H2222, &H3333}, dut.ReadRegister(&HC, 3))
            ' 0xD comes from the single read, then 0xC, 0xD and 0xE from the block read, so the
            ' block read raises one event per register.
            Assert.Equal(New UInteger() {&HD, &HC, &HD, &HE}, reads.ToArray())
        Finally
            dut.close()
        End Try
    End Sub

    <Fact>
    Public Sub ReadbackEveryWriteRaisesWriteErrorOnMismatch()
        Dim dut = OpenBoard()
        Dim failedAddress As UInteger = 0
        ' The handler keeps the last failing address. 0 means no error has been reported yet.
        AddHandler dut.RegisterWriteError, Sub(sender, address) failedAddress = address
        dut.READBACK_EVERY_WRITE = True
        Try
            ' A plain register reads back what was written
            dut.WriteRegister(dut.getPropertyValue("REG_SCRATCH_ADDR"), &HBEEF)
            ' The scratch write read back equal, so no error event fired.
            Assert.Equal(0UI, failedAddress)

            ' The chip ID register is read-only
            Dim ex = Assert.ThrowsAny(Of Exception)(Sub() dut.WriteRegister(4, &H1234))
            Assert.Contains("Readback error on register address 0x04", ex.Message)
            ' The RegisterWriteError event and the exception both report address 4.
            Assert.Equal(4UI, failedAddress)
        Finally
            dut.close()
        End Try
    End Sub

    <Fact>
    Public Sub LocalLutEntryIsWrittenAndReadBack()
        Dim dut = OpenBoard()
        Try
            Dim entry As New LutEntry With {.phaseValue = 42, .driverSetMsb = 2, .gainValue = 100, .chPwd = 1}
            ' The same three location arguments (17, 3 and 0) are passed to the read below.
            dut.WriteLutLocal(17, 3, entry, 0)
            Dim back = dut.ReadLocalLut_Struct(17, 3, 0)
            Assert.Equal(entry, back)
            ' Another channel and index stay empty
            Assert.Equal(New LutEntry(), dut.ReadLocalLut_Struct(17, 4, 0))
            Assert.Equal(New LutEntry(), dut.ReadLocalLut_Struct(18, 3, 0))
        Finally
            dut.close()
        End Try
    End Sub

    <Fact>
    Public Sub ProgramDeviceDefaultsWritesTheSelectedDevicesDefaults()
        Dim dut = OpenBoard()
        Try
            ' SetDevice picks the part whose defaults ProgramDeviceDefaults writes.
            dut.SetDevice("F6521")
            ' The hand-set 0 is overwritten, so the default read back below is what
            ' ProgramDeviceDefaults wrote.
            dut.CH_BIAS_1 = 0   ' changed by hand, then back to the default below
            Dim written = dut.ProgramDeviceDefaults()

            Dim chBias = dut.getClassVariableValue("CH_BIAS_1")
            Assert.Contains(New KeyValuePair(Of String, UShort)("CH_BIAS_1", chBias), written)
            ' Besides field names, the result holds "REGISTER" pairs carrying register addresses,
            ' here the CH_BIAS_8 register.
            Assert.Contains(New KeyValuePair(Of String, UShort)("REGISTER", CUShort(dut.getPropertyValue("REG_CH_BIAS_8_ADDR"))), written)
            ' The fields pack as PA<<12, DR<<9, PS<<6, VGA1<<3 and CH in bits 0-2. For example,
            ' PA=1, CH=2 and the rest 0 give 0x1002.
            Dim expected As UInteger = (CUInt(dut.getClassVariableValue("PA_BIAS_1")) << 12) Or (CUInt(dut.getClassVariableValue("DR_BIAS_1")) << 9) Or
                                       (CUInt(dut.getClassVariableValue("PS_BIAS_1")) << 6) Or (CUInt(dut.getClassVariableValue("VGA1_BIAS_1")) << 3) Or chBias
            ' A nonzero default ensures that a write which did nothing could not pass as the zero
            ' written by hand.
            Assert.NotEqual(0UI, expected)
            Assert.Equal(expected, dut.ReadRegister(dut.getPropertyValue("REG_CH_BIAS_1_ADDR")))
        Finally
            dut.close()
        End Try
    End Sub

    <Fact>
    Public Sub ToggleResetLineClearsTheChip()
        Dim dut = OpenBoard()
        Try
            dut.SCRATCH = &H55AA
            dut.WriteLutLocal(1, 1, New LutEntry With {.phaseValue = 7}, 0)
            ' The board is closed and reopened without a reset, to show that closing alone does
            ' not clear the chip.
            dut.close()
            dut = OpenBoard(clearChip:=False)
            ' Closing and opening again keeps the chip as it was
            Assert.Equal(CUShort(&H55AA), dut.SCRATCH)
            dut.ToggleResetLine()
            Assert.Equal(CUShort(0), dut.SCRATCH)
            Assert.Equal(New LutEntry(), dut.ReadLocalLut_Struct(1, 1, 0))
        Finally
            dut.close()
        End Try
    End Sub

    <Fact>
    Public Sub SettingsFileRoundTrip()
        Dim dut As New F65xxB_DLL.F65xx()
        ' A GUID name keeps this file from colliding with other files in the temp folder.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Try
            dut.SetDevice("F6513")
            dut.VGA_SET_2 = 77
            dut.PS_SET_8 = 33
            dut.saveSettingsFile(file)
            ' The settings file is XML with a BEAMFORMER_SETTINGS element.
            Assert.Contains("<BEAMFORMER_SETTINGS>", IO.File.ReadAllText(file))

            ' Selecting the device again resets the class variables, as the next assertion shows
            ' for VGA_SET_2.
            dut.SetDevice("F6513")
            Assert.NotEqual(CUShort(77), dut.getClassVariableValue("VGA_SET_2"))
            ' Loading restores values into the class variables without opening a board.
            dut.loadSettingsFile(file)
            Assert.Equal(CUShort(77), dut.getClassVariableValue("VGA_SET_2"))
            Assert.Equal(CUShort(33), dut.getClassVariableValue("PS_SET_8"))
        Finally
            ' The temp file is deleted even when an assertion fails. No close is needed because
            ' this test never opened a board.
            IO.File.Delete(file)
        End Try
    End Sub

End Class
