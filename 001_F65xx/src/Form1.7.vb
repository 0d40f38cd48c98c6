' Handles the main form's user actions for a multichannel device under test held in dut. These
' include channel sync checkboxes, hardware reset and default programming, bulk reads and writes,
' gain lookup-table writes, the field and register logs, settings, bias and table files, and
' chip-ID detection. The handlers share form state: dut, the controlDictionaryToField map from a
' control name to the field names written when that control changes, the sync maps, and the
' CONTROL_CHANGED_VALUE and SETTING_DEFAULT_VALUES flags. A handler that talks to the chip calls
' OpenBoard first. It then moves values between chip, class and controls with
' setControlsWithDeviceValues, setControlsWithClassValues or setClassValuesWithControlValues. The
' sync and lookup-table handlers rewire ValueChanged handlers and field lists so that a synced
' group is written through channel 1.
Imports F65xxB_DLL.F65xxClass.RegisterData
Imports F65xx.LogFileIndexKey
Imports F65xxB_DLL.F65xxClass

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns off each sync checkbox that is on, and each change runs that box's CheckedChanged
    ''' handler, which gives every channel control its own field again. Only boxes that are checked
    ''' are touched, so no handler runs for a box already off. The Advanced phase box is not listed
    ''' because unchecking chkBasicPhaseSync mirrors it through ckhBasicPhaseSync_CheckedChanged.
    ''' </summary>
    Private Sub clearSyncCheckboxes()
        If chkBasicGainSync.Checked Then
            chkBasicGainSync.Checked = False
            ' DoEvents lets the CheckedChanged work and any repaint finish before the next box is
            ' changed.
            Application.DoEvents()
        End If
        If chkBasicPhaseSync.Checked Then
            chkBasicPhaseSync.Checked = False
            Application.DoEvents()
        End If


        ' The Advanced bias sync boxes are cleared the same way, one at a time, each followed by
        ' DoEvents.
        If chkAdvChBiasSync.Checked Then
            chkAdvChBiasSync.Checked = False
            Application.DoEvents()
        End If
        If chkAdvPaBiasSync.Checked Then
            chkAdvPaBiasSync.Checked = False
            Application.DoEvents()
        End If
        If chkAdvDriverBiasSync.Checked Then
            chkAdvDriverBiasSync.Checked = False
            Application.DoEvents()
        End If
        If chkAdvPsBiasSync.Checked Then
            chkAdvPsBiasSync.Checked = False
            Application.DoEvents()
        End If
        If chkAdvVga1BiasSync.Checked Then
            chkAdvVga1BiasSync.Checked = False
            Application.DoEvents()
        End If

    End Sub

    ''' <summary>
    ''' Focus moves to the block diagram, so no value control keeps focus while the defaults are
    ''' written. The button is off during programDeviceDefaults so it can't start a second pass.
    ''' </summary>
    Private Sub btnSetDefaults_Click(sender As Object, e As EventArgs) Handles btnSetDefaults.Click
        pbBlockDiagram.Focus()
        btnSetDefaults.Enabled = False
        programDeviceDefaults()
        btnSetDefaults.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes every control value to the chip. The board is opened first, then
    ''' setClassValuesWithControlValues pushes the controls through the class to the device. Nothing
    ''' happens without a dut, and the button is re-enabled either way.
    ''' </summary>
    Private Sub btnUpdateAll_Click(sender As Object, e As EventArgs) Handles btnUpdateAllRegister.Click, btnUpdateAllBitField.Click
        btnUpdateAllRegister.Enabled = False

        If Not IsNothing(dut) Then
            Dim successfulOpen As Boolean = False
            OpenBoard(successfulOpen)

            setClassValuesWithControlValues()
        End If

        btnUpdateAllRegister.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads the chip into the controls after opening the board. An exception from the open or the
    ''' read is shown in a message box, and Finally re-enables the button even then.
    ''' </summary>
    Private Sub btnReadAll_Click(sender As Object, e As EventArgs) Handles btnReadAllRegister.Click, btnReadAllBitField.Click
        Try
            btnReadAllRegister.Enabled = False

            If Not IsNothing(dut) Then
                Dim successfulOpen As Boolean = False
                OpenBoard(successfulOpen)

                setControlsWithDeviceValues()
            End If
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("There was an exception reading current values from the chip." & vbNewLine & ex.Message, "Error reading values from device", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        Finally
            btnReadAllRegister.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Runs the hardware reset in order: adapter check, confirmation, sync clear, open, toggle of
    ''' the reset line, then a choice between reading the reset values back and programming the
    ''' recommended defaults. Each No answer or a board that will not open ends it early.
    ''' </summary>
    Private Sub ResetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetToolStripMenuItem.Click, btnToggleReset.Click
        If Not IsNothing(dut) Then
            If Not VALID_ADAPTER_CONNECTED Then
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("No USB Interface adapter is present." & vbNewLine & "Readback will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Using
                Exit Sub
            End If

            Dim confirmationResult As DialogResult

            Using New CenteredMessageBox(Me)
                confirmationResult = MessageBox.Show("Do you want to reset all devices with the hardware reset pin?", "Confirm Reset", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            End Using

            If confirmationResult = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            ' Syncs are cleared before the reset so that, when values come back, each channel
            ' control again maps to its own field and is enabled.
            clearSyncCheckboxes()

            Dim successfulOpen As Boolean = False
            ' The IsOpen check below decides whether to go on, not successfulOpen.
            OpenBoard(successfulOpen)

            'Exit first if reset pin was unable to be toggled.
            If Not dut.IsOpen Then Exit Sub

            'Toggle the reset line
            dut.ToggleResetLine()

            Using New CenteredMessageBox(Me)
                confirmationResult = MessageBox.Show("Do you want to program all devices with the recommended default values?", "Program default values", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            End Using

            ' On No, the registers as left by the reset are read back so the controls show the
            ' chip's actual state.
            If confirmationResult = Windows.Forms.DialogResult.No Then

                'Reopen the board incase there is some USB communication error from toggling the reset line
                successfulOpen = False
                OpenBoard(successfulOpen)

                setControlsWithDeviceValues()

                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Reset complete.", "Done!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Using

            ElseIf confirmationResult = Windows.Forms.DialogResult.Yes Then

                'Reopen the board incase there is some USB communication error from toggling the reset line
                successfulOpen = False
                ' On Yes, programDeviceDefaults writes the defaults, and
                ' setControlsWithClassValues shows them from the class without a second read from
                ' the chip.
                OpenBoard(successfulOpen)

                'Program the device with all the default values from code
                programDeviceDefaults()

                'Set the controls with the class values
                setControlsWithClassValues()

                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Programming complete.", "Done!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Using

            End If

        End If
    End Sub

    ''' <summary>
    ''' Ties Basic gain channels 2 to 8 to channel 1. When checked, those sliders are disabled,
    ''' controlDictionarySyncBasicGain makes them follow channel 1, and one write from channel 1
    ''' covers all eight gain settings. With the lookup table on, that write goes through
    ''' trkBasicVgaSetLookupTableSet_ValueChanged. With it off, it goes through channel 1's raw
    ''' field list. Unchecking restores the per-channel wiring for whichever mode is active.
    ''' </summary>
    Private Sub chkBasicGainSync_CheckedChanged(sender As Object, e As EventArgs) Handles chkBasicGainSync.CheckedChanged
        ' This flag stays True while values move between controls. It is cleared at the end, after
        ' an error too.
        CONTROL_CHANGED_VALUE = True

        Dim syncCheckbox As CheckBox = CType(sender, CheckBox)

        ' Layout is suspended on the form and each affected slider so enabling and value changes
        ' lay out once at the end.
        Me.SuspendLayout()

        trkBasicVgaSetCh2.SuspendLayout()
        trkBasicVgaSetCh3.SuspendLayout()
        trkBasicVgaSetCh4.SuspendLayout()
        trkBasicVgaSetCh5.SuspendLayout()
        trkBasicVgaSetCh6.SuspendLayout()
        trkBasicVgaSetCh7.SuspendLayout()
        trkBasicVgaSetCh8.SuspendLayout()

        ' Disabled while synced, so channels 2 to 8 can only change by mirroring channel 1.
        trkBasicVgaSetCh2.Enabled = Not syncCheckbox.Checked
        trkBasicVgaSetCh3.Enabled = Not syncCheckbox.Checked
        trkBasicVgaSetCh4.Enabled = Not syncCheckbox.Checked
        trkBasicVgaSetCh5.Enabled = Not syncCheckbox.Checked
        trkBasicVgaSetCh6.Enabled = Not syncCheckbox.Checked
        trkBasicVgaSetCh7.Enabled = Not syncCheckbox.Checked
        trkBasicVgaSetCh8.Enabled = Not syncCheckbox.Checked

        If syncCheckbox.Checked Then

            'Add Duplicate controls to be set with 1st while syncking.
            controlDictionarySyncBasicGain("trkBasicVgaSetCh1") = New List(Of String) From {
                "trkBasicVgaSetCh2", "trkBasicVgaSetCh3", "trkBasicVgaSetCh4", "trkBasicVgaSetCh5", "trkBasicVgaSetCh6", "trkBasicVgaSetCh7", "trkBasicVgaSetCh8"
            }

            'Check if lookup table is enabled, and allow sync of voltages
            If ckhBasicEnableLookupTable.Checked Then
                ' With the lookup table on, channels 2 to 8 lose their lookup handler, so copying
                ' channel 1's value into them writes nothing per channel. Channel 1's handler
                ' covers all eight because lastChannel becomes 8 while sync is checked.
                RemoveHandler trkBasicVgaSetCh2.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                RemoveHandler trkBasicVgaSetCh3.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                RemoveHandler trkBasicVgaSetCh4.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                RemoveHandler trkBasicVgaSetCh5.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                RemoveHandler trkBasicVgaSetCh6.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                RemoveHandler trkBasicVgaSetCh7.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                RemoveHandler trkBasicVgaSetCh8.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged

                ' Their raw field lists stay empty, since the lookup handler owns the gain writes.
                For i = 2 To 8
                    controlDictionaryToField(String.Format("trkBasicVgaSetCh{0}", i)).Clear()
                Next
            Else
                ' With the table off, channels 2 to 8 give up their fields and channel 1's list
                ' gains VGA_SET_2 to VGA_SET_8. After an unsync the list holds VGA_SET_1, so it
                ' becomes VGA_SET_1 to VGA_SET_8.
                For i = 2 To 8
                    controlDictionaryToField(String.Format("trkBasicVgaSetCh{0}", i)).Clear()
                Next

                For i = 2 To 8
                    controlDictionaryToField("trkBasicVgaSetCh1").Add(String.Format("VGA_SET_{0}", i))
                Next
            End If


            ' Any exception while copying or writing is shown, and the layout resume and flag
            ' clear below still run.
            Try
                'Set the duplicate controls with the value of the original
                trkBasicVgaSetCh2.Value = trkBasicVgaSetCh1.Value
                trkBasicVgaSetCh3.Value = trkBasicVgaSetCh1.Value
                trkBasicVgaSetCh4.Value = trkBasicVgaSetCh1.Value
                trkBasicVgaSetCh5.Value = trkBasicVgaSetCh1.Value
                trkBasicVgaSetCh6.Value = trkBasicVgaSetCh1.Value
                trkBasicVgaSetCh7.Value = trkBasicVgaSetCh1.Value
                trkBasicVgaSetCh8.Value = trkBasicVgaSetCh1.Value
                ' A direct call writes channel 1's table entry to all eight channels at once,
                ' because sync is now checked.
                trkBasicVgaSetLookupTableSet_ValueChanged(trkBasicVgaSetCh1, e)
            Catch ex As Exception
                Using New CenteredMessageBox(Me)
                    MessageBox.Show(ex.Message)
                End Using
            End Try
        Else

            'Check if lookup table is enabled, and disallow sync of voltages
            If ckhBasicEnableLookupTable.Checked Then
                ' Unsyncing with the table on gives every channel its own lookup handler back, so
                ' each slider writes only its own channel again.
                AddHandler trkBasicVgaSetCh2.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                AddHandler trkBasicVgaSetCh3.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                AddHandler trkBasicVgaSetCh4.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                AddHandler trkBasicVgaSetCh5.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                AddHandler trkBasicVgaSetCh6.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                AddHandler trkBasicVgaSetCh7.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                AddHandler trkBasicVgaSetCh8.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged

                ' All eight raw lists stay empty while the table is on.
                For i = 1 To 8
                    controlDictionaryToField(String.Format("trkBasicVgaSetCh{0}", i)).Clear()
                Next
            Else

                ' With the table off, each channel gets back a one-field list, so
                ' trkBasicVgaSetCh3 maps to VGA_SET_3 and channel 1 drops the seven extra fields
                ' it carried while synced.
                controlDictionaryToField("trkBasicVgaSetCh1").Clear()
                For i = 1 To 8
                    controlDictionaryToField(String.Format("trkBasicVgaSetCh{0}", i)) = New List(Of String) From {
                        String.Format("VGA_SET_{0}", i)
                    }
                Next
            End If

            'Remove duplicate controls from being set with 1st while syncking.
            controlDictionarySyncBasicGain.Clear()

        End If


        ' ResumeLayout(False) only lifts each slider's suspension, leaving one layout pass to the
        ' form below.
        trkBasicVgaSetCh2.ResumeLayout(False)
        trkBasicVgaSetCh3.ResumeLayout(False)
        trkBasicVgaSetCh4.ResumeLayout(False)
        trkBasicVgaSetCh5.ResumeLayout(False)
        trkBasicVgaSetCh6.ResumeLayout(False)
        trkBasicVgaSetCh7.ResumeLayout(False)
        trkBasicVgaSetCh8.ResumeLayout(False)


        ' ResumeLayout(True) performs the pending form layout once. The flag is then cleared so
        ' later changes are treated as user input.
        Me.ResumeLayout(True)
        CONTROL_CHANGED_VALUE = False

    End Sub

    ''' <summary>
    ''' With the lookup table on, each Basic gain slider is an index into gainLut. The slider's
    ''' ValueChanged goes to trkBasicVgaSetLookupTableSet_ValueChanged, and its own field list is
    ''' emptied, so control_ValueChanged writes no raw VGA_SET for it. With the table off, each
    ''' slider maps to its VGA_SET_n field again. Gain sync is kept as chkBasicGainSync_CheckedChanged
    ''' sets it up: while it is on, only channel 1 carries the handler or the fields.
    ''' </summary>
    Private Sub ckhBasicEnableLookupTable_CheckedChanged(sender As Object, e As EventArgs) Handles ckhBasicEnableLookupTable.CheckedChanged
        ' The designer sets Checked before Load has built the control maps. Load calls this once
        ' more at its end, after GUI_STARTING_UP is cleared.
        If GUI_STARTING_UP Then Exit Sub

        ' Removing first keeps a second call from attaching the handler twice.
        RemoveHandler trkBasicVgaSetCh1.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
        RemoveHandler trkBasicVgaSetCh2.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
        RemoveHandler trkBasicVgaSetCh3.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
        RemoveHandler trkBasicVgaSetCh4.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
        RemoveHandler trkBasicVgaSetCh5.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
        RemoveHandler trkBasicVgaSetCh6.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
        RemoveHandler trkBasicVgaSetCh7.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
        RemoveHandler trkBasicVgaSetCh8.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged

        If ckhBasicEnableLookupTable.Checked Then
            AddHandler trkBasicVgaSetCh1.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
            'While syncing, channels 2 to 8 only mirror channel 1
            If Not chkBasicGainSync.Checked Then
                AddHandler trkBasicVgaSetCh2.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                AddHandler trkBasicVgaSetCh3.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                AddHandler trkBasicVgaSetCh4.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                AddHandler trkBasicVgaSetCh5.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                AddHandler trkBasicVgaSetCh6.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                AddHandler trkBasicVgaSetCh7.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
                AddHandler trkBasicVgaSetCh8.ValueChanged, AddressOf trkBasicVgaSetLookupTableSet_ValueChanged
            End If

            ' Raw lists are emptied for all eight channels, synced or not, so control_ValueChanged
            ' writes no VGA_SET while the table is on.
            For i = 1 To 8
                controlDictionaryToField(String.Format("trkBasicVgaSetCh{0}", i)).Clear()
            Next
        Else
            ' Fresh lists are assigned rather than cleared, so each key ends up with a list
            ' whether or not one was there before.
            For i = 1 To 8
                controlDictionaryToField(String.Format("trkBasicVgaSetCh{0}", i)) = New List(Of String)
            Next

            ' Synced, channel 1 carries all eight gain fields; otherwise each channel has its own.
            If chkBasicGainSync.Checked Then
                ' While synced, channel 1's list is VGA_SET_1 to VGA_SET_8 and channels 2 to 8
                ' keep empty lists, so a mirrored slider moving writes nothing.
                For i = 1 To 8
                    controlDictionaryToField("trkBasicVgaSetCh1").Add(String.Format("VGA_SET_{0}", i))
                Next
            Else
                For i = 1 To 8
                    controlDictionaryToField(String.Format("trkBasicVgaSetCh{0}", i)).Add(String.Format("VGA_SET_{0}", i))
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' With the lookup table on, a Basic gain slider's value is an index into gainLut. The entry's
    ''' VGA_SET and DR_SET_MSB go to the chip together as DR_MSB_VGA_SET_n = (DR_SET_MSB << 7) Or
    ''' VGA_SET, as setClassValuesWithControlValues does for all channels. While gain sync is on,
    ''' channel 1 writes its entry to all eight channels.
    ''' </summary>
    Private Sub trkBasicVgaSetLookupTableSet_ValueChanged(sender As Object, e As EventArgs)
        ' Values set from code (device sync, mirrored sliders) are not written back.
        If SETTING_DEFAULT_VALUES Then Exit Sub
        ' Without a dut there is no chip to write, so the value change is ignored.
        If IsNothing(dut) Then Exit Sub

        'Check for a null object before information is present
        If IsNothing(gainLut) OrElse gainLut.lutSize = 0 Then
            ' The index can't be checked against an absent or empty table, so the user is told and
            ' nothing is written.
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Invalid index in lookup table. Please verify there is a valid lookup table loaded.")
            End Using
            Exit Sub
        End If

        ' Sender is always one of the Basic gain sliders, because only they have this handler
        ' attached or pass themselves in.
        Dim trackbar As idtGTRackBar = CType(sender, idtGTRackBar)
        ' The channel is the last character of the name, so "trkBasicVgaSetCh3" is channel 3.
        Dim firstChannel As Integer = Integer.Parse(trackbar.Name(trackbar.Name.Length - 1))
        ' Normally only the slider's own channel is written. With gain sync on and channel 1 as
        ' sender the loop runs 1 to 8, while a sender of channel 4 still runs 4 to 4.
        Dim lastChannel As Integer = firstChannel
        If chkBasicGainSync.Checked AndAlso firstChannel = 1 Then
            lastChannel = 8
        End If

        'Get the lookup table index for this trackbar's current value
        Dim indexToWrite As UInteger = trackbar.Value
        ' Contains throws for an index at or above lutSize, which counts as not contained.
        Dim indexFound As Boolean = False
        ' Contains throws for an index at or above lutSize, so the Catch turns that into a
        ' not-found result.
        Try
            indexFound = gainLut.Contains(indexToWrite)
        Catch ex As Exception
            indexFound = False
        End Try
        If Not indexFound Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Invalid index in lookup table. Please verify the loaded lookup table contains index " + indexToWrite.ToString)
            End Using
            Exit Sub
        End If

        'Get the 2 register values associated with this index
        Dim lutEntry As f65xx_b_gainLutEntry = gainLut.GetLookupTableEntry(indexToWrite)
        ' These two values go only to the log. The chip gets the combined value below.
        Dim vgaSetValue As UShort = lutEntry.VGA_SET
        ' DR_SET_MSB is logged as its own field, although the chip receives it packed above
        ' VGA_SET.
        Dim drSetMsbValue As UShort = lutEntry.DR_SET_MSB

        'Concatenate the value as it would be  shared between DR_SET_MSB and VGA_SET registers.
        Dim drSetMsbVgaSetValue As UShort = ((lutEntry.DR_SET_MSB << 7) Or lutEntry.VGA_SET)

        'Open the board
        OpenBoard(False)

        ' Each channel in the range gets the same entry. The first failure ends the handler, so
        ' later channels are left unwritten.
        For ch As Integer = firstChannel To lastChannel
            Try
                'Log Transaction
                Dim VGA_Ch As String = String.Format("VGA_SET_{0}", ch)
                Dim DR_MSB_Ch As String = String.Format("DR_SET_MSB_{0}", ch)

                'Write the value to the hardware
                Dim comboRegisterKey As String = String.Format("DR_MSB_VGA_SET_{0}", ch)
                ' The combined register property is found by name with public and non-public
                ' instance binding. Its setter performs the hardware write, and DR_MSB_VGA_SET_3
                ' is the property for channel 3.
                Dim propertyInfoReg As System.Reflection.PropertyInfo = DUT_TYPE.GetProperty(comboRegisterKey, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)

                'display in read/write in log window
                logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)), VGA_Ch, vgaSetValue)
                ' Both logical fields are logged as writes before the write is tried, so a failed
                ' write shows in the log after them with its error line.
                logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)), DR_MSB_Ch, drSetMsbValue)

                'Write to the DUT via the property set
                propertyInfoReg.SetValue(dut, drSetMsbVgaSetValue)
            Catch ex As Exception
                'Display a message box showing the caught exception
                If IsNothing(ex.InnerException) = False Then
                    ' PropertyInfo.SetValue wraps an exception thrown inside the setter in a
                    ' TargetInvocationException, so the device's own message is the inner one. The
                    ' text up to the colon is trimmed before logging.
                    Dim formattedErrorMessage As String = logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message)
                    logBitFieldObj.AddAddressedLogEntry(CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)), formattedErrorMessage)
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.InnerException.Message)
                        ' After an error the board-sync GUI state is reset, and the handler then
                        ' exits without touching the progress bar.
                        resetFtdiBoardSyncGui()
                    End Using
                    Exit Sub
                End If
                ' This branch handles exceptions with no inner one, such as a property name that
                ' was not found, which leaves propertyInfoReg as Nothing.
                Dim formattedErrorMessage2 As String = logBitFieldObj.RemoveTextUpToColon(ex.Message)
                logBitFieldObj.AddAddressedLogEntry(CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)), formattedErrorMessage2)
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.Message)
                    resetFtdiBoardSyncGui()
                End Using
                Exit Sub
            End Try
        Next

        ' Maximize the progress bar
        ToolStripProgressBar.Maximum = 100
        ' The bar is set to 98 of 100, and updateProgressBar then runs on the UI thread. Invoke
        ' waits for it to finish.
        ToolStripProgressBar.Value = 98
        Me.Invoke(Sub() updateProgressBar())
        ToolStripSentLabel.ForeColor = Color.Black
        ToolStripSentLabel.Text = "Device Value Programmed!"

        ' Turning a running Windows Forms timer off and on restarts its interval, so the bar
        ' clears a full period after this write.
        If (tmrProgressBarClear.Enabled) Then
            tmrProgressBarClear.Enabled = False
        End If
        tmrProgressBarClear.Enabled = True

    End Sub

    ''' <summary>
    ''' Keeps the Basic and Advanced phase sync boxes in step and ties phase channels 2 to 8 on both
    ''' tabs to channel 1. Unchecking keeps each Basic channel mirrored with its Advanced twin.
    ''' </summary>
    Private Sub ckhBasicPhaseSync_CheckedChanged(sender As Object, e As EventArgs) Handles chkBasicPhaseSync.CheckedChanged, chkAdvPhaseSync.CheckedChanged

        ' SETTING_DEFAULT_VALUES also blocks the second run of this handler when the other box is
        ' set below.
        If SETTING_DEFAULT_VALUES Then Exit Sub

        Dim changedCkhBasic As CheckBox = CType(sender, CheckBox)
        ' The flag is raised before the twin box is set, so the twin's CheckedChanged exits at the
        ' guard and the work below runs once, for the box that changed.
        SETTING_DEFAULT_VALUES = True
        If changedCkhBasic.Name = "chkBasicPhaseSync" Then
            chkAdvPhaseSync.Checked = changedCkhBasic.Checked
        Else
            chkBasicPhaseSync.Checked = changedCkhBasic.Checked
        End If

        SETTING_DEFAULT_VALUES = False

        Me.SuspendLayout()

        trkBasicPhaseSetCh2.SuspendLayout()
        trkBasicPhaseSetCh3.SuspendLayout()
        trkBasicPhaseSetCh4.SuspendLayout()
        trkBasicPhaseSetCh5.SuspendLayout()
        trkBasicPhaseSetCh6.SuspendLayout()
        trkBasicPhaseSetCh7.SuspendLayout()
        trkBasicPhaseSetCh8.SuspendLayout()

        trkAdvPhaseSetCh2.SuspendLayout()
        trkAdvPhaseSetCh3.SuspendLayout()
        trkAdvPhaseSetCh4.SuspendLayout()
        trkAdvPhaseSetCh5.SuspendLayout()
        trkAdvPhaseSetCh6.SuspendLayout()
        trkAdvPhaseSetCh7.SuspendLayout()
        trkAdvPhaseSetCh8.SuspendLayout()

        ' Both tabs' channels 2 to 8 follow the box that changed, which now matches its twin.
        trkBasicPhaseSetCh2.Enabled = Not changedCkhBasic.Checked
        trkBasicPhaseSetCh3.Enabled = Not changedCkhBasic.Checked
        trkBasicPhaseSetCh4.Enabled = Not changedCkhBasic.Checked
        trkBasicPhaseSetCh5.Enabled = Not changedCkhBasic.Checked
        trkBasicPhaseSetCh6.Enabled = Not changedCkhBasic.Checked
        trkBasicPhaseSetCh7.Enabled = Not changedCkhBasic.Checked
        trkBasicPhaseSetCh8.Enabled = Not changedCkhBasic.Checked

        trkAdvPhaseSetCh2.Enabled = Not changedCkhBasic.Checked
        trkAdvPhaseSetCh3.Enabled = Not changedCkhBasic.Checked
        trkAdvPhaseSetCh4.Enabled = Not changedCkhBasic.Checked
        trkAdvPhaseSetCh5.Enabled = Not changedCkhBasic.Checked
        trkAdvPhaseSetCh6.Enabled = Not changedCkhBasic.Checked
        trkAdvPhaseSetCh7.Enabled = Not changedCkhBasic.Checked
        trkAdvPhaseSetCh8.Enabled = Not changedCkhBasic.Checked

        ' Channel 1's Basic value is copied first. Mirroring then carries the Basic values to the
        ' Advanced tab through controlDictionarySyncBasicPhase.
        If changedCkhBasic.Checked Then
            Try
                'Set the duplicate controls with the value of the original
                trkBasicPhaseSetCh2.Value = trkBasicPhaseSetCh1.Value
                trkBasicPhaseSetCh3.Value = trkBasicPhaseSetCh1.Value
                trkBasicPhaseSetCh4.Value = trkBasicPhaseSetCh1.Value
                trkBasicPhaseSetCh5.Value = trkBasicPhaseSetCh1.Value
                trkBasicPhaseSetCh6.Value = trkBasicPhaseSetCh1.Value
                trkBasicPhaseSetCh7.Value = trkBasicPhaseSetCh1.Value
                trkBasicPhaseSetCh8.Value = trkBasicPhaseSetCh1.Value

            Catch ex As Exception
                Using New CenteredMessageBox(Me)
                    MessageBox.Show(ex.Message)
                End Using
                ' If a copy fails, the layouts are resumed and the handler returns before any sync
                ' or field map is changed, so the old wiring stays.
                trkBasicPhaseSetCh2.ResumeLayout(False)
                trkBasicPhaseSetCh3.ResumeLayout(False)
                trkBasicPhaseSetCh4.ResumeLayout(False)
                trkBasicPhaseSetCh5.ResumeLayout(False)
                trkBasicPhaseSetCh6.ResumeLayout(False)
                trkBasicPhaseSetCh7.ResumeLayout(False)
                trkBasicPhaseSetCh8.ResumeLayout(False)
                trkAdvPhaseSetCh2.ResumeLayout(False)
                trkAdvPhaseSetCh3.ResumeLayout(False)
                trkAdvPhaseSetCh4.ResumeLayout(False)
                trkAdvPhaseSetCh5.ResumeLayout(False)
                trkAdvPhaseSetCh6.ResumeLayout(False)
                trkAdvPhaseSetCh7.ResumeLayout(False)
                trkAdvPhaseSetCh8.ResumeLayout(False)
                Me.ResumeLayout(True)
                Exit Sub
            End Try

            'Add Duplicate controls to be set with 1st while syncking.
            controlDictionarySyncBasicPhase("trkBasicPhaseSetCh1") = New List(Of String) From {
               "trkBasicPhaseSetCh2", "trkBasicPhaseSetCh3", "trkBasicPhaseSetCh4", "trkBasicPhaseSetCh5", "trkBasicPhaseSetCh6", "trkBasicPhaseSetCh7", "trkBasicPhaseSetCh8",
               "trkAdvPhaseSetCh1", "trkAdvPhaseSetCh2", "trkAdvPhaseSetCh3", "trkAdvPhaseSetCh4", "trkAdvPhaseSetCh5", "trkAdvPhaseSetCh6", "trkAdvPhaseSetCh7", "trkAdvPhaseSetCh8"
            }

            ' Either tab's channel 1 drives the fifteen other phase sliders, so moving it updates
            ' both tabs.
            controlDictionarySyncBasicPhase("trkAdvPhaseSetCh1") = New List(Of String) From {
                "trkAdvPhaseSetCh2", "trkAdvPhaseSetCh3", "trkAdvPhaseSetCh4", "trkAdvPhaseSetCh5", "trkAdvPhaseSetCh6", "trkAdvPhaseSetCh7", "trkAdvPhaseSetCh8",
                "trkBasicPhaseSetCh1", "trkBasicPhaseSetCh2", "trkBasicPhaseSetCh3", "trkBasicPhaseSetCh4", "trkBasicPhaseSetCh5", "trkBasicPhaseSetCh6", "trkBasicPhaseSetCh7", "trkBasicPhaseSetCh8"
            }

            ' Channels 2 to 8 on both tabs give up their fields, and each channel 1 list gains
            ' PS_SET_2 to PS_SET_8. After an unsync it held PS_SET_1, so it becomes PS_SET_1 to
            ' PS_SET_8.
            For i = 2 To 8
                controlDictionaryToField(String.Format("trkBasicPhaseSetCh{0}", i)).Clear()
                controlDictionaryToField(String.Format("trkAdvPhaseSetCh{0}", i)).Clear()
            Next

            For i = 2 To 8
                controlDictionaryToField("trkBasicPhaseSetCh1").Add(String.Format("PS_SET_{0}", i))
                controlDictionaryToField("trkAdvPhaseSetCh1").Add(String.Format("PS_SET_{0}", i))
            Next
            ' Channel 1 is sent last, so the pending slider write covers all eight phase fields.
            control_ValueChanged(trkBasicPhaseSetCh1, e)

        Else
            'Remove duplicate controls from being set with 1st while syncking.
            controlDictionarySyncBasicPhase.Clear()

            ' Unsynced, Basic channel n and Advanced channel n mirror each other one to one, for
            ' example trkBasicPhaseSetCh4 with trkAdvPhaseSetCh4.
            For i = 1 To 8
                controlDictionarySyncBasicPhase(String.Format("trkBasicPhaseSetCh{0}", i)) = New List(Of String) From {
                   String.Format("trkAdvPhaseSetCh{0}", i)
                }
                controlDictionarySyncBasicPhase(String.Format("trkAdvPhaseSetCh{0}", i)) = New List(Of String) From {
                    String.Format("trkBasicPhaseSetCh{0}", i)
                }
            Next

            ' Both channel 1 lists are emptied, then every channel on both tabs gets a one-field
            ' list with its own PS_SET_n.
            controlDictionaryToField("trkBasicPhaseSetCh1").Clear()
            controlDictionaryToField("trkAdvPhaseSetCh1").Clear()
            For i = 1 To 8
                controlDictionaryToField(String.Format("trkBasicPhaseSetCh{0}", i)) = New List(Of String) From {
                       String.Format("PS_SET_{0}", i)
                }
                controlDictionaryToField(String.Format("trkAdvPhaseSetCh{0}", i)) = New List(Of String) From {
                       String.Format("PS_SET_{0}", i)
                }
            Next
        End If

        ' Layouts are lifted per slider without layout, then the form is laid out once.
        trkBasicPhaseSetCh2.ResumeLayout(False)
        trkBasicPhaseSetCh3.ResumeLayout(False)
        trkBasicPhaseSetCh4.ResumeLayout(False)
        trkBasicPhaseSetCh5.ResumeLayout(False)
        trkBasicPhaseSetCh6.ResumeLayout(False)
        trkBasicPhaseSetCh7.ResumeLayout(False)
        trkBasicPhaseSetCh8.ResumeLayout(False)

        trkAdvPhaseSetCh2.ResumeLayout(False)
        trkAdvPhaseSetCh3.ResumeLayout(False)
        trkAdvPhaseSetCh4.ResumeLayout(False)
        trkAdvPhaseSetCh5.ResumeLayout(False)
        trkAdvPhaseSetCh6.ResumeLayout(False)
        trkAdvPhaseSetCh7.ResumeLayout(False)
        trkAdvPhaseSetCh8.ResumeLayout(False)

        Me.ResumeLayout(True)

    End Sub

    ''' <summary>
    ''' Generic sync for checkboxes that have a controlSync entry in controlDictionarySyncs keyed by
    ''' the checkbox name. The entry names a master control and field and the child controls and
    ''' fields. Checking moves every child field onto the master's list, detaches the children's
    ''' handlers and copies the master value. Unchecking gives each child its own field and handler
    ''' back.
    ''' </summary>
    Private Sub updateControlsWithSync(sender As Object, e As EventArgs)
        CONTROL_CHANGED_VALUE = True
        Dim syncCheckbox As CheckBox = CType(sender, CheckBox)

        ' The dictionary indexer throws if the checkbox has no entry, so each checkbox wired here
        ' must be registered.
        Dim syncObject As controlSync = controlDictionarySyncs(syncCheckbox.Name)

        Dim masterControlName As String = syncObject.GetMasterControl()

        Me.SuspendLayout()

        Dim masterControlTrackbar As idtGTRackBar = Nothing
        Dim masterControlNumericUD As NumericUpDown = Nothing

        ' Find searches all nested containers. (0) takes the first match and throws when no
        ' control has that name.
        Dim masterControl As Control = Me.Controls.Find(masterControlName, True)(0)
        Dim controlType As Type = masterControl.GetType

        ' The exact runtime type is compared, so the master is used only as one of these two
        ' types. The copy below needs the matching one.
        If controlType Is TRACKBAR_TYPE Then
            masterControlTrackbar = CType(masterControl, idtGTRackBar)
        ElseIf controlType Is NUMERIC_UPDOWN_TYPE Then
            masterControlNumericUD = CType(masterControl, NumericUpDown)
        End If

        masterControl.SuspendLayout()

        ' Children are suspended and disabled when syncing and enabled when unsyncing, so only the
        ' master takes input while synced.
        For Each childControlString In syncObject.GetChildControlNames()
            Dim childControl As Control = Me.Controls.Find(childControlString, True)(0)
            childControl.SuspendLayout()
            childControl.Enabled = Not syncCheckbox.Checked
        Next

        If syncCheckbox.Checked Then

            'Add control and sync children to a list that prevents the change for the list to be also updated through the GUI to the hex and real values.
            controlDictionaryDuplicates(masterControlName) = syncObject.GetChildControlNames()

            'Create a control to bitfield pair for the master control
            controlDictionaryToField(masterControlName) = New List(Of String)
            'Add the master bitfield to the dictionary
            controlDictionaryToField(masterControlName).Add(syncObject.GetMasterFieldName())

            'Add the children fields to the dictionary
            For Each masterChildFieldPairString In syncObject.GetChildControlFields()
                ' The master's list becomes its own field followed by each child field, so one
                ' master change writes them all.
                controlDictionaryToField(masterControlName).Add(masterChildFieldPairString)
            Next

            'Remove all the synced controls except the first from the pairs
            For Each childControlString In syncObject.GetChildControlNames()
                ' Child keys are removed outright, so a child value change finds no fields to
                ' write.
                controlDictionaryToField.Remove(childControlString)
            Next

            Try
                'Set the duplicate controls with the value of the original
                For Each childControlString In syncObject.GetChildControlNames()
                    Dim childControl As Control = Me.Controls.Find(childControlString, True)(0)
                    Dim controlType1 As Type = childControl.GetType

                    If controlType1 Is TRACKBAR_TYPE Then
                        Dim trackbar As idtGTRackBar = CType(childControl, idtGTRackBar)
                        ' The child's ValueChanged handler is detached before its value is set, so
                        ' mirroring causes no separate write.
                        RemoveHandler trackbar.ValueChanged, AddressOf control_ValueChanged
                        trackbar.Value = masterControlTrackbar.Value

                    ElseIf controlType1 Is NUMERIC_UPDOWN_TYPE Then
                        Dim numericUD As NumericUpDown = CType(childControl, NumericUpDown)
                        RemoveHandler numericUD.ValueChanged, AddressOf control_ValueChanged
                        numericUD.Value = masterControlNumericUD.Value
                    End If
                Next

                ' One explicit call sends the master's value to the master field and every child
                ' field.
                control_ValueChanged(masterControl, e)

            Catch ex As Exception
                Using New CenteredMessageBox(Me)
                    MessageBox.Show(ex.Message)
                End Using
            End Try

        Else

            'Set the pairs to only include the 1st control added to the master control field name as it is now linked 1:1 with every
            'control instead of only for MS
            controlDictionaryToField(masterControlName).Clear()
            ' The master goes back to writing only its own field.
            controlDictionaryToField(masterControlName) = New List(Of String) From {
                syncObject.GetMasterFieldName()
            }

            'Add all the pairs back except for the first one as that was handled above
            For Each controlFieldPair In syncObject.GetChildControlFieldPairs()
                ' Each child gets a one-field list and its ValueChanged handler again, so it
                ' writes independently.
                controlDictionaryToField(controlFieldPair.controlNameString) = New List(Of String) From {
                    controlFieldPair.dutBitFieldName
                }
                Dim childControl As Control = Me.Controls.Find(controlFieldPair.controlNameString, True)(0)
                Dim controlType1 As Type = childControl.GetType
                If controlType1 Is TRACKBAR_TYPE Then
                    Dim trackbar As idtGTRackBar = CType(childControl, idtGTRackBar)
                    AddHandler trackbar.ValueChanged, AddressOf control_ValueChanged

                ElseIf controlType1 Is NUMERIC_UPDOWN_TYPE Then
                    Dim numericUD As NumericUpDown = CType(childControl, NumericUpDown)
                    AddHandler numericUD.ValueChanged, AddressOf control_ValueChanged

                End If
            Next

            Try
                ' The master's entry is dropped from controlDictionaryDuplicates, so its children
                ' are no longer treated as copies.
                controlDictionaryDuplicates.Remove(masterControlName)

            Catch
            End Try

        End If

        ' Every control suspended above is resumed before the single form layout.
        masterControl.ResumeLayout(False)
        For Each childControlString In syncObject.GetChildControlNames()
            Dim childControl As Control = Me.Controls.Find(childControlString, True)(0)
            childControl.ResumeLayout(False)
        Next

        Me.ResumeLayout(True)
        CONTROL_CHANGED_VALUE = False
    End Sub

    ''' <summary>
    ''' The menu check flips even without a dut. The device's READBACK_EVERY_WRITE setting is only
    ''' updated when a dut exists.
    ''' </summary>
    Private Sub VerifyEveryWriteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VerifyEveryWriteToolStripMenuItem.Click

        VerifyEveryWriteToolStripMenuItem.Checked = Not VerifyEveryWriteToolStripMenuItem.Checked

        If IsNothing(dut) Then Exit Sub

        dut.READBACK_EVERY_WRITE = VerifyEveryWriteToolStripMenuItem.Checked

    End Sub

    Private Sub btnClearLog_Click(sender As Object, e As EventArgs) Handles btnClearFieldLog.Click
        logBitFieldObj.ClearLogDisplay()
    End Sub

    ''' <summary>
    ''' A save failure, such as an unwritable path, is shown rather than thrown.
    ''' </summary>
    Private Sub btnSaveLog_Click(sender As Object, e As EventArgs) Handles btnSaveFieldLog.Click
        Try
            logBitFieldObj.SaveLogFile()
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Exception in saving log file to disk." & vbNewLine & ex.Message, "Unable to save log file", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' Logs each register write raised by the device class. X2 pads to at least two hex digits, so
    ''' address 5 shows as 0x05 and 0x1A3 stays 0x1A3. CUShort throws for a value above 65535.
    ''' </summary>
    Private Sub dutClass_registerWritten(sender As F65xxB_DLL.F65xx, registerAddress As UInt32, registerValue As UInt32)
        logRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, sender.chipAddress, String.Format("0x{0:X2}", registerAddress), CUShort(registerValue))
        ' DoEvents lets the log window repaint during long runs of register traffic.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The read event is logged the same way as a write, with a READ entry.
    ''' </summary>
    Private Sub dutClass_registerRead(sender As F65xxB_DLL.F65xx, registerAddress As UInteger, registerValue As UInteger)
        logRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, sender.chipAddress, String.Format("0x{0:X2}", registerAddress), CUShort(registerValue))
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Error events carry no value, so only the address is logged.
    ''' </summary>
    Private Sub dutClass_registerWriteError(sender As F65xxB_DLL.F65xx, registerAddress As UInt32)
        logRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE_ERROR, sender.chipAddress, String.Format("0x{0:X2}", registerAddress))
        Application.DoEvents()
    End Sub

    Private Sub dutClass_registerReadError(sender As F65xxB_DLL.F65xx, registerAddress As UInt32)
        logRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ_ERROR, sender.chipAddress, String.Format("0x{0:X2}", registerAddress))
        Application.DoEvents()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Using New CenteredMessageBox(Me)
            If MessageBox.Show("Are you sure you want to exit?", "Exit Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Application.Exit()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The About text is built from the application version and the COMPANY_NAME and PRODUCT_NAME
    ''' constants for the title.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim msg As String = "SATCOM Transmit Evaluation Software" & vbNewLine &
            "Version " & Application.ProductVersion & vbNewLine &
            "Copyright 2020-2024 Elmerex Electronics America, Inc." & vbNewLine &
            "All rights reserved." & vbNewLine & vbNewLine &
            "http://www.elmerex.com"

        Using New CenteredMessageBox(Me)
            MessageBox.Show(msg, String.Format("{0} {1} Application Software", COMPANY_NAME, PRODUCT_NAME))
        End Using
    End Sub

    Private Sub InstallIODriversToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InstallIODriversToolStripMenuItem.Click

        Dim FtdiDriverHelp As New FrmFtdiDriverHelp
        FtdiDriverHelp.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens COMPANY_URL with the shell's default handler. A failure, such as no handler, is
    ''' silently ignored.
    ''' </summary>
    Private Sub pbCompanyLogo_Click(sender As Object, e As EventArgs) Handles pbCompanyLogo.Click, toolStrLblWebLink.Click
        Try
            Process.Start(COMPANY_URL)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EVBConnectionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EVBConnectionsToolStripMenuItem.Click
        Dim F65xxEvbConnectionsHelp As New f65xxConnectionHelp()
        F65xxEvbConnectionsHelp.ShowDialog()
    End Sub

    Private Sub btnClearRegisterLog_Click(sender As Object, e As EventArgs) Handles btnClearRegisterLog.Click
        logRegisterObj.ClearLogDisplay()
    End Sub

    Private Sub btnSaveRegisterLog_Click(sender As Object, e As EventArgs) Handles btnSaveRegisterLog.Click
        Try
            logRegisterObj.SaveLogFile()
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Exception in saving log file to disk." & vbNewLine & ex.Message, "Unable to save log file", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' The folder of a picked file is remembered, so the next open dialog starts there.
    ''' </summary>
    Private Sub OpenSettingsFileMenuItem_Click(sender As Object, e As EventArgs) Handles OpenSettingsFileMenuItem.Click
        If IsNothing(dut) Then Exit Sub

        Dim fileName As String = pickFileToOpen("Load Device Settings File", "XML", deviceSettingOpenPath)
        If IsNothing(fileName) Then Exit Sub

        deviceSettingOpenPath = IO.Path.GetDirectoryName(fileName)
        loadSettingsFileIntoDevice(fileName)
    End Sub

    ''' <summary>
    ''' The save dialog starts in the last settings folder with the default settings file name, and
    ''' cancelling writes nothing.
    ''' </summary>
    Private Sub SaveSettingsFileMenuItem_Click(sender As Object, e As EventArgs) Handles SaveSettingsFileMenuItem.Click
        If IsNothing(dut) Then Exit Sub

        Dim fileName As String
        Using saveDialog As New SaveFileDialog()
            saveDialog.Title = "Save Device Settings File"
            saveDialog.Filter = "XML files (*.xml)|*.xml|All files (*.*)|*.*"
            saveDialog.DefaultExt = "xml"
            saveDialog.AddExtension = True
            saveDialog.InitialDirectory = deviceSettingOpenPath
            saveDialog.FileName = IO.Path.GetFileName(defaultSettingsFileNamePath)
            If saveDialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            fileName = saveDialog.FileName
        End Using

        deviceSettingOpenPath = IO.Path.GetDirectoryName(fileName)
        logBitFieldObj.AddLogEntry("Saving device settings file " & fileName)
        ' The class values are saved: the values last written to or read from the chip.
        ' saveSettingsFile shows its own message box on an error.
        Using New CenteredMessageBox(Me)
            dut.saveSettingsFile(fileName)
        End Using
    End Sub

    ''' <summary>
    ''' The user must accept warningMessage before picking a bias file, and Cancel ends the action.
    ''' </summary>
    Private Sub OpenBiasFileMenuItem_Click(sender As Object, e As EventArgs) Handles OpenBiasFileMenuItem.Click
        If IsNothing(dut) Then Exit Sub

        Dim confirmationResult As DialogResult
        Using New CenteredMessageBox(Me)
            confirmationResult = MessageBox.Show(warningMessage, "Custom Bias File Warning", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        End Using
        If confirmationResult <> DialogResult.OK Then Exit Sub

        Dim fileName As String = pickFileToOpen("Open Custom Bias File", "XML", biasOpenPath)
        If IsNothing(fileName) Then Exit Sub

        biasOpenPath = IO.Path.GetDirectoryName(fileName)
        ' A bias file is a register configuration file, read like a device settings file.
        loadSettingsFileIntoDevice(fileName)
    End Sub

    ''' <summary>
    ''' Reads a settings file into the class, shows its values in the controls and writes the
    ''' controls to the chip, as Reset and Update All do. loadSettingsFile reports a bad file in its
    ''' own message box and leaves the class as it was, so the controls and the chip are then only
    ''' written again with the values they already hold.
    ''' </summary>
    Private Sub loadSettingsFileIntoDevice(fileName As String)
        ' The order matters: the file fills the class, the class fills the controls, and the
        ' controls are then written back to the chip after the board is opened.
        Try
            logBitFieldObj.AddLogEntry("Loading settings file " & fileName)
            Using New CenteredMessageBox(Me)
                dut.loadSettingsFile(fileName)
            End Using

            setControlsWithClassValues()

            Dim successfulOpen As Boolean = False
            OpenBoard(successfulOpen)

            setClassValuesWithControlValues()
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("There was an exception loading the settings file." & vbNewLine & ex.Message, "Error loading settings file", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
        End Try
    End Sub

    ''' <summary>
    ''' Asks for an XML or CSV file to open, starting in the given folder
    ''' </summary>
    ''' <returns>The file name, or Nothing when the user cancels</returns>
    Private Function pickFileToOpen(title As String, fileType As String, initialDirectory As String) As String
        ' The filter is built from the file type, so "XML" gives "XML files (*.xml)|*.xml|All
        ' files (*.*)|*.*". Using disposes the dialog on both the cancel path and the OK path.
        Using openDialog As New OpenFileDialog()
            openDialog.Title = title
            openDialog.Filter = String.Format("{0} files (*.{1})|*.{1}|All files (*.*)|*.*", fileType, fileType.ToLower())
            openDialog.InitialDirectory = initialDirectory
            If openDialog.ShowDialog(Me) <> DialogResult.OK Then Return Nothing
            Return openDialog.FileName
        End Using
    End Function

    ''' <summary>
    ''' Setting lutFileName loads the table. The path and log entry are updated only when the setter
    ''' kept the new name.
    ''' </summary>
    Private Sub OpenGainLutMenuItem_Click(sender As Object, e As EventArgs) Handles OpenGainLutMenuItem.Click
        Dim fileName As String = pickFileToOpen("Load Gain Mapping Table", "CSV", gainOpenPath)
        If IsNothing(fileName) Then Exit Sub

        Try
            gainLut.lutFileName = fileName
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Unable to load the gain mapping file." & vbNewLine & ex.Message, "Error loading gain mapping file", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End Try
        ' A rejected file has been reported by the setter, which keeps the old table and its name.
        If gainLut.lutFileName <> fileName Then Exit Sub

        gainOpenPath = IO.Path.GetDirectoryName(fileName)
        logBitFieldObj.AddLogEntry("Gain mapping table loaded from " & fileName)

        ' With the lookup table on, each Basic gain slider's index now stands for the new table's
        ' entry, which is written to the chip for every channel.
        If ckhBasicEnableLookupTable.Checked Then
            ' Every Basic gain slider is sent through the lookup handler. With gain sync on,
            ' channel 1 already covers all eight, and channels 2 to 8 are then written once more
            ' from their own sliders.
            For Each trackbar As idtGTRackBar In New idtGTRackBar() {trkBasicVgaSetCh1, trkBasicVgaSetCh2, trkBasicVgaSetCh3, trkBasicVgaSetCh4,
                                                                    trkBasicVgaSetCh5, trkBasicVgaSetCh6, trkBasicVgaSetCh7, trkBasicVgaSetCh8}
                trkBasicVgaSetLookupTableSet_ValueChanged(trackbar, e)
            Next
        End If
    End Sub

    Private Sub OpenFastBeamSteeringLutMenuItem_Click(sender As Object, e As EventArgs) Handles OpenFastBeamSteeringLutMenuItem.Click
        Dim fileName As String = pickFileToOpen("Load Fast Beam Steering Lookup Table", "CSV", fbsLutOpenPath)
        If IsNothing(fileName) Then Exit Sub

        Try
            fbsLut.lutFileName = fileName
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Unable to load the fast beam steering lookup table file." & vbNewLine & ex.Message, "Error loading fast beam steering lookup table", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End Try
        ' A rejected file has been reported by the setter, which keeps the old table and its name.
        If fbsLut.lutFileName <> fileName Then Exit Sub

        fbsLutOpenPath = IO.Path.GetDirectoryName(fileName)
        logBitFieldObj.AddLogEntry("Fast beam steering lookup table loaded from " & fileName)
        ' A direct call to the edit-index handler, as if the index had changed, lets it act on the
        ' newly loaded table.
        nudBasicFastBeamEditIdx_ValueChanged(nudBasicFastBeamEditIdx, e)
    End Sub

    ''' <summary>
    ''' Writes the fast beam steering table to the chip, and only when a dut and a USB adapter are
    ''' present.
    ''' </summary>
    Private Sub ProgramFbsLutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProgramFbsLutToolStripMenuItem.Click
        If IsNothing(dut) Then Exit Sub

        If Not VALID_ADAPTER_CONNECTED Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No USB Interface adapter is present." & vbNewLine & "Writing will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If

        ' The writes let clicks through (DoEvents), so the item is off until the table is written.
        ProgramFbsLutToolStripMenuItem.Enabled = False
        writeFastBeamSteeringLut()
        ProgramFbsLutToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads the chip ID register and selects the device of the matching DEVICES entry, which runs
    ''' cbChipDeviceType_SelectedIndexChanged. The list holds only SUPPORTED_DEVICES, so an R1 part
    ''' is reported and not selected.
    ''' </summary>
    Private Sub btnAutoDetectDevice_Click(sender As Object, e As EventArgs) Handles btnAutoDetectDevice.Click
        If IsNothing(dut) Then Exit Sub

        ' The button has been answered, so it stops blinking.
        If tmrDetectNotification.Enabled Then
            tmrDetectNotification.Enabled = False
            btnAutoDetectDevice.BackColor = Color.FromKnownColor(KnownColor.Control)
        End If

        If Not VALID_ADAPTER_CONNECTED Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No USB Interface adapter is present." & vbNewLine & "Device detection will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If

        Dim successfulOpen As Boolean = False
        OpenBoard(successfulOpen)

        If Not dut.IsOpen Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("The USB Interface adapter could not be opened." & vbNewLine & "Device detection will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If

        ' The address comes from the selected chip address entry and is used only for the log
        ' lines.
        Dim chipAddress As Integer = Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex))
        Dim maskVer As UShort
        Dim chipId As UShort
        Dim freqBand As UShort
        Try
            ' One read of the register. The class values are taken afterwards, because each of the
            ' MASK_VER, CHIP_ID and FREQ_BAND getters would read the register again.
            dut.read_CHIP_ID_VER()
            maskVer = dut.getClassVariableValue("MASK_VER")
            chipId = dut.getClassVariableValue("CHIP_ID")
            freqBand = dut.getClassVariableValue("FREQ_BAND")
            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, chipAddress, "MASK_VER", maskVer)
            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, chipAddress, "CHIP_ID", chipId)
            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, chipAddress, "FREQ_BAND", freqBand)
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("There was an exception reading the device ID from the chip." & vbNewLine & ex.Message, "Error reading device ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End Try

        Dim detectedDevice As String = Nothing
        ' The first DEVICES entry whose three ID values all match is taken. No match leaves
        ' detectedDevice as Nothing.
        For Each deviceEntry As F65xxB_DLL.DeviceOptions In dut.DEVICES
            If deviceEntry.MASK_VER = maskVer AndAlso deviceEntry.CHIP_ID = chipId AndAlso deviceEntry.FREQ_BAND = freqBand Then
                detectedDevice = deviceEntry.DEVICE_TYPE.ToString()
                Exit For
            End If
        Next

        If IsNothing(detectedDevice) Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show(String.Format("The device ID read from the chip (MASK_VER {0}, CHIP_ID {1}, FREQ_BAND {2}) is not a known device.", maskVer, chipId, freqBand) & vbNewLine &
                                "Please check the chip address and the connections, or select the device by hand.", "Unknown Device", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Using
            Exit Sub
        End If

        logBitFieldObj.AddAddressedLogEntry(chipAddress, "Detected device " & detectedDevice)

        ' IndexOf compares the device name with the combo's items and returns -1 when it is not
        ' offered.
        Dim deviceIndex As Integer = cbChipDeviceType.Items.IndexOf(detectedDevice)
        If deviceIndex < 0 Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show(String.Format("The detected device {0} is not supported by this software.", detectedDevice), "Unsupported Device", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Using
        ElseIf deviceIndex = cbChipDeviceType.SelectedIndex Then
            ' Reselecting the current index would not run SelectedIndexChanged, so the user is
            ' just told.
            Using New CenteredMessageBox(Me)
                MessageBox.Show(String.Format("The detected device {0} is already selected.", detectedDevice), "Device Detected", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Using
        Else
            ' Runs cbChipDeviceType_SelectedIndexChanged, which sets up the device and its tables.
            cbChipDeviceType.SelectedIndex = deviceIndex
        End If
    End Sub

End Class
