Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'trkBasicPhaseSetCh3
        '
        Me.trkBasicPhaseSetCh3.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicPhaseSetCh3.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicPhaseSetCh3.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicPhaseSetCh3.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicPhaseSetCh3.SkippedValues = Nothing
        Me.trkBasicPhaseSetCh3.SkipValues = False
        Me.trkBasicPhaseSetCh3.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicPhaseSetCh3.TabIndex = 83
        Me.trkBasicPhaseSetCh3.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicPhaseSetCh3.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkBasicPhaseSetCh3.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicPhaseSetCh3.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicPhaseSetCh3.textBoxformatString = ""
        Me.trkBasicPhaseSetCh3.textBoxName = Nothing
        Me.trkBasicPhaseSetCh3.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicPhaseSetCh3.textBoxStringPrepend = ""
        Me.trkBasicPhaseSetCh3.TickInterval = 8
        Me.trkBasicPhaseSetCh3.TickOffset = 3
        Me.trkBasicPhaseSetCh3.TickThickness = 1.0!
        Me.trkBasicPhaseSetCh3.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicPhaseSetCh3.TickWidth = 7
        Me.trkBasicPhaseSetCh3.ToolTipHints = ""
        Me.trkBasicPhaseSetCh3.Value = 0
        Me.trkBasicPhaseSetCh3.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicPhaseSetCh4
        '
        Me.trkBasicPhaseSetCh4.ChangeIncrement = 1
        Me.trkBasicPhaseSetCh4.ChangeLarge = 4
        Me.trkBasicPhaseSetCh4.ChangeSmall = 1
        Me.trkBasicPhaseSetCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicPhaseSetCh4.Location = New System.Drawing.Point(417, 202)
        Me.trkBasicPhaseSetCh4.maxValue = 63
        Me.trkBasicPhaseSetCh4.minValue = 0
        Me.trkBasicPhaseSetCh4.Name = "trkBasicPhaseSetCh4"
        Me.trkBasicPhaseSetCh4.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicPhaseSetCh4.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicPhaseSetCh4.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicPhaseSetCh4.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicPhaseSetCh4.SkippedValues = Nothing
        Me.trkBasicPhaseSetCh4.SkipValues = False
        Me.trkBasicPhaseSetCh4.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicPhaseSetCh4.TabIndex = 84
        Me.trkBasicPhaseSetCh4.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicPhaseSetCh4.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkBasicPhaseSetCh4.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicPhaseSetCh4.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicPhaseSetCh4.textBoxformatString = ""
        Me.trkBasicPhaseSetCh4.textBoxName = Nothing
        Me.trkBasicPhaseSetCh4.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicPhaseSetCh4.textBoxStringPrepend = ""
        Me.trkBasicPhaseSetCh4.TickInterval = 8
        Me.trkBasicPhaseSetCh4.TickOffset = 3
        Me.trkBasicPhaseSetCh4.TickThickness = 1.0!
        Me.trkBasicPhaseSetCh4.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicPhaseSetCh4.TickWidth = 7
        Me.trkBasicPhaseSetCh4.ToolTipHints = ""
        Me.trkBasicPhaseSetCh4.Value = 0
        Me.trkBasicPhaseSetCh4.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicPhaseSetCh5
        '
        Me.trkBasicPhaseSetCh5.ChangeIncrement = 1
        Me.trkBasicPhaseSetCh5.ChangeLarge = 4
        Me.trkBasicPhaseSetCh5.ChangeSmall = 1
        Me.trkBasicPhaseSetCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicPhaseSetCh5.Location = New System.Drawing.Point(417, 247)
        Me.trkBasicPhaseSetCh5.maxValue = 63
        Me.trkBasicPhaseSetCh5.minValue = 0
        Me.trkBasicPhaseSetCh5.Name = "trkBasicPhaseSetCh5"
        Me.trkBasicPhaseSetCh5.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicPhaseSetCh5.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicPhaseSetCh5.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicPhaseSetCh5.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicPhaseSetCh5.SkippedValues = Nothing
        Me.trkBasicPhaseSetCh5.SkipValues = False
        Me.trkBasicPhaseSetCh5.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicPhaseSetCh5.TabIndex = 85
        Me.trkBasicPhaseSetCh5.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicPhaseSetCh5.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkBasicPhaseSetCh5.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicPhaseSetCh5.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicPhaseSetCh5.textBoxformatString = ""
        Me.trkBasicPhaseSetCh5.textBoxName = Nothing
        Me.trkBasicPhaseSetCh5.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicPhaseSetCh5.textBoxStringPrepend = ""
        Me.trkBasicPhaseSetCh5.TickInterval = 8
        Me.trkBasicPhaseSetCh5.TickOffset = 3
        Me.trkBasicPhaseSetCh5.TickThickness = 1.0!
        Me.trkBasicPhaseSetCh5.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicPhaseSetCh5.TickWidth = 7
        Me.trkBasicPhaseSetCh5.ToolTipHints = ""
        Me.trkBasicPhaseSetCh5.Value = 0
        Me.trkBasicPhaseSetCh5.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicPhaseSetCh6
        '
        Me.trkBasicPhaseSetCh6.ChangeIncrement = 1
        Me.trkBasicPhaseSetCh6.ChangeLarge = 4
        Me.trkBasicPhaseSetCh6.ChangeSmall = 1
        Me.trkBasicPhaseSetCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicPhaseSetCh6.Location = New System.Drawing.Point(417, 292)
        Me.trkBasicPhaseSetCh6.maxValue = 63
        Me.trkBasicPhaseSetCh6.minValue = 0
        Me.trkBasicPhaseSetCh6.Name = "trkBasicPhaseSetCh6"
        Me.trkBasicPhaseSetCh6.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicPhaseSetCh6.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicPhaseSetCh6.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicPhaseSetCh6.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicPhaseSetCh6.SkippedValues = Nothing
        Me.trkBasicPhaseSetCh6.SkipValues = False
        Me.trkBasicPhaseSetCh6.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicPhaseSetCh6.TabIndex = 86
        Me.trkBasicPhaseSetCh6.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicPhaseSetCh6.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkBasicPhaseSetCh6.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicPhaseSetCh6.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicPhaseSetCh6.textBoxformatString = ""
        Me.trkBasicPhaseSetCh6.textBoxName = Nothing
        Me.trkBasicPhaseSetCh6.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicPhaseSetCh6.textBoxStringPrepend = ""
        Me.trkBasicPhaseSetCh6.TickInterval = 8
        Me.trkBasicPhaseSetCh6.TickOffset = 3
        Me.trkBasicPhaseSetCh6.TickThickness = 1.0!
        Me.trkBasicPhaseSetCh6.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicPhaseSetCh6.TickWidth = 7
        Me.trkBasicPhaseSetCh6.ToolTipHints = ""
        Me.trkBasicPhaseSetCh6.Value = 0
        Me.trkBasicPhaseSetCh6.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicPhaseSetCh7
        '
        Me.trkBasicPhaseSetCh7.ChangeIncrement = 1
        Me.trkBasicPhaseSetCh7.ChangeLarge = 4
        Me.trkBasicPhaseSetCh7.ChangeSmall = 1
        Me.trkBasicPhaseSetCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicPhaseSetCh7.Location = New System.Drawing.Point(417, 337)
        Me.trkBasicPhaseSetCh7.maxValue = 63
        Me.trkBasicPhaseSetCh7.minValue = 0
        Me.trkBasicPhaseSetCh7.Name = "trkBasicPhaseSetCh7"
        Me.trkBasicPhaseSetCh7.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicPhaseSetCh7.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicPhaseSetCh7.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicPhaseSetCh7.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicPhaseSetCh7.SkippedValues = Nothing
        Me.trkBasicPhaseSetCh7.SkipValues = False
        Me.trkBasicPhaseSetCh7.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicPhaseSetCh7.TabIndex = 87
        Me.trkBasicPhaseSetCh7.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicPhaseSetCh7.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkBasicPhaseSetCh7.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicPhaseSetCh7.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicPhaseSetCh7.textBoxformatString = ""
        Me.trkBasicPhaseSetCh7.textBoxName = Nothing
        Me.trkBasicPhaseSetCh7.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicPhaseSetCh7.textBoxStringPrepend = ""
        Me.trkBasicPhaseSetCh7.TickInterval = 8
        Me.trkBasicPhaseSetCh7.TickOffset = 3
        Me.trkBasicPhaseSetCh7.TickThickness = 1.0!
        Me.trkBasicPhaseSetCh7.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicPhaseSetCh7.TickWidth = 7
        Me.trkBasicPhaseSetCh7.ToolTipHints = ""
        Me.trkBasicPhaseSetCh7.Value = 0
        Me.trkBasicPhaseSetCh7.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicPhaseSetCh8
        '
        Me.trkBasicPhaseSetCh8.ChangeIncrement = 1
        Me.trkBasicPhaseSetCh8.ChangeLarge = 4
        Me.trkBasicPhaseSetCh8.ChangeSmall = 1
        Me.trkBasicPhaseSetCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicPhaseSetCh8.Location = New System.Drawing.Point(417, 382)
        Me.trkBasicPhaseSetCh8.maxValue = 63
        Me.trkBasicPhaseSetCh8.minValue = 0
        Me.trkBasicPhaseSetCh8.Name = "trkBasicPhaseSetCh8"
        Me.trkBasicPhaseSetCh8.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicPhaseSetCh8.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicPhaseSetCh8.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicPhaseSetCh8.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicPhaseSetCh8.SkippedValues = Nothing
        Me.trkBasicPhaseSetCh8.SkipValues = False
        Me.trkBasicPhaseSetCh8.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicPhaseSetCh8.TabIndex = 88
        Me.trkBasicPhaseSetCh8.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicPhaseSetCh8.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkBasicPhaseSetCh8.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicPhaseSetCh8.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicPhaseSetCh8.textBoxformatString = ""
        Me.trkBasicPhaseSetCh8.textBoxName = Nothing
        Me.trkBasicPhaseSetCh8.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicPhaseSetCh8.textBoxStringPrepend = ""
        Me.trkBasicPhaseSetCh8.TickInterval = 8
        Me.trkBasicPhaseSetCh8.TickOffset = 3
        Me.trkBasicPhaseSetCh8.TickThickness = 1.0!
        Me.trkBasicPhaseSetCh8.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicPhaseSetCh8.TickWidth = 7
        Me.trkBasicPhaseSetCh8.ToolTipHints = ""
        Me.trkBasicPhaseSetCh8.Value = 0
        Me.trkBasicPhaseSetCh8.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'btnBasicAllChanOff
        '
        Me.btnBasicAllChanOff.Location = New System.Drawing.Point(69, 427)
        Me.btnBasicAllChanOff.Name = "btnBasicAllChanOff"
        Me.btnBasicAllChanOff.Size = New System.Drawing.Size(54, 23)
        Me.btnBasicAllChanOff.TabIndex = 64
        Me.btnBasicAllChanOff.Text = "All Off"
        Me.btnBasicAllChanOff.UseVisualStyleBackColor = True
        '
        'tabBasicSensors
        '
        Me.tabBasicSensors.BackColor = System.Drawing.Color.White
        Me.tabBasicSensors.Controls.Add(Me.TableLayoutPanel5)
        Me.tabBasicSensors.Location = New System.Drawing.Point(4, 22)
        Me.tabBasicSensors.Name = "tabBasicSensors"
        Me.tabBasicSensors.Padding = New System.Windows.Forms.Padding(3)
        Me.tabBasicSensors.Size = New System.Drawing.Size(705, 472)
        Me.tabBasicSensors.TabIndex = 1
        Me.tabBasicSensors.Text = "Sensors"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel5.ColumnCount = 8
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 102.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.Label22, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label23, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label24, 6, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label25, 5, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label26, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label27, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label28, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.btnBasicAdcMeasTemp, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcSlopeTemp, 4, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcOffsetTemp, 5, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcValueTemp, 6, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.btnBasicAdcMeasPdetCh1, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.btnBasicAdcMeasPdetCh2, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.btnBasicAdcMeasPdetCh3, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.btnBasicAdcMeasPdetCh4, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.btnBasicAdcMeasPdetCh5, 1, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.btnBasicAdcMeasPdetCh6, 1, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.btnBasicAdcMeasPdetCh7, 1, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.btnBasicAdcMeasPdetCh8, 1, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.Label30, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label31, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Label32, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label33, 0, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.Label34, 0, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.Label35, 0, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.Label36, 0, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcSlopeDetCh1, 4, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcSlopeDetCh2, 4, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcSlopeDetCh3, 4, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcSlopeDetCh4, 4, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcSlopeDetCh5, 4, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcSlopeDetCh6, 4, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcSlopeDetCh7, 4, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcSlopeDetCh8, 4, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcOffsetDetCh2, 5, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcOffsetDetCh1, 5, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcOffsetDetCh3, 5, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcOffsetDetCh4, 5, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcOffsetDetCh5, 5, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcOffsetDetCh6, 5, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcOffsetDetCh7, 5, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcValueDetCh1, 6, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcOffsetDetCh8, 5, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcValueDetCh3, 6, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcValueDetCh2, 6, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcValueDetCh4, 6, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcValueDetCh5, 6, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcValueDetCh6, 6, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcValueDetCh7, 6, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcValueDetCh8, 6, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.Label37, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcDigValTemp, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcDigValPDetCh1, 3, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcDigValPDetCh2, 3, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcDigValPDetCh3, 3, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcDigValPDetCh4, 3, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcDigValPDetCh5, 3, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcDigValPDetCh6, 3, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcDigValPDetCh7, 3, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.tbBasicAdcDigValPDetCh8, 3, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.Label38, 0, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.btnBasicAdcMeasPdetGroup, 1, 10)
        Me.TableLayoutPanel5.Controls.Add(Me.Label115, 7, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label116, 7, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label117, 7, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.Label118, 7, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.Label119, 7, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label120, 7, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Label121, 7, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.Label122, 7, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.Label123, 7, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.Label124, 7, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.Label138, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.nudBasicAdcTempCount, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.nudBasicAdcPdetCountCh1, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.nudBasicAdcPdetCountCh2, 2, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.nudBasicAdcPdetCountCh3, 2, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.nudBasicAdcPdetCountCh4, 2, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.nudBasicAdcPdetCountCh5, 2, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.nudBasicAdcPdetCountCh6, 2, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.nudBasicAdcPdetCountCh7, 2, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.nudBasicAdcPdetCountCh8, 2, 9)
        Me.TableLayoutPanel5.Controls.Add(Me.Label9, 3, 10)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 12
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(699, 466)
        Me.TableLayoutPanel5.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Location = New System.Drawing.Point(6, 36)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(54, 39)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Temp"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Location = New System.Drawing.Point(6, 78)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 39)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Ch1 PDet"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Location = New System.Drawing.Point(507, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 30)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Calibrated"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Location = New System.Drawing.Point(418, 3)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 30)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Offset"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Location = New System.Drawing.Point(329, 3)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(80, 30)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "Slope"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Location = New System.Drawing.Point(69, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(84, 30)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "Individual Measurement"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Location = New System.Drawing.Point(6, 3)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(54, 30)
        Me.Label28.TabIndex = 14
        Me.Label28.Text = "Channel"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnBasicAdcMeasTemp
        '
        Me.btnBasicAdcMeasTemp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBasicAdcMeasTemp.Location = New System.Drawing.Point(71, 41)
        Me.btnBasicAdcMeasTemp.Margin = New System.Windows.Forms.Padding(5)
        Me.btnBasicAdcMeasTemp.Name = "btnBasicAdcMeasTemp"
        Me.btnBasicAdcMeasTemp.Size = New System.Drawing.Size(80, 29)
        Me.btnBasicAdcMeasTemp.TabIndex = 16
        Me.btnBasicAdcMeasTemp.Text = "Measure"
        Me.btnBasicAdcMeasTemp.UseVisualStyleBackColor = True
        '
        'tbBasicAdcSlopeTemp
        '
        Me.tbBasicAdcSlopeTemp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcSlopeTemp.Location = New System.Drawing.Point(334, 44)
        Me.tbBasicAdcSlopeTemp.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcSlopeTemp.Name = "tbBasicAdcSlopeTemp"
        Me.tbBasicAdcSlopeTemp.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcSlopeTemp.TabIndex = 17
        Me.tbBasicAdcSlopeTemp.Text = "0.8245"
        Me.tbBasicAdcSlopeTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcOffsetTemp
        '
        Me.tbBasicAdcOffsetTemp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcOffsetTemp.Location = New System.Drawing.Point(423, 44)
        Me.tbBasicAdcOffsetTemp.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcOffsetTemp.MaxLength = 15
        Me.tbBasicAdcOffsetTemp.Name = "tbBasicAdcOffsetTemp"
        Me.tbBasicAdcOffsetTemp.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcOffsetTemp.TabIndex = 18
        Me.tbBasicAdcOffsetTemp.Text = "-338.5"
        Me.tbBasicAdcOffsetTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcValueTemp
        '
        Me.tbBasicAdcValueTemp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcValueTemp.Location = New System.Drawing.Point(512, 44)
        Me.tbBasicAdcValueTemp.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcValueTemp.Name = "tbBasicAdcValueTemp"
        Me.tbBasicAdcValueTemp.ReadOnly = True
        Me.tbBasicAdcValueTemp.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcValueTemp.TabIndex = 19
        Me.tbBasicAdcValueTemp.Text = "0.0"
        Me.tbBasicAdcValueTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnBasicAdcMeasPdetCh1
        '
        Me.btnBasicAdcMeasPdetCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBasicAdcMeasPdetCh1.Location = New System.Drawing.Point(71, 83)
        Me.btnBasicAdcMeasPdetCh1.Margin = New System.Windows.Forms.Padding(5)
        Me.btnBasicAdcMeasPdetCh1.Name = "btnBasicAdcMeasPdetCh1"
        Me.btnBasicAdcMeasPdetCh1.Size = New System.Drawing.Size(80, 29)
        Me.btnBasicAdcMeasPdetCh1.TabIndex = 20
        Me.btnBasicAdcMeasPdetCh1.Text = "Measure"
        Me.btnBasicAdcMeasPdetCh1.UseVisualStyleBackColor = True
        '
        'btnBasicAdcMeasPdetCh2
        '
        Me.btnBasicAdcMeasPdetCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBasicAdcMeasPdetCh2.Location = New System.Drawing.Point(71, 125)
        Me.btnBasicAdcMeasPdetCh2.Margin = New System.Windows.Forms.Padding(5)
        Me.btnBasicAdcMeasPdetCh2.Name = "btnBasicAdcMeasPdetCh2"
        Me.btnBasicAdcMeasPdetCh2.Size = New System.Drawing.Size(80, 29)
        Me.btnBasicAdcMeasPdetCh2.TabIndex = 21
        Me.btnBasicAdcMeasPdetCh2.Text = "Measure"
        Me.btnBasicAdcMeasPdetCh2.UseVisualStyleBackColor = True
        '
        'btnBasicAdcMeasPdetCh3
        '
        Me.btnBasicAdcMeasPdetCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBasicAdcMeasPdetCh3.Location = New System.Drawing.Point(71, 167)
        Me.btnBasicAdcMeasPdetCh3.Margin = New System.Windows.Forms.Padding(5)
        Me.btnBasicAdcMeasPdetCh3.Name = "btnBasicAdcMeasPdetCh3"
        Me.btnBasicAdcMeasPdetCh3.Size = New System.Drawing.Size(80, 29)
        Me.btnBasicAdcMeasPdetCh3.TabIndex = 22
        Me.btnBasicAdcMeasPdetCh3.Text = "Measure"
        Me.btnBasicAdcMeasPdetCh3.UseVisualStyleBackColor = True
        '
        'btnBasicAdcMeasPdetCh4
        '
        Me.btnBasicAdcMeasPdetCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBasicAdcMeasPdetCh4.Location = New System.Drawing.Point(71, 209)
        Me.btnBasicAdcMeasPdetCh4.Margin = New System.Windows.Forms.Padding(5)
        Me.btnBasicAdcMeasPdetCh4.Name = "btnBasicAdcMeasPdetCh4"
        Me.btnBasicAdcMeasPdetCh4.Size = New System.Drawing.Size(80, 29)
        Me.btnBasicAdcMeasPdetCh4.TabIndex = 23
        Me.btnBasicAdcMeasPdetCh4.Text = "Measure"
        Me.btnBasicAdcMeasPdetCh4.UseVisualStyleBackColor = True
        '
        'btnBasicAdcMeasPdetCh5
        '
        Me.btnBasicAdcMeasPdetCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBasicAdcMeasPdetCh5.Location = New System.Drawing.Point(71, 251)
        Me.btnBasicAdcMeasPdetCh5.Margin = New System.Windows.Forms.Padding(5)
        Me.btnBasicAdcMeasPdetCh5.Name = "btnBasicAdcMeasPdetCh5"
        Me.btnBasicAdcMeasPdetCh5.Size = New System.Drawing.Size(80, 29)
        Me.btnBasicAdcMeasPdetCh5.TabIndex = 24
        Me.btnBasicAdcMeasPdetCh5.Text = "Measure"
        Me.btnBasicAdcMeasPdetCh5.UseVisualStyleBackColor = True
        '
        'btnBasicAdcMeasPdetCh6
        '
        Me.btnBasicAdcMeasPdetCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBasicAdcMeasPdetCh6.Location = New System.Drawing.Point(71, 293)
        Me.btnBasicAdcMeasPdetCh6.Margin = New System.Windows.Forms.Padding(5)
        Me.btnBasicAdcMeasPdetCh6.Name = "btnBasicAdcMeasPdetCh6"
        Me.btnBasicAdcMeasPdetCh6.Size = New System.Drawing.Size(80, 29)
        Me.btnBasicAdcMeasPdetCh6.TabIndex = 25
        Me.btnBasicAdcMeasPdetCh6.Text = "Measure"
        Me.btnBasicAdcMeasPdetCh6.UseVisualStyleBackColor = True
        '
        'btnBasicAdcMeasPdetCh7
        '
        Me.btnBasicAdcMeasPdetCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBasicAdcMeasPdetCh7.Location = New System.Drawing.Point(71, 335)
        Me.btnBasicAdcMeasPdetCh7.Margin = New System.Windows.Forms.Padding(5)
        Me.btnBasicAdcMeasPdetCh7.Name = "btnBasicAdcMeasPdetCh7"
        Me.btnBasicAdcMeasPdetCh7.Size = New System.Drawing.Size(80, 29)
        Me.btnBasicAdcMeasPdetCh7.TabIndex = 26
        Me.btnBasicAdcMeasPdetCh7.Text = "Measure"
        Me.btnBasicAdcMeasPdetCh7.UseVisualStyleBackColor = True
        '
        'btnBasicAdcMeasPdetCh8
        '
        Me.btnBasicAdcMeasPdetCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBasicAdcMeasPdetCh8.Location = New System.Drawing.Point(71, 377)
        Me.btnBasicAdcMeasPdetCh8.Margin = New System.Windows.Forms.Padding(5)
        Me.btnBasicAdcMeasPdetCh8.Name = "btnBasicAdcMeasPdetCh8"
        Me.btnBasicAdcMeasPdetCh8.Size = New System.Drawing.Size(80, 29)
        Me.btnBasicAdcMeasPdetCh8.TabIndex = 27
        Me.btnBasicAdcMeasPdetCh8.Text = "Measure"
        Me.btnBasicAdcMeasPdetCh8.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label30.Location = New System.Drawing.Point(6, 120)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(54, 39)
        Me.Label30.TabIndex = 28
        Me.Label30.Text = "Ch2 PDet"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Location = New System.Drawing.Point(6, 204)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(54, 39)
        Me.Label31.TabIndex = 29
        Me.Label31.Text = "Ch4 PDet"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Location = New System.Drawing.Point(6, 162)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(54, 39)
        Me.Label32.TabIndex = 30
        Me.Label32.Text = "Ch3 PDet"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Location = New System.Drawing.Point(6, 246)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(54, 39)
        Me.Label33.TabIndex = 31
        Me.Label33.Text = "Ch5 PDet"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.Location = New System.Drawing.Point(6, 288)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(54, 39)
        Me.Label34.TabIndex = 32
        Me.Label34.Text = "Ch6 PDet"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Location = New System.Drawing.Point(6, 330)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(54, 39)
        Me.Label35.TabIndex = 33
        Me.Label35.Text = "Ch7 PDet"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Location = New System.Drawing.Point(6, 372)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(54, 39)
        Me.Label36.TabIndex = 34
        Me.Label36.Text = "Ch8 PDet"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbBasicAdcSlopeDetCh1
        '
        Me.tbBasicAdcSlopeDetCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcSlopeDetCh1.Location = New System.Drawing.Point(334, 86)
        Me.tbBasicAdcSlopeDetCh1.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcSlopeDetCh1.Name = "tbBasicAdcSlopeDetCh1"
        Me.tbBasicAdcSlopeDetCh1.ReadOnly = True
        Me.tbBasicAdcSlopeDetCh1.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcSlopeDetCh1.TabIndex = 36
        Me.tbBasicAdcSlopeDetCh1.Text = "1.0"
        Me.tbBasicAdcSlopeDetCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcSlopeDetCh2
        '
        Me.tbBasicAdcSlopeDetCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcSlopeDetCh2.Location = New System.Drawing.Point(334, 128)
        Me.tbBasicAdcSlopeDetCh2.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcSlopeDetCh2.Name = "tbBasicAdcSlopeDetCh2"
        Me.tbBasicAdcSlopeDetCh2.ReadOnly = True
        Me.tbBasicAdcSlopeDetCh2.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcSlopeDetCh2.TabIndex = 37
        Me.tbBasicAdcSlopeDetCh2.Text = "1.0"
        Me.tbBasicAdcSlopeDetCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcSlopeDetCh3
        '
        Me.tbBasicAdcSlopeDetCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcSlopeDetCh3.Location = New System.Drawing.Point(334, 170)
        Me.tbBasicAdcSlopeDetCh3.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcSlopeDetCh3.Name = "tbBasicAdcSlopeDetCh3"
        Me.tbBasicAdcSlopeDetCh3.ReadOnly = True
        Me.tbBasicAdcSlopeDetCh3.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcSlopeDetCh3.TabIndex = 38
        Me.tbBasicAdcSlopeDetCh3.Text = "1.0"
        Me.tbBasicAdcSlopeDetCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcSlopeDetCh4
        '
        Me.tbBasicAdcSlopeDetCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcSlopeDetCh4.Location = New System.Drawing.Point(334, 212)
        Me.tbBasicAdcSlopeDetCh4.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcSlopeDetCh4.Name = "tbBasicAdcSlopeDetCh4"
        Me.tbBasicAdcSlopeDetCh4.ReadOnly = True
        Me.tbBasicAdcSlopeDetCh4.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcSlopeDetCh4.TabIndex = 39
        Me.tbBasicAdcSlopeDetCh4.Text = "1.0"
        Me.tbBasicAdcSlopeDetCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcSlopeDetCh5
        '
        Me.tbBasicAdcSlopeDetCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcSlopeDetCh5.Location = New System.Drawing.Point(334, 254)
        Me.tbBasicAdcSlopeDetCh5.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcSlopeDetCh5.Name = "tbBasicAdcSlopeDetCh5"
        Me.tbBasicAdcSlopeDetCh5.ReadOnly = True
        Me.tbBasicAdcSlopeDetCh5.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcSlopeDetCh5.TabIndex = 40
        Me.tbBasicAdcSlopeDetCh5.Text = "1.0"
        Me.tbBasicAdcSlopeDetCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcSlopeDetCh6
        '
        Me.tbBasicAdcSlopeDetCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcSlopeDetCh6.Location = New System.Drawing.Point(334, 296)
        Me.tbBasicAdcSlopeDetCh6.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcSlopeDetCh6.Name = "tbBasicAdcSlopeDetCh6"
        Me.tbBasicAdcSlopeDetCh6.ReadOnly = True
        Me.tbBasicAdcSlopeDetCh6.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcSlopeDetCh6.TabIndex = 41
        Me.tbBasicAdcSlopeDetCh6.Text = "1.0"
        Me.tbBasicAdcSlopeDetCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcSlopeDetCh7
        '
        Me.tbBasicAdcSlopeDetCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcSlopeDetCh7.Location = New System.Drawing.Point(334, 338)
        Me.tbBasicAdcSlopeDetCh7.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcSlopeDetCh7.Name = "tbBasicAdcSlopeDetCh7"
        Me.tbBasicAdcSlopeDetCh7.ReadOnly = True
        Me.tbBasicAdcSlopeDetCh7.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcSlopeDetCh7.TabIndex = 42
        Me.tbBasicAdcSlopeDetCh7.Text = "1.0"
        Me.tbBasicAdcSlopeDetCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcSlopeDetCh8
        '
        Me.tbBasicAdcSlopeDetCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcSlopeDetCh8.Location = New System.Drawing.Point(334, 380)
        Me.tbBasicAdcSlopeDetCh8.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcSlopeDetCh8.Name = "tbBasicAdcSlopeDetCh8"
        Me.tbBasicAdcSlopeDetCh8.ReadOnly = True
        Me.tbBasicAdcSlopeDetCh8.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcSlopeDetCh8.TabIndex = 43
        Me.tbBasicAdcSlopeDetCh8.Text = "1.0"
        Me.tbBasicAdcSlopeDetCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcOffsetDetCh2
        '
        Me.tbBasicAdcOffsetDetCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcOffsetDetCh2.Location = New System.Drawing.Point(423, 128)
        Me.tbBasicAdcOffsetDetCh2.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcOffsetDetCh2.Name = "tbBasicAdcOffsetDetCh2"
        Me.tbBasicAdcOffsetDetCh2.ReadOnly = True
        Me.tbBasicAdcOffsetDetCh2.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcOffsetDetCh2.TabIndex = 44
        Me.tbBasicAdcOffsetDetCh2.Text = "0"
        Me.tbBasicAdcOffsetDetCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcOffsetDetCh1
        '
        Me.tbBasicAdcOffsetDetCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcOffsetDetCh1.Location = New System.Drawing.Point(423, 86)
        Me.tbBasicAdcOffsetDetCh1.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcOffsetDetCh1.Name = "tbBasicAdcOffsetDetCh1"
        Me.tbBasicAdcOffsetDetCh1.ReadOnly = True
        Me.tbBasicAdcOffsetDetCh1.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcOffsetDetCh1.TabIndex = 45
        Me.tbBasicAdcOffsetDetCh1.Text = "0"
        Me.tbBasicAdcOffsetDetCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcOffsetDetCh3
        '
        Me.tbBasicAdcOffsetDetCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcOffsetDetCh3.Location = New System.Drawing.Point(423, 170)
        Me.tbBasicAdcOffsetDetCh3.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcOffsetDetCh3.Name = "tbBasicAdcOffsetDetCh3"
        Me.tbBasicAdcOffsetDetCh3.ReadOnly = True
        Me.tbBasicAdcOffsetDetCh3.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcOffsetDetCh3.TabIndex = 46
        Me.tbBasicAdcOffsetDetCh3.Text = "0"
        Me.tbBasicAdcOffsetDetCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcOffsetDetCh4
        '
        Me.tbBasicAdcOffsetDetCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcOffsetDetCh4.Location = New System.Drawing.Point(423, 212)
        Me.tbBasicAdcOffsetDetCh4.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcOffsetDetCh4.Name = "tbBasicAdcOffsetDetCh4"
        Me.tbBasicAdcOffsetDetCh4.ReadOnly = True
        Me.tbBasicAdcOffsetDetCh4.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcOffsetDetCh4.TabIndex = 47
        Me.tbBasicAdcOffsetDetCh4.Text = "0"
        Me.tbBasicAdcOffsetDetCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcOffsetDetCh5
        '
        Me.tbBasicAdcOffsetDetCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcOffsetDetCh5.Location = New System.Drawing.Point(423, 254)
        Me.tbBasicAdcOffsetDetCh5.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcOffsetDetCh5.Name = "tbBasicAdcOffsetDetCh5"
        Me.tbBasicAdcOffsetDetCh5.ReadOnly = True
        Me.tbBasicAdcOffsetDetCh5.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcOffsetDetCh5.TabIndex = 48
        Me.tbBasicAdcOffsetDetCh5.Text = "0"
        Me.tbBasicAdcOffsetDetCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcOffsetDetCh6
        '
        Me.tbBasicAdcOffsetDetCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcOffsetDetCh6.Location = New System.Drawing.Point(423, 296)
        Me.tbBasicAdcOffsetDetCh6.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcOffsetDetCh6.Name = "tbBasicAdcOffsetDetCh6"
        Me.tbBasicAdcOffsetDetCh6.ReadOnly = True
        Me.tbBasicAdcOffsetDetCh6.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcOffsetDetCh6.TabIndex = 49
        Me.tbBasicAdcOffsetDetCh6.Text = "0"
        Me.tbBasicAdcOffsetDetCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcOffsetDetCh7
        '
        Me.tbBasicAdcOffsetDetCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcOffsetDetCh7.Location = New System.Drawing.Point(423, 338)
        Me.tbBasicAdcOffsetDetCh7.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcOffsetDetCh7.Name = "tbBasicAdcOffsetDetCh7"
        Me.tbBasicAdcOffsetDetCh7.ReadOnly = True
        Me.tbBasicAdcOffsetDetCh7.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcOffsetDetCh7.TabIndex = 50
        Me.tbBasicAdcOffsetDetCh7.Text = "0"
        Me.tbBasicAdcOffsetDetCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcValueDetCh1
        '
        Me.tbBasicAdcValueDetCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcValueDetCh1.Location = New System.Drawing.Point(512, 86)
        Me.tbBasicAdcValueDetCh1.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcValueDetCh1.Name = "tbBasicAdcValueDetCh1"
        Me.tbBasicAdcValueDetCh1.ReadOnly = True
        Me.tbBasicAdcValueDetCh1.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcValueDetCh1.TabIndex = 51
        Me.tbBasicAdcValueDetCh1.Text = "0.0"
        Me.tbBasicAdcValueDetCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcOffsetDetCh8
        '
        Me.tbBasicAdcOffsetDetCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcOffsetDetCh8.Location = New System.Drawing.Point(423, 380)
        Me.tbBasicAdcOffsetDetCh8.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcOffsetDetCh8.Name = "tbBasicAdcOffsetDetCh8"
        Me.tbBasicAdcOffsetDetCh8.ReadOnly = True
        Me.tbBasicAdcOffsetDetCh8.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcOffsetDetCh8.TabIndex = 52
        Me.tbBasicAdcOffsetDetCh8.Text = "0"
        Me.tbBasicAdcOffsetDetCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcValueDetCh3
        '
        Me.tbBasicAdcValueDetCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcValueDetCh3.Location = New System.Drawing.Point(512, 170)
        Me.tbBasicAdcValueDetCh3.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcValueDetCh3.Name = "tbBasicAdcValueDetCh3"
        Me.tbBasicAdcValueDetCh3.ReadOnly = True
        Me.tbBasicAdcValueDetCh3.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcValueDetCh3.TabIndex = 53
        Me.tbBasicAdcValueDetCh3.Text = "0.0"
        Me.tbBasicAdcValueDetCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcValueDetCh2
        '
        Me.tbBasicAdcValueDetCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcValueDetCh2.Location = New System.Drawing.Point(512, 128)
        Me.tbBasicAdcValueDetCh2.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcValueDetCh2.Name = "tbBasicAdcValueDetCh2"
        Me.tbBasicAdcValueDetCh2.ReadOnly = True
        Me.tbBasicAdcValueDetCh2.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcValueDetCh2.TabIndex = 54
        Me.tbBasicAdcValueDetCh2.Text = "0.0"
        Me.tbBasicAdcValueDetCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcValueDetCh4
        '
        Me.tbBasicAdcValueDetCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcValueDetCh4.Location = New System.Drawing.Point(512, 212)
        Me.tbBasicAdcValueDetCh4.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcValueDetCh4.Name = "tbBasicAdcValueDetCh4"
        Me.tbBasicAdcValueDetCh4.ReadOnly = True
        Me.tbBasicAdcValueDetCh4.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcValueDetCh4.TabIndex = 55
        Me.tbBasicAdcValueDetCh4.Text = "0.0"
        Me.tbBasicAdcValueDetCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcValueDetCh5
        '
        Me.tbBasicAdcValueDetCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcValueDetCh5.Location = New System.Drawing.Point(512, 254)
        Me.tbBasicAdcValueDetCh5.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcValueDetCh5.Name = "tbBasicAdcValueDetCh5"
        Me.tbBasicAdcValueDetCh5.ReadOnly = True
        Me.tbBasicAdcValueDetCh5.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcValueDetCh5.TabIndex = 56
        Me.tbBasicAdcValueDetCh5.Text = "0.0"
        Me.tbBasicAdcValueDetCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcValueDetCh6
        '
        Me.tbBasicAdcValueDetCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcValueDetCh6.Location = New System.Drawing.Point(512, 296)
        Me.tbBasicAdcValueDetCh6.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcValueDetCh6.Name = "tbBasicAdcValueDetCh6"
        Me.tbBasicAdcValueDetCh6.ReadOnly = True
        Me.tbBasicAdcValueDetCh6.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcValueDetCh6.TabIndex = 57
        Me.tbBasicAdcValueDetCh6.Text = "0.0"
        Me.tbBasicAdcValueDetCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcValueDetCh7
        '
        Me.tbBasicAdcValueDetCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcValueDetCh7.Location = New System.Drawing.Point(512, 338)
        Me.tbBasicAdcValueDetCh7.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcValueDetCh7.Name = "tbBasicAdcValueDetCh7"
        Me.tbBasicAdcValueDetCh7.ReadOnly = True
        Me.tbBasicAdcValueDetCh7.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcValueDetCh7.TabIndex = 58
        Me.tbBasicAdcValueDetCh7.Text = "0.0"
        Me.tbBasicAdcValueDetCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcValueDetCh8
        '
        Me.tbBasicAdcValueDetCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcValueDetCh8.Location = New System.Drawing.Point(512, 380)
        Me.tbBasicAdcValueDetCh8.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcValueDetCh8.Name = "tbBasicAdcValueDetCh8"
        Me.tbBasicAdcValueDetCh8.ReadOnly = True
        Me.tbBasicAdcValueDetCh8.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcValueDetCh8.TabIndex = 59
        Me.tbBasicAdcValueDetCh8.Text = "0.0"
        Me.tbBasicAdcValueDetCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Location = New System.Drawing.Point(240, 3)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 30)
        Me.Label37.TabIndex = 60
        Me.Label37.Text = "Uncalibrated"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbBasicAdcDigValTemp
        '
        Me.tbBasicAdcDigValTemp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcDigValTemp.Location = New System.Drawing.Point(245, 44)
        Me.tbBasicAdcDigValTemp.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcDigValTemp.Name = "tbBasicAdcDigValTemp"
        Me.tbBasicAdcDigValTemp.ReadOnly = True
        Me.tbBasicAdcDigValTemp.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcDigValTemp.TabIndex = 61
        Me.tbBasicAdcDigValTemp.Text = "0"
        Me.tbBasicAdcDigValTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcDigValPDetCh1
        '
        Me.tbBasicAdcDigValPDetCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcDigValPDetCh1.Location = New System.Drawing.Point(245, 86)
        Me.tbBasicAdcDigValPDetCh1.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcDigValPDetCh1.Name = "tbBasicAdcDigValPDetCh1"
        Me.tbBasicAdcDigValPDetCh1.ReadOnly = True
        Me.tbBasicAdcDigValPDetCh1.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcDigValPDetCh1.TabIndex = 62
        Me.tbBasicAdcDigValPDetCh1.Text = "0"
        Me.tbBasicAdcDigValPDetCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcDigValPDetCh2
        '
        Me.tbBasicAdcDigValPDetCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcDigValPDetCh2.Location = New System.Drawing.Point(245, 128)
        Me.tbBasicAdcDigValPDetCh2.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcDigValPDetCh2.Name = "tbBasicAdcDigValPDetCh2"
        Me.tbBasicAdcDigValPDetCh2.ReadOnly = True
        Me.tbBasicAdcDigValPDetCh2.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcDigValPDetCh2.TabIndex = 63
        Me.tbBasicAdcDigValPDetCh2.Text = "0"
        Me.tbBasicAdcDigValPDetCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcDigValPDetCh3
        '
        Me.tbBasicAdcDigValPDetCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcDigValPDetCh3.Location = New System.Drawing.Point(245, 170)
        Me.tbBasicAdcDigValPDetCh3.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcDigValPDetCh3.Name = "tbBasicAdcDigValPDetCh3"
        Me.tbBasicAdcDigValPDetCh3.ReadOnly = True
        Me.tbBasicAdcDigValPDetCh3.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcDigValPDetCh3.TabIndex = 64
        Me.tbBasicAdcDigValPDetCh3.Text = "0"
        Me.tbBasicAdcDigValPDetCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcDigValPDetCh4
        '
        Me.tbBasicAdcDigValPDetCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcDigValPDetCh4.Location = New System.Drawing.Point(245, 212)
        Me.tbBasicAdcDigValPDetCh4.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcDigValPDetCh4.Name = "tbBasicAdcDigValPDetCh4"
        Me.tbBasicAdcDigValPDetCh4.ReadOnly = True
        Me.tbBasicAdcDigValPDetCh4.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcDigValPDetCh4.TabIndex = 65
        Me.tbBasicAdcDigValPDetCh4.Text = "0"
        Me.tbBasicAdcDigValPDetCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcDigValPDetCh5
        '
        Me.tbBasicAdcDigValPDetCh5.Dock = System.Windows.Forms.DockStyle.Fill

    End Sub

End Class
