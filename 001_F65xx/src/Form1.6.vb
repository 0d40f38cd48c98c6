' Drives a device under test through the dut object from Form1. It measures the ADC for
' temperature and eight detector channels, mirrors one value across the per-channel checkboxes and
' track bars, and programs default register values and the fast beam steering lookup table. The
' measurement code finds register fields by name as properties of DUT_TYPE and sets or reads them
' through reflection. Each register access is logged through logBitFieldObj with the chip address
' selected in cbChipAddress. The measurement, defaults and lookup table routines call OpenBoard
' before touching hardware. programDeviceDefaults hands on to writeFastBeamSteeringLut after it
' succeeds, and the sync helpers set SETTING_DEFAULT_VALUES around bulk control updates before
' calling the change handlers themselves.
Imports System.Threading
Imports System.Reflection
Imports System.Globalization

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared handler for the ten measurement buttons. A single button measures one source. The
    ''' group button measures temperature and then channels 1 to 8 in order, nine measurements in
    ''' one click. For each source it pulses the source's config register as many times as its
    ''' NumericUpDown says, shows the median raw sample and, when slope and offset parse, shows
    ''' median*slope+offset.
    ''' </summary>
    Private Sub btnBasicAdcMeasTemp_Click(sender As Object, e As EventArgs) Handles btnBasicAdcMeasTemp.Click, btnBasicAdcMeasPdetCh1.Click, btnBasicAdcMeasPdetCh2.Click, btnBasicAdcMeasPdetCh3.Click, btnBasicAdcMeasPdetCh4.Click,
                                                                                    btnBasicAdcMeasPdetCh5.Click, btnBasicAdcMeasPdetCh6.Click, btnBasicAdcMeasPdetCh7.Click, btnBasicAdcMeasPdetCh8.Click,
                                                                                    btnBasicAdcMeasPdetGroup.Click
        ' Switch for the completion-flag polling in the sample loop; with False, each sample is
        ' read right after OSC_EN returns to zero, with no check of the done flag.
        Dim POLLING_ENABLED As Boolean = False
        tabBasicSensors.Focus()
        ' Values written to the bit fields through reflection: TRUE_short and FALSE_short both
        ' hold 1 and ZERO_short holds 0, so every enable write below puts 1 and every restore puts
        ' 0.
        Dim TRUE_short As UShort = 1
        Dim FALSE_short As UShort = 1
        Dim ZERO_short As UShort = 0
        Dim btn As Button = CType(sender, Button)
        ' The button is enabled again after the loop finishes and on the polling-timeout exit.
        btn.Enabled = False 'disable button so double-clicks don't have cross-thread problems
        Dim btnName As String = btn.Name
        ' Per-source settings filled in by the Select Case: the register names used for reflection
        ' (config register, completion flag, data register, and the optional oscillator, test and
        ' mux enables), plus the form controls that supply the sample count, slope and offset and
        ' receive the results.
        Dim register As String = Nothing
        Dim data_reg As String = Nothing
        Dim trim_data_reg As String = Nothing
        Dim osc_en As String = Nothing
        Dim atest_en As String = Nothing
        Dim mux_en_x As String = Nothing
        Dim digValue As TextBox = Nothing
        Dim trimValue As NumericUpDown = Nothing
        Dim slopeValue As TextBox = Nothing
        Dim offsetValue As TextBox = Nothing
        Dim convertedValue As TextBox = Nothing
        ' Value written to the source's atest enable field: 2 for channels 1, 4, 5 and 8, and 4
        ' for channels 2, 3, 6 and 7. Temperature writes no atest field.
        Dim atest_select As Byte = 0

        ' True only for the group button. The group run starts at temperature, each case sets
        ' btnName to the next source, and the channel 8 case clears DO_ONCE so the Do loop stops
        ' after that pass. For a single button DO_ONCE stays False, so the body runs once even
        ' though the case still advances btnName.
        Dim DO_ONCE As Boolean = False
        If String.Compare(btnName, "btnBasicAdcMeasPdetGroup", True) = 0 Then
            DO_ONCE = True
            btnName = "btnBasicAdcMeasTemp"
        End If
        Do
            Select Case btnName
                ' Temperature has no enables. The three enable names are set to Nothing so the
                ' enable writes before sampling and the restores after it are all skipped, and
                ' only the TEMP register is pulsed.
                Case "btnBasicAdcMeasTemp"
                    data_reg = "DATA_TEMP"
                    register = "TEMP"
                    trim_data_reg = "ADC_DONE_TEMP"

                    atest_en = Nothing
                    mux_en_x = Nothing
                    osc_en = Nothing

                    atest_select = 0

                    digValue = tbBasicAdcDigValTemp
                    slopeValue = tbBasicAdcSlopeTemp
                    offsetValue = tbBasicAdcOffsetTemp
                    convertedValue = tbBasicAdcValueTemp
                    trimValue = nudBasicAdcTempCount
                    btnName = "btnBasicAdcMeasPdetCh1"
                ' Channels come in pairs that share a test mux and data register: 1 and 2 use
                ' TEST_MUX1 and DATA_TMUX_1, 3 and 4 use TEST_MUX2, 5 and 6 use TEST_MUX3, and 7
                ' and 8 use TEST_MUX4. Every channel pulses the same TEST_MUX config register.
                Case "btnBasicAdcMeasPdetCh1"
                    osc_en = "PDET_EN_1"
                    atest_en = "PDET_ATEST_1"
                    mux_en_x = "TEST_MUX1"
                    register = "TEST_MUX"
                    atest_select = 2
                    data_reg = "DATA_TMUX_1"
                    trim_data_reg = "ADC_DONE_TMUX_1"
                    digValue = tbBasicAdcDigValPDetCh1
                    slopeValue = tbBasicAdcSlopeDetCh1
                    offsetValue = tbBasicAdcOffsetDetCh1
                    convertedValue = tbBasicAdcValueDetCh1
                    trimValue = nudBasicAdcPdetCountCh1
                    btnName = "btnBasicAdcMeasPdetCh2"
                Case "btnBasicAdcMeasPdetCh2"
                    osc_en = "PDET_EN_2"
                    atest_en = "PDET_ATEST_2"
                    mux_en_x = "TEST_MUX1"
                    register = "TEST_MUX"
                    atest_select = 4
                    data_reg = "DATA_TMUX_1"
                    trim_data_reg = "ADC_DONE_TMUX_1"
                    digValue = tbBasicAdcDigValPDetCh2
                    slopeValue = tbBasicAdcSlopeDetCh2
                    offsetValue = tbBasicAdcOffsetDetCh2
                    convertedValue = tbBasicAdcValueDetCh2
                    trimValue = nudBasicAdcPdetCountCh2
                    btnName = "btnBasicAdcMeasPdetCh3"
                Case "btnBasicAdcMeasPdetCh3"
                    osc_en = "PDET_EN_3"
                    atest_en = "PDET_ATEST_3"
                    mux_en_x = "TEST_MUX2"
                    register = "TEST_MUX"
                    atest_select = 4
                    data_reg = "DATA_TMUX_2"
                    trim_data_reg = "ADC_DONE_TMUX_2"
                    digValue = tbBasicAdcDigValPDetCh3
                    slopeValue = tbBasicAdcSlopeDetCh3
                    offsetValue = tbBasicAdcOffsetDetCh3
                    convertedValue = tbBasicAdcValueDetCh3
                    trimValue = nudBasicAdcPdetCountCh3
                    btnName = "btnBasicAdcMeasPdetCh4"
                Case "btnBasicAdcMeasPdetCh4"
                    osc_en = "PDET_EN_4"
                    atest_en = "PDET_ATEST_4"
                    mux_en_x = "TEST_MUX2"
                    register = "TEST_MUX"
                    atest_select = 2
                    data_reg = "DATA_TMUX_2"
                    trim_data_reg = "ADC_DONE_TMUX_2"
                    digValue = tbBasicAdcDigValPDetCh4
                    slopeValue = tbBasicAdcSlopeDetCh4
                    offsetValue = tbBasicAdcOffsetDetCh4
                    convertedValue = tbBasicAdcValueDetCh4
                    trimValue = nudBasicAdcPdetCountCh4
                    btnName = "btnBasicAdcMeasPdetCh5"
                Case "btnBasicAdcMeasPdetCh5"
                    osc_en = "PDET_EN_5"
                    atest_en = "PDET_ATEST_5"
                    mux_en_x = "TEST_MUX3"
                    register = "TEST_MUX"
                    atest_select = 2
                    data_reg = "DATA_TMUX_3"
                    trim_data_reg = "ADC_DONE_TMUX_3"
                    digValue = tbBasicAdcDigValPDetCh5
                    slopeValue = tbBasicAdcSlopeDetCh5
                    offsetValue = tbBasicAdcOffsetDetCh5
                    convertedValue = tbBasicAdcValueDetCh5
                    trimValue = nudBasicAdcPdetCountCh5
                    btnName = "btnBasicAdcMeasPdetCh6"
                Case "btnBasicAdcMeasPdetCh6"
                    osc_en = "PDET_EN_6"
                    atest_en = "PDET_ATEST_6"
                    mux_en_x = "TEST_MUX3"
                    register = "TEST_MUX"
                    atest_select = 4
                    data_reg = "DATA_TMUX_3"
                    trim_data_reg = "ADC_DONE_TMUX_3"
                    digValue = tbBasicAdcDigValPDetCh6
                    slopeValue = tbBasicAdcSlopeDetCh6
                    offsetValue = tbBasicAdcOffsetDetCh6
                    convertedValue = tbBasicAdcValueDetCh6
                    trimValue = nudBasicAdcPdetCountCh6
                    btnName = "btnBasicAdcMeasPdetCh7"
                Case "btnBasicAdcMeasPdetCh7"
                    osc_en = "PDET_EN_7"
                    atest_en = "PDET_ATEST_7"
                    mux_en_x = "TEST_MUX4"
                    register = "TEST_MUX"
                    atest_select = 4
                    data_reg = "DATA_TMUX_4"
                    trim_data_reg = "ADC_DONE_TMUX_4"
                    digValue = tbBasicAdcDigValPDetCh7
                    slopeValue = tbBasicAdcSlopeDetCh7
                    offsetValue = tbBasicAdcOffsetDetCh7
                    convertedValue = tbBasicAdcValueDetCh7
                    trimValue = nudBasicAdcPdetCountCh7
                    btnName = "btnBasicAdcMeasPdetCh8"
                Case "btnBasicAdcMeasPdetCh8"
                    ' Last source of the group run: clearing DO_ONCE ends the loop after this
                    ' pass, and btnName is left as it is.
                    DO_ONCE = False
                    osc_en = "PDET_EN_8"
                    atest_en = "PDET_ATEST_8"
                    mux_en_x = "TEST_MUX4"
                    register = "TEST_MUX"
                    atest_select = 2
                    data_reg = "DATA_TMUX_4"
                    trim_data_reg = "ADC_DONE_TMUX_4"
                    digValue = tbBasicAdcDigValPDetCh8
                    slopeValue = tbBasicAdcSlopeDetCh8
                    offsetValue = tbBasicAdcOffsetDetCh8
                    convertedValue = tbBasicAdcValueDetCh8
                    trimValue = nudBasicAdcPdetCountCh8
            End Select
            ' Old results are blanked before measuring. If dut is Nothing, both boxes stay empty.
            ' If slope or offset fails to parse, only the converted box stays empty.
            digValue.Text = ""
            convertedValue.Text = ""
            If Not IsNothing(dut) Then

                Dim pCfgReg As PropertyInfo
                Dim pMeasComplete As PropertyInfo
                Dim pAtestSel As PropertyInfo
                Dim accumulated_dig_value As UInteger
                Dim dig_values_array() As UShort
                Dim dig_avg_value As UInteger
                Dim pwrMonValue As UShort

                Dim forceOpenBoard As Boolean = False
                ' OpenBoard runs once per source, so a group run calls it nine times.
                OpenBoard(forceOpenBoard)

                ' Source enables are written before sampling and set back to ZERO_short after all
                ' samples (atest, then mux, then oscillator). Each write looks up the property on
                ' DUT_TYPE by name, public or not. A name that DUT_TYPE lacks makes GetProperty
                ' return Nothing, and the SetValue call then throws.
                If Not IsNothing(osc_en) Then
                    DUT_TYPE.GetProperty(osc_en, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(dut, FALSE_short)
                    logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), osc_en, FALSE_short)
                End If
                If Not IsNothing(atest_en) Then
                    DUT_TYPE.GetProperty(atest_en, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(dut, CUShort(atest_select))
                    logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), atest_en, CUShort(atest_select))
                End If
                If Not IsNothing(mux_en_x) Then
                    DUT_TYPE.GetProperty(mux_en_x, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(dut, FALSE_short)
                    logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), mux_en_x, FALSE_short)
                End If

                ' Looked up once per source and reused for every sample. Whatever its name says,
                ' pAtestSel points at the data register (data_reg) that holds each raw reading,
                ' and pMeasComplete points at the completion flag (trim_data_reg).
                pCfgReg = DUT_TYPE.GetProperty(register, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                pMeasComplete = DUT_TYPE.GetProperty(trim_data_reg, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                pAtestSel = DUT_TYPE.GetProperty(data_reg, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)

                accumulated_dig_value = 0
                ' The NumericUpDown gives the sample count N, and the array gets indices 0 to N-1,
                ' one slot per sample; for N = 5 the loop runs meas = 0 to 4.
                ReDim dig_values_array(CInt(trimValue.Value - 1))
                For meas As Integer = 0 To CInt(trimValue.Value - 1)
                    ' One sample: set the config register to 1, drive OSC_EN to 1 and back to 0,
                    ' read the data register, then clear the config register. Each write and read
                    ' is logged with the chip address selected at that moment.
                    pCfgReg.SetValue(dut, TRUE_short)
                    logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), register, TRUE_short)

                    'currently action is triggered on rising edge of sensor measurement
                    dut.OSC_EN = FALSE_short
                    logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), "OSC_EN", FALSE_short)

                    ' When polling is on, the completion flag is read up to 25 times, 2 ms apart
                    ' (about 50 ms at most), before the sample is taken. If it never reads
                    ' nonzero, a message is shown and the whole handler returns.
                    If POLLING_ENABLED Then
                        Dim measDoneFlag As Boolean = False
                        Dim enableBitReadValue As UInt16 = 0
                        For i = 1 To 25
                            enableBitReadValue = pMeasComplete.GetValue(dut)
                            logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), trim_data_reg, enableBitReadValue)
                            If enableBitReadValue > 0 Then
                                measDoneFlag = True
                                Exit For
                            End If
                            Thread.Sleep(2)
                        Next
                        If measDoneFlag = False Then
                            Using New CenteredMessageBox(Me)
                                MessageBox.Show("Unable to read sensor measurement complete bit from DUT")
                            End Using
                            btn.Enabled = True
                            Exit Sub
                        End If
                    End If

                    dut.OSC_EN = ZERO_short
                    logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), "OSC_EN", ZERO_short)
                    ' Each raw reading goes both into the array for the median and into the
                    ' running sum. The sum is a UInteger, so even 65535 samples at the UShort
                    ' maximum fit (65535 × 65535 = 4,294,836,225).
                    pwrMonValue = pAtestSel.GetValue(dut)
                    dig_values_array(meas) = pwrMonValue
                    accumulated_dig_value += pwrMonValue
                    logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.READ, Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), data_reg, dig_values_array(meas))

                    pCfgReg.SetValue(dut, ZERO_short)
                    logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), register, ZERO_short)
                Next

                ' Mean of the samples: the sum is converted to Double before dividing and then
                ' rounded to UInteger. For example, 10+12+13 = 35 over 3 gives 11.67, which is
                ' stored as 12.
                dig_avg_value = CUInt(CDbl(accumulated_dig_value) / CUInt(dig_values_array.Count))
                Array.Sort(dig_values_array)
                Dim median_value As UShort
                ' Median of the sorted samples. With an even count the two middle entries are
                ' averaged, and CUShort rounds a half to even: {10, 12, 13, 20} gives 12.5 and
                ' stores 12, while {10, 12, 14, 20} gives 13. With an odd count the middle index
                ' is Floor(count/2), for example 2 for five samples.
                If dig_values_array.Count() Mod 2 = 0 Then
                    median_value = CUShort((dig_values_array(CInt(dig_values_array.Count() / 2) - 1) + dig_values_array(CInt(dig_values_array.Count() / 2))) / 2)
                Else
                    median_value = dig_values_array(CInt(Math.Floor(dig_values_array.Count() / 2)))
                End If
                ' Enables are cleared once all samples of this source are done, so the next source
                ' in a group run, even one sharing the same mux, starts from zero.
                If Not IsNothing(atest_en) Then
                    DUT_TYPE.GetProperty(atest_en, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(dut, ZERO_short)
                    logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), atest_en, ZERO_short)
                End If
                If Not IsNothing(mux_en_x) Then
                    DUT_TYPE.GetProperty(mux_en_x, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(dut, ZERO_short)
                    logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), mux_en_x, ZERO_short)
                End If
                If Not IsNothing(osc_en) Then
                    DUT_TYPE.GetProperty(osc_en, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).SetValue(dut, ZERO_short)
                    logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), osc_en, ZERO_short)
                End If
                ' Slope and offset must use a dot as decimal separator whatever the Windows
                ' locale. Text that does not parse leaves the converted value blank.
                Dim slope As Double
                Dim offset As Double
                ' Both fields must parse for a conversion. With AllowThousands a comma is accepted
                ' as a group separator, so "1,000.5" reads as 1000.5.
                Dim parsed As Boolean = Double.TryParse(slopeValue.Text, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.InvariantCulture, slope) AndAlso Double.TryParse(offsetValue.Text, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.InvariantCulture, offset)
                ' The digital value shown is the median, not the mean. For example, median 512
                ' with slope 0.1 and offset -20 gives 31.2, shown as "31.20". The ###0.00 format
                ' keeps at least one integer digit, so 0.5 shows as "0.50".
                digValue.Text = median_value.ToString()
                If parsed Then
                    Dim convertedVal As Double = Convert.ToDouble(median_value) * slope + offset
                    convertedValue.Text = String.Format("{0:###0.00}", convertedVal)
                End If
            End If
        Loop While DO_ONCE = True

        ' Enables the clicked button again. In a group run that is the group button, which stayed
        ' disabled through all nine passes.
        btn.Enabled = True
        btn.Focus()
    End Sub

    ''' <summary>
    ''' Walks the control tree depth-first and turns on double buffering for every descendant of the
    ''' given control, though not for the control itself. It only recurses into children that have
    ''' children of their own.
    ''' </summary>
    Private Sub DoubleBufferControls(ByVal control As Control)
        'Enable double bufferering where possible to reduce screen flicker
        For Each child As Control In control.Controls
            SetDoubleBuffered(child)
            If child.Controls.Count > 0 Then
                DoubleBufferControls(child)
            End If
        Next
    End Sub

    ''' <summary>
    ''' DoubleBuffered is a protected member of Control, so NonPublic is needed in the binding flags
    ''' to find it. When the lookup returns Nothing, the control is left unchanged.
    ''' </summary>
    Private Sub SetDoubleBuffered(ByVal control As Control)
        'Enable double bufferering where possible to reduce screen flicker
        Dim doubleBufferPropertyInfo As PropertyInfo = control.GetType().GetProperty("DoubleBuffered", _
                                                                                      BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)

        If doubleBufferPropertyInfo IsNot Nothing Then doubleBufferPropertyInfo.SetValue(control, True)
    End Sub

    ''' <summary>
    ''' Puts all eight per-channel checkboxes into the given state, then calls control_ValueChanged
    ''' once for each channel. SETTING_DEFAULT_VALUES is True only while the boxes are assigned and
    ''' is False again before the handler calls. The ByRef argument is never assigned here, so the
    ''' caller's variable keeps its value.
    ''' </summary>
    Private Sub syncPwdControls(ByRef checked As Boolean)
        SETTING_DEFAULT_VALUES = True
        ' Every box is set to the master state.
        chkBasicPwdCh1.Checked = checked
        chkBasicPwdCh2.Checked = checked
        chkBasicPwdCh3.Checked = checked
        chkBasicPwdCh4.Checked = checked
        chkBasicPwdCh5.Checked = checked
        chkBasicPwdCh6.Checked = checked
        chkBasicPwdCh7.Checked = checked
        chkBasicPwdCh8.Checked = checked
        SETTING_DEFAULT_VALUES = False

        ''''any changes to the slave controls will fire their own value changed event
        ''''Therefore we need to manaully call control_ValueChanged for the master control which will update the dut
        Dim e As EventArgs = New EventArgs()
        control_ValueChanged(chkBasicPwdCh1, e)
        control_ValueChanged(chkBasicPwdCh2, e)
        control_ValueChanged(chkBasicPwdCh3, e)
        control_ValueChanged(chkBasicPwdCh4, e)
        control_ValueChanged(chkBasicPwdCh5, e)
        control_ValueChanged(chkBasicPwdCh6, e)
        control_ValueChanged(chkBasicPwdCh7, e)
        control_ValueChanged(chkBasicPwdCh8, e)

    End Sub

    ''' <summary>
    ''' Makes the same eight assignments as syncBasicGainControls but calls no handlers. Setting
    ''' TrackBar.Value outside a bar's Minimum to Maximum range throws ArgumentOutOfRangeException,
    ''' so value must fit every channel's range.
    ''' </summary>
    Private Sub updateBasicGainControlWithoutSending(ByRef value As Integer)
        SETTING_DEFAULT_VALUES = True
        trkBasicVgaSetCh1.Value = value
        trkBasicVgaSetCh2.Value = value
        trkBasicVgaSetCh3.Value = value
        trkBasicVgaSetCh4.Value = value
        trkBasicVgaSetCh5.Value = value
        trkBasicVgaSetCh6.Value = value
        trkBasicVgaSetCh7.Value = value
        trkBasicVgaSetCh8.Value = value
        SETTING_DEFAULT_VALUES = False
        ''''don't need to send updated value to dut here since we just received this 
        ''''value from the DUT
    End Sub

    ''' <summary>
    ''' After the eight gain bars are set, the handler depends on ckhBasicEnableLookupTable. If it
    ''' is checked, every channel goes through trkBasicVgaSetLookupTableSet_ValueChanged; otherwise
    ''' every channel goes through control_ValueChanged. Exactly one of the two is called for each
    ''' channel.
    ''' </summary>
    Private Sub syncBasicGainControls(ByRef value As Integer)
        SETTING_DEFAULT_VALUES = True
        trkBasicVgaSetCh1.Value = value
        trkBasicVgaSetCh2.Value = value
        trkBasicVgaSetCh3.Value = value
        trkBasicVgaSetCh4.Value = value
        trkBasicVgaSetCh5.Value = value
        trkBasicVgaSetCh6.Value = value
        trkBasicVgaSetCh7.Value = value
        trkBasicVgaSetCh8.Value = value
        SETTING_DEFAULT_VALUES = False

        ''''any changes to the slave controls will fire their own value changed event
        ''''Therefore we need to manaully call control_ValueChanged for the master control which will update the dut
        Dim e As EventArgs = New EventArgs()
        If ckhBasicEnableLookupTable.Checked Then
            trkBasicVgaSetLookupTableSet_ValueChanged(trkBasicVgaSetCh1, e)
            trkBasicVgaSetLookupTableSet_ValueChanged(trkBasicVgaSetCh2, e)
            trkBasicVgaSetLookupTableSet_ValueChanged(trkBasicVgaSetCh3, e)
            trkBasicVgaSetLookupTableSet_ValueChanged(trkBasicVgaSetCh4, e)
            trkBasicVgaSetLookupTableSet_ValueChanged(trkBasicVgaSetCh5, e)
            trkBasicVgaSetLookupTableSet_ValueChanged(trkBasicVgaSetCh6, e)
            trkBasicVgaSetLookupTableSet_ValueChanged(trkBasicVgaSetCh7, e)
            trkBasicVgaSetLookupTableSet_ValueChanged(trkBasicVgaSetCh8, e)
        Else
            control_ValueChanged(trkBasicVgaSetCh1, e)
            control_ValueChanged(trkBasicVgaSetCh2, e)
            control_ValueChanged(trkBasicVgaSetCh3, e)
            control_ValueChanged(trkBasicVgaSetCh4, e)
            control_ValueChanged(trkBasicVgaSetCh5, e)
            control_ValueChanged(trkBasicVgaSetCh6, e)
            control_ValueChanged(trkBasicVgaSetCh7, e)
            control_ValueChanged(trkBasicVgaSetCh8, e)
        End If
    End Sub

    ''' <summary>
    ''' Writes the value to sixteen track bars, the basic and the advanced phase bar of each
    ''' channel, so both views show the same phase. Only the eight basic bars are then passed to
    ''' control_ValueChanged.
    ''' </summary>
    Private Sub syncBasicPhaseControls(ByRef value As Integer)
        SETTING_DEFAULT_VALUES = True
        trkBasicPhaseSetCh1.Value = value
        trkBasicPhaseSetCh2.Value = value
        trkBasicPhaseSetCh3.Value = value
        trkBasicPhaseSetCh4.Value = value
        trkBasicPhaseSetCh5.Value = value
        trkBasicPhaseSetCh6.Value = value
        trkBasicPhaseSetCh7.Value = value
        trkBasicPhaseSetCh8.Value = value
        trkAdvPhaseSetCh1.Value = value
        trkAdvPhaseSetCh2.Value = value
        trkAdvPhaseSetCh3.Value = value
        trkAdvPhaseSetCh4.Value = value
        trkAdvPhaseSetCh5.Value = value
        trkAdvPhaseSetCh6.Value = value
        trkAdvPhaseSetCh7.Value = value
        trkAdvPhaseSetCh8.Value = value
        SETTING_DEFAULT_VALUES = False

        ''''any changes to the slave controls will fire their own value changed event
        ''''Therefore we need to manaully call control_ValueChanged for the master control which will update the dut
        Dim e As EventArgs = New EventArgs()
        control_ValueChanged(trkBasicPhaseSetCh1, e)
        control_ValueChanged(trkBasicPhaseSetCh2, e)
        control_ValueChanged(trkBasicPhaseSetCh3, e)
        control_ValueChanged(trkBasicPhaseSetCh4, e)
        control_ValueChanged(trkBasicPhaseSetCh5, e)
        control_ValueChanged(trkBasicPhaseSetCh6, e)
        control_ValueChanged(trkBasicPhaseSetCh7, e)
        control_ValueChanged(trkBasicPhaseSetCh8, e)
    End Sub

    ''' <summary>
    ''' Programs the chip's default values through dut.ProgramDeviceDefaults, logs what was written
    ''' and refreshes the form from the class values. It then writes the fast beam steering table if
    ''' chkIncludeFBS is checked. With no dut it returns without a message; with no adapter it warns
    ''' and returns before OpenBoard.
    ''' </summary>
    Private Sub programDeviceDefaults()

        If IsNothing(dut) Then Exit Sub

        'check that DUT is connected and confirm silicon version
        If Not VALID_ADAPTER_CONNECTED Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No USB Interface adapter is present." & vbCrLf & _
                           "Writing will be cancelled", "No USB Interface Adapter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If
        Dim forceOpenBoard As Boolean = False
        OpenBoard(forceOpenBoard)

        clearSyncCheckboxes()

        ' The auto-close timer stays off for the whole write. Only the success path turns it back
        ' on, and the error paths return with it still off.
        tmrAutoClose.Enabled = False
        logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), "Programming device with default values")
        Try
            Dim cur_reading As List(Of KeyValuePair(Of String, UShort))
            ' The returned list holds name/value pairs. Keys starting with REGISTER are left out
            ' of the log, and DoEvents after each entry keeps the window repainting while a long
            ' list is logged.
            cur_reading = dut.ProgramDeviceDefaults()
            For Each kvp As KeyValuePair(Of String, UShort) In cur_reading
                If Not kvp.Key.StartsWith("REGISTER") Then
                    logBitFieldObj.AddAddressedLogEntry(LogWindow.ReadWriteEnum.WRITE, Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), kvp.Key, kvp.Value)
                    Application.DoEvents()
                End If
            Next
            Application.DoEvents()
            ' Progress is shown as 98 of 100 before updateProgressBar runs on the UI thread
            ' through Invoke.
            ToolStripProgressBar.Maximum = 100
            ToolStripProgressBar.Value = 98
            Invoke(Sub() updateProgressBar())
            ToolStripSentLabel.Text = "Device Value Programmed!"
            ToolStripSentLabel.ForeColor = Color.Black
            ' Turning the clear timer off and on again restarts its interval, so the status text
            ' stays up for a full period even when an earlier run had already started the timer.
            If tmrProgressBarClear.Enabled Then
                tmrProgressBarClear.Enabled = False
            End If
            tmrProgressBarClear.Enabled = True

            ' Reached only when ProgramDeviceDefaults and all the logging finished without an
            ' exception.
            setControlsWithClassValues()

        Catch ex As Exception
            ' When the exception wraps another, only the inner message is logged and shown;
            ' otherwise the outer one is used. Both paths reset the sync GUI once the message box
            ' closes, re-enable btnSetDefaults and return, so the lookup table write is skipped.
            If Not IsNothing(ex.InnerException) Then
                logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                Using New CenteredMessageBox(Me)
                    MessageBox.Show("Exception in writing hardware" + vbCrLf + ex.InnerException.Message)
                    resetFtdiBoardSyncGui()
                End Using
                btnSetDefaults.Enabled = True
                Exit Sub
            End If
            logBitFieldObj.AddAddressedLogEntry(Convert.ToInt32(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex)), logBitFieldObj.RemoveTextUpToColon(ex.Message))
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Exception in writing hardware" + vbCrLf + ex.Message)
                resetFtdiBoardSyncGui()
            End Using
            btnSetDefaults.Enabled = True
            Exit Sub
        End Try
        tmrAutoClose.Enabled = True

        ' The lookup table is written only after the defaults succeeded and only when
        ' chkIncludeFBS is checked.
        If chkIncludeFBS.Checked Then
            writeFastBeamSteeringLut()
        End If

    End Sub

    ''' <summary>
    ''' Writes the loaded fast beam steering table (fbsLut) into the chip's lookup table memory:
    ''' entries 0 to 127 of channels 1 to 8, each with the local LUT write at the selected chip
    ''' address. An entry missing from the table stops the write before anything is sent for it.
    ''' </summary>
    Private Sub writeFastBeamSteeringLut()

        If IsNothing(dut) Then Exit Sub

        'Check for a null object before information is present
        If IsNothing(fbsLut) OrElse fbsLut.lutSize = 0 Then
            Using New CenteredMessageBox(Me)
                MessageBox.Show("No valid fast beam steering lookup table is loaded." & vbCrLf & _
                           "The fast beam steering lookup table will not be written.", "No Fast Beam Steering Lookup Table", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Using
            Exit Sub
        End If

        Dim forceOpenBoard As Boolean = False
        OpenBoard(forceOpenBoard)

        ' Read once, so every entry of the write goes to the same chip address even if the
        ' selection changes while DoEvents runs between channels.
        Dim chipAddress As Byte = Convert.ToByte(cbChipAddress.Items.Item(cbChipAddress.SelectedIndex))

        ' One progress step per channel
        ToolStripProgressBar.Value = 0
        ToolStripProgressBar.Minimum = 0
        ToolStripProgressBar.Step = 1
        ToolStripProgressBar.Maximum = 8

        ' As in programDeviceDefaults, the auto-close timer stays off while writing and is turned
        ' back on only after success.
        tmrAutoClose.Enabled = False
        logBitFieldObj.AddAddressedLogEntry(chipAddress, "Programming device with fast beam steering lookup table")
        ' 8 channels × 128 entries gives 1024 local lookup table writes. updateProgressBar is
        ' invoked at the start of each channel, before that channel's entries are written.
        For channel As Integer = 1 To 8
            Invoke(Sub() updateProgressBar())
            For lutAddress As Integer = 0 To 127
                Dim lutEntry As F65xxB_DLL.LutEntry
                ' Lookup and write sit in separate Try blocks. A bad table entry is reported as a
                ' table problem, with its channel and index, without resetting the board GUI. A
                ' failing write is logged and handled as a hardware error.
                Try
                    lutEntry = fbsLut.GetLookupTableEntry(CByte(lutAddress), CByte(channel))
                Catch ex As Exception
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show(String.Format("Invalid entry in fast beam steering lookup table: channel {0}, index {1}.", channel, lutAddress) & vbCrLf & _
                                        "Please verify the loaded lookup table contains every entry.")
                    End Using
                    Exit Sub
                End Try

                Try
                    ' An address from 0 to 127 and a channel from 1 to 8 both fit the Byte
                    ' parameters.
                    dut.WriteLutLocal(CByte(lutAddress), CByte(channel), lutEntry, chipAddress)
                Catch ex As Exception
                    ' The inner exception's message is preferred when there is one, as in
                    ' programDeviceDefaults.
                    If Not IsNothing(ex.InnerException) Then
                        logBitFieldObj.AddAddressedLogEntry(chipAddress, logBitFieldObj.RemoveTextUpToColon(ex.InnerException.Message))
                        Using New CenteredMessageBox(Me)
                            MessageBox.Show("Exception in writing hardware" + vbCrLf + ex.InnerException.Message)
                            resetFtdiBoardSyncGui()
                        End Using
                        Exit Sub
                    End If
                    logBitFieldObj.AddAddressedLogEntry(chipAddress, logBitFieldObj.RemoveTextUpToColon(ex.Message))
                    Using New CenteredMessageBox(Me)
                        MessageBox.Show("Exception in writing hardware" + vbCrLf + ex.Message)
                        resetFtdiBoardSyncGui()
                    End Using
                    Exit Sub
                End Try
            Next
            ' Logged once per completed channel. A failure midway leaves the earlier channels
            ' written and the later ones untouched, and the log shows which channels finished.
            logBitFieldObj.AddAddressedLogEntry(chipAddress, String.Format("Fast beam steering lookup table channel {0} written", channel))
            Application.DoEvents()
        Next
        tmrAutoClose.Enabled = True

        ' Sets the bar to full at the end, however far updateProgressBar advanced it.
        ToolStripProgressBar.Value = ToolStripProgressBar.Maximum
        ToolStripSentLabel.Text = "Device Value Programmed!"
        ToolStripSentLabel.ForeColor = Color.Black
        ' The clear timer is restarted the same way as in programDeviceDefaults, so the success
        ' text gets a full interval.
        If tmrProgressBarClear.Enabled Then
            tmrProgressBarClear.Enabled = False
        End If
        tmrProgressBarClear.Enabled = True

    End Sub

End Class
