Imports F65xx
Imports F65xxB_DLL

''' <summary>
''' The File menu, Program Fast Beam Steering Lookup Table and Detect, through Form1 as the program
''' runs it
''' </summary>
Public Class FileMenuTests
    Implements IDisposable

    ''' <summary>
    ''' Holds every temp file name made by a test; Dispose deletes them all after that test.
    ''' </summary>
    Private ReadOnly files As New List(Of String)

    ''' <summary>A new file name in the temp folder, with this text written to it unless Nothing.</summary>
    Private Function TempFile(extension As String, Optional text As String = Nothing) As String
        ' A GUID name keeps tests that run at the same time from sharing a file.
        Dim name As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & extension)
        files.Add(name)
        ' Passing Nothing gives a name without a file, for save dialogs that create the file
        ' themselves.
        If text IsNot Nothing Then File.WriteAllText(name, text)
        Return name
    End Function

    ''' <summary>A gain mapping table of these rows: index i gives VGA_SET 127 - i and DR_SET_MSB 1.</summary>
    Private Function GainTable(rows As Integer) As String
        ' Each row is index, VGA_SET, DR_SET_MSB. For example, rows = 3 gives "0,127,1", "1,126,1"
        ' and "2,125,1", joined by line feeds.
        Return TempFile(".csv", String.Join(vbLf, Enumerable.Range(0, rows).Select(Function(i) String.Format("{0},{1},1", i, 127 - i))))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' File.Delete does not throw for a file that was never created, so unwritten names are
        ' harmless here.
        files.ForEach(AddressOf File.Delete)
    End Sub

    <Fact>
    Public Sub SavedSettingsFileLoadsBackIntoTheControlsAndTheChip()
        FormHarness.Run(
            Sub(h)
                ' No text is given, so the save dialog receives a name whose file does not exist
                ' yet.
                Dim settings = TempFile(".xml")
                h.Form.nudAdvPaBiasCh3.Value = 7
                ' The name is queued before the click because the harness timer answers the dialog
                ' while the modal dialog is open.
                h.FileAnswers.Enqueue(settings)
                h.Form.SaveSettingsFileMenuItem.PerformClick()
                ' The value changes after saving, so the later check for 7 can only pass if
                ' loading restores it.
                h.Form.nudAdvPaBiasCh3.Value = 2

                h.FileAnswers.Enqueue(settings)
                h.Form.OpenSettingsFileMenuItem.PerformClick()
                Assert.Equal(7D, h.Form.nudAdvPaBiasCh3.Value)
                ' The device object is set to the selected device and the board reopened before
                ' read_CH_BIAS. getClassVariableValue then shows the chip's PA_BIAS_3.
                h.Dut.SetDevice(h.Form.cbChipDeviceType.Text)
                h.Form.OpenBoard(True)
                h.Dut.read_CH_BIAS(3)
                Assert.Equal(CUShort(7), h.Dut.getClassVariableValue("PA_BIAS_3"))
                Assert.Empty(h.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub SettingsFileWithoutBeamformerSettingsIsRefused()
        FormHarness.Run(
            Sub(h)
                h.Form.nudAdvPaBiasCh3.Value = 6
                ' The root element is SETTINGS instead of BEAMFORMER_SETTINGS. The file is refused
                ' with one message naming the expected element, and neither the control nor the
                ' chip changes from 6.
                h.FileAnswers.Enqueue(TempFile(".xml", "<SETTINGS><PA_BIAS_3>1</PA_BIAS_3></SETTINGS>"))
                h.Form.OpenSettingsFileMenuItem.PerformClick()
                Assert.Contains("BEAMFORMER_SETTINGS", Assert.Single(h.Messages))
                Assert.Equal(6D, h.Form.nudAdvPaBiasCh3.Value)
                h.Form.OpenBoard(True)
                h.Dut.read_CH_BIAS(3)
                Assert.Equal(CUShort(6), h.Dut.getClassVariableValue("PA_BIAS_3"))
            End Sub)
    End Sub

    <Fact>
    Public Sub SettingsFileValueAControlCannotShowLeavesTheControlsWritingTheChip()
        FormHarness.Run(
            Sub(h)
                ' The load must end in one exception message, because 40 is a value the control
                ' cannot show.
                h.FileAnswers.Enqueue(TempFile(".xml", "<BEAMFORMER_SETTINGS><PA_BIAS_3>40</PA_BIAS_3></BEAMFORMER_SETTINGS>"))
                h.Form.OpenSettingsFileMenuItem.PerformClick()
                Assert.Contains("exception loading the settings file", Assert.Single(h.Messages))

                ' A value different from the current one (9, or 8 if it is already 9) makes sure a
                ' change event fires. This checks that the control still writes the chip after the
                ' failed load.
                h.Form.nudAdvPaBiasCh3.Value = If(h.Form.nudAdvPaBiasCh3.Value = 9D, 8D, 9D)
                h.Form.OpenBoard(True)
                h.Dut.read_CH_BIAS(3)
                Assert.Equal(CUShort(h.Form.nudAdvPaBiasCh3.Value), h.Dut.getClassVariableValue("PA_BIAS_3"))
            End Sub, "BRD-SETTINGSRANGE")
    End Sub

    <Fact>
    Public Sub CustomBiasFileReachesTheBiasControlsAndTheChipAfterTheWarning()
        FormHarness.Run(
            Sub(h)
                Dim biasFile = TempFile(".xml", "<BEAMFORMER_SETTINGS><CH_BIAS_5>6</CH_BIAS_5></BEAMFORMER_SETTINGS>")
                ' The first click cancels the warning, so no file dialog opens. The file name is
                ' queued only afterwards so that the first click cannot use it. The second click
                ' accepts the warning with the default OK, so two warnings are recorded.
                h.MessageAnswers.Enqueue(DialogResult.Cancel)
                h.Form.OpenBiasFileMenuItem.PerformClick()
                h.FileAnswers.Enqueue(biasFile)
                h.Form.OpenBiasFileMenuItem.PerformClick()
                Assert.Equal(2, h.Messages.Count)
                Assert.All(h.Messages, Sub(m) Assert.StartsWith("Warning: Register Configuration Files", m))

                Assert.Equal(6D, h.Form.nudAdvChanBiasCh5.Value)
                h.Form.OpenBoard(True)
                h.Dut.read_CH_BIAS(5)
                Assert.Equal(CUShort(6), h.Dut.getClassVariableValue("CH_BIAS_5"))
            End Sub)
    End Sub

    <Fact>
    Public Sub GainTableChangesWhatTheGainSlidersWrite()
        FormHarness.Run(
            Sub(h)
                ' The channel 4 slider is never moved. The chip still reads 127 - index, so
                ' loading the table itself rewrites the gain of each channel.
                Dim index = h.Form.trkBasicVgaSetCh4.Value
                h.FileAnswers.Enqueue(GainTable(128))
                h.Form.OpenGainLutMenuItem.PerformClick()
                h.Form.OpenBoard(True)
                h.Dut.read_CH_SET(4)
                Assert.Equal(CUShort(127 - index), h.Dut.getClassVariableValue("VGA_SET_4"))
                Assert.Equal(CUShort(1), h.Dut.getClassVariableValue("DR_SET_MSB_4"))

                ' With this table, slider position 20 gives VGA_SET 127 - 20 = 107.
                h.Form.trkBasicVgaSetCh1.Value = 20
                h.Dut.read_CH_SET(1)
                Assert.Equal(CUShort(107), h.Dut.getClassVariableValue("VGA_SET_1"))
                Assert.Empty(h.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub GainTableWithTooFewRowsIsRefusedAndTheOldTableKept()
        FormHarness.Run(
            Sub(h)
                ' The table object is taken before the load. A refused load must leave its file
                ' name and entries alone, and the old table's entry 0 holds VGA_SET 0.
                Dim table = CType(h.GetField("gainLut"), f65xx_b_gainLut)
                Dim oldName = table.lutFileName
                h.FileAnswers.Enqueue(GainTable(5))
                h.Form.OpenGainLutMenuItem.PerformClick()
                Assert.Contains("Incorrect number of rows", Assert.Single(h.Messages))
                Assert.Equal(oldName, table.lutFileName)
                Assert.Equal(CUShort(0), table.GetLookupTableEntry(0UI).VGA_SET)
            End Sub)
    End Sub

    <Fact>
    Public Sub FastBeamSteeringTableIsLoadedAndShownInTheEditor()
        FormHarness.Run(
            Sub(h)
                ' The editor shows index 0 of the default table from the start, and of each table loaded
                Assert.Equal("127", h.Form.txtBasicFastBeamVgaSet3.Text)
                ' 128 indexes times 8 channels gives 1024 rows of index, channel, phase 5, driver
                ' MSB 2, gain equal to the index, and power 0. For example, index 40, channel 3 is
                ' "40,3,5,2,40,0".
                Dim rows = From index In Enumerable.Range(0, 128) From channel In Enumerable.Range(1, 8)
                           Select String.Format("{0},{1},5,2,{0},0", index, channel)
                Dim fbsFile = TempFile(".csv", String.Join(vbLf, rows))
                h.FileAnswers.Enqueue(fbsFile)
                h.Form.OpenFastBeamSteeringLutMenuItem.PerformClick()
                Dim table = CType(h.GetField("fbsLut"), f65xx_b_FastBeamSteeringLut)
                Assert.Equal(fbsFile, table.lutFileName)
                Assert.Equal(New LutEntry With {.phaseValue = 5, .driverSetMsb = 2, .gainValue = 40}, table.GetLookupTableEntry(40, 3))
                ' The editor jumps to index 0 of the new table, so it shows phase 5 and gain 0.
                Assert.Equal("5", h.Form.txtBasicFastBeamPhSet3.Text)
                Assert.Equal("0", h.Form.txtBasicFastBeamVgaSet3.Text)
                Assert.Empty(h.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub ProgramFastBeamSteeringTableWritesTheChip()
        FormHarness.Run(
            Sub(h)
                h.Form.OpenBoard(True)
                ' The entry is blanked on the chip first, so Program must rewrite it. Checking
                ' that the expected entry is not blank keeps the comparison meaningful.
                h.Dut.WriteLutLocal(9, 6, New LutEntry(), 0)
                h.Form.ProgramFbsLutToolStripMenuItem.PerformClick()
                Dim expected = CType(h.GetField("fbsLut"), f65xx_b_FastBeamSteeringLut).GetLookupTableEntry(9, 6)
                Assert.NotEqual(New LutEntry(), expected)
                ' The board is reopened before the entry is read back from the chip.
                h.Form.OpenBoard(True)
                Assert.Equal(expected, h.Dut.ReadLocalLut_Struct(9, 6, 0))
                Assert.Empty(h.Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub DetectSelectsTheDeviceTheChipNames()
        FormHarness.Run(
            Sub(h)
                ' The selection starts at F6522 even though the device passed to Run is F6513.
                Assert.Equal("F6522", h.Form.cbChipDeviceType.Text)
                ' Yes answers the first message, which asks whether to program the F6513 device.
                h.MessageAnswers.Enqueue(DialogResult.Yes)
                h.Form.btnAutoDetectDevice.PerformClick()
                Assert.Equal("F6513", h.Form.cbChipDeviceType.Text)
                Assert.StartsWith("F6513", h.Form.rtbDeviceInfo.Text)
                Assert.Contains("program the F6513 device", h.Messages(0))
            End Sub, device:="F6513")
    End Sub

    <Fact>
    Public Sub DetectReportsADeviceThatIsNotInTheList()
        FormHarness.Run(
            Sub(h)
                ' A detected name that is not in the device list gets one message and leaves the
                ' selection unchanged.
                h.Form.btnAutoDetectDevice.PerformClick()
                Assert.Equal("The detected device F6521R1 is not supported by this software.", Assert.Single(h.Messages))
                Assert.Equal("F6522", h.Form.cbChipDeviceType.Text)
            End Sub, device:="F6521R1")
    End Sub

    <Fact>
    Public Sub DeviceWhoseDefaultGainTableIsMissingStopsAtTheError()
        ' The default gain file next to the test binaries is moved away. The Finally block moves
        ' it back even if the test fails, so other tests still find it.
        Dim table As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "F6513R2_Default_Gain_Mapping.csv")
        File.Move(table, table & ".away")
        Try
            FormHarness.Run(
                Sub(h)
                    ' Index 2 of the device list is F6513. The fbsLut object taken here must be
                    ' the same one afterwards, which shows that the handler stopped before loading
                    ' a new table.
                    Dim fbsTable As Object = h.GetField("fbsLut")
                    h.Form.cbChipDeviceType.SelectedIndex = 2
                    Assert.StartsWith("Unable to load the default gain mapping file", Assert.Single(h.Messages))
                    ' The handler ends there, before it loads the device's fast beam steering table
                    Assert.Same(fbsTable, h.GetField("fbsLut"))
                End Sub)
        Finally
            File.Move(table & ".away", table)
        End Try
    End Sub

End Class
