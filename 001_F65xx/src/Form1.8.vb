Imports F65xxB_DLL
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private Sub btnReadAllRawRegisters_Click(sender As Object, e As EventArgs) Handles btnReadAllRawRegisters.Click
        OpenBoard(False)
        Dim propnames = dut.RegPropertyNames
        Dim offset As UInt16 = 0
        Dim exRegVal As UInt32 = 0
        For Each registerName As String In propnames
            ' Each register property name resolves to its register offset, which is then read.
            offset = dut.getPropertyValue(registerName)
            exRegVal = dut.ReadRegister(offset)
            logDegugRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex).ToString()), registerName, CUShort(exRegVal))
        Next

    End Sub

    Private Sub cbRegisterNames_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbRegisterNames.SelectedIndexChanged
        If IsNothing(dut) OrElse cbRegisterNames.SelectedIndex < 0 Then Exit Sub
        ' The list shows the register property names with REG_ and _ADDR removed (Form1_Load), so
        ' they are put back to find the address.
        Dim registerName As String = "REG_" & cbRegisterNames.Items(cbRegisterNames.SelectedIndex).ToString() & "_ADDR"
        nudRegAddr.Value = Convert.ToDecimal(dut.getPropertyValue(registerName))
    End Sub

    Private Sub btnReadRegister_Click(sender As Object, e As EventArgs) Handles btnReadRegister.Click
        If IsNothing(dut) Then Exit Sub
        If Not VALID_ADAPTER_CONNECTED Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No USB Interface adapter is present." & vbCrLf &
                                "Readback will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If
        OpenBoard(False)

        Dim registerAddress As UInteger = CUInt(nudRegAddr.Value)
        Try
            Dim registerValue As UInteger = dut.ReadRegister(registerAddress)
            nudRegValue.Value = registerValue
            logDegugRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), String.Format("0x{0:X2}", registerAddress), CUShort(registerValue))
        Catch ex As Exception
            showHardwareException(ex, "Exception in reading hardware", logDegugRegisterObj)
        End Try
    End Sub

    Private Sub btnWriteRegister_Click(sender As Object, e As EventArgs) Handles btnWriteRegister.Click
        If IsNothing(dut) Then Exit Sub
        If Not VALID_ADAPTER_CONNECTED Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No USB Interface adapter is present." & vbCrLf &
                                "Writing will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If
        OpenBoard(False)

        Dim registerAddress As UInteger = CUInt(nudRegAddr.Value)
        Dim registerValue As UInteger = CUInt(nudRegValue.Value)
        ' As in control_ValueChanged, the WRITE entry comes before the attempt, so a failed write
        ' shows as a WRITE entry followed by the error.
        logDegugRegisterObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), String.Format("0x{0:X2}", registerAddress), CUShort(registerValue))
        Try
            dut.WriteRegister(registerAddress, registerValue)
        Catch ex As Exception
            showHardwareException(ex, "Exception in writing hardware", logDegugRegisterObj)
        End Try
    End Sub

    Private Sub btnClearDebugRegLog_Click(sender As Object, e As EventArgs) Handles btnClearDebugRegLog.Click
        logDegugRegisterObj.ClearLogDisplay()
    End Sub

    Private Sub trkBasicFastBeamIndex_ValueChanged(sender As Object, e As EventArgs) Handles trkBasicFastBeamIndex.ValueChanged
        ' The box follows the slider. Its own ValueChanged then finds the two equal and does the
        ' update, so one change sends one command.
        If nudBasicFastBeamIndex.Value <> trkBasicFastBeamIndex.Value Then
            nudBasicFastBeamIndex.Value = trkBasicFastBeamIndex.Value
            Exit Sub
        End If
        ' Without an adapter a slider move sends nothing and shows no message; Update Now tells.
        If chkBasicFastBeamAuto.Checked AndAlso Not IsNothing(dut) AndAlso VALID_ADAPTER_CONNECTED Then
            sendFastBeamSteeringIndex()
        End If
    End Sub

    Private Sub nudBasicFastBeamIndex_ValueChanged(sender As Object, e As EventArgs) Handles nudBasicFastBeamIndex.ValueChanged
        ' The slider follows the box, and its ValueChanged does the update.
        If trkBasicFastBeamIndex.Value <> nudBasicFastBeamIndex.Value Then
            trkBasicFastBeamIndex.Value = CInt(nudBasicFastBeamIndex.Value)
            Exit Sub
        End If
        If chkBasicFastBeamAuto.Checked AndAlso Not IsNothing(dut) AndAlso VALID_ADAPTER_CONNECTED Then
            sendFastBeamSteeringIndex()
        End If
    End Sub

    Private Sub btnBasicFastBeamUpdateNow_Click(sender As Object, e As EventArgs) Handles btnBasicFastBeamUpdateNow.Click
        If IsNothing(dut) Then Exit Sub
        If Not VALID_ADAPTER_CONNECTED Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No USB Interface adapter is present." & vbCrLf &
                                "The fast beam steering command will not be sent.", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If
        sendFastBeamSteeringIndex()
    End Sub

    ''' <summary>
    ''' Sends the selected index as a fast beam steering command, local to the selected chip or
    ''' global to all, so every channel loads its lookup table entry of that index. With Read SRAM
    ''' checked, each channel's entry at that index is then read from the chip into the read-back
    ''' boxes; otherwise the boxes are emptied, so they never show another index's values.
    ''' </summary>
    Private Sub sendFastBeamSteeringIndex()
        Dim forceOpenBoard As Boolean = False
        OpenBoard(forceOpenBoard)

        Dim chipAddress As Byte = Convert.ToByte(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex))
        Dim lutIndex As Byte = CByte(nudBasicFastBeamIndex.Value)
        Try
            If rbBasicFastBeamGlobal.Checked Then
                ' No toggle and no sub-array change: only the index is sent.
                dut.WriteFastBeamSteeringModeGlobal(False, False, 0, lutIndex)
                logBitFieldObj.AddAddressedLogEntry(chipAddress, String.Format("Fast beam steering global command, index {0}", lutIndex))
            Else
                dut.WriteFastBeamSteeringModeLocal(lutIndex)
                logBitFieldObj.AddAddressedLogEntry(chipAddress, String.Format("Fast beam steering local command, index {0}", lutIndex))
            End If
            ' The channel settings now come from the table, not from the controls (see
            ' buttonOnOff_Click).
            FBS_COMMAND_EXECUTED = True

            For channel As Integer = 1 To 8
                Dim boxes As TextBox() = fastBeamEntryBoxes("txtFBSRead", channel)
                If chkFbsReadSRAM.Checked Then
                    showFastBeamEntry(boxes, dut.ReadLocalLut_Struct(lutIndex, CByte(channel), chipAddress))
                Else
                    For Each box As TextBox In boxes
                        box.Text = ""
                    Next
                End If
            Next
        Catch ex As Exception
            showHardwareException(ex, "Exception in writing hardware", logBitFieldObj)
        End Try
    End Sub

    Private Sub nudBasicFastBeamEditIdx_ValueChanged(sender As Object, e As EventArgs) Handles nudBasicFastBeamEditIdx.ValueChanged
        Dim lutIndex As UInt32 = CUInt(nudBasicFastBeamEditIdx.Value)
        For channel As UInt32 = 1 To 8
            Dim boxes As TextBox() = fastBeamEntryBoxes("txtBasicFastBeam", CInt(channel))
            ' With no table loaded, or no entry for this index, the channel's boxes stay empty.
            If Not IsNothing(fbsLut) AndAlso fbsLut.lutSize > 0 AndAlso fbsLut.Contains(lutIndex, channel) Then
                showFastBeamEntry(boxes, fbsLut.GetLookupTableEntry(CByte(lutIndex), CByte(channel)))
            Else
                For Each box As TextBox In boxes
                    box.Text = ""
                Next
            End If
        Next
    End Sub

    Private Sub chkBasicFastBeamEditEn_CheckedChanged(sender As Object, e As EventArgs) Handles chkBasicFastBeamEditEn.CheckedChanged
        Dim editing As Boolean = chkBasicFastBeamEditEn.Checked
        For channel As Integer = 1 To 8
            For Each box As TextBox In fastBeamEntryBoxes("txtBasicFastBeam", channel)
                box.Enabled = editing
            Next
        Next
        btnBasicFastBeamEditProgram.Enabled = editing
        btnBasicFastBeamEditCancel.Enabled = editing
    End Sub

    Private Sub btnBasicFastBeamEditCancel_Click(sender As Object, e As EventArgs) Handles btnBasicFastBeamEditCancel.Click
        nudBasicFastBeamEditIdx_ValueChanged(nudBasicFastBeamEditIdx, e)
        ' Unchecking raises CheckedChanged, which locks the boxes and buttons again.
        chkBasicFastBeamEditEn.Checked = False
    End Sub

    ''' <summary>
    ''' Takes the eight channels' entries of the shown index from the boxes, puts them into the
    ''' loaded table and writes them to the chip's lookup table memory. Nothing is changed unless
    ''' every box holds a whole number within its field's range.
    ''' </summary>
    Private Sub btnBasicFastBeamEditProgram_Click(sender As Object, e As EventArgs) Handles btnBasicFastBeamEditProgram.Click
        If IsNothing(dut) Then Exit Sub

        If IsNothing(fbsLut) OrElse fbsLut.lutSize = 0 Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No valid fast beam steering lookup table is loaded." & vbCrLf &
                                "The entry will not be written.", "No Fast Beam Steering Lookup Table", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If

        If Not VALID_ADAPTER_CONNECTED Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No USB Interface adapter is present." & vbCrLf &
                                "Writing will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If

        Dim lutIndex As UInt32 = CUInt(nudBasicFastBeamEditIdx.Value)
        ' In the order of fastBeamEntryBoxes: phase, driver MSB, gain, channel power.
        Dim fieldNames As String() = {"PS_SET", "DR_SET_MSB", "VGA_SET", "CH_PWD"}
        Dim fieldMaximums As Byte() = {63, 3, 127, 1}
        Dim entries(8) As F65xxB_DLL.LutEntry
        For channel As Integer = 1 To 8
            Dim boxes As TextBox() = fastBeamEntryBoxes("txtBasicFastBeam", channel)
            Dim values(3) As Byte
            For field As Integer = 0 To 3
                If Not Byte.TryParse(boxes(field).Text, values(field)) OrElse values(field) > fieldMaximums(field) Then
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show(String.Format("Invalid {0} value ""{1}"" for channel {2}. Enter a whole number from 0 to {3}.", fieldNames(field), boxes(field).Text, channel, fieldMaximums(field)) & vbCrLf &
                                        "The entry will not be written.", "Invalid Fast Beam Steering Entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Using
                    Exit Sub
                End If
            Next
            entries(channel).phaseValue = values(0)
            entries(channel).driverSetMsb = values(1)
            entries(channel).gainValue = values(2)
            entries(channel).chPwd = values(3)
        Next

        For channel As UInt32 = 1 To 8
            Try
                fbsLut.Update(lutIndex, channel, entries(channel))
            Catch ex As Exception
                Using New CenteredMessageBox(Me)
                    MessageBox.Show(String.Format("Invalid entry in fast beam steering lookup table: channel {0}, index {1}.", channel, lutIndex) & vbCrLf &
                                    "Please verify the loaded lookup table contains every entry.")
                End Using
                Exit Sub
            End Try
        Next

        Dim forceOpenBoard As Boolean = False
        OpenBoard(forceOpenBoard)

        Dim chipAddress As Byte = Convert.ToByte(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex))
        Try
            For channel As Integer = 1 To 8
                dut.WriteLutLocal(CByte(lutIndex), CByte(channel), entries(channel), chipAddress)
            Next
        Catch ex As Exception
            showHardwareException(ex, "Exception in writing hardware", logBitFieldObj)
            Exit Sub
        End Try
        logBitFieldObj.AddAddressedLogEntry(chipAddress, String.Format("Fast beam steering lookup table index {0} written", lutIndex))
    End Sub

    ''' <summary>
    ''' The four text boxes of one channel's lookup table entry, named prefix, field and channel
    ''' (for example txtFBSReadPhSet1), in LutEntry order: phase, driver MSB, gain, channel power.
    ''' </summary>
    Private Function fastBeamEntryBoxes(prefix As String, channel As Integer) As TextBox()
        Dim fields As String() = {"PhSet", "DrSetMsb", "VgaSet", "ChPwd"}
        Dim boxes(3) As TextBox
        For field As Integer = 0 To 3
            boxes(field) = CType(Me.Controls.Find(prefix & fields(field) & channel.ToString(), True)(0), TextBox)
        Next
        Return boxes
    End Function

    Private Sub showFastBeamEntry(boxes As TextBox(), entry As F65xxB_DLL.LutEntry)
        boxes(0).Text = entry.phaseValue.ToString()
        boxes(1).Text = entry.driverSetMsb.ToString()
        boxes(2).Text = entry.gainValue.ToString()
        boxes(3).Text = entry.chPwd.ToString()
    End Sub

    ''' <summary>
    ''' Reports a hardware exception as the handlers of Form1.5.vb and Form1.6.vb do: the inner
    ''' exception's message when there is one, logged without its prefix and shown, after which the
    ''' USB interface board is reinitialised.
    ''' </summary>
    Private Sub showHardwareException(ex As Exception, caption As String, log As LogWindow)
        Dim reason As Exception = If(IsNothing(ex.InnerException), ex, ex.InnerException)
        log.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items(cbChipAddress.SelectedIndex)), log.RemoveTextUpToColon(reason.Message))
        Using New CenteredMessageBox(Me)
            MessageBox.Show(caption & vbCrLf & reason.Message)
            resetFtdiBoardSyncGui()
        End Using
    End Sub

    Private Sub chkEnableAdvGainControls_CheckedChanged(sender As Object, e As EventArgs) Handles chkEnableAdvGainControls.CheckedChanged
        ' Programmatic changes to the box during startup also raise this event, so they must not
        ' show the warning dialogs.
        If GUI_STARTING_UP = True Then Exit Sub
        ' Resetting Checked after a cancel re-raises this event; the flag makes that re-entry
        ' return once without prompting again.
        If COMMAND_CANCELLED = True Then
            COMMAND_CANCELLED = False
            Exit Sub
        End If
        If chkEnableAdvGainControls.Checked = True Then
            'open advanced gain screen
            Using New CenteredMessageBox(Me)
                Dim overrideConfirmation As DialogResult = MessageBox.Show("Advanced gain control provides direct hardware access to the amplifiers and attenuator." & vbCrLf &
                "Basic gain control implements a gain mapping table to linearize the attenuation slope. " & vbCrLf &
                "Please consult your Elmerex Field Applications Engineer" & vbCrLf &
                "for assistance creating your own gain mapping table." & vbCrLf &
                         "Click OK to proceed at your own risk Or" & vbCrLf &
                         "Click CANCEL to return to safety.", "Advanced Gain Control Warning",
                               MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
                Select Case overrideConfirmation
                    Case DialogResult.Cancel
                        COMMAND_CANCELLED = True
                        ' Undo the user's click. This re-enters the handler, which the flag above
                        ' absorbs.
                        chkEnableAdvGainControls.Checked = False
                        Exit Sub
                    Case Else
                        'got it
                End Select
                ' Only one gain panel is enabled at a time, so basic and advanced settings cannot
                ' be edited together.
                tlpAdvGainPhase.Enabled = True
                tlpBasicGainPhase.Enabled = False
            End Using
        Else
            Using New CenteredMessageBox(Me)
                Dim overrideConfirmation As DialogResult = MessageBox.Show("Switching back to basic gain control requires " & vbCrLf &
                "the gain on all channels to be set to the initial value " & vbCrLf &
                "in the gain mapping table." & vbCrLf &
                "Click OK to proceed with reconfiguration." & vbCrLf &
                "Click CANCEL to return to Advanced Control.", "Advanced Gain Control Warning",
                               MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
                Select Case overrideConfirmation
                    Case DialogResult.Cancel
                        COMMAND_CANCELLED = True
                        chkEnableAdvGainControls.Checked = True
                        Exit Sub
                    Case Else
                        'got it
                End Select
                tlpAdvGainPhase.Enabled = False
                tlpBasicGainPhase.Enabled = True
                ' The dialog above says all channels are set to the initial gain table value on
                ' leaving advanced mode.
                Dim enteredGainValue As Integer = 127
                Call syncBasicGainControls(enteredGainValue)

            End Using

        End If

    End Sub

    Private Sub cbAdapterSerialNumbers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbAdapterSerialNumbers.SelectedIndexChanged
        ' Closing only applies when a device object exists and is open; with none, only the flag
        ' below changes.
        If Not IsNothing(dut) Then
            'if objs there and open
            If dut.IsOpen Then
                dut.close()
            End If
        End If
        ' The newly chosen adapter still needs its SPI setup.
        needsSpiConfiguration = True
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally runs the base Dispose even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
