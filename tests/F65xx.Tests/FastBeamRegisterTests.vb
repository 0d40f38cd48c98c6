Imports F65xx
Imports F65xxB_DLL

''' <summary>
''' The Fast Beam Steering tab (LUT Entry Select, SRAM Editor) and the Register RW tab, used
''' through Form1 against the board stand-in. Tests that look at the chip use a board of their
''' own, so they start from a cleared chip.
''' </summary>
Public Class FastBeamRegisterTests

    ''' <summary>Brings a page of the Fast Beam Steering tab to the front, as clicks on the tabs do.</summary>
    Private Shared Sub ShowFastBeamPage(h As FormHarness, page As TabPage)
        ' The tabs are selected from the outermost control inward, in the order a user clicks
        ' them, so that each nested page is already in front when the page inside it is chosen.
        h.Form.tabMainForm.SelectedTab = h.Form.tabPageBasicControl
        h.Form.tabBasicControls.SelectedTab = h.Form.tabPageBasicFastBeamSteering
        h.Form.tabControlFastBeamSteering.SelectedTab = page
    End Sub

    ''' <summary>
    ''' The Register RW page sits directly on the main tab control, so one selection brings it to
    ''' the front.
    ''' </summary>
    Private Shared Sub ShowRegisterRwPage(h As FormHarness)
        h.Form.tabMainForm.SelectedTab = h.Form.tabAdvRegRw
    End Sub

    ''' <summary>
    ''' Searches every nested control for the name and takes the first match. It throws if no
    ''' control has that name or if the match is not a text box. The read-back boxes are found this
    ''' way because their names are built from a prefix and a channel number.
    ''' </summary>
    Private Shared Function Box(h As FormHarness, name As String) As TextBox
        Return CType(h.Form.Controls.Find(name, True)(0), TextBox)
    End Function

    <Fact>
    Public Sub IndexSliderAndBoxKeepInStepAndAutoUpdateLoadsTheIndex()
        FormHarness.Run(
            Sub(h)
                ShowFastBeamPage(h, h.Form.TabPage4)
                ' Automatic update is never set here, so the test relies on it being on from the
                ' start. Moving the slider must then update the numeric box and load index 20 into
                ' the chip's ACTIVE_LUT_STATE.
                h.Form.trkBasicFastBeamIndex.Value = 20
                Assert.Equal(20D, h.Form.nudBasicFastBeamIndex.Value)
                Assert.Equal(CUShort(20), h.Dut.ACTIVE_LUT_STATE)

                ' This checks the opposite direction: the numeric box drives the slider, and the
                ' chip follows again.
                h.Form.nudBasicFastBeamIndex.Value = 33
                Assert.Equal(33, h.Form.trkBasicFastBeamIndex.Value)
                Assert.Equal(CUShort(33), h.Dut.ACTIVE_LUT_STATE)
            End Sub, "FBSSYNC")
    End Sub

    <Fact>
    Public Sub UpdateNowWithReadSramShowsTheEntriesTheChipHolds()
        FormHarness.Run(
            Sub(h)
                ' The default table: phase 9 * (channel - 1) mod 64, driver MSB 3, gain 127, power 0
                h.Form.ProgramFbsLutToolStripMenuItem.PerformClick()
                ' Automatic update is turned off so that setting the index to 9 does not load it.
                ' The check that the chip is still at state 0 shows that only Update Now moves it.
                ShowFastBeamPage(h, h.Form.TabPage4)
                h.Form.chkBasicFastBeamAuto.Checked = False
                h.Form.chkFbsReadSRAM.Checked = True
                h.Form.rbBasicFastBeamGlobal.Checked = True
                h.Form.nudBasicFastBeamIndex.Value = 9
                Assert.Equal(CUShort(0), h.Dut.ACTIVE_LUT_STATE)

                ' Update Now loads index 9. Because Read SRAM is checked, it also fills the
                ' txtFBSRead boxes with the entries read back from the chip.
                h.Form.btnBasicFastBeamUpdateNow.PerformClick()

                Assert.Equal(CUShort(9), h.Dut.ACTIVE_LUT_STATE)
                For channel As Integer = 1 To 8
                    ' VB applies Mod after the multiplication, so channel 3 expects 18 and channel
                    ' 8 expects 63. No channel from 1 to 8 reaches 64, so the Mod never wraps
                    ' here.
                    Assert.Equal((9 * (channel - 1) Mod 64).ToString(), Box(h, "txtFBSReadPhSet" & channel).Text)
                    Assert.Equal("3", Box(h, "txtFBSReadDrSetMsb" & channel).Text)
                    Assert.Equal("127", Box(h, "txtFBSReadVgaSet" & channel).Text)
                    Assert.Equal("0", Box(h, "txtFBSReadChPwd" & channel).Text)
                Next
            End Sub, "FBSREAD")
    End Sub

    <Fact>
    Public Sub EditedEntryIsProgrammedIntoTheTableAndTheChip()
        FormHarness.Run(
            Sub(h)
                ShowFastBeamPage(h, h.Form.TabPage5)
                ' The default table: phase 9 * (channel - 1) mod 64, driver MSB 3, gain 127, power 0
                h.Form.nudBasicFastBeamEditIdx.Value = 9
                ' Index 9, channel 3 shows 9 * 2 = 18. The entry boxes stay read-only until
                ' editing is enabled.
                Assert.Equal("18", h.Form.txtBasicFastBeamPhSet3.Text)
                Assert.False(h.Form.txtBasicFastBeamPhSet3.Enabled)

                ' Only the phase and gain of channel 3 change; driver MSB and power-down keep
                ' their table values.
                h.Form.chkBasicFastBeamEditEn.Checked = True
                h.Form.txtBasicFastBeamPhSet3.Text = "40"
                h.Form.txtBasicFastBeamVgaSet3.Text = "77"
                h.Form.btnBasicFastBeamEditProgram.PerformClick()

                ' Driver MSB 3 and power 0 come unchanged from the default entry.
                Dim edited As New LutEntry With {.phaseValue = 40, .driverSetMsb = 3, .gainValue = 77, .chPwd = 0}
                ' The edited entry must reach both the chip and the form's fbsLut table. The same
                ' LutEntry is compared against each.
                Assert.Equal(edited, h.Dut.ReadLocalLut_Struct(9, 3, 0))
                Assert.Equal(edited, CType(h.GetField("fbsLut"), f65xx_b_FastBeamSteeringLut).GetLookupTableEntry(9, 3))
                ' Channel 8 was not edited, so it keeps its default phase of 9 * 7 = 63.
                Assert.Equal(New LutEntry With {.phaseValue = 63, .driverSetMsb = 3, .gainValue = 127, .chPwd = 0}, h.Dut.ReadLocalLut_Struct(9, 8, 0))
            End Sub, "FBSEDIT")
    End Sub

    <Fact>
    Public Sub CancelEditPutsBackTheTableValuesAndEndsEditing()
        FormHarness.Run(
            Sub(h)
                ShowFastBeamPage(h, h.Form.TabPage5)
                ' Enabling editing unlocks the entry boxes; the test checks this on the gain box
                ' of channel 2.
                h.Form.chkBasicFastBeamEditEn.Checked = True
                Assert.True(h.Form.txtBasicFastBeamVgaSet2.Enabled)
                h.Form.txtBasicFastBeamVgaSet2.Text = "50"

                ' Cancel must reload the shown entry from the table, bringing back the default
                ' gain 127. It must also clear the edit box, which locks the entry boxes and the
                ' Program button again.
                h.Form.btnBasicFastBeamEditCancel.PerformClick()

                Assert.Equal("127", h.Form.txtBasicFastBeamVgaSet2.Text)
                Assert.False(h.Form.chkBasicFastBeamEditEn.Checked)
                Assert.False(h.Form.txtBasicFastBeamVgaSet2.Enabled)
                Assert.False(h.Form.btnBasicFastBeamEditProgram.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub RegisterRwWritesAndReadsTheChosenRegisterAndLogsBoth()
        FormHarness.Run(
            Sub(h)
                ShowRegisterRwPage(h)
                ' Choosing a register by name fills the address box with that register's address.
                h.Form.cbRegisterNames.SelectedItem = "SCRATCH"
                Assert.Equal(CDec(h.Dut.REG_SCRATCH_ADDR), h.Form.nudRegAddr.Value)

                ' The value is written through the button and then checked with a direct read from
                ' the chip.
                h.Form.nudRegValue.Value = &H1234
                h.Form.btnWriteRegister.PerformClick()
                Assert.Equal(&H1234UI, h.Dut.ReadRegister(h.Dut.REG_SCRATCH_ADDR))

                ' This write bypasses the form, so the Read button must show the chip's value and
                ' not the 0x1234 still in the box.
                h.Dut.WriteRegister(h.Dut.REG_SCRATCH_ADDR, &HBEEF)
                h.Form.btnReadRegister.PerformClick()
                Assert.Equal(CDec(&HBEEF), h.Form.nudRegValue.Value)

                ' The direct write is not logged, so only the two button actions appear. Each line
                ' ends with the value in hex and decimal: 0x1234 is 4660 and 0xBEEF is 48879.
                Dim lines = h.Form.txtRegisterRdWrLog.Text.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Assert.Equal(2, lines.Length)
                Assert.Matches("WR +0 +0x02 +0x1234 \(4660\)$", lines(0))
                Assert.Matches("RD +0 +0x02 +0xBEEF \(48879\)$", lines(1))
            End Sub, "REGRW")
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheRegisterRwLog()
        FormHarness.Run(
            Sub(h)
                ShowRegisterRwPage(h)
                ' Read All Raw fills the log so that Clear has something to remove.
                h.Form.btnReadAllRawRegisters.PerformClick()
                Assert.NotEqual("", h.Form.txtRegisterRdWrLog.Text)

                h.Form.btnClearDebugRegLog.PerformClick()
                Assert.Equal("", h.Form.txtRegisterRdWrLog.Text)
            End Sub)
    End Sub

End Class
