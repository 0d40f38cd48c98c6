' Form1's code moves values in both directions between the GUI controls and the device object held
' in dut. When a control changes, control_ValueChanged copies the new value into linked controls.
' It then calls OpenBoard(False) and, for each field name listed for that control in
' controlDictionaryToField, writes the value to the property of that name on dut through
' reflection, logging each write. setControlsWithClassValues works the other way: it reads each
' mapped field from dut and sets the control. SETTING_DEFAULT_VALUES is the shared guard between
' them. While it is True, control_ValueChanged does nothing, so controls set by code in the
' helpers and during a device sync are not written back to the device.
Imports System.Windows.Forms
Imports Microsoft.Win32.SafeHandles
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports F65xxB_DLL
Imports System.Threading


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    'GLOBAL VARIABLES'


    ' Variable used to send the slider data

    'Controls Dictionary'
    '   Key:String' Name of parent control
    '   Value:List of Strings' Contains all names of controls which need to be updated but are not duplicates of another controls. For instance DRV_SLEW_LIM_ON and DRV_SLEW_LIM_OFF should be updated together.'

    'This dictionary contains all names of controls that are exact duplicates (ex. PRELIMITER TOP and PRELIMITER BOTTOM on Input1, Input2, Output1 and Output2)
    '   Key:String' Name of parent control
    '   Value:List of Strings' Contains all names of controls which are duplicates.

    'Types        '


    '------------------
    ' Control Changed Activities
    '------------------
    ' This method is executed when a control's value is changed'
    ' Sub Name  : control_ValueChanged
    ' Arguments : sender of the control
    '             event arguments of control
    ' Return    : nothing
    Public Sub control_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' The whole handler is skipped while SETTING_DEFAULT_VALUES is True. The duplicate-update
        ' helpers and setControlsWithClassValues raise this flag so that the controls they set do
        ' not start a new round of hardware writes.
        If SETTING_DEFAULT_VALUES = False Then

            ' CONTROL_CHANGED_VALUE is set here and cleared again after the outer Try block.
            ' Because the outer Catch handles every exception from the body, the flag is cleared
            ' after every normal pass.
            CONTROL_CHANGED_VALUE = True

            Try

                ' Dispatch compares the exact runtime Type with each stored type constant. A
                ' control whose type matches none of the branches gets no mirroring and no write,
                ' but still reaches the status update below.
                Dim controlType = sender.GetType()

                If controlType = TRACKBAR_TYPE Then

                    ' With SEND_SLIDER_DATA False, a trackbar move is only recorded: the sender
                    ' and event args are stored and the delay timer is started. If the timer is
                    ' already running, disabling and re-enabling it restarts its interval. Only
                    ' the last position stored within that interval is kept, and nothing is
                    ' written to the device on this pass.
                    If SEND_SLIDER_DATA = False Then
                        If tmrSliderDelaySend.Enabled Then
                            SliderDelaySender = sender
                            sliderDelayEvent = e
                            tmrSliderDelaySend.Enabled = False
                            tmrSliderDelaySend.Enabled = True
                        Else
                            SliderDelaySender = sender
                            sliderDelayEvent = e
                            tmrSliderDelaySend.Enabled = True
                        End If

                        ' Leaving here skips OpenBoard, the field writes, the progress update and
                        ' the clearing of CONTROL_CHANGED_VALUE.
                        Exit Sub
                    End If

                    ' This assignment relies on the type test above to be a valid conversion.
                    Dim tc As idtGTRackBar = sender


                    'update duplicates and sync trackbars
                    If (controlDictionaryDuplicates.ContainsKey(tc.Name)) Then
                        ' With the default updateOnlyChildControlValues of True, the helper raises
                        ' SETTING_DEFAULT_VALUES while it copies the value. The duplicates
                        ' therefore change silently, and only this control's own field mapping is
                        ' written.
                        updateDuplicateTrackbars(tc, controlDictionaryDuplicates.Item(tc.Name))
                    End If

                    If (controlDictionarySyncBasicGain.ContainsKey(tc.Name)) Then
                        ' Passing False leaves SETTING_DEFAULT_VALUES False while the gain-synced
                        ' trackbars are set. Any value-changed handling they raise is not
                        ' suppressed, unlike the duplicate and phase-sync updates on either side.
                        updateDuplicateTrackbars(tc, controlDictionarySyncBasicGain.Item(tc.Name), False)
                    End If

                    If (controlDictionarySyncBasicPhase.ContainsKey(tc.Name)) Then
                        updateDuplicateTrackbars(tc, controlDictionarySyncBasicPhase.Item(tc.Name))
                    End If

                    ' Every branch calls this before its property writes. A failure here is caught
                    ' by the outer Catch, so no field of this control is written.
                    OpenBoard(False)

                    ' A control without an entry in controlDictionaryToField only mirrors its
                    ' linked controls and writes nothing. One control can map to several fields,
                    ' and each field gets the same value.
                    If controlDictionaryToField.ContainsKey(tc.Name) Then

                        For Each fieldName In controlDictionaryToField.Item(tc.Name)
                            ' The lookup includes public and non-public instance properties. If
                            ' the field name is not a property of DUT_TYPE, GetProperty returns
                            ' Nothing and the SetValue call below throws. The Catch then handles
                            ' that like a hardware error.
                            Dim classFieldPropertyInfo As Reflection.PropertyInfo = DUT_TYPE.GetProperty(fieldName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
                            ' The write is logged before it is attempted, against the chip address
                            ' in the selected item of cbChipAddress. A failed write is logged a
                            ' second time with its error text.
                            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), fieldName, CUShort(tc.Value))

                            Try
                                ' PropertyInfo.SetValue wraps an exception thrown by the property
                                ' setter in a TargetInvocationException. That is why the Catch
                                ' below prefers InnerException, whose message carries the setter's
                                ' own error text.
                                classFieldPropertyInfo.SetValue(dut, CUShort(tc.Value))

                            Catch ex As Exception

                                ' The error text is logged with RemoveTextUpToColon and shown in a
                                ' centred dialog. resetFtdiBoardSyncGui runs after the user closes
                                ' the dialog. The For Each loop then goes on with the next mapped
                                ' field, so later fields are still attempted after one has failed.
                                If IsNothing(ex.InnerException) = False Then

                                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                                    Using (New CenteredMessageBox(Me))
                                        MessageBox.Show("Exception in writing hardware" & vbNewLine + ex.InnerException.Message)
                                        ' Return all controls back to the old value state
                                        resetFtdiBoardSyncGui()
                                    End Using

                                Else

                                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                                    Using (New CenteredMessageBox(Me))
                                        MessageBox.Show("Exception in writing hardware" & vbNewLine + ex.Message)
                                        ' Return all controls back to the old value state
                                        resetFtdiBoardSyncGui()
                                    End Using
                                End If
                            End Try

                        Next
                    End If



                ElseIf controlType = NUMERIC_UPDOWN_TYPE Then

                    ' The NumericUpDown branch mirrors duplicates only; the gain and phase sync
                    ' dictionaries are checked for trackbars alone.
                    Dim tc As System.Windows.Forms.NumericUpDown = sender

                    'update duplicates
                    If (controlDictionaryDuplicates.ContainsKey(tc.Name)) Then
                        updateDuplicateNumericUpDowns(tc, controlDictionaryDuplicates.Item(tc.Name))
                    End If

                    OpenBoard(False)

                    If controlDictionaryToField.ContainsKey(tc.Name) Then

                        For Each fieldName In controlDictionaryToField.Item(tc.Name)
                            Dim classFieldPropertyInfo As Reflection.PropertyInfo = DUT_TYPE.GetProperty(fieldName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)

                            ' Convert.ToUInt16 on the Decimal Value rounds to the nearest integer,
                            ' with halves going to the even one: 2.5 becomes 2 and 3.5 becomes 4.
                            ' A value outside 0 to 65535 throws OverflowException in this log
                            ' call, which is outside the inner Try, so the outer Catch handles it.
                            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), fieldName, Convert.ToUInt16(tc.Value))

                            Try
                                classFieldPropertyInfo.SetValue(dut, Convert.ToUInt16(tc.Value))
                            Catch ex As Exception

                                If IsNothing(ex.InnerException) = False Then
                                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                                    Using (New CenteredMessageBox(Me))
                                        MessageBox.Show("Exception in writing hardware" & vbNewLine + ex.InnerException.Message)
                                        ' Return all controls back to the old value state
                                        resetFtdiBoardSyncGui()
                                    End Using

                                Else

                                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                                    Using (New CenteredMessageBox(Me))
                                        MessageBox.Show("Exception in writing hardware" & vbNewLine + ex.Message)
                                        ' Return all controls back to the old value state
                                        resetFtdiBoardSyncGui()
                                    End Using
                                End If
                            End Try

                        Next
                    End If


                ElseIf controlType = CHECKBOX_TYPE Then

                    ' Convert.ToInt32 turns Checked into 1 when ticked and 0 when clear, so each
                    ' mapped field receives 1 or 0.
                    Dim tc As System.Windows.Forms.CheckBox = sender

                    'update duplicates
                    If (controlDictionaryDuplicates.ContainsKey(tc.Name)) Then
                        updateDuplicateCheckboxes(tc, controlDictionaryDuplicates.Item(tc.Name))
                    End If

                    OpenBoard(False)

                    If controlDictionaryToField.ContainsKey(tc.Name) Then

                        For Each fieldName In controlDictionaryToField.Item(tc.Name)
                            Dim classFieldPropertyInfo As Reflection.PropertyInfo = DUT_TYPE.GetProperty(fieldName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)

                            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), fieldName, CUShort(Convert.ToInt32(tc.Checked)))

                            Try
                                classFieldPropertyInfo.SetValue(dut, CUShort(Convert.ToInt32(tc.Checked)))
                            Catch ex As Exception

                                If IsNothing(ex.InnerException) = False Then
                                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                                    Using (New CenteredMessageBox(Me))
                                        MessageBox.Show("Exception in writing hardware" & vbNewLine + ex.InnerException.Message)
                                        ' Return all controls back to the old value state
                                        resetFtdiBoardSyncGui()
                                    End Using

                                Else

                                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                                    Using (New CenteredMessageBox(Me))
                                        MessageBox.Show("Exception in writing hardware" & vbNewLine + ex.Message)
                                        ' Return all controls back to the old value state
                                        resetFtdiBoardSyncGui()
                                    End Using
                                End If


                            End Try

                        Next
                    End If

                ElseIf controlType = INVERTED_CHECKBOX_TYPE Then

                    ' An InvertedCheckbox is mirrored through its own helper. Its Checked value is
                    ' converted to 1 or 0 exactly as for a plain CheckBox.
                    Dim tc As InvertedCheckbox = sender

                    'update duplicates
                    If (controlDictionaryDuplicates.ContainsKey(tc.Name)) Then
                        updateDuplicateInvertedCheckboxes(tc, controlDictionaryDuplicates.Item(tc.Name))
                    End If

                    OpenBoard(False)

                    If controlDictionaryToField.ContainsKey(tc.Name) Then

                        For Each fieldName In controlDictionaryToField.Item(tc.Name)
                            Dim classFieldPropertyInfo As Reflection.PropertyInfo = DUT_TYPE.GetProperty(fieldName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)

                            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), fieldName, CUShort(Convert.ToInt32(tc.Checked)))

                            Try
                                classFieldPropertyInfo.SetValue(dut, CUShort(Convert.ToInt32(tc.Checked)))
                            Catch ex As Exception

                                If IsNothing(ex.InnerException) = False Then
                                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                                    Using (New CenteredMessageBox(Me))
                                        MessageBox.Show("Exception in writing hardware" & vbNewLine + ex.InnerException.Message)
                                        ' Return all controls back to the old value state
                                        resetFtdiBoardSyncGui()
                                    End Using


                                Else

                                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                                    Using (New CenteredMessageBox(Me))
                                        MessageBox.Show("Exception in writing hardware" & vbNewLine + ex.Message)
                                        ' Return all controls back to the old value state
                                        resetFtdiBoardSyncGui()
                                    End Using

                                End If


                            End Try

                        Next
                    End If



                ElseIf controlType = MENUITEM_TYPE Then

                    ' Menu items have no duplicate or sync handling. The item's Name is the lookup
                    ' key, and its Checked state is written as 1 or 0.
                    Dim mi As MenuItem = sender

                    OpenBoard(False)

                    If controlDictionaryToField.ContainsKey(mi.Name) Then

                        For Each fieldName In controlDictionaryToField.Item(mi.Name)
                            Dim classFieldPropertyInfo As Reflection.PropertyInfo = DUT_TYPE.GetProperty(fieldName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
                            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), fieldName, CUShort(Convert.ToInt32(mi.Checked)))
                            Try
                                classFieldPropertyInfo.SetValue(dut, CUShort(Convert.ToInt32(mi.Checked)))
                            Catch ex As Exception

                                If IsNothing(ex.InnerException) = False Then
                                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                                    Using (New CenteredMessageBox(Me))
                                        MessageBox.Show("Exception in writing hardware" & vbNewLine + ex.InnerException.Message)
                                        ' Return all controls back to the old value state
                                        resetFtdiBoardSyncGui()
                                    End Using

                                Else

                                    logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
                                    Using (New CenteredMessageBox(Me))
                                        MessageBox.Show("Exception in writing hardware" & vbNewLine + ex.Message)
                                        ' Return all controls back to the old value state
                                        resetFtdiBoardSyncGui()
                                    End Using

                                End If

                            End Try
                        Next
                    End If
                End If

                ' Maximize the progress bar 
                ToolStripProgressBar.Maximum = 100
                ' The bar is set to 98 of 100 before updateProgressBar runs. Me.Invoke runs that
                ' delegate on the form's thread and waits for it to finish.
                ToolStripProgressBar.Value = 98
                Me.Invoke(Sub() updateProgressBar())
                ' These lines are also reached after field writes that failed inside the inner
                ' Catch blocks, since those failures are handled without leaving the Try.
                ToolStripSentLabel.ForeColor = Color.Black
                ToolStripSentLabel.Text = "Device Value Programmed!"


                ' The clear timer is switched off first so that re-enabling it restarts its full
                ' interval for this latest write.
                If (tmrProgressBarClear.Enabled) Then
                    tmrProgressBarClear.Enabled = False
                End If
                tmrProgressBarClear.Enabled = True

            Catch ex As Exception

                ' This outer handler covers failures outside the per-field Try: OpenBoard, the
                ' helper calls, the log calls and value conversion. Unlike the inner handlers, it
                ' shows the message but adds no log entry before calling resetFtdiBoardSyncGui.
                If IsNothing(ex.InnerException) = False Then
                    Using (New CenteredMessageBox(Me))
                        MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.InnerException.Message)
                        ' Return all controls back to the old value state
                        resetFtdiBoardSyncGui()
                    End Using

                Else
                    Using (New CenteredMessageBox(Me))
                        MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.Message)
                        ' Return all controls back to the old value state
                        resetFtdiBoardSyncGui()
                    End Using
                End If
            End Try

            ' Reached after both normal completion and the outer Catch, but not after the early
            ' exit taken by a deferred slider move.
            CONTROL_CHANGED_VALUE = False
        End If
    End Sub


    ' Description : This method is executed when the Control's value is changed
    ' Sub Name  : updateDuplicateCheckboxes
    ' Arguments : updateOnlyChildControlValues -> Boolean
    '             senderControl -> Control
    '             controlList ->  list<string>
    ' Return value : nothing
    Private Sub updateDuplicateCheckboxes(ByRef senderControl As System.Windows.Forms.CheckBox, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        ' The guard is raised only when the caller asks for a silent copy. With False, the
        ' caller's current flag value is left as it is.
        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = True
        End If

        ' Layout is suspended on the form, the sender and every target before any value changes.
        ' This holds back layout while all the copies are made.
        Me.SuspendLayout()
        senderControl.SuspendLayout()
        For Each elem In controlList
            ' Controls.Find with True also searches nested containers, and (0) takes the first
            ' match. A name in controlList that matches no control throws
            ' IndexOutOfRangeException.
            DirectCast(Me.Controls.Find(elem, True)(0), System.Windows.Forms.CheckBox).SuspendLayout()
        Next
        For Each elem In controlList
            ' Every listed checkbox takes the sender's Checked state, so duplicates always end in
            ' the same state as the control the user changed.
            DirectCast(Me.Controls.Find(elem, True)(0), System.Windows.Forms.CheckBox).Checked = senderControl.Checked
        Next

        For Each elem In controlList
            DirectCast(Me.Controls.Find(elem, True)(0), System.Windows.Forms.CheckBox).ResumeLayout(False)
        Next

        senderControl.ResumeLayout(False)
        ' The targets and sender resume with False, and only the form resumes with True. Any
        ' pending layout therefore runs once, at form level.
        Me.ResumeLayout(True)

        ' The flag is lowered only if this call raised it, which matches the test at the start of
        ' the method.
        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub

    ' Description : This method is executed when the Control's value is changed
    ' Sub Name  : updateDuplicateInvertedCheckboxes
    ' Arguments : updateOnlyChildControlValues -> Boolean
    '             senderControl -> Control
    '             controlList ->  list<string>
    ' Return value : nothing
    Private Sub updateDuplicateInvertedCheckboxes(ByRef senderControl As InvertedCheckbox, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        ' This is the same suspend, copy and resume pattern as for plain checkboxes, but the casts
        ' are to InvertedCheckbox. A listed name must refer to an InvertedCheckbox or the
        ' DirectCast fails.
        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = True
        End If

        Me.SuspendLayout()
        senderControl.SuspendLayout()
        For Each elem In controlList
            DirectCast(Me.Controls.Find(elem, True)(0), InvertedCheckbox).SuspendLayout()
        Next
        For Each elem In controlList
            ' Checked is copied as it is from the sender. The duplicates get the same Checked
            ' value, not an inverted one.
            DirectCast(Me.Controls.Find(elem, True)(0), InvertedCheckbox).Checked = senderControl.Checked
        Next

        For Each elem In controlList
            DirectCast(Me.Controls.Find(elem, True)(0), InvertedCheckbox).ResumeLayout(False)
        Next

        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub


    ' Description : This method is executed when the Control's value is changed
    ' Sub Name  : updateDuplicateTrackbars
    ' Arguments : updateOnlyChildControlValues -> Boolean
    '             senderControl -> Control
    '             controlList ->  list<string>
    ' Return value : nothing
    Private Sub updateDuplicateTrackbars(ByRef senderControl As idtGTRackBar, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        ' control_ValueChanged calls this helper with False only for gain-synced trackbars.
        ' Duplicates and phase-synced trackbars use the default of True.
        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = True
        End If

        Me.SuspendLayout()
        senderControl.SuspendLayout()
        For Each elem In controlList
            DirectCast(Me.Controls.Find(elem, True)(0), idtGTRackBar).SuspendLayout()

        Next
        For Each elem In controlList
            ' The sender's Value is copied unchanged to each listed trackbar. What happens when it
            ' lies outside a target's own range is decided by idtGTRackBar.
            DirectCast(Me.Controls.Find(elem, True)(0), idtGTRackBar).Value = senderControl.Value
        Next

        For Each elem In controlList
            DirectCast(Me.Controls.Find(elem, True)(0), idtGTRackBar).ResumeLayout(False)
        Next

        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub

    ' Description : This method is executed when the Control's value is changed
    ' Sub Name  : updateDuplicateNumericUpDowns
    ' Arguments : updateOnlyChildControlValues -> Boolean
    '             senderControl -> Control
    '             controlList ->  list<string>
    ' Return value : nothing
    Private Sub updateDuplicateNumericUpDowns(ByRef senderControl As System.Windows.Forms.NumericUpDown, ByRef controlList As List(Of String), Optional ByRef updateOnlyChildControlValues As Boolean = True)

        ' Only control_ValueChanged's NumericUpDown branch calls this, always with the default of
        ' True.
        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = True
        End If

        Me.SuspendLayout()
        senderControl.SuspendLayout()
        For Each elem In controlList
            DirectCast(Me.Controls.Find(elem, True)(0), System.Windows.Forms.NumericUpDown).SuspendLayout()
        Next
        For Each elem In controlList
            ' NumericUpDown.Value throws ArgumentOutOfRangeException if the sender's value lies
            ' outside a target's Minimum to Maximum range. The exception propagates to the
            ' caller's outer Catch.
            DirectCast(Me.Controls.Find(elem, True)(0), System.Windows.Forms.NumericUpDown).Value = senderControl.Value
        Next

        For Each elem In controlList
            DirectCast(Me.Controls.Find(elem, True)(0), System.Windows.Forms.NumericUpDown).ResumeLayout(False)
        Next

        senderControl.ResumeLayout(False)
        Me.ResumeLayout(True)

        If updateOnlyChildControlValues Then
            SETTING_DEFAULT_VALUES = False
        End If

    End Sub


    ' Description : This method is executed when devices values are set
    ' Sub Name  : setControlsWithClassValues
    ' Arguments : none
    ' Return value : nothing
    Private Sub setControlsWithClassValues()

        ' The flag stays raised for the whole sync, so setting controls below writes nothing back
        ' to dut. The Finally lowers it again even when reading or assigning throws.
        SETTING_DEFAULT_VALUES = True

        ' The progress bar counts one step per control key, not per field. A control mapped to
        ' three fields still advances the bar once.
        Dim numTotalUniqueFields As Integer = controlDictionaryToField.Keys.Count
        Try

        'Get Class values
        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.Minimum = 0
        ToolStripProgressBar.Step = 1
        ToolStripProgressBar.Maximum = numTotalUniqueFields
        ' The sync checkboxes are cleared before values are read. This decides how the
        ' chkBasicPhaseSync and ckhBasicEnableLookupTable tests below evaluate for this pass.
        clearSyncCheckboxes()


        For Each ele In controlDictionaryToField.Keys
            ' updateProgressBar runs once per key, through Invoke, before that control is filled.
            Me.Invoke(Sub() updateProgressBar())
            ' Controls.Find searches nested containers, and the first match is used. A key with no
            ' matching control throws, which ends the sync through the Finally.
            Dim tempCtrl As System.Windows.Forms.Control = Me.Controls.Find(ele, True)(0)

            ' With phase sync on, phase trackbars take their value from PS_SET_n, where n is the
            ' last character of the name. For example, trkBasicPhaseSetCh3 reads PS_SET_3. There
            ' is no Continue For here, so the generic loop at the end then sets the control again
            ' from its own mapped fields.
            If tempCtrl.GetType() = TRACKBAR_TYPE AndAlso chkBasicPhaseSync.Checked Then
                Dim trackbar_tempCtrl As idtGTRackBar = tempCtrl
                If (trackbar_tempCtrl.Name.StartsWith("trkBasicPhaseSetCh") Or trackbar_tempCtrl.Name.StartsWith("trkAdvPhaseSetCh")) Then
                    Dim name As String = trackbar_tempCtrl.Name
                    Dim sum As Integer = trackbar_tempCtrl.minValue
                    ' Only the final character is parsed, so this works for channel numbers 0 to
                    ' 9. A non-digit there throws FormatException, which is not caught here.
                    Dim element As Integer = Integer.Parse(trackbar_tempCtrl.Name(name.Length - 1))
                    Dim className As String
                    className = String.Format("PS_SET_{0}", element)
                    sum = dut.getClassVariableValue(className)
                    trackbar_tempCtrl.Value = sum
                End If
            End If
            'Check Gain_ins
            If tempCtrl.GetType() = TRACKBAR_TYPE AndAlso ckhBasicEnableLookupTable.Checked Then
                Dim obj_tempCtrl As idtGTRackBar = tempCtrl
                If (obj_tempCtrl.Name.StartsWith("trkBasicVgaSetCh") Or obj_tempCtrl.Name.StartsWith("trkAdvVgaSetCh")) Then
                    Dim name As String = obj_tempCtrl.Name
                    ' maxValue is only a fallback: it is shown if reading VGA_SET_n throws before
                    ' value is replaced.
                    Dim value As Integer = obj_tempCtrl.maxValue
                    Try
                        Dim element As Integer = Integer.Parse(obj_tempCtrl.Name(name.Length - 1))
                        Dim className As String = String.Format("VGA_SET_{0}", element)
                        value = dut.getClassVariableValue(className)
                        Dim lutIndex As Integer
                        ' During start-up the raw VGA_SET_n value is used as the index directly.
                        ' Otherwise the table is searched for the first entry matching the pair of
                        ' VGA_SET_n and DR_SET_MSB_n.
                        If GUI_STARTING_UP Then
                            lutIndex = value
                        Else
                            Dim bitfieldMsb As String = String.Format("DR_SET_MSB_{0}", element)
                            Dim bitfieldMsbValue As UInt16 = dut.getClassVariableValue(bitfieldMsb)
                            lutIndex = gainLut.LookupFirstIndexByValues(New f65xx_b_gainLutEntry(value, bitfieldMsbValue))
                        End If
                        ' Both this path and the Catch path use Continue For. This skips the
                        ' generic field loop, so the value set here is the one the VGA trackbar
                        ' keeps.
                        obj_tempCtrl.Value = lutIndex
                        Continue For
                    Catch ex As Exception
                        ' If the channel parse, a read or the table lookup throws, the trackbar
                        ' shows whatever value holds at that point. That is maxValue if the first
                        ' read failed, or the raw VGA_SET_n value otherwise.
                        obj_tempCtrl.Value = value
                        Continue For
                    End Try
                End If
            End If
            ' Each mapped field is read and assigned in turn. With more than one field, the
            ' control ends up showing the last field read.
            For Each linkedControl In controlDictionaryToField.Item(ele)

                ' getClassVariableValue takes the field name as a string, the same names that
                ' control_ValueChanged writes through reflection.
                Dim value As UInt16 = dut.getClassVariableValue(linkedControl)

                Dim ctrlType As Type = tempCtrl.GetType
                If ctrlType = TRACKBAR_TYPE Then
                    DirectCast(tempCtrl, idtGTRackBar).Value = value
                ElseIf ctrlType = NUMERIC_UPDOWN_TYPE Then
                    DirectCast(tempCtrl, System.Windows.Forms.NumericUpDown).Value = value
                ElseIf ctrlType = CHECKBOX_TYPE Then
                    ' Assigning a UInt16 to Checked converts it to Boolean: 0 gives unchecked and
                    ' any non-zero value gives checked.
                    DirectCast(tempCtrl, System.Windows.Forms.CheckBox).Checked = value
                ElseIf ctrlType = INVERTED_CHECKBOX_TYPE Then
                    DirectCast(tempCtrl, InvertedCheckbox).Checked = value
                End If

            Next


        Next


        Finally
            ' Lowering the flag in Finally means that a failed sync still leaves control changes
            ' able to reach the device.
            SETTING_DEFAULT_VALUES = False
        End Try

        ' An exception in the loop passes through the Finally and out of the method, so these
        ' status updates run only when every key was processed.
        ToolStripProgressBar.Value = numTotalUniqueFields
        ToolStripSentLabel.Text = "Device Sync Sucessful!"

        ' The running clear timer is stopped first so that enabling it again restarts its interval
        ' for this sync.
        If (tmrProgressBarClear.Enabled) Then

            tmrProgressBarClear.Enabled = False
        End If

        tmrProgressBarClear.Enabled = True

    End Sub


End Class
