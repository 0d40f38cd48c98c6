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
