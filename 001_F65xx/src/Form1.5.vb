Imports F65xxB_DLL.F65xx
Imports System.IO
Imports System.IO.Ports
Imports System.Linq
Imports System.Windows.Forms.PictureBox

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Global variables

    'Set the DUT

    'Setup the LogWindow

    'Setup the gainLut

    'Setup Fast Beam Lookup Tables Encoder

    'Setup timer for progress bar clear

    'Setup timer for Detect Notification button


    Private Sub setControlsWithDeviceValues()
        'Check if there is a valid class
        If IsNothing(dut) Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No DUT class available to read from the harware." + vbNewLine +
                                "Readback will be cancelled", "No DUT Class Available", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If

        'Check that there is a valid adapter connected
        If Not VALID_ADAPTER_CONNECTED Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No USB Interface adapter is present." + vbNewLine +
                            "Readback will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If

        'Set to True so that ValueChanged events will change TextBox.Text property instead of writing device
        SETTING_DEFAULT_VALUES = True

        'Setup progress bar
        Dim countOfItems As Integer = controlDictionaryToField.Keys.Count
        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.Minimum = 0
        ToolStripProgressBar.Step = 1
        ' The maximum starts at one step per control. updateProgressBar raises it if the steps run
        ' past it.
        ToolStripProgressBar.Maximum = countOfItems

        Try
        'Loop through dictionary keys
        For Each controlKey As String In controlDictionaryToField.Keys
            'Update progress bar
            Me.Invoke(Sub() updateProgressBar())

            'Allow form to refresh
            Application.DoEvents()

            'Get the control
            Dim foundControls As Control() = Me.Controls.Find(controlKey, True)
            Dim myControl As Control = foundControls(0)

            'Use look up table
            If (myControl.GetType() = TRACKBAR_TYPE) AndAlso ckhBasicEnableLookupTable.Checked Then
                'Use LUT in all VGA indexed controls
                Dim myTrackbar As idtGTRackBar = DirectCast(myControl, idtGTRackBar)
                ' Only the VGA sliders of the basic and advanced views are mapped through the gain
                ' LUT.
                If myTrackbar.Name.StartsWith("trkBasicVgaSetCh") Or myTrackbar.Name.StartsWith("trkAdvVgaSetCh") Then
                    'Start from the maximum value of the slider
                    Dim vgaindex As Integer = myTrackbar.maxValue

                    'Get the VGA register value
                    Try
                        'Convert the name to a number
                        Dim ch As Integer = Integer.Parse(myTrackbar.Name(myTrackbar.Name.Length - 1))

                        'Read the VGA register value
                        Dim vgaKey As String = String.Format("VGA_SET_{0}", ch)
                        vgaindex = dut.getPropertyValue(vgaKey)

                        'If this is the first time, we do not have the LUT value from
                        'readback - Use the register values directly
                        If GUI_STARTING_UP Then
                            Dim vgaValue As Integer = vgaindex
                            myTrackbar.Value = vgaValue
                        Else
                            'Lookup this entry and find its index
                            Dim expectedIndex As Integer
                            Dim drMsbKey As String = String.Format("DR_SET_MSB_{0}", ch)
                            Dim drMsb As UShort = dut.getPropertyValue(drMsbKey)
                            Dim lutEntry As f65xx_b_gainLutEntry = New f65xx_b_gainLutEntry(CUShort(vgaindex), drMsb)
                            ' If several LUT rows hold the same VGA_SET / DR_SET_MSB pair, the
                            ' slider lands on the first such index.
                            expectedIndex = gainLut.LookupFirstIndexByValues(lutEntry)
                            'Log Transaction
                            logBitFieldObj.AddAddressedLogEntry(
                            LogWindow.ReadWriteEnum.READ, CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)),
                            vgaKey,
                            CUShort(vgaindex))
                            logBitFieldObj.AddAddressedLogEntry(
                            LogWindow.ReadWriteEnum.READ, CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)),
                            drMsbKey,
                            drMsb)

                            'Now update the slider with this index
                            myTrackbar.Value = expectedIndex
                        End If
                        ' A slider shown through the LUT skips the per-field pass below, so the
                        ' raw VGA_SET value does not overwrite the LUT index just placed on it.
                        Continue For
                    Catch ex As Exception
                        'Just update this slider with the current VGA value
                        myTrackbar.Value = vgaindex
                        Continue For
                    End Try
                End If
            End If

            For Each controlValue As String In controlDictionaryToField(controlKey)

                'Get the property by name
                Dim propertyName As String
                propertyName = controlValue
                ' NonPublic is included so private DUT properties can also be mapped by name. A
                ' name with no matching property returns Nothing and is skipped below.
                Dim propertyInfoReg As System.Reflection.PropertyInfo = DUT_TYPE.GetProperty(propertyName, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)

                'Write the value to controls
                If IsNothing(propertyInfoReg) = False Then
                    'Get value
                    Dim tempValue As UShort = 0
                    Try
                        ' Reading the property reads the hardware. Exceptions raised inside a
                        ' getter reach here wrapped in TargetInvocationException, which is why the
                        ' handler prefers InnerException for the message.
                        tempValue = propertyInfoReg.GetValue(dut)
                        'Log Transaction
                        logBitFieldObj.AddAddressedLogEntry(
                            LogWindow.ReadWriteEnum.READ, CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)),
                            propertyName,
                            tempValue)

                    Catch ex As Exception
                        'Display a message box showing the caught exception
                        If IsNothing(ex.InnerException) = False Then
                            Dim formattedErrorMessage As String = logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message)
                            logBitFieldObj.AddAddressedLogEntry(CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)), formattedErrorMessage)  'add pop up reason to log
                            Using New CenteredMessageBox(Me)
                                MessageBox.Show("Exception in reading hardware" & vbNewLine & ex.InnerException.Message)
                                resetFtdiBoardSyncGui()
                            End Using
                        Else
                            Dim formattedErrorMessage As String = logBitFieldObj.RemoveTextUpToColon(ex.Message)
                            logBitFieldObj.AddAddressedLogEntry(CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)), formattedErrorMessage)  'add pop up reason to log
                            Using New CenteredMessageBox(Me)
                                MessageBox.Show("Exception in reading hardware" & vbNewLine & ex.Message)
                                resetFtdiBoardSyncGui()
                            End Using
                        End If
                        ' The first failed read ends the whole sync. Controls not yet reached keep
                        ' whatever they showed before.
                        GoTo exitReading
                    End Try

                    'Set the control
                    Dim myType As Type = myControl.GetType()
                    ' The match is on the exact runtime type, so subclasses and any other control
                    ' types are silently left unchanged. For checkboxes, any nonzero register
                    ' value means checked.
                    Select Case myType
                        Case TRACKBAR_TYPE : DirectCast(myControl, idtGTRackBar).Value = tempValue
                        Case NUMERIC_UPDOWN_TYPE : DirectCast(myControl, NumericUpDown).Value = CDec(tempValue)
                        Case CHECKBOX_TYPE : DirectCast(myControl, CheckBox).Checked = CBool(tempValue)
                        Case INVERTED_CHECKBOX_TYPE : DirectCast(myControl, InvertedCheckbox).Checked = CBool(tempValue)
                    End Select
                End If
            Next
        Next

        Finally
            'Done
            SETTING_DEFAULT_VALUES = False
        End Try

        'Done with progress bar
        ToolStripProgressBar.Value = countOfItems
        ToolStripSentLabel.ForeColor = Color.Black
        ToolStripSentLabel.Text = "Device Sync Sucessful!"
        ' Disabling before enabling restarts the clear countdown from zero. Setting Enabled to
        ' True on a timer that is already running would not restart it.
        If tmrProgressBarClear.Enabled Then
            tmrProgressBarClear.Enabled = False
        End If

        tmrProgressBarClear.Enabled = True

        Exit Sub
exitReading:
        'Done
        SETTING_DEFAULT_VALUES = False

        'End progress bar on Sync Failure
        ToolStripProgressBar.Value = countOfItems
        ToolStripSentLabel.ForeColor = Color.Black

        Me.Invoke(Sub() updateProgressBar())

        ToolStripSentLabel.Text = ""
        If tmrProgressBarClear.Enabled Then
            tmrProgressBarClear.Enabled = False
        End If

        tmrProgressBarClear.Enabled = True

    End Sub

    Private Sub setClassValuesWithControlValues()
        'Check if there is a valid class
        If IsNothing(dut) Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No DUT class available to read from the harware." + vbNewLine +
                                "Writing will be cancelled", "No DUT Class Available", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If

        'Check that there is a valid adapter connected
        If Not VALID_ADAPTER_CONNECTED Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No USB Interface adapter is present." + vbNewLine +
                            "Writing will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If

        'Set to False so that ValueChanged events in writing the hardware go to the hardware
        SETTING_DEFAULT_VALUES = False
        FBS_COMMAND_EXECUTED = False

        'Open the board
        OpenBoard(False)

        'Setup progress bar
        Dim countOfItems As Integer = controlDictionaryToField.Keys.Count
        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.Minimum = 0
        ToolStripProgressBar.Step = 1
        ToolStripProgressBar.Maximum = countOfItems

        'Collect all the values to write and populate their particular class objects
        For Each controlKey As String In controlDictionaryToField.Keys
            'Update progress bar
            Me.Invoke(Sub() updateProgressBar())

            'Get the control
            Dim foundControls As Control() = Me.Controls.Find(controlKey, True)
            Dim myControl As Control = foundControls(0)

            For Each controlValue As String In controlDictionaryToField(controlKey)
                Dim myValue As UShort = 0

                'Get the property value from this control
                Dim myType As Type = myControl.GetType()
                Select Case myType
                    Case TRACKBAR_TYPE : myValue = DirectCast(myControl, idtGTRackBar).Value
                    ' Convert.ToUInt16 rounds the decimal to the nearest whole number and throws
                    ' OverflowException for values outside 0 to 65535. This call sits outside the
                    ' Try below.
                    Case NUMERIC_UPDOWN_TYPE : myValue = Convert.ToUInt16(DirectCast(myControl, NumericUpDown).Value)
                    ' A Boolean converts to 1 or 0 and then narrows into the UShort.
                    Case CHECKBOX_TYPE : myValue = Convert.ToUInt32(DirectCast(myControl, CheckBox).Checked)
                    Case INVERTED_CHECKBOX_TYPE : myValue = Convert.ToUInt32(DirectCast(myControl, InvertedCheckbox).Checked)
                End Select

                'Get the property by name
                Dim propertyName As String
                propertyName = controlValue
                Dim propertyInfoReg As System.Reflection.PropertyInfo = DUT_TYPE.GetProperty(propertyName, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
                ' A name with no matching property is skipped, as the read path does.
                If IsNothing(propertyInfoReg) Then Continue For

                'Set the class variable to the control's value
                Try
                    'Log Transaction
                    logBitFieldObj.AddAddressedLogEntry(
                    LogWindow.ReadWriteEnum.WRITE, CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)),
                    propertyName,
                    myValue)
                    'Write to the DUT via the property set
                    propertyInfoReg.SetValue(dut, myValue)
                Catch ex As Exception
                    'Display a message box showing the caught exception
                    If IsNothing(ex.InnerException) = False Then
                        Dim formattedErrorMessage As String = logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message)
                        logBitFieldObj.AddAddressedLogEntry(CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)), formattedErrorMessage)  'add pop up reason to log
                        Using New CenteredMessageBox(Me)
                            MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.InnerException.Message)
                            resetFtdiBoardSyncGui()
                        End Using
                        ' Exit For only leaves this control's field loop. The outer loop carries
                        ' on with the next control.
                        Exit For
                    End If
                    Dim formattedErrorMessage2 As String = logBitFieldObj.RemoveTextUpToColon(ex.Message)
                    logBitFieldObj.AddAddressedLogEntry(CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)), formattedErrorMessage2)  'add pop up reason to log
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.Message)
                        resetFtdiBoardSyncGui()
                    End Using
                    Exit For
                End Try

            Next
        Next

        'VGA LUT Check - If we are using the basic view and look up table
        If ckhBasicEnableLookupTable.Checked AndAlso Not chkEnableAdvGainControls.Checked Then
            'Lookup this entry and find its index for each channel
            Dim expectedIndex As Integer
            For ch As Integer = 1 To 8
                'Check for a null object before information is present
                If IsNothing(gainLut) Then
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Invalid index in lookup table. Please verify there is a valid lookup table loaded.")
                    End Using
                    Exit Sub
                End If
                'Find the control associated with this channel
                Dim trackBarName As String = String.Format("trkBasicVgaSetCh{0}", ch)
                ' A channel with no matching slider is skipped instead of failing.
                Dim foundControl = (From control As Control In Me.Controls.Find(trackBarName, True)).FirstOrDefault
                'Check that a control was found
                If (Not IsNothing(foundControl)) Then
                    'Perform LUT setting only if there is a valid LUT file loaded
                    'Get the lookup table index for this trackbar's current value
                    Dim indexToWrite As UInteger = CType(foundControl, idtGTRackBar).Value
                    ' An index missing from the LUT stops the whole method. The channels after it
                    ' are not written, and the success message is not shown.
                    If gainLut.Contains(indexToWrite) Then
                        'Get the 2 register values associated with this index
                        Dim lutEntry As f65xx_b_gainLutEntry = gainLut.GetLookupTableEntry(indexToWrite)

                        'Represent value as a variable word (similar to default gain values word)
                        Dim vgaSetValue As UShort = lutEntry.VGA_SET
                        Dim drSetMsbValue As UShort = lutEntry.DR_SET_MSB

                        'Concatenate the value as it would be  shared between DR_SET_MSB and VGA_SET registers.
                        Dim drSetMsbVgaSetValue As UShort = ((lutEntry.DR_SET_MSB << 7) Or lutEntry.VGA_SET)

                        'Write the new hardware values
                        Try
                            'Open the board
                            OpenBoard(False)

                            'Log Transaction
                            Dim VGA_Ch As String = String.Format("VGA_SET_{0}", ch)
                            Dim DR_MSB_Ch As String = String.Format("DR_SET_MSB_{0}", ch)

                            'Write the value to the hardware
                            Dim comboRegisterKey As String = String.Format("DR_MSB_VGA_SET_{0}", ch)
                            Dim propertyInfoReg As System.Reflection.PropertyInfo = DUT_TYPE.GetProperty(comboRegisterKey, System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)

                            'display in read/write in log window
                            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)), VGA_Ch, vgaSetValue)
                            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)), DR_MSB_Ch, drSetMsbValue)

                            'Write to the DUT via the property set
                            propertyInfoReg.SetValue(dut, drSetMsbVgaSetValue)
                        Catch ex As Exception
                            'Display a message box showing the caught exception
                            If IsNothing(ex.InnerException) = False Then
                                Dim formattedErrorMessage As String = logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message)
                                logBitFieldObj.AddAddressedLogEntry(CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)), formattedErrorMessage)
                                Using New CenteredMessageBox(Me)
                                    MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.InnerException.Message)
                                    resetFtdiBoardSyncGui()
                                End Using
                                ' Exit Try skips the second message box. The loop then continues
                                ' with the next channel.
                                Exit Try
                            End If
                            Dim formattedErrorMessage2 As String = logBitFieldObj.RemoveTextUpToColon(ex.Message)
                            logBitFieldObj.AddAddressedLogEntry(CInt(cbChipAddress.Items(cbChipAddress.SelectedIndex)), formattedErrorMessage2)
                            Using New CenteredMessageBox(Me)
                                MessageBox.Show("Exception in writing hardware" & vbNewLine & ex.Message)
                                resetFtdiBoardSyncGui()
                            End Using
                        End Try
                    Else
                        Using New CenteredMessageBox(Me)
                            MessageBox.Show("Invalid index in lookup table. Please verify the loaded lookup table contains index " + indexToWrite.ToString)
                        End Using
                        Exit Sub
                    End If
                End If
            Next
        End If

        'Done with progress bar
        ToolStripProgressBar.Value = countOfItems
        ToolStripSentLabel.ForeColor = Color.Black
        ToolStripSentLabel.Text = "Device Values Set Successfully!"
        If tmrProgressBarClear.Enabled Then
            tmrProgressBarClear.Enabled = False
        End If

        tmrProgressBarClear.Enabled = True
    End Sub

    ''' <summary>
    ''' Each call advances the bar by one. It first jumps to value + 2 and then steps back to + 1,
    ''' because the Windows progress bar animates forward moves but applies backward moves at once,
    ''' so this makes the bar show the new position immediately.
    ''' </summary>
    Sub updateProgressBar()
        Dim progValue As Integer = Me.ToolStripProgressBar.Value
        ' Maximum is raised first so that value + 2 never exceeds it, which would throw
        ' ArgumentOutOfRangeException. For example, with value 3 and maximum 4, the maximum
        ' becomes 5, the value goes to 5 and then settles at 4.
        If progValue + 2 > Me.ToolStripProgressBar.Maximum Then
            Me.ToolStripProgressBar.Maximum = progValue + 2
        End If
        Me.ToolStripProgressBar.Value = progValue + 2
        Me.ToolStripProgressBar.Value = progValue + 1
    End Sub

    Sub updateTaskBar()
        Me.toolStrLblConnectionStatus.Invalidate()
    End Sub


    Private Sub cbChipAddress_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChipAddress.SelectedIndexChanged
        'Set chipAddressTemp value
        If IsNothing(dut) = False AndAlso cbChipAddress.SelectedIndex > -1 Then
            ' This only changes the address the DUT class uses. The board's jumpers have to be set
            ' by hand to match.
            dut.chipAddress = Convert.ToByte(cbChipAddress.Items(cbChipAddress.SelectedIndex))
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Please configure the Evaluation Board chip address jumpers to match the selected value.", "Evaluation Board Jumper Update Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Using
        End If
    End Sub

    Private Sub cbChipWriteMHz_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChipWriteMHz.SelectedIndexChanged
        'Set the clock speed
        If IsNothing(dut) = False AndAlso cbChipWriteMHz.SelectedIndex > -1 Then
            ' InvariantCulture parses the list text with a period as the decimal separator,
            ' whatever the Windows locale is.
            dut.WriteFrequencyMHz = Convert.ToDouble(cbChipWriteMHz.Items(cbChipWriteMHz.SelectedIndex).ToString, System.Globalization.CultureInfo.InvariantCulture)
            ' The read list is kept at the same position as the write list and is capped at its
            ' last entry. For example, write index 5 with a 4-item read list gives read index 3.
            ' Both lists must therefore be in the same order.
            If cbChipWriteMHz.SelectedIndex > -1 Then
                'Update on drop down is propagated only if selectedIndex within range of readfrequencyMHz dropdown
                If cbChipWriteMHz.SelectedIndex > cbChipReadMHz.Items.Count - 1 Then
                    'Set to highest frequency supported and store equivalent index value
                    cbChipReadMHz.SelectedIndex = cbChipReadMHz.Items.Count - 1
                Else
                    'Set readfrequencyMHz to equivalent index value
                    cbChipReadMHz.SelectedIndex = cbChipWriteMHz.SelectedIndex
                End If
            End If

        End If
    End Sub

    Private Sub cbChipReadMHz_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChipReadMHz.SelectedIndexChanged
        'Set the clock speed
        If IsNothing(dut) = False AndAlso cbChipReadMHz.SelectedIndex > -1 Then
            dut.ReadFrequencyMHz = Convert.ToDouble(cbChipReadMHz.Items(cbChipReadMHz.SelectedIndex).ToString, System.Globalization.CultureInfo.InvariantCulture)
        End If
    End Sub

    Private Sub cbChipDeviceType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbChipDeviceType.SelectedIndexChanged
        'Display the part info
        Dim ex As Exception

        If IsNothing(dut) = False AndAlso cbChipDeviceType.SelectedIndex > -1 Then
            ' Choosing a device by hand stops the detect-button notification and restores the
            ' button's normal colour.
            If tmrDetectNotification.Enabled Then
                tmrDetectNotification.Enabled = False
                btnAutoDetectDevice.BackColor = Color.FromKnownColor(KnownColor.Control)
            End If
            'Get the device info
            Try
                'Update the info from the string
                rtbDeviceInfo.Text = dut.getDeviceInfo(cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString)
            Catch ex
                'Do Nothing, get the info next time
            End Try

            'Setup the dut class
            Try
                OpenBoard(False)
                dut.SetDevice(cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString)
            Catch ex2 As Exception
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("There was an exception setting the device type in the GUI." + vbCr + ex2.Message, "Error setting the device type USB Interface Board Clock Programming Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Using
            End Try

            ' Any name containing "R1" gets the R1 block diagram. Every other name gets the R2
            ' diagram.
            If cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("R1") Then
                pbBlockDiagram.Image = My.Resources.F652x_GUI_Block_Diagram_Rev2
            Else
                pbBlockDiagram.Image = My.Resources.F652xR2_GUI_Block_Diagram_Rev2
            End If
        End If

        'Program default values
        If Not GUI_STARTING_UP Then
            'Get the LUT file names
            'LUT gain values

            Try
                Dim gainLutName As String
                gainLutName = Nothing
                'Select the right default value for each device 
                If (cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F6521R1")) Then
                    gainLutName = defaultF6521LutName
                ElseIf (cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F6522R1")) Then
                    gainLutName = defaultF6522LutName
                ElseIf (cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F6513R1")) Then
                    gainLutName = defaultF6513LutName
                ElseIf (cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F6521")) Then
                    gainLutName = defaultF6521R2LutName
                ElseIf (cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F6522")) Then
                    gainLutName = defaultF6522R2LutName
                ElseIf (cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F6513")) Then
                    gainLutName = defaultF6513R2LutName
                End If

                ' defaultLutPath is set here and reused below for the fast beam steering table and
                ' the open-file dialog folder.
                defaultLutPath = Path.GetDirectoryName(Application.ExecutablePath)
                defaultGainLutPath = Path.Combine(defaultLutPath, gainLutName)
                gainLut = New f65xx_b_gainLut(defaultGainLutPath, Me)
            Catch exc As Exception

                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Unable to load the default gain mapping file for the device selected." & vbNewLine &
                                defaultGainLutPath & "Please make sure the file is present.  Please restore the file or reinstall the software." & vbNewLine &
                                "The application will now exit.")
                End Using
                'Exit the application
                Application.Exit()
                Exit Sub
            End Try

            'Default Fast Beam Mappings
            Dim fbsLutName As String
            fbsLutName = Nothing
            'Select the right default value for each device 
            If (cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F6521R1")) Then
                fbsLutName = defaultF6521FbsLutName
            ElseIf (cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F6522R1")) Then
                fbsLutName = defaultF6522FbsLutName
            ElseIf (cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F6513R1")) Then
                fbsLutName = defaultF6513FbsLutName
            ElseIf (cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F6521")) Then
                fbsLutName = defaultF6521R2FbsLutName
            ElseIf (cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F6522")) Then
                fbsLutName = defaultF6522R2FbsLutName
            ElseIf (cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString.Contains("F6513")) Then
                fbsLutName = defaultF6513R2FbsLutName
            End If
            defaultFbsLutPath = Path.Combine(defaultLutPath, fbsLutName)

            'Prepare the open LUT file dialog path and name
            fbsLutOpenPath = defaultLutPath

            Try
                fbsLut = New f65xx_b_FastBeamSteeringLut(defaultFbsLutPath, Me)
                nudBasicFastBeamEditIdx_ValueChanged(nudBasicFastBeamEditIdx, e)
            Catch exc As Exception

                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Unable to load the default fast beam steering lookup table file for the device selected." & vbNewLine &
                                defaultFbsLutPath & "Please make sure the file is present.  Please restore the file or reinstall the software." & vbNewLine &
                                "The application will now exit.")
                End Using
                'Exit the application
                Application.Exit()
                Exit Sub
            End Try

            Dim result As DialogResult
            Using New CenteredMessageBox(Me)
                Dim messageBoxDeviceType As String = cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString
                result = MessageBox.Show(String.Format("Do you want to program the {0} device with the recommended default values?",
                                                   messageBoxDeviceType), "Program default values", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            End Using

            ' Exit if canceled
            If result = System.Windows.Forms.DialogResult.No Then
                OpenBoard(False)
                setControlsWithDeviceValues()
                If VALID_ADAPTER_CONNECTED Then
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Reset complete.", "Done!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End Using
                End If
                Exit Sub
            ElseIf result = System.Windows.Forms.DialogResult.Yes Then
                programDeviceDefaults()
                setControlsWithClassValues()

                If VALID_ADAPTER_CONNECTED Then
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Programming complete.", "Done!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End Using
                End If
            End If
        End If
    End Sub

End Class
