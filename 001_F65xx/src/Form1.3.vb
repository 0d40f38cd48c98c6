' Links on/off buttons to groups of eight checkboxes, manages the USB interface board connection
' through timers, and copies device property changes back into the matching controls. Form1_Shown
' sets GUI_DISPLAYED, which gates button clicks and OpenBoard, and starts the connection poll. The
' poll counts connected boards, rebuilds the serial list on any change, and starts a flashing
' notice. OpenBoard opens the board through its two serial-suffixed channels and arms
' tmrAutoClose, whose tick closes it again. needsSpiConfiguration is shared by the poll, the reset
' routine and OpenBoard, and decides when write and read frequencies are applied.
Imports System.ComponentModel


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Component Level Variables "

#End Region

    ''' <summary>
    ''' Both buttons get the same checkbox names, built from the base name plus 1 to 8; base "cbX"
    ''' gives "cbX1" through "cbX8". Each button name must match a Button in the form's control
    ''' tree, because the first Find result is taken and cast.
    ''' </summary>
    Private Sub AddButtonControlNamesToList(ByRef senderControlNameOn As String,
     ByRef senderControlNameOff1 As String, ByRef checkboxBaseControlName As String)
        ' Assigning a new list replaces any earlier list stored under the same button name.
        controlDictionaryAllOnOffButtons(senderControlNameOn) = New List(Of String)
        controlDictionaryAllOnOffButtons(senderControlNameOff1) = New List(Of String)
        Dim btnOn As Control = Me.Controls.Find(senderControlNameOn, True)(0)
        Dim btnOff As Control = Me.Controls.Find(senderControlNameOff1, True)(0)

        Dim onButton As Button = DirectCast(btnOn, Button)
        Dim offButton As Button = DirectCast(btnOff, Button)

        AddHandler onButton.Click, AddressOf buttonOnOff_Click
        AddHandler offButton.Click, AddressOf buttonOnOff_Click
        For i = 1 To 8
            controlDictionaryAllOnOffButtons(senderControlNameOn).Add(String.Format("{0}{1}", checkboxBaseControlName, i))
            controlDictionaryAllOnOffButtons(senderControlNameOff1).Add(String.Format("{0}{1}", checkboxBaseControlName, i))
        Next
    End Sub

    ''' <summary>
    ''' Ignored until the form has been shown. The direction comes from the button name: a lowercase
    ''' name containing "on" turns the group on, and any other name turns it off.
    ''' </summary>
    Private Sub buttonOnOff_Click(sender As Object, e As EventArgs)
        If GUI_DISPLAYED Then
            Dim senderControl As Button = CType(sender, Button)
            Dim buttonTurnOn As Boolean = False
            If senderControl.Name.ToLower().Contains("on") Then
                buttonTurnOn = True
            End If

            Dim setValueEvent As New EventArgs()

            ' The sender's name must be a key added by AddButtonControlNamesToList, or the lookup
            ' throws.
            Dim checkBoxesList As List(Of String) = controlDictionaryAllOnOffButtons(senderControl.Name)
            For Each checkboxCtrlName As String In checkBoxesList
                Dim checkBoxMatch As Control = Me.Controls.Find(checkboxCtrlName, True)(0)
                ' Names containing "pwd" are handled as InvertedCheckbox, so turning the group on
                ' sets Checked to False.
                If checkBoxMatch.Name.ToLower().Contains("pwd") Then
                    Dim invertedBoxValueToSet As Boolean = (Not buttonTurnOn)
                    Dim invertedBox As InvertedCheckbox
                    invertedBox = DirectCast(checkBoxMatch, InvertedCheckbox)
                    ' A disabled inverted box is changed only when the target value is True, so
                    ' turning the group off reaches it but turning it on skips it.
                    If invertedBox.Enabled OrElse invertedBoxValueToSet Then
                        If invertedBox.Checked <> invertedBoxValueToSet Then
                            invertedBox.Checked = invertedBoxValueToSet
                        End If
                        ' When the flag is set, the bit-field update runs for every inverted box
                        ' reached here, even when Checked did not change.
                        If FBS_COMMAND_EXECUTED Then
                            'calls child function to create bit field
                            control_ValueChanged(invertedBox, setValueEvent)
                        End If
                    End If
                Else
                    Dim checkBoxControl As CheckBox = DirectCast(checkBoxMatch, CheckBox)
                    ' Checked is assigned only when it differs, so no change event fires for a box
                    ' already in the wanted state.
                    If (checkBoxControl.Checked <> buttonTurnOn) Then
                        checkBoxControl.Checked = buttonTurnOn
                    End If
                End If


            Next

            ' The flag is cleared only after the whole group is processed, so it applies to every
            ' box in this click and to no later click.
            If FBS_COMMAND_EXECUTED Then
                FBS_COMMAND_EXECUTED = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enables polling of the board count and stops any flashing left over from startup.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        GUI_DISPLAYED = True
        tmrDutConnection.Enabled = True
        tmrDetectNotification.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs after a hardware error: it tells the user, replaces the device object, reopens the
    ''' board, pulses reset and reprograms defaults.
    ''' </summary>
    Public Sub resetFtdiBoardSyncGui()
        ' The CenteredMessageBox is created before MessageBox.Show and disposed right after it
        ' returns.
        Using centeredBox As CenteredMessageBox = New CenteredMessageBox(Me)
            MessageBox.Show("Due to the previous hardware error, the USB Interface Board must be reinitialized." & vbCrLf & "This will force a hardware reset, program default values and resync the GUI to defaults.",
                "Hardware Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Using
        Try
            dut.close()
        Catch ex As Exception
        End Try

        ' The old instance is closed first and any error is ignored, because the hardware may
        ' already be in a failed state. The new one keeps the chip address and the events, and
        ' starts with readback off, so a readback failure cannot repeat the reset without end.
        Dim oldDut As F65xxB_DLL.F65xx = dut
        dut = New F65xxB_DLL.F65xx
        dut.chipAddress = oldDut.chipAddress
        VerifyEveryWriteToolStripMenuItem.Checked = False
        AddHandler dut.RegisterWritten, AddressOf Me.dutClass_registerWritten
        AddHandler dut.RegisterRead, AddressOf Me.dutClass_registerRead
        AddHandler dut.RegisterWriteError, AddressOf Me.dutClass_registerWriteError
        AddHandler dut.RegisterReadError, AddressOf Me.dutClass_registerReadError
        AddHandler dut.PropertyChanged, AddressOf Me.dutClass_ValueChanged
        Try
            ' An empty device-type selection throws here; the error is ignored and the new
            ' instance is left without a device type.
            dut.SetDevice(cbChipDeviceType.Items(cbChipDeviceType.SelectedIndex).ToString())
        Catch ex As Exception
        End Try

        ' dutList afterwards holds only the new instance.
        dutList.Clear()
        dutList.Add(dut)
        ' Forces the next open to pass True and reapply the frequency settings.
        needsSpiConfiguration = True
        OpenBoard()
        If dut.IsOpen Then
            ' The reset line is pulsed only if the open worked, but defaults are programmed either
            ' way.
            dut.ToggleResetLine()
        End If
        programDeviceDefaults()
    End Sub


    ''' <summary>
    ''' Opens only when a serial number is selected and it is not "NONE" in any letter case, and
    ''' either the form is shown or overrideGuiDisplayed is True. The "None" placeholder from
    ''' UpdateInterfaceSerialNumberComboBox therefore never opens.
    ''' </summary>
    Public Sub OpenBoard(Optional ByRef overrideGuiDisplayed As Boolean = False)
        If ((GUI_DISPLAYED AndAlso (cbAdapterSerialNumbers.SelectedIndex > -1) AndAlso
            (String.Compare(cbAdapterSerialNumbers.Items(cbAdapterSerialNumbers.SelectedIndex).ToString(), "NONE", True) <> 0)) _
            Or (overrideGuiDisplayed AndAlso (cbAdapterSerialNumbers.SelectedIndex > -1) AndAlso
            (String.Compare(cbAdapterSerialNumbers.Items(cbAdapterSerialNumbers.SelectedIndex).ToString(), "NONE", True) <> 0))) Then

            tmrAutoClose.Enabled = False    'disable to protect system in case there is a communication problem which hangs the system

            If dut.IsOpen = False Then
                'set to open selected device
                Dim cfg1 As New F65xxB_DLL.IDTftdi.FTDI_BOARD_CONFIGURATION
                Dim cfg2 As New F65xxB_DLL.IDTftdi.FTDI_BOARD_CONFIGURATION

                'configure ft232_1 (interrupts) - (open device as per selected combo box)
                cfg1.FT_SPECIFY_SERIAL_NUMBER = True
                ' Both channels share the selected serial: a selection "S" opens "SA" as the
                ' interrupt channel and "SB" as the SPI channel.
                cfg1.FT_DESIRED_SERIAL = cbAdapterSerialNumbers.Items(cbAdapterSerialNumbers.SelectedIndex).ToString() & "A"
                cfg1.FT_MODEL = F65xxB_DLL.FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_232H
                cfg1.FT_DESCRIPTION = F65xxB_DLL.IDTftdi.FT_ZALNORIA_DESCRIPTION.INTERRUPT

                'configure ft232_2 (SPI) - (open device as per selected combo box)
                cfg2.FT_SPECIFY_SERIAL_NUMBER = True
                cfg2.FT_DESIRED_SERIAL = cbAdapterSerialNumbers.Items(cbAdapterSerialNumbers.SelectedIndex).ToString() & "B"
                cfg2.FT_MODEL = F65xxB_DLL.FTD2XX.FTDI.FT_DEVICE.FT_DEVICE_232H
                cfg2.FT_DESCRIPTION = F65xxB_DLL.IDTftdi.FT_ZALNORIA_DESCRIPTION.SPI

                'only need to set frequencies once...-after device first initiated
                If needsSpiConfiguration Then
                    ' The True argument is used only on the first open after needsSpiConfiguration
                    ' is set; later opens pass False.
                    dut.open(cfg1, cfg2, True)

                    If (dut.IsOpen) Then
                        If (cbChipWriteMHz.SelectedIndex > -1) Then
                            ' Invariant culture makes an item such as "12.5" parse the same on any
                            ' system locale.
                            dut.WriteFrequencyMHz = Convert.ToDouble(cbChipWriteMHz.Items(cbChipWriteMHz.SelectedIndex), System.Globalization.CultureInfo.InvariantCulture)
                        End If
                        If (cbChipReadMHz.SelectedIndex > -1) Then
                            dut.ReadFrequencyMHz = Convert.ToDouble(cbChipReadMHz.Items(cbChipReadMHz.SelectedIndex), System.Globalization.CultureInfo.InvariantCulture)
                        End If
                    End If


                    needsSpiConfiguration = False
                Else
                    dut.open(cfg1, cfg2, False)
                End If  'needsSpiConfiguration
            End If  'dut.isOpen = false

            ' Re-armed whether or not the open succeeded, so the board is closed again on the next
            ' tick.
            tmrAutoClose.Enabled = True
        End If  'cbAdapterSerialNumbers.selectedindex > -1
    End Sub


    ''' <summary>
    ''' A single delayed send of a slider change. SEND_SLIDER_DATA is True only during the
    ''' control_ValueChanged call. The stored sender and event are cleared afterwards, so a later
    ''' tick without a new slider change does nothing.
    ''' </summary>
    Private Sub tmrSliderDelaySend_Tick(sender As Object, e As EventArgs)
        If Not IsNothing(SliderDelaySender) AndAlso Not IsNothing(sliderDelayEvent) Then
            SEND_SLIDER_DATA = True
            tmrSliderDelaySend.Enabled = False 'The timer is started from within TrackBar_ValueChanged()

            control_ValueChanged(SliderDelaySender, sliderDelayEvent)

            SEND_SLIDER_DATA = False
            SliderDelaySender = Nothing
            sliderDelayEvent = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Hides the sent label by painting its text in the status label's back color, empties the
    ''' progress bar, and runs DoEvents so both repaint at once.
    ''' </summary>
    Private Sub tmrProgressBarClear_Tick(sender As Object, e As EventArgs)
        ToolStripSentLabel.ForeColor = toolStrLblConnectionStatus.BackColor
        ToolStripSentLabel.Invalidate()
        tmrProgressBarClear.Enabled = False
        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.Invalidate()
        Application.DoEvents()
    End Sub


    ''' <summary>
    ''' A one-shot timer: it stops itself and closes an open board, and OpenBoard enables it again.
    ''' </summary>
    Private Sub tmrAutoClose_Tick(sender As Object, e As EventArgs)
        tmrAutoClose.Enabled = False
        If dut.IsOpen = True Then
            dut.close()
        End If
    End Sub

    ''' <summary>
    ''' Flashes the auto-detect button: odd counts are OrangeRed and even counts the default color.
    ''' Once the count passes 1000, on tick 1001, the color is restored, the timer stops and the
    ''' count resets.
    ''' </summary>
    Private Sub tmrDetectNotification_Tick(sender As Object, e As EventArgs)
        tmrNotificationCount += 1
        If (tmrNotificationCount > 1000) Then
            btnAutoDetectDevice.BackColor = System.Drawing.Color.FromKnownColor(KnownColor.Control)
            tmrDetectNotification.Enabled = False
            tmrNotificationCount = 0
            Exit Sub
        End If

        If (tmrNotificationCount And 1) = 1 Then
            btnAutoDetectDevice.BackColor = Color.OrangeRed
        Else
            btnAutoDetectDevice.BackColor = System.Drawing.Color.FromKnownColor(KnownColor.Control)
        End If
    End Sub

    ''' <summary>
    ''' Compares the connected-board count with the last one seen and acts only when it changes.
    ''' </summary>
    Private Sub tmrDutConnection_Tick(sender As Object, e As EventArgs)
        If (Not IsNothing(dut)) Then
            Try
                If (dut.HasValidDriverHandle()) Then
                    Dim _ftdi_dev_num As UInt32 = 0
                    dut.GetNumberOfConnectedDevices(_ftdi_dev_num)

                    ' With a change, for example 0 boards before and 1 now, an open board is
                    ' closed, the next open is set to reconfigure, the serial list is rebuilt, the
                    ' count is logged and flashing starts. A drop to 0 stops the flashing instead.
                    If (_connectedInterfaceCount <> _ftdi_dev_num) Then
                        If (dut.IsOpen = True) Then
                            dut.close()
                        End If
                        needsSpiConfiguration = True
                        UpdateInterfaceSerialNumberComboBox()

                        _connectedInterfaceCount = _ftdi_dev_num
                        Dim msg As String = String.Format("{0} USB Interface boards were detected.", _ftdi_dev_num)
                        logBitFieldObj.AddLogEntry(msg)
                        If _ftdi_dev_num > 0 Then
                            tmrDetectNotification.Enabled = True
                        Else
                            tmrDetectNotification.Enabled = False
                        End If
                    End If
                Else 'the driver handle is invalid.
                    ' Without a valid driver handle the list shows one message entry and
                    ' auto-detect is disabled.
                    VALID_ADAPTER_CONNECTED = False
                    cbAdapterSerialNumbers.Items.Clear()
                    cbAdapterSerialNumbers.Items.Add("USB Interface Drivers Not Found")
                    cbAdapterSerialNumbers.SelectedIndex = 0
                    btnAutoDetectDevice.Enabled = False
                    tmrDetectNotification.Enabled = False
                    toolStrLblConnectionStatus.Text = MESSAGE_NO_USB_DRIVER_DETECTED
                End If 'dut.hasValidDriverHandle()
            Catch ex As Exception
                ' Any polling error also forces reconfiguration on the next open.
                toolStrLblConnectionStatus.Text = "Unable to poll the FTDI USB Device for number of connected devices."
                needsSpiConfiguration = True
            End Try
        End If
    End Sub


    Private Sub UpdateInterfaceSerialNumberComboBox()
        toolStrLblConnectionStatus.Text = MESSAGE_SEARCHING_USB_BOARDS
        ' The status strip is refreshed before the query, so the searching message is visible
        ' while the query runs.
        mainStatusStrip.Refresh()

        Dim allSerialNumbers As String() = Nothing

        Try
            allSerialNumbers = dut.GetSerialNumberArrayConfiguredDeviceType()
        Catch ex As Exception
            ' A failed query is treated as no boards found.
            allSerialNumbers = New String() {}

        End Try

        If (allSerialNumbers.Length > 0) Then
            cbAdapterSerialNumbers.Items.Clear()

            For Each currentSerial As String In allSerialNumbers
                cbAdapterSerialNumbers.Items.Add(currentSerial)
            Next

            ' The first serial found is selected automatically.
            cbAdapterSerialNumbers.SelectedIndex = 0
            VALID_ADAPTER_CONNECTED = True

            toolStrLblConnectionStatus.Text = MESSAGE_CONNECTED_USB_BOARDS
            btnAutoDetectDevice.Enabled = True
        Else
            VALID_ADAPTER_CONNECTED = False
            cbAdapterSerialNumbers.Items.Clear()
            ' The "None" placeholder matches OpenBoard's case-insensitive "NONE" check, so nothing
            ' can be opened.
            cbAdapterSerialNumbers.Items.Add("None")
            cbAdapterSerialNumbers.SelectedIndex = 0

            btnAutoDetectDevice.Enabled = False
            toolStrLblConnectionStatus.Text = MESSAGE_NO_USB_BOARDS_DETECTED
        End If
    End Sub


    '  This is the callback that is issued when a property in 
    '  F65xx is updated.
    Public Sub dutClass_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' Property updates are skipped while CONTROL_CHANGED_VALUE is set.
        If (Not CONTROL_CHANGED_VALUE) Then
            Dim args As PropertyChangedEventArgs = CType(e, PropertyChangedEventArgs)
            Dim frequencyUpdate As F65xxB_DLL.F65xx = DirectCast(sender, F65xxB_DLL.F65xx)
            Dim GUIPropertyKey As String = args.PropertyName
            Dim propertyValue As UInt16
            ' The new value is read from the device by property name as a UInt16.
            propertyValue = frequencyUpdate.getClassVariableValue(GUIPropertyKey)

            'iterate through dictionary, find the control mapping with the property
            For Each keyPairControlField As KeyValuePair(Of String, List(Of String)) In controlDictionaryToField
                For Each propertyName As String In keyPairControlField.Value
                    If String.Equals(propertyName, GUIPropertyKey, StringComparison.OrdinalIgnoreCase) Then
                        ' SETTING_DEFAULT_VALUES stays True only while this one control is
                        ' assigned.
                        SETTING_DEFAULT_VALUES = True
                        Dim foundCtrls As Control() = Controls.Find(keyPairControlField.Key, True)
                        Dim setControl As Control = foundCtrls(0)
                        Dim setControlType As Type = setControl.GetType
                        ' The exact runtime type is compared, so a control whose type is not one
                        ' of these four is left unchanged.
                        If (setControlType = TRACKBAR_TYPE) Then
                            Dim geTrack As idtGTRackBar = DirectCast(setControl, idtGTRackBar)
                            geTrack.Value = CType(propertyValue, ULong)
                        ElseIf (setControlType = NUMERIC_UPDOWN_TYPE) Then
                            Dim numericCtrl As NumericUpDown = DirectCast(setControl, NumericUpDown)
                            numericCtrl.Value = CType(propertyValue, Decimal)
                        ElseIf (setControlType = CHECKBOX_TYPE) Then
                            Dim checkBoxCtrl As CheckBox = DirectCast(setControl, CheckBox)
                            ' Any nonzero value checks the box; for example 2 gives True.
                            checkBoxCtrl.Checked = Convert.ToBoolean(propertyValue)
                        ElseIf (setControlType = INVERTED_CHECKBOX_TYPE) Then
                            Dim invertedCtrl As InvertedCheckbox = DirectCast(setControl, InvertedCheckbox)
                            ' The inverted box is given the raw value as Checked, with no
                            ' inversion applied here.
                            invertedCtrl.Checked = Convert.ToBoolean(propertyValue)
                        End If
                        SETTING_DEFAULT_VALUES = False
                    End If
                Next
            Next
        End If

    End Sub

End Class
