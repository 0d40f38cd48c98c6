Imports System.Reflection
Imports F65xx

''' <summary>
''' The program's start and the GUI's own classes, through Form1 as the program runs it
''' </summary>
Public Class GuiStartTests

    <Fact>
    Public Sub StartFindsTheBoardAndListsTheDevices()
        FormHarness.Run(
            Sub(h)
                ' FT65XX01 is the default boards value passed to Run.
                Assert.Equal("FT65XX01", h.Form.cbAdapterSerialNumbers.Text)
                Assert.Equal("USB interface board connected.", h.Form.toolStrLblConnectionStatus.Text)
                ' The device list is F6521, F6522, F6513 in this order, so index 2 is F6513.
                Assert.Equal(New String() {"F6521", "F6522", "F6513"}, h.Form.cbChipDeviceType.Items.Cast(Of String)().ToArray())
                Assert.StartsWith(h.Form.cbChipDeviceType.Text, h.Form.rtbDeviceInfo.Text)
                Assert.Empty(h.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub StartWithoutBoardSaysNone()
        FormHarness.Run(
            Sub(h)
                ' With the boards value "none", no adapter is listed and the status asks for a
                ' board.
                Assert.Equal("None", h.Form.cbAdapterSerialNumbers.Text)
                Assert.Equal("Please connect USB interface board.", h.Form.toolStrLblConnectionStatus.Text)
            End Sub, boards:="none")
    End Sub

    <Fact>
    Public Sub GainSliderWritesTheGainTableEntry()
        FormHarness.Run(
            Sub(h)
                ' The bit field log is enabled so that the slider's write shows up in it.
                h.Form.chkEnableBitFieldLog.Checked = True
                Dim entry = CType(h.GetField("gainLut"), f65xx_b_gainLut).GetLookupTableEntry(70UI)
                Assert.NotEqual(entry.VGA_SET, CUShort(70 - 1))

                h.Form.trkBasicVgaSetCh3.Value = 70
                Assert.Contains("VGA_SET_3", h.BitFieldLog)

                ' Read All shows the chip's VGA_SET on the Advanced slider and keeps the index
                Assert.NotEqual(CInt(entry.VGA_SET), h.Form.trkAdvVgaSetCh3.Value)
                ' Click brings the button's tab page to the front before pressing it.
                h.Click(h.Form.btnReadAllBitField)
                Assert.Equal(CInt(entry.VGA_SET), h.Form.trkAdvVgaSetCh3.Value)
                Assert.Equal(entry.DR_SET_MSB, h.Dut.getClassVariableValue("DR_SET_MSB_3"))
                ' The Advanced slider shows the raw VGA_SET, while the Basic slider keeps the
                ' table index of 70.
                Assert.Equal(70, h.Form.trkBasicVgaSetCh3.Value)
                Assert.Empty(h.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub SyncedBiasControlWritesEveryChannel()
        FormHarness.Run(
            Sub(h)
                ' With sync on, a change to channel 1 is copied to every other control and written
                ' to all 8 channels.
                h.Form.chkAdvPaBiasSync.Checked = True
                h.Form.nudAdvPaBiasCh1.Value = 9
                Assert.Equal(9D, h.Form.nudAdvPaBiasCh5.Value)
                h.Dut.SetDevice(h.Form.cbChipDeviceType.Text)
                For channel As Byte = 1 To 8
                    h.Dut.read_CH_BIAS(channel)
                    Assert.Equal(CUShort(9), h.Dut.getClassVariableValue("PA_BIAS_" & channel))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub ChannelEnableBoxWritesThePowerDownBit()
        FormHarness.Run(
            Sub(h)
                ' Unchecking first makes sure the change to checked fires even if the box starts
                ' checked. A checked box must leave CH_PWD_2 at 1.
                h.Form.chkBasicPwdCh2.Checked = False
                h.Form.chkBasicPwdCh2.Checked = True
                h.Dut.SetDevice(h.Form.cbChipDeviceType.Text)
                h.Dut.read_CH_SET(2)
                Assert.Equal(CUShort(1), h.Dut.getClassVariableValue("CH_PWD_2"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ProgramRecommendedWritesTheDeviceDefaults()
        FormHarness.Run(
            Sub(h)
                h.Form.chkEnableBitFieldLog.Checked = True
                h.Form.btnSetDefaults.PerformClick()
                Assert.Contains("PA_BIAS_1", h.BitFieldLog)
                ' PA_BIAS sits in bits 12 and up of the CH_BIAS register, so shifting right by 12
                ' recovers it. For example, 0x7000 >> 12 is 7.
                Dim chBias1 = h.Dut.ReadRegister(h.Dut.getPropertyValue("REG_CH_BIAS_1_ADDR"))
                Assert.NotEqual(0UI, chBias1)
                Assert.Equal(CUInt(h.Dut.getClassVariableValue("PA_BIAS_1")), chBias1 >> 12)
            End Sub, boards:="BRD-DEFAULTS")
    End Sub

    <Fact>
    Public Sub ToggleResetLineClearsTheChipAndReadsItBack()
        FormHarness.Run(
            Sub(h)
                ' The defaults are written first so that the registers are non-zero and the later
                ' check for 0 shows the reset cleared them.
                h.Form.btnSetDefaults.PerformClick()
                ' The first two message boxes of the reset get Yes and then No; any later ones get
                ' the default OK.
                h.MessageAnswers.Enqueue(DialogResult.Yes)
                h.MessageAnswers.Enqueue(DialogResult.No)
                h.Form.btnToggleReset.PerformClick()
                Assert.Equal("Reset complete.", h.Messages.Last())
                Assert.Equal(0UI, h.Dut.ReadRegister(h.Dut.getPropertyValue("REG_CH_BIAS_1_ADDR")))
                Assert.Equal(CUShort(0), h.Dut.getClassVariableValue("PA_BIAS_1"))
            End Sub, boards:="BRD-RESET")
    End Sub

    <Fact>
    Public Sub MessageBoxStandsInTheMiddleOfTheWindow()
        FormHarness.Run(
            Sub(h)
                ' The window is moved away from the screen origin. The ±2 pixel range allows for
                ' the integer halving in Center.
                h.Form.Location = New Point(40, 30)
                h.Click(h.Form.btnAutoDetectDevice)
                Assert.Equal("The detected device F6522 is already selected.", Assert.Single(h.Messages))
                Dim middle = FormHarness.Center(h.Form.Bounds)
                Assert.InRange(h.MessageCenters(0).X, middle.X - 2, middle.X + 2)
                Assert.InRange(h.MessageCenters(0).Y, middle.Y - 2, middle.Y + 2)
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpMenuShowsTheDriverInstructions()
        FormHarness.Run(
            Sub(h)
                ' The harness records the help dialog as its title followed by its rich text and
                ' then closes it.
                h.Form.InstallIODriversToolStripMenuItem.PerformClick()
                Assert.Contains("D2XX", Assert.Single(h.Dialogs))
            End Sub)
    End Sub

    <Fact>
    Public Sub TemperatureMeasurementShowsTheDieTemperature()
        ' The temperature variable is set before Run so the board picks it up. It is cleared in
        ' Finally so other tests do not inherit it.
        Environment.SetEnvironmentVariable("F65XX_STUB_TEMPERATURE_C", "60")
        Try
            FormHarness.Run(
                Sub(h)
                    h.Click(h.Form.btnBasicAdcMeasTemp)
                    ' The measurement leaves its button disabled until it finishes, so the test
                    ' polls for the button to be enabled again. The ±1 degree range and the
                    ' invariant culture tolerate rounding and the decimal separator.
                    h.WaitUntil(Function() h.Form.btnBasicAdcMeasTemp.Enabled)
                    Assert.InRange(Double.Parse(h.Form.tbBasicAdcValueTemp.Text, Globalization.CultureInfo.InvariantCulture), 59.0, 61.0)
                    Assert.Empty(h.Messages)
                End Sub)
        Finally
            Environment.SetEnvironmentVariable("F65XX_STUB_TEMPERATURE_C", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub PowerDetectorMeasurementWithASlopeThatIsNoNumberShowsTheCodeOnly()
        FormHarness.Run(
            Sub(h)
                h.Form.chkEnableBitFieldLog.Checked = True
                ' A slope that is not a number leaves the converted box empty. Only the raw code
                ' 512 is shown, and the log records PDET_ATEST_8 written as 0x0002.
                h.Form.tbBasicAdcSlopeDetCh8.Text = "x"
                h.Click(h.Form.btnBasicAdcMeasPdetCh8)
                h.WaitUntil(Function() h.Form.btnBasicAdcMeasPdetCh8.Enabled)
                Assert.Equal("512", h.Form.tbBasicAdcDigValPDetCh8.Text)
                Assert.Equal("", h.Form.tbBasicAdcValueDetCh8.Text)
                Assert.Matches("WR.*PDET_ATEST_8 +0x0002", h.BitFieldLog)
            End Sub, "BRD-PDET")
    End Sub

    <Fact>
    Public Sub ReadbackErrorResetsOnceWithReadbackOffAndKeepsTheEvents()
        FormHarness.Run(
            Sub(h)
                ' The register log is turned on so that, later, a write can show that logging
                ' still reaches the replaced device object. Clicking the menu item turns Verify
                ' Every Write on.
                h.Form.chkEnableRegLog.Checked = True
                h.Form.VerifyEveryWriteToolStripMenuItem.PerformClick()
                ' No chip answers at address 1, so every readback fails
                h.Form.cbChipAddress.SelectedIndex = 1
                Dim before = h.Dut
                h.Form.btnSetDefaults.PerformClick()

                ' After the failed readback the form must replace the device object with a new
                ' one, showing the error message only once. Readback ends up off on both the
                ' device and the menu, chip address 1 is kept, and the log is still wired to the
                ' new object.
                Assert.NotSame(before, h.Dut)
                Assert.Single(h.Messages.Where(Function(m) m.StartsWith("Due to the previous hardware error")))
                Assert.False(h.Dut.READBACK_EVERY_WRITE)
                Assert.False(h.Form.VerifyEveryWriteToolStripMenuItem.Checked)
                Assert.Equal(CByte(1), h.Dut.chipAddress)
                Dim logged = h.Form.txtRegisterLog.TextLength
                ' Only text added after the recorded log length is searched, so older entries
                ' cannot satisfy the check.
                h.Dut.WriteRegister(h.Dut.getPropertyValue("REG_SCRATCH_ADDR"), &H1234)
                Assert.Contains("0x1234", h.Form.txtRegisterLog.Text.Substring(logged))
            End Sub, "BRD-READBACK")
    End Sub

    <Fact>
    Public Sub SyncPhaseWritesChannelOnesPhaseToEveryChannel()
        FormHarness.Run(
            Sub(h)
                h.Form.trkBasicPhaseSetCh1.Value = 21
                ' ChipValue reopens the board and reads the chip on each poll, so WaitUntil waits
                ' up to 10 s for the value to arrive.
                h.WaitUntil(Function() ChipValue(h, "PS_SET_1") = 21)
                h.Form.chkBasicPhaseSync.Checked = True
                h.WaitUntil(Function() ChipValue(h, "PS_SET_8") = 21)
                For channel As Integer = 1 To 8
                    Assert.Equal(21, ChipValue(h, "PS_SET_" & channel))
                Next
            End Sub, "BRD-PHASESYNC")
    End Sub

    <Fact>
    Public Sub ReadAllPlacesTheGainSliderAtTheIndexOfTheChipsValues()
        FormHarness.Run(
            Sub(h)
                h.Form.chkEnableBitFieldLog.Checked = True
                Dim entry = CType(h.GetField("gainLut"), f65xx_b_gainLut).GetLookupTableEntry(70UI)
                h.Form.OpenBoard(True)
                ' The register holds DR_SET_MSB from bit 8 and VGA_SET from bit 1. For example,
                ' MSB 3 and VGA 64 give 0x300 Or 0x80 = 0x380. Read All must find the table index
                ' 70 from this pair.
                h.Dut.WriteRegister(h.Dut.REG_CH_SET_1_ADDR, (CUInt(entry.DR_SET_MSB) << 8) Or (CUInt(entry.VGA_SET) << 1))

                h.Click(h.Form.btnReadAllBitField)
                Assert.Equal(70, h.Form.trkBasicVgaSetCh1.Value)
                ' The log shows VGA_SET_1 as four hex digits, for example 0x0040.
                Assert.Matches("RD.*VGA_SET_1 +" & String.Format("0x{0:X4}", entry.VGA_SET), h.BitFieldLog)
            End Sub, "BRD-READGAIN")
    End Sub

    <Fact>
    Public Sub WriteAllKeepsTheAdvancedGainInAdvancedMode()
        FormHarness.Run(
            Sub(h)
                ' In advanced mode, Write All must keep the VGA_SET written from the Advanced
                ' slider instead of replacing it with the Basic slider's table value.
                h.Form.chkEnableAdvGainControls.Checked = True
                h.Form.trkAdvVgaSetCh4.Value = 50
                h.WaitUntil(Function() ChipValue(h, "VGA_SET_4") = 50)
                h.Click(h.Form.btnUpdateAllBitField)
                Assert.Equal(50, ChipValue(h, "VGA_SET_4"))
            End Sub, "BRD-ADVGAIN")
    End Sub

    ''' <summary>A field as the chip holds it now, such as "PS_SET_2".</summary>
    Private Shared Function ChipValue(h As FormHarness, field As String) As Integer
        ' The board is reopened before each read, so the value comes from the chip and not from
        ' state left by the form.
        h.Form.OpenBoard(True)
        Return CInt(h.Dut.getPropertyValue(field))
    End Function

    <Fact>
    Public Sub SaveLogWritesTheLogToTheChosenFile()
        ' Only a name is made here; the save dialog creates the file. It is read after Run
        ' returns, once the form is closed, and deleted in Finally.
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Try
            FormHarness.Run(
                Sub(h)
                    h.Form.chkEnableBitFieldLog.Checked = True
                    h.Form.trkBasicVgaSetCh1.Value = 5
                    h.FileAnswers.Enqueue(file)
                    h.Click(h.Form.btnSaveFieldLog)
                End Sub)
            Dim saved = IO.File.ReadAllText(file)
            Assert.Contains("Device Field Name", saved)
            Assert.Contains("VGA_SET_1", saved)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub GainTableWithTooFewRowsKeepsTheLoadedTable()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".csv")
        ' Ten rows of "i,i,0" is too few to be accepted as a gain table.
        IO.File.WriteAllLines(file, Enumerable.Range(0, 10).Select(Function(i) String.Format("{0},{0},0", i)))
        Try
            FormHarness.Run(
                Sub(h)
                    Dim gainLut = CType(h.GetField("gainLut"), f65xx_b_gainLut)
                    Dim loaded = gainLut.lutFileName
                    Dim entry = gainLut.GetLookupTableEntry(100UI)
                    ' Setting lutFileName loads the file on the spot. The refusal must keep the
                    ' old name and entries, and index 128 must throw.
                    gainLut.lutFileName = file
                    Assert.Contains("rows", Assert.Single(h.Messages))
                    Assert.Equal(loaded, gainLut.lutFileName)
                    Assert.Equal(entry.VGA_SET, gainLut.GetLookupTableEntry(100UI).VGA_SET)
                    ' xUnit's Assert.Throws matches the exact type, so the lookup must throw
                    ' System.Exception itself and not a derived type.
                    Assert.Throws(Of Exception)(Sub() gainLut.GetLookupTableEntry(128UI))
                End Sub)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub SliderTakesTypedValuesWithinItsRange()
        Using host As New Form()
            ' The slider is tested alone on a plain form on the test thread, without Form1. Show
            ' is needed so the text box can take focus.
            Dim slider As New idtGTRackBar With {.minValue = 0, .maxValue = 127}
            host.Controls.Add(slider)
            host.Show()
            Dim changes As Integer = 0
            AddHandler slider.ValueChanged, Sub() changes += 1
            ' Single throws unless the slider holds exactly one text box.
            Dim box = slider.Controls.OfType(Of TextBox)().Single()

            box.Text = "42"
            box.Focus()
            ' Typing 42 and pressing Enter must set the value and raise ValueChanged exactly once.
            SendEnter(box)
            Assert.Equal(42, slider.Value)
            Assert.Equal(1, changes)

            box.Text = "500"
            ' A value above the maximum is clamped, so 500 becomes 127.
            SendEnter(box)
            Assert.Equal(127, slider.Value)

            box.Text = "abc"
            ' Text that is not a number leaves the value alone and puts the current value back
            ' into the box.
            SendEnter(box)
            Assert.Equal(127, slider.Value)
            Assert.Equal("127", box.Text)

            ' A value set from code must show in the box as well.
            slider.Value = 3
            Assert.Equal("3", box.Text)
        End Using
    End Sub

    Private Shared Sub SendEnter(box As TextBox)
        ' OnKeyDown is protected, so it is called through reflection to deliver an Enter key
        ' without a real key message.
        Dim onKeyDown = GetType(TextBox).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic)
        onKeyDown.Invoke(box, New Object() {New KeyEventArgs(Keys.Enter)})
    End Sub

End Class
