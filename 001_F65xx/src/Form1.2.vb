Imports System.IO
Imports Microsoft.Win32
Imports F65xxB_DLL

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Form1 data declarations, form open/close "

    ' Globals
    Private VALID_ADAPTER_CONNECTED As Boolean = False
    Private SETTING_DEFAULT_VALUES As Boolean = False 'Set initial values
    Private CONTROL_CHANGED_VALUE As Boolean = False  'Set initial values, so cannot overwrite DUT values
    Private GUI_DISPLAYED As Boolean = False  'Force controls to update to DUT.  So not read defaults from chip and set controls at startup
    Private GUI_STARTING_UP As Boolean = True 'All debug print commands to be bundled in here
    Private FBS_COMMAND_EXECUTED As Boolean = False
    Private COMMAND_CANCELLED As Boolean = False
    Private needsSpiConfiguration As Boolean = True
    Private SEND_SLIDER_DATA As Boolean = False
    Private _connectedInterfaceCount As Integer = -1

    Private dutBindingSource As New BindingSource

    ' Lookup table and settings file locations
    Private defaultLutPath As String = Path.GetDirectoryName(Application.ExecutablePath)
    ''' <summary>
    ''' Default files are looked up in the executable's own folder, not the current working
    ''' directory.
    ''' </summary>
    Private defaultGainLutPath As String = Path.Combine(defaultLutPath, defaultF6521LutName)
    Private gainOpenPath As String = defaultLutPath
    Private biasOpenPath As String = defaultLutPath
    Private defaultFbsLutPath As String = Path.Combine(defaultLutPath, defaultF6521FbsLutName)
    Private fbsLutOpenPath As String = defaultLutPath
    Private defaultSettingsPath As String = Path.GetDirectoryName(Application.ExecutablePath)
    Private defaultSettingsFileNamePath As String = Path.Combine(defaultSettingsPath, defaultSettingsFileName)
    Private deviceSettingOpenPath As String = defaultSettingsPath
    Private warningMessage As String = "Warning: Register Configuration Files with supported Bias" & vbCrLf & _
                                       "modes are supplied with the GUI. Consult your Contoso" & vbCrLf & _
                                       "Field Applications Engineer prior to modifying the" & vbCrLf & _
                                       "configuration files and/or loading custom configuration" & vbCrLf & _
                                       "files as this may result in unexpected chip performance" & vbCrLf & _
                                       "and may not be supported by Contoso." & vbCrLf & _
                                       "Click OK to proceed at your own risk or" & vbCrLf & _
                                       "Cancel to return to safety."
    Private tmrNotificationCount As Integer = 0

#End Region

#Region " Form1 data declarations, form open/close "

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 1000 mS Notification timer used for auto dismissing the alert box
        tmrDetectNotification = New Timer
        tmrDetectNotification.Interval = 1000
        tmrDetectNotification.Enabled = False
        ' add the event handler to the timer
        AddHandler tmrDetectNotification.Tick, AddressOf tmrDetectNotification_Tick

        tmrDutConnection = New Timer
        tmrDutConnection.Interval = USB_HARDWARE_SCAN_INTERVAL_MS
        ' Created disabled. Load calls tmrDutConnection_Tick directly once at its end, so the
        ' first connection check does not wait a full scan interval.
        tmrDutConnection.Enabled = False
        ' Check for DUT connection at startup also.
        AddHandler tmrDutConnection.Tick, AddressOf tmrDutConnection_Tick

        ' Not being used at this time.
        tmrAutoClose = New Timer
        tmrAutoClose.Interval = 10000
        tmrAutoClose.Enabled = False
        AddHandler tmrAutoClose.Tick, AddressOf tmrAutoClose_Tick

        ' Next, create these two timers for the Progress Bar (Opens or Status updates)
        tmrProgressBarClear = New Timer
        tmrProgressBarClear.Interval = 1000
        tmrProgressBarClear.Enabled = False
        AddHandler tmrProgressBarClear.Tick, AddressOf tmrProgressBarClear_Tick
        '
        tmrSliderDelaySend = New Timer
        tmrSliderDelaySend.Interval = 400
        tmrSliderDelaySend.Enabled = False
        AddHandler tmrSliderDelaySend.Tick, AddressOf tmrSliderDelaySend_Tick

        ' Use this to make the checkboxes look transparent even though they are
        '   overlapping other controls.  Really improves look of application.
        DoubleBufferControls(Me)

        ' Used to intercept toggle command from space bar to write value of checkbox, for all channels.
        Me.KeyPreview = True
        ' Both default lookup tables are required files in the executable's folder. If either
        ' fails to load, the user is told and the application is asked to exit.
        Try
            gainLut = New f65xx_b_gainLut(defaultGainLutPath, Me)
        Catch ex As Exception
            Using New CenteredMessageBox(Me)

                MessageBox.Show("Unable to load the required default gain mapping file." + vbCrLf + _
                                 defaultGainLutPath & vbCrLf & "Please make sure the file is present." + "  " + _
                                 "Please restore the file or reinstall the software." + vbCrLf + _
                                 "The application will now exit.")

            End Using
            Application.Exit()
            Exit Sub
        End Try

        Try
            fbsLut = New f65xx_b_FastBeamSteeringLut(defaultFbsLutPath, Me)
        Catch ex As Exception
            Using New CenteredMessageBox(Me)

                MessageBox.Show("Unable to load the required default fast beam steering lookup table file." + _
                                 vbCrLf + defaultFbsLutPath & vbCrLf & "Please make sure the file is present." + "  " + _
                                 "Please restore the file or reinstall the software." + vbCrLf + _
                                 "The application will now exit.")
            End Using
            Application.Exit()
            Exit Sub
        End Try

        ' log of write and read commands
        logBitFieldObj = New LogWindow(Me, Me.txtBitFieldLog, Me.chkEnableBitFieldLog)
        logRegisterObj = New LogWindow(Me, Me.txtRegisterLog, Me.chkEnableRegLog)

        'Hardcoded to true so we can log all operations to see what is happening
        Dim chkDegugRegisterCheckBox As CheckBox = New CheckBox
        ' This check box is never placed on the form, so the register read/write log cannot be
        ' turned off from the UI and records every transfer.
        chkDegugRegisterCheckBox.Checked = True
        logDegugRegisterObj = New LogWindow(Me, Me.txtRegisterRdWrLog, chkDegugRegisterCheckBox)


        ' set slider delay send to nothing
        SliderDelaySender = Nothing
        sliderDelayEvent = Nothing


        'Cache Types for use in every control event handler that uses a textbox.
        ME_TYPE = Me.GetType()
        ' These sample controls fix the only classes the reflection wiring below accepts. Changing
        ' the class of one of them changes what every dictionary key must be.
        TRACKBAR_TYPE = Me.trkBasicVgaSetCh1.GetType()
        NUMERIC_UPDOWN_TYPE = Me.nudAdvChanBiasCh1.GetType()
        CHECKBOX_TYPE = Me.chkGlobalWrite.GetType()
        INVERTED_CHECKBOX_TYPE = Me.chkBasicPwdCh1.GetType()
        MENUITEM_TYPE = VerifyEveryWriteToolStripMenuItem.GetType()

        ' Define controls that are copies of each other but partial.  Need a dictionary.
        controlDictionaryToField = New Dictionary(Of String, List(Of String))
        controlDictionaryDuplicates = New Dictionary(Of String, List(Of String))
        controlDictionarySyncBasicGain = New Dictionary(Of String, List(Of String))
        controlDictionarySyncBasicPhase = New Dictionary(Of String, List(Of String))
        controlDictionaryAllOnOffButtons = New Dictionary(Of String, List(Of String))
        ' Hook up a button to controls, takes two, the ON button then the OFF button, then the channels turned on or off.
        controlDictionarySyncs = New Dictionary(Of String, controlSync)
        ' This must follow creation of the dictionaries above and precede the reflection loops
        ' later in Load, which read them.
        defineDutControlToFieldNames()

        Me.DoubleBuffered = True

        ' The 32 addresses, 0 to 31, are added in order, so the selected index equals the chip
        ' address.
        For chipAddress As Integer = 0 To 31
            cbChipAddress.Items.Add(chipAddress.ToString)
        Next
        cbChipWriteMHz.Items.Add("0.001")
        cbChipWriteMHz.Items.Add("0.01")
        cbChipWriteMHz.Items.Add("0.1")
        cbChipWriteMHz.Items.Add("1.0")
        cbChipWriteMHz.Items.Add("2.0")
        cbChipWriteMHz.Items.Add("5.0")
        cbChipWriteMHz.Items.Add("10.0")
        cbChipWriteMHz.Items.Add("15.0")
        cbChipWriteMHz.Items.Add("20.0")
        cbChipWriteMHz.Items.Add("25.0")
        cbChipWriteMHz.Items.Add("30.0")

        cbChipReadMHz.Items.Add("0.001")
        cbChipReadMHz.Items.Add("0.01")
        cbChipReadMHz.Items.Add("0.1")
        cbChipReadMHz.Items.Add("1.0")
        cbChipReadMHz.Items.Add("2.0")
        cbChipReadMHz.Items.Add("5.0")
        cbChipReadMHz.Items.Add("10.0")

        ' Set only after the items exist; setting SelectedIndex on an empty list throws.
        cbChipAddress.SelectedIndex = 0

        'Create the connection with the Dut
        dut = New F65xxB_DLL.F65xx()

        'Create the dut list and add the one DUT.
        dutList = New List(Of F65xxB_DLL.F65xx)
        ' Only one DUT is listed, but the PropertyChanged wiring below loops over dutList, so any
        ' DUT added here gets the same handler.
        dutList.Add(dut)

        Dim names = dut.RegPropertyNames
        For Each name As String In names
            ' Replace removes every occurrence, not only a prefix or suffix. For example,
            ' "REG_GAIN_ADDR" becomes "GAIN".
            name = name.Replace("REG_", "")
            name = name.Replace("_ADDR", "")
            cbRegisterNames.Items.Add(name)
        Next

        'Add all the Degfault chip IDs
        For Each ID As String In dut.SUPPORTED_DEVICES
            ' IDs containing UNKNOWN are kept off the list, which shifts the indexes used by
            ' SelectedIndex below.
            If ID.Contains("UNKNOWN") <> True Then
                cbChipDeviceType.Items.Add(ID)
            End If
        Next
        ' Index 3 is "1.0" in both speed lists, so the default write and read rate is 1.0 MHz.
        ' Inserting an entry above it moves the default.
        cbChipWriteMHz.SelectedIndex = 3
        cbChipReadMHz.SelectedIndex = 3
        ' Index 1 is the second supported ID left after UNKNOWN entries are filtered out. At least
        ' two such IDs must exist, or this throws ArgumentOutOfRangeException.
        cbChipDeviceType.SelectedIndex = 1

        DUT_TYPE = dut.GetType

        'Subscribe to dut events
        AddHandler dut.RegisterWritten, AddressOf Me.dutClass_registerWritten
        AddHandler dut.RegisterRead, AddressOf Me.dutClass_registerRead
        AddHandler dut.RegisterWriteError, AddressOf Me.dutClass_registerWriteError
        AddHandler dut.RegisterReadError, AddressOf Me.dutClass_registerReadError

        'This will set the gui with values from the chip
        'Visibility and control event triggers that dirty DUT cause issues 
        setControlsWithClassValues()

        'Remove reg r/w tab
        If tabAdvancedControls.TabPages.Contains(Me.tabAdvRegRw) = True Then
            ' The register read/write page is moved into hiddenTabControl instead of being
            ' discarded, so the page and its controls still exist while not shown among the
            ' Advanced tabs.
            tabAdvancedControls.TabPages.Remove(tabAdvRegRw)
            tabAdvancedControls.Refresh()


            hiddenTabControl.TabPages.Add(tabAdvRegRw)
            If hiddenTabControl.TabPages.Contains(tabAdvRegRw) = True Then
                hiddenTabControl.TabPages("tabAdvRegRw").Show()
            End If

        End If

        'Add an event handler to the DUT to capture and synchronize all changes
        '2) For each DUT in the list
        Dim dutClassChangedEvent = ME_TYPE.GetMethod("dutClass_ValueChanged", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Instance)
        '
        '   3) Add a handler as Part of the dutClass, only objects being synchronized.
        For Each aDut As F65xxB_DLL.F65xx In dutList
            '     a) Find the property change or property change event handler in dutClass.
            Dim anEvent As Reflection.EventInfo = aDut.GetType.GetEvent("PropertyChanged")
            '
            '     b) Define a control synchronization function which will then trigger writing all the controls.
            Dim handler As [Delegate] = [Delegate].CreateDelegate(anEvent.EventHandlerType, Me, dutClassChangedEvent)
            '     c) Convert definition into a delegate and handler property
            anEvent.AddEventHandler(aDut, handler)
        Next


        'Add an event handler for all of the clone controls
        Dim controlValueChange = ME_TYPE.GetMethod("control_ValueChanged", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Instance)


        ' Handlers are attached here, after setControlsWithClassValues has already filled the
        ' controls, so loading chip values at startup does not go through control_ValueChanged.
        ' control_ValueChanged is found by name through reflection. Renaming it makes GetMethod
        ' return Nothing, and delegate creation then throws during Load.
        For Each key In controlDictionaryToField.Keys ', TrackBar(), CheckBox, Inverted or NumericUpDown
            '     a) Find the property change or property change event handler in dutClass.
            'Need to get the actual control instance or a string out of this as key vs a particular control
            Dim foundControls = Me.Controls.Find(key, True)
            Dim aControlEventName As String = Nothing
            ' A key with no matching control is skipped without error. A misspelled name in
            ' controlDictionaryToField just leaves that control unwired.
            If foundControls.Length > 0 Then
                Dim controlType As Type = foundControls(0).GetType
                ' These are exact type matches against the sample types cached earlier, so a
                ' subclass does not match. Any other control class reaches the Throw and aborts
                ' Load. Every key in controlDictionaryToField must name a control of the same
                ' class as one of those samples.
                If controlType = TRACKBAR_TYPE Then
                    aControlEventName = "ValueChanged"
                ElseIf controlType = CHECKBOX_TYPE Then
                    aControlEventName = "CheckedChanged"
                ElseIf controlType = INVERTED_CHECKBOX_TYPE Then
                    aControlEventName = "CheckedChanged"
                ElseIf controlType = NUMERIC_UPDOWN_TYPE Then
                    aControlEventName = "ValueChanged"
                Else
                    Throw New Exception("I don't know what I am doing")
                End If
                ' The event name chosen above must exist on that control class, or GetEvent
                ' returns Nothing and the wiring fails.
                Dim aControlEvent As Reflection.EventInfo = foundControls(0).GetType.GetEvent(aControlEventName)

                '     b) Define a control synchronization function which will then trigger writing all the controls.
                Dim handler As [Delegate] = [Delegate].CreateDelegate(aControlEvent.EventHandlerType, Me, controlValueChange)
                '     c) Convert definition into a delegate and handler property
                aControlEvent.AddEventHandler(foundControls(0), handler)

            End If
        Next

        'gui is now set up, defaults are set, now let the user interface work.
        GUI_STARTING_UP = False

        'Needs to be called to prevent start up bugs
        ckhBasicEnableLookupTable_CheckedChanged(sender, e)

        ' Show the loaded fast beam steering table in the SRAM editor
        nudBasicFastBeamEditIdx_ValueChanged(nudBasicFastBeamEditIdx, e)

        'Verify the degugbox shows the number of devices and the correct combo device name
        tmrDutConnection_Tick(sender, e)

    End Sub

#Region "FYI:  defineDutControlToFieldNames"


    ''' <summary>
    ''' Builds the name maps used when wiring handlers in Load. They cover control name to DUT field
    ''' names, the all-on/all-off button groups, the sync check boxes and their control/field pairs,
    ''' and the Basic/Advanced duplicates. Each control maps to a one-element list of field names.
    ''' </summary>
    Private Sub defineDutControlToFieldNames()

        'Append control name to a list then place in dictionary with field name.
        'fields not like controls

        'Add all of the unique controls
        controlDictionaryToField("chkBasicGlobalPwd") = New List(Of String)(New String() {"GLOBAL_PWD"})
        ' These controls appear once on the form, so each maps to exactly one field with no
        ' duplicate or sync entry.
        controlDictionaryToField("chkBasicMasterBiasEn") = New List(Of String)(New String() {"MB_EN"})
        controlDictionaryToField("chkMbPt2En") = New List(Of String)(New String() {"MB_PT2_EN"})
        controlDictionaryToField("nudMbPtAdj") = New List(Of String)(New String() {"MB_PT_ADJ"})
        controlDictionaryToField("nudMbPt2Slope") = New List(Of String)(New String() {"MB_PT2_SLOPE"})
        controlDictionaryToField("chkMbBgSelect") = New List(Of String)(New String() {"MB_BG_SEL"})
        controlDictionaryToField("chkMbRSelect") = New List(Of String)(New String() {"MB_R_SEL"})

        'Add all of the duplicates
        'for each channel
        For channel As Integer = 1 To 8
            'Name them, then add them to the lists in the next two lines, works best.
            controlDictionaryToField(String.Format("trkBasicVgaSetCh{0}", channel)) = New List(Of String)(New String() {String.Format("VGA_SET_{0}", channel)})
            controlDictionaryToField(String.Format("trkAdvVgaSetCh{0}", channel)) = New List(Of String)(New String() {String.Format("VGA_SET_{0}", channel)})
            controlDictionaryToField(String.Format("trkBasicPhaseSetCh{0}", channel)) = New List(Of String)(New String() {String.Format("PS_SET_{0}", channel)})
            controlDictionaryToField(String.Format("trkAdvPhaseSetCh{0}", channel)) = New List(Of String)(New String() {String.Format("PS_SET_{0}", channel)})
            controlDictionaryToField(String.Format("chkBasicPwdCh{0}", channel)) = New List(Of String)(New String() {String.Format("CH_PWD_{0}", channel)})
            controlDictionaryToField(String.Format("chkAdvPwdCh{0}", channel)) = New List(Of String)(New String() {String.Format("CH_PWD_{0}", channel)})
            ' The indexer is used rather than Add, so a key set twice replaces the entry instead
            ' of throwing. trkAdvVgaSetCh{n} is set twice in this loop.
            controlDictionaryToField(String.Format("trkAdvVgaSetCh{0}", channel)) = New List(Of String)(New String() {String.Format("VGA_SET_{0}", channel)})
            controlDictionaryToField(String.Format("trkAdvDriverSetMsbCh{0}", channel)) = New List(Of String)(New String() {String.Format("DR_SET_MSB_{0}", channel)})
            controlDictionaryToField(String.Format("trkAdvDriverSetLsbCh{0}", channel)) = New List(Of String)(New String() {String.Format("DR_SET_LSB_{0}", channel)})
            controlDictionaryToField(String.Format("chkAdvVga1EnCh{0}", channel)) = New List(Of String)(New String() {String.Format("VGA1_EN_{0}", channel)})
            'Should probably remove - if used, need create/use a group On/Off checkbox
            controlDictionaryToField(String.Format("chkAdvPsEnCh{0}", channel)) = New List(Of String)(New String() {String.Format("PS_EN_{0}", channel)})
            controlDictionaryToField(String.Format("chkAdvDrvEnCh{0}", channel)) = New List(Of String)(New String() {String.Format("DR_EN_{0}", channel)})
            controlDictionaryToField(String.Format("chkAdvPaEnCh{0}", channel)) = New List(Of String)(New String() {String.Format("PA_EN_{0}", channel)})

            controlDictionaryToField(String.Format("chkAdvVga1ModeCh{0}", channel)) = New List(Of String)(New String() {String.Format("VGA1_MODE_{0}", channel)})
            'Should probably remove - if used, need create/use a group On/Off checkbox
            controlDictionaryToField(String.Format("chkAdvDrvModeCh{0}", channel)) = New List(Of String)(New String() {String.Format("DR_MODE_{0}", channel)})
            controlDictionaryToField(String.Format("chkAdvChModeCh{0}", channel)) = New List(Of String)(New String() {String.Format("CH_MODE_{0}", channel)})
            controlDictionaryToField(String.Format("nudAdvPsTrimCh{0}", channel)) = New List(Of String)(New String() {String.Format("PS_TRIM_{0}", channel)})
            controlDictionaryToField(String.Format("chkAdvPsModeCh{0}", channel)) = New List(Of String)(New String() {String.Format("PS_MODE_{0}", channel)})
            controlDictionaryToField(String.Format("chkAdvPaPtatBgSelCh{0}", channel)) = New List(Of String)(New String() {String.Format("PA_PT_BG_{0}", channel)})
            'Should probably remove - if used, need create/use a group On/Off checkbox
            controlDictionaryToField(String.Format("nudAdvPaModeCh{0}", channel)) = New List(Of String)(New String() {String.Format("PA_MODE_{0}", channel)})
            'Should probably remove - if used, need create/use a group On/Off checkbox
            controlDictionaryToField(String.Format("nudAdvChanBiasCh{0}", channel)) = New List(Of String)(New String() {String.Format("CH_BIAS_{0}", channel)})
            'Should probably remove - if used, need create/use a group On/Off checkbox
            controlDictionaryToField(String.Format("nudAdvPaBiasCh{0}", channel)) = New List(Of String)(New String() {String.Format("PA_BIAS_{0}", channel)})
            controlDictionaryToField(String.Format("nudAdvDrvBiasCh{0}", channel)) = New List(Of String)(New String() {String.Format("DR_BIAS_{0}", channel)})
            controlDictionaryToField(String.Format("nudAdvPsBiasCh{0}", channel)) = New List(Of String)(New String() {String.Format("PS_BIAS_{0}", channel)})
            controlDictionaryToField(String.Format("nudAdvVga1BiasCh{0}", channel)) = New List(Of String)(New String() {String.Format("VGA1_BIAS_{0}", channel)})
        Next

        'Define All on/off buttons on the bottom
        Dim btnAll As String = "btnBasicAllChanOn"
        Dim btnNone As String = "btnBasicAllChanOff"
        Dim chanCb As String = "chkBasicPwdCh" 'append numbers 1 to 8
        AddButtonControlNamesToList(btnAll, btnNone, chanCb)

        btnAll = "btnAdvPwdOn"
        btnNone = "btnAdvPwdOff"
        chanCb = "chkAdvPwdCh" 'append numbers 1 to 8
        AddButtonControlNamesToList(btnAll, btnNone, chanCb)

        btnAll = "btnAdvVga1EnAllOn"
        btnNone = "btnAdvVga1EnAllOff"
        chanCb = "chkAdvVga1EnCh" 'append numbers 1 to 8
        AddButtonControlNamesToList(btnAll, btnNone, chanCb)

        chanCb = "chkAdvPsEnCh" 'append numbers 1 to 8
        btnAll = "btnAdvPsEnAllOn"
        btnNone = "btnAdvPsEnAllOff"
        AddButtonControlNamesToList(btnAll, btnNone, chanCb)

        btnAll = "btnAdvDrvEnAllOn"
        btnNone = "btnAdvDrvEnAllOff"
        chanCb = "chkAdvDrvEnCh" 'append numbers 1 to 8
        AddButtonControlNamesToList(btnAll, btnNone, chanCb)

        chanCb = "chkAdvPaEnCh" 'append numbers 1 to 8
        btnAll = "btnAdvPaEnAllOn"
        btnNone = "btnAdvPaEnAllOff"
        AddButtonControlNamesToList(btnAll, btnNone, chanCb)

        btnAll = "btnAdvVga1ModeAllOn"
        btnNone = "btnAdvVga1ModeAllOff"
        chanCb = "chkAdvVga1ModeCh" 'append numbers 1 to 8
        AddButtonControlNamesToList(btnAll, btnNone, chanCb)

        btnAll = "btnAdvDrvModeAllOn"
        btnNone = "btnAdvDrvModeAllOff"
        chanCb = "chkAdvDrvModeCh" 'append numbers 1 to 8
        AddButtonControlNamesToList(btnAll, btnNone, chanCb)

        btnAll = "btnAdvChModeAllOn"
        btnNone = "btnAdvChModeAllOff"
        chanCb = "chkAdvChModeCh" 'append numbers 1 to 8
        AddButtonControlNamesToList(btnAll, btnNone, chanCb)

        btnAll = "btnAdvPsModeAllOn"
        btnNone = "btnAdvPsModeAllOff"
        chanCb = "chkAdvPsModeCh" 'append numbers 1 to 8
        AddButtonControlNamesToList(btnAll, btnNone, chanCb)

        btnAll = "btnAdvPaPtatBgSelAllOn"
        btnNone = "btnAdvPaPtatBgSelAllOff"
        chanCb = "chkAdvPaPtatBgSelCh" 'append numbers 1 to 8
        AddButtonControlNamesToList(btnAll, btnNone, chanCb)

        'Define Syncronizations 
        '1)  Name the synchronization chekbox

        'Setup the synchronization control pairs.
        Dim trkAdvVgaSet_syncTrkAdvVgaSet As New controlSync("trkAdvVgaSetCh1", "VGA_SET_1")
        Dim trkAdvDriverSetMsb_syncTrkAdvDriverSetMsb As New controlSync("trkAdvDriverSetMsbCh1", "DR_SET_MSB_1")
        Dim trkAdvDriverSetLsb_syncTrkAdvDriverSetLsb As New controlSync("trkAdvDriverSetLsbCh1", "DR_SET_LSB_1")
        Dim syncChBias_syncChBias As New controlSync("nudAdvChanBiasCh1", "CH_BIAS_1")
        Dim syncPaBias_syncChBias As New controlSync("nudAdvPaBiasCh1", "PA_BIAS_1")
        Dim syncDriverBias_syncChBias As New controlSync("nudAdvDrvBiasCh1", "DR_BIAS_1")
        Dim syncPsBias_syncChBias As New controlSync("nudAdvPsBiasCh1", "PS_BIAS_1")
        Dim syncVga1Bias_syncChBias As New controlSync("nudAdvVga1BiasCh1", "VGA1_BIAS_1")
        Dim syncPsTrim_syncChBias As New controlSync("nudAdvPsTrimCh1", "PS_TRIM_1")
        Dim syncPaMode_syncChBias As New controlSync("nudAdvPaModeCh1", "PA_MODE_1")
        ' Channel 1 is already in each controlSync from its constructor, so this loop starts at 2.
        For channelNumber As Integer = 2 To 8
            '2) Add all of the control field pairs.

            trkAdvVgaSet_syncTrkAdvVgaSet.AddControlFieldPair(String.Format("trkAdvVgaSetCh{0}", channelNumber), _
                                                              String.Format("VGA_SET_{0}", channelNumber))

            trkAdvDriverSetMsb_syncTrkAdvDriverSetMsb.AddControlFieldPair(String.Format("trkAdvDriverSetMsbCh{0}", channelNumber), _
                                                              String.Format("DR_SET_MSB_{0}", channelNumber))

            trkAdvDriverSetLsb_syncTrkAdvDriverSetLsb.AddControlFieldPair(String.Format("trkAdvDriverSetLsbCh{0}", channelNumber), _
                                                              String.Format("DR_SET_LSB_{0}", channelNumber))

            syncChBias_syncChBias.AddControlFieldPair(String.Format("nudAdvChanBiasCh{0}", channelNumber), _
                                                              String.Format("CH_BIAS_{0}", channelNumber))

            syncPaBias_syncChBias.AddControlFieldPair(String.Format("nudAdvPaBiasCh{0}", channelNumber), _
                                                              String.Format("PA_BIAS_{0}", channelNumber))

            syncDriverBias_syncChBias.AddControlFieldPair(String.Format("nudAdvDrvBiasCh{0}", channelNumber), _
                                                              String.Format("DR_BIAS_{0}", channelNumber))

            syncPsBias_syncChBias.AddControlFieldPair(String.Format("nudAdvPsBiasCh{0}", channelNumber), _
                                                              String.Format("PS_BIAS_{0}", channelNumber))

            syncVga1Bias_syncChBias.AddControlFieldPair(String.Format("nudAdvVga1BiasCh{0}", channelNumber), _
                                                              String.Format("VGA1_BIAS_{0}", channelNumber))

            syncPsTrim_syncChBias.AddControlFieldPair(String.Format("nudAdvPsTrimCh{0}", channelNumber), _
                                                              String.Format("PS_TRIM_{0}", channelNumber))

            syncPaMode_syncChBias.AddControlFieldPair(String.Format("nudAdvPaModeCh{0}", channelNumber), _
                                                              String.Format("PA_MODE_{0}", channelNumber))


        Next
        '3) place one item in dictionary for each sync pair.

        controlDictionarySyncs("chkAdvVgaSync") = trkAdvVgaSet_syncTrkAdvVgaSet
        controlDictionarySyncs("chkAdvDrvMsbSync") = trkAdvDriverSetMsb_syncTrkAdvDriverSetMsb
        controlDictionarySyncs("chkAdvDrvLsbSync") = trkAdvDriverSetLsb_syncTrkAdvDriverSetLsb
        controlDictionarySyncs("chkAdvChBiasSync") = syncChBias_syncChBias
        controlDictionarySyncs("chkAdvPaBiasSync") = syncPaBias_syncChBias
        controlDictionarySyncs("chkAdvDriverBiasSync") = syncDriverBias_syncChBias
        controlDictionarySyncs("chkAdvPsBiasSync") = syncPsBias_syncChBias
        controlDictionarySyncs("chkAdvVga1BiasSync") = syncVga1Bias_syncChBias
        controlDictionarySyncs("chkAdvPsTrimSync") = syncPsTrim_syncChBias
        controlDictionarySyncs("chkAdvPaModeSync") = syncPaMode_syncChBias


        ' All sync check boxes share one CheckedChanged handler, updateControlsWithSync.
        For Each key In controlDictionarySyncs.Keys
            '   4)  Find each control and connect the action to the changed event
            '       Connect these in a dynamic way:  Another option is to find the change handler and connect the sync
            '       functions to those events.

            Dim x As CheckBox = Me.Controls.Find(key, True)(0)
            AddHandler x.CheckedChanged, AddressOf updateControlsWithSync

        Next

        ' Each pair is entered in both directions, so a change on either the Basic or the Advanced
        ' control finds its twin.
        For channelNumber As Integer = 1 To 8
            'Name them, then add them to the lists in the next two lines, works best.

            controlDictionaryDuplicates(String.Format("trkBasicPhaseSetCh{0}", channelNumber)) = New List(Of String)(New String() {String.Format("trkAdvPhaseSetCh{0}", channelNumber)})
            controlDictionaryDuplicates(String.Format("trkAdvPhaseSetCh{0}", channelNumber)) = New List(Of String)(New String() {String.Format("trkBasicPhaseSetCh{0}", channelNumber)})
            controlDictionaryDuplicates(String.Format("chkBasicPwdCh{0}", channelNumber)) = New List(Of String)(New String() {String.Format("chkAdvPwdCh{0}", channelNumber)})
            controlDictionaryDuplicates(String.Format("chkAdvPwdCh{0}", channelNumber)) = New List(Of String)(New String() {String.Format("chkBasicPwdCh{0}", channelNumber)})

        Next

    End Sub

#End Region


#End Region


End Class
