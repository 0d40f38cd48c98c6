Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Me.trkAdvDriverSetLsbCh6.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetLsbCh6.SkippedValues = Nothing
        Me.trkAdvDriverSetLsbCh6.SkipValues = False
        Me.trkAdvDriverSetLsbCh6.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetLsbCh6.TabIndex = 106
        Me.trkAdvDriverSetLsbCh6.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetLsbCh6.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetLsbCh6.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetLsbCh6.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetLsbCh6.textBoxformatString = ""
        Me.trkAdvDriverSetLsbCh6.textBoxName = Nothing
        Me.trkAdvDriverSetLsbCh6.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetLsbCh6.textBoxStringPrepend = ""
        Me.trkAdvDriverSetLsbCh6.TickInterval = 1
        Me.trkAdvDriverSetLsbCh6.TickOffset = 3
        Me.trkAdvDriverSetLsbCh6.TickThickness = 1.0!
        Me.trkAdvDriverSetLsbCh6.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetLsbCh6.TickWidth = 7
        Me.trkAdvDriverSetLsbCh6.ToolTipHints = ""
        Me.trkAdvDriverSetLsbCh6.Value = 0
        Me.trkAdvDriverSetLsbCh6.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvPhaseSetCh6
        '
        Me.trkAdvPhaseSetCh6.ChangeIncrement = 1
        Me.trkAdvPhaseSetCh6.ChangeLarge = 4
        Me.trkAdvPhaseSetCh6.ChangeSmall = 1
        Me.trkAdvPhaseSetCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvPhaseSetCh6.Location = New System.Drawing.Point(510, 239)
        Me.trkAdvPhaseSetCh6.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvPhaseSetCh6.maxValue = 63
        Me.trkAdvPhaseSetCh6.minValue = 0
        Me.trkAdvPhaseSetCh6.Name = "trkAdvPhaseSetCh6"
        Me.trkAdvPhaseSetCh6.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvPhaseSetCh6.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvPhaseSetCh6.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvPhaseSetCh6.Size = New System.Drawing.Size(177, 31)
        Me.trkAdvPhaseSetCh6.SkippedValues = Nothing
        Me.trkAdvPhaseSetCh6.SkipValues = False
        Me.trkAdvPhaseSetCh6.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvPhaseSetCh6.TabIndex = 107
        Me.trkAdvPhaseSetCh6.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvPhaseSetCh6.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvPhaseSetCh6.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvPhaseSetCh6.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvPhaseSetCh6.textBoxformatString = ""
        Me.trkAdvPhaseSetCh6.textBoxName = Nothing
        Me.trkAdvPhaseSetCh6.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvPhaseSetCh6.textBoxStringPrepend = ""
        Me.trkAdvPhaseSetCh6.TickInterval = 8
        Me.trkAdvPhaseSetCh6.TickOffset = 3
        Me.trkAdvPhaseSetCh6.TickThickness = 1.0!
        Me.trkAdvPhaseSetCh6.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvPhaseSetCh6.TickWidth = 7
        Me.trkAdvPhaseSetCh6.ToolTipHints = ""
        Me.trkAdvPhaseSetCh6.Value = 0
        Me.trkAdvPhaseSetCh6.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvPhaseSetCh7
        '
        Me.trkAdvPhaseSetCh7.ChangeIncrement = 1
        Me.trkAdvPhaseSetCh7.ChangeLarge = 4
        Me.trkAdvPhaseSetCh7.ChangeSmall = 1
        Me.trkAdvPhaseSetCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvPhaseSetCh7.Location = New System.Drawing.Point(510, 273)
        Me.trkAdvPhaseSetCh7.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvPhaseSetCh7.maxValue = 63
        Me.trkAdvPhaseSetCh7.minValue = 0
        Me.trkAdvPhaseSetCh7.Name = "trkAdvPhaseSetCh7"
        Me.trkAdvPhaseSetCh7.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvPhaseSetCh7.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvPhaseSetCh7.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvPhaseSetCh7.Size = New System.Drawing.Size(177, 31)
        Me.trkAdvPhaseSetCh7.SkippedValues = Nothing
        Me.trkAdvPhaseSetCh7.SkipValues = False
        Me.trkAdvPhaseSetCh7.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvPhaseSetCh7.TabIndex = 108
        Me.trkAdvPhaseSetCh7.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvPhaseSetCh7.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvPhaseSetCh7.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvPhaseSetCh7.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvPhaseSetCh7.textBoxformatString = ""
        Me.trkAdvPhaseSetCh7.textBoxName = Nothing
        Me.trkAdvPhaseSetCh7.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvPhaseSetCh7.textBoxStringPrepend = ""
        Me.trkAdvPhaseSetCh7.TickInterval = 8
        Me.trkAdvPhaseSetCh7.TickOffset = 3
        Me.trkAdvPhaseSetCh7.TickThickness = 1.0!
        Me.trkAdvPhaseSetCh7.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvPhaseSetCh7.TickWidth = 7
        Me.trkAdvPhaseSetCh7.ToolTipHints = ""
        Me.trkAdvPhaseSetCh7.Value = 0
        Me.trkAdvPhaseSetCh7.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetLsbCh7
        '
        Me.trkAdvDriverSetLsbCh7.ChangeIncrement = 1
        Me.trkAdvDriverSetLsbCh7.ChangeLarge = 1
        Me.trkAdvDriverSetLsbCh7.ChangeSmall = 1
        Me.trkAdvDriverSetLsbCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetLsbCh7.Location = New System.Drawing.Point(391, 273)
        Me.trkAdvDriverSetLsbCh7.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetLsbCh7.maxValue = 3
        Me.trkAdvDriverSetLsbCh7.minValue = 0
        Me.trkAdvDriverSetLsbCh7.Name = "trkAdvDriverSetLsbCh7"
        Me.trkAdvDriverSetLsbCh7.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh7.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetLsbCh7.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh7.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetLsbCh7.SkippedValues = Nothing
        Me.trkAdvDriverSetLsbCh7.SkipValues = False
        Me.trkAdvDriverSetLsbCh7.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetLsbCh7.TabIndex = 109
        Me.trkAdvDriverSetLsbCh7.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetLsbCh7.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetLsbCh7.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetLsbCh7.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetLsbCh7.textBoxformatString = ""
        Me.trkAdvDriverSetLsbCh7.textBoxName = Nothing
        Me.trkAdvDriverSetLsbCh7.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetLsbCh7.textBoxStringPrepend = ""
        Me.trkAdvDriverSetLsbCh7.TickInterval = 1
        Me.trkAdvDriverSetLsbCh7.TickOffset = 3
        Me.trkAdvDriverSetLsbCh7.TickThickness = 1.0!
        Me.trkAdvDriverSetLsbCh7.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetLsbCh7.TickWidth = 7
        Me.trkAdvDriverSetLsbCh7.ToolTipHints = ""
        Me.trkAdvDriverSetLsbCh7.Value = 0
        Me.trkAdvDriverSetLsbCh7.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetLsbCh8
        '
        Me.trkAdvDriverSetLsbCh8.ChangeIncrement = 1
        Me.trkAdvDriverSetLsbCh8.ChangeLarge = 1
        Me.trkAdvDriverSetLsbCh8.ChangeSmall = 1
        Me.trkAdvDriverSetLsbCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetLsbCh8.Location = New System.Drawing.Point(391, 307)
        Me.trkAdvDriverSetLsbCh8.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetLsbCh8.maxValue = 3
        Me.trkAdvDriverSetLsbCh8.minValue = 0
        Me.trkAdvDriverSetLsbCh8.Name = "trkAdvDriverSetLsbCh8"
        Me.trkAdvDriverSetLsbCh8.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh8.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetLsbCh8.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh8.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetLsbCh8.SkippedValues = Nothing
        Me.trkAdvDriverSetLsbCh8.SkipValues = False
        Me.trkAdvDriverSetLsbCh8.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetLsbCh8.TabIndex = 110
        Me.trkAdvDriverSetLsbCh8.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetLsbCh8.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetLsbCh8.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetLsbCh8.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetLsbCh8.textBoxformatString = ""
        Me.trkAdvDriverSetLsbCh8.textBoxName = Nothing
        Me.trkAdvDriverSetLsbCh8.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetLsbCh8.textBoxStringPrepend = ""
        Me.trkAdvDriverSetLsbCh8.TickInterval = 1
        Me.trkAdvDriverSetLsbCh8.TickOffset = 3
        Me.trkAdvDriverSetLsbCh8.TickThickness = 1.0!
        Me.trkAdvDriverSetLsbCh8.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetLsbCh8.TickWidth = 7
        Me.trkAdvDriverSetLsbCh8.ToolTipHints = ""
        Me.trkAdvDriverSetLsbCh8.Value = 0
        Me.trkAdvDriverSetLsbCh8.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvPhaseSetCh8
        '
        Me.trkAdvPhaseSetCh8.ChangeIncrement = 1
        Me.trkAdvPhaseSetCh8.ChangeLarge = 4
        Me.trkAdvPhaseSetCh8.ChangeSmall = 1
        Me.trkAdvPhaseSetCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvPhaseSetCh8.Location = New System.Drawing.Point(510, 307)
        Me.trkAdvPhaseSetCh8.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvPhaseSetCh8.maxValue = 63
        Me.trkAdvPhaseSetCh8.minValue = 0
        Me.trkAdvPhaseSetCh8.Name = "trkAdvPhaseSetCh8"
        Me.trkAdvPhaseSetCh8.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvPhaseSetCh8.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvPhaseSetCh8.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvPhaseSetCh8.Size = New System.Drawing.Size(177, 31)
        Me.trkAdvPhaseSetCh8.SkippedValues = Nothing
        Me.trkAdvPhaseSetCh8.SkipValues = False
        Me.trkAdvPhaseSetCh8.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvPhaseSetCh8.TabIndex = 111
        Me.trkAdvPhaseSetCh8.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvPhaseSetCh8.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvPhaseSetCh8.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvPhaseSetCh8.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvPhaseSetCh8.textBoxformatString = ""
        Me.trkAdvPhaseSetCh8.textBoxName = Nothing
        Me.trkAdvPhaseSetCh8.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvPhaseSetCh8.textBoxStringPrepend = ""
        Me.trkAdvPhaseSetCh8.TickInterval = 8
        Me.trkAdvPhaseSetCh8.TickOffset = 3
        Me.trkAdvPhaseSetCh8.TickThickness = 1.0!
        Me.trkAdvPhaseSetCh8.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvPhaseSetCh8.TickWidth = 7
        Me.trkAdvPhaseSetCh8.ToolTipHints = ""
        Me.trkAdvPhaseSetCh8.Value = 0
        Me.trkAdvPhaseSetCh8.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'btnAdvPwdOn
        '
        Me.btnAdvPwdOn.Location = New System.Drawing.Point(44, 39)
        Me.btnAdvPwdOn.Name = "btnAdvPwdOn"
        Me.btnAdvPwdOn.Size = New System.Drawing.Size(44, 23)
        Me.btnAdvPwdOn.TabIndex = 112
        Me.btnAdvPwdOn.Text = "All On"
        Me.btnAdvPwdOn.UseVisualStyleBackColor = True
        '
        'btnAdvPwdOff
        '
        Me.btnAdvPwdOff.Location = New System.Drawing.Point(44, 344)
        Me.btnAdvPwdOff.Name = "btnAdvPwdOff"
        Me.btnAdvPwdOff.Size = New System.Drawing.Size(44, 23)
        Me.btnAdvPwdOff.TabIndex = 113
        Me.btnAdvPwdOff.Text = "All Off"
        Me.btnAdvPwdOff.UseVisualStyleBackColor = True
        '
        'chkAdvPwdCh1
        '
        Me.chkAdvPwdCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvPwdCh1.AutoSize = True
        Me.chkAdvPwdCh1.Checked = True
        Me.chkAdvPwdCh1.Location = New System.Drawing.Point(58, 77)
        Me.chkAdvPwdCh1.Name = "chkAdvPwdCh1"
        Me.chkAdvPwdCh1.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvPwdCh1.TabIndex = 114
        Me.chkAdvPwdCh1.UseVisualStyleBackColor = True
        '
        'chkAdvPwdCh2
        '
        Me.chkAdvPwdCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvPwdCh2.AutoSize = True
        Me.chkAdvPwdCh2.Checked = True
        Me.chkAdvPwdCh2.Location = New System.Drawing.Point(58, 111)
        Me.chkAdvPwdCh2.Name = "chkAdvPwdCh2"
        Me.chkAdvPwdCh2.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvPwdCh2.TabIndex = 115
        Me.chkAdvPwdCh2.UseVisualStyleBackColor = True
        '
        'chkAdvPwdCh4
        '
        Me.chkAdvPwdCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvPwdCh4.AutoSize = True
        Me.chkAdvPwdCh4.Checked = True
        Me.chkAdvPwdCh4.Location = New System.Drawing.Point(58, 179)
        Me.chkAdvPwdCh4.Name = "chkAdvPwdCh4"
        Me.chkAdvPwdCh4.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvPwdCh4.TabIndex = 116
        Me.chkAdvPwdCh4.UseVisualStyleBackColor = True
        '
        'chkAdvPwdCh3
        '
        Me.chkAdvPwdCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvPwdCh3.AutoSize = True
        Me.chkAdvPwdCh3.Checked = True
        Me.chkAdvPwdCh3.Location = New System.Drawing.Point(58, 145)
        Me.chkAdvPwdCh3.Name = "chkAdvPwdCh3"
        Me.chkAdvPwdCh3.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvPwdCh3.TabIndex = 117
        Me.chkAdvPwdCh3.UseVisualStyleBackColor = True
        '
        'chkAdvPwdCh5
        '
        Me.chkAdvPwdCh5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvPwdCh5.AutoSize = True
        Me.chkAdvPwdCh5.Checked = True
        Me.chkAdvPwdCh5.Location = New System.Drawing.Point(58, 213)
        Me.chkAdvPwdCh5.Name = "chkAdvPwdCh5"
        Me.chkAdvPwdCh5.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvPwdCh5.TabIndex = 118
        Me.chkAdvPwdCh5.UseVisualStyleBackColor = True
        '
        'chkAdvPwdCh6
        '
        Me.chkAdvPwdCh6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvPwdCh6.AutoSize = True
        Me.chkAdvPwdCh6.Checked = True
        Me.chkAdvPwdCh6.Location = New System.Drawing.Point(58, 247)
        Me.chkAdvPwdCh6.Name = "chkAdvPwdCh6"
        Me.chkAdvPwdCh6.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvPwdCh6.TabIndex = 119
        Me.chkAdvPwdCh6.UseVisualStyleBackColor = True
        '
        'chkAdvPwdCh7
        '
        Me.chkAdvPwdCh7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvPwdCh7.AutoSize = True
        Me.chkAdvPwdCh7.Checked = True
        Me.chkAdvPwdCh7.Location = New System.Drawing.Point(58, 281)
        Me.chkAdvPwdCh7.Name = "chkAdvPwdCh7"
        Me.chkAdvPwdCh7.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvPwdCh7.TabIndex = 120
        Me.chkAdvPwdCh7.UseVisualStyleBackColor = True
        '
        'chkAdvPwdCh8
        '
        Me.chkAdvPwdCh8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvPwdCh8.AutoSize = True
        Me.chkAdvPwdCh8.Checked = True
        Me.chkAdvPwdCh8.Location = New System.Drawing.Point(58, 315)
        Me.chkAdvPwdCh8.Name = "chkAdvPwdCh8"
        Me.chkAdvPwdCh8.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvPwdCh8.TabIndex = 121
        Me.chkAdvPwdCh8.UseVisualStyleBackColor = True
        '
        'tabAdvChanControl
        '
        Me.tabAdvChanControl.BackColor = System.Drawing.Color.White
        Me.tabAdvChanControl.Controls.Add(Me.TableLayoutPanel4)
        Me.tabAdvChanControl.Location = New System.Drawing.Point(4, 22)
        Me.tabAdvChanControl.Name = "tabAdvChanControl"
        Me.tabAdvChanControl.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAdvChanControl.Size = New System.Drawing.Size(705, 472)
        Me.tabAdvChanControl.TabIndex = 0
        Me.tabAdvChanControl.Text = "Channel Control"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel4.ColumnCount = 12
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label48, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1EnCh1, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvEnCh1, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaEnCh1, 4, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsModeCh1, 9, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaPtatBgSelCh1, 10, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label49, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label52, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label54, 9, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label61, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label63, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label80, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label81, 0, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.Label82, 0, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.Label83, 0, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Label94, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1EnCh8, 1, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1EnCh6, 1, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1EnCh5, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1EnCh7, 1, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1EnCh4, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1EnCh3, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsEnCh2, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1EnCh2, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsEnCh4, 2, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsEnCh3, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsEnCh5, 2, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsEnCh6, 2, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsEnCh8, 2, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsEnCh7, 2, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsEnCh1, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaPtatBgSelCh2, 10, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaEnCh2, 4, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvEnCh2, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvEnCh3, 3, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsModeCh2, 9, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaEnCh3, 4, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaPtatBgSelCh3, 10, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsModeCh3, 9, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvEnCh4, 3, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaEnCh4, 4, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsModeCh4, 9, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaPtatBgSelCh4, 10, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaEnCh5, 4, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvEnCh5, 3, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaPtatBgSelCh5, 10, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsModeCh5, 9, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvEnCh6, 3, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaEnCh6, 4, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsModeCh6, 9, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaPtatBgSelCh7, 10, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaPtatBgSelCh6, 10, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsModeCh8, 9, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaEnCh7, 4, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsModeCh7, 9, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvEnCh7, 3, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvEnCh8, 3, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaPtatBgSelCh8, 10, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaEnCh8, 4, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvVga1EnAllOn, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvPsEnAllOn, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvDrvEnAllOn, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvPaEnAllOn, 4, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvPsModeAllOn, 9, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvPaPtatBgSelAllOn, 10, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvPaPtatBgSelAllOff, 10, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvPsModeAllOff, 9, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvDrvEnAllOff, 3, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvPaEnAllOff, 4, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvPsEnAllOff, 2, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvVga1EnAllOff, 1, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.Label55, 5, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label7, 6, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label17, 7, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label18, 8, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label19, 10, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPsTrimSync, 8, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPsTrimCh1, 8, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPsTrimCh2, 8, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPsTrimCh3, 8, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPsTrimCh4, 8, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPsTrimCh5, 8, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPsTrimCh6, 8, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPsTrimCh7, 8, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPsTrimCh8, 8, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.Label20, 11, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvVga1ModeAllOn, 5, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvDrvModeAllOn, 6, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvChModeAllOn, 7, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvVga1ModeAllOff, 5, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvDrvModeAllOff, 6, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAdvChModeAllOff, 7, 10)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvPaModeSync, 11, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPaModeCh1, 11, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPaModeCh2, 11, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPaModeCh3, 11, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPaModeCh4, 11, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPaModeCh5, 11, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPaModeCh6, 11, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPaModeCh7, 11, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.nudAdvPaModeCh8, 11, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1ModeCh1, 5, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvModeCh1, 6, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvChModeCh1, 7, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1ModeCh2, 5, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvModeCh2, 6, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvChModeCh2, 7, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1ModeCh3, 5, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvModeCh3, 6, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvChModeCh3, 7, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1ModeCh4, 5, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvModeCh4, 6, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvChModeCh4, 7, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1ModeCh5, 5, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvModeCh5, 6, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvChModeCh5, 7, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1ModeCh6, 5, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvModeCh6, 6, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvChModeCh6, 7, 7)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1ModeCh7, 5, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvModeCh7, 6, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvChModeCh7, 7, 8)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvChModeCh8, 7, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvDrvModeCh8, 6, 9)
        Me.TableLayoutPanel4.Controls.Add(Me.chkAdvVga1ModeCh8, 5, 9)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 12
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(699, 466)
        Me.TableLayoutPanel4.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Ch1"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Ch2"
        '
        'Label48
        '
        Me.Label48.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(57, 8)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(33, 24)
        Me.Label48.TabIndex = 26
        Me.Label48.Text = "VGA1 Enable"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdvVga1EnCh1
        '
        Me.chkAdvVga1EnCh1.AutoSize = True
        Me.chkAdvVga1EnCh1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvVga1EnCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvVga1EnCh1.Location = New System.Drawing.Point(49, 77)
        Me.chkAdvVga1EnCh1.Name = "chkAdvVga1EnCh1"
        Me.chkAdvVga1EnCh1.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvVga1EnCh1.TabIndex = 27
        Me.chkAdvVga1EnCh1.UseVisualStyleBackColor = True
        '
        'chkAdvDrvEnCh1
        '
        Me.chkAdvDrvEnCh1.AutoSize = True
        Me.chkAdvDrvEnCh1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvDrvEnCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvDrvEnCh1.Location = New System.Drawing.Point(167, 77)
        Me.chkAdvDrvEnCh1.Name = "chkAdvDrvEnCh1"
        Me.chkAdvDrvEnCh1.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvDrvEnCh1.TabIndex = 28
        Me.chkAdvDrvEnCh1.UseVisualStyleBackColor = True
        '
        'chkAdvPaEnCh1
        '
        Me.chkAdvPaEnCh1.AutoSize = True
        Me.chkAdvPaEnCh1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaEnCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaEnCh1.Location = New System.Drawing.Point(226, 77)
        Me.chkAdvPaEnCh1.Name = "chkAdvPaEnCh1"
        Me.chkAdvPaEnCh1.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaEnCh1.TabIndex = 29
        Me.chkAdvPaEnCh1.UseVisualStyleBackColor = True
        '
        'chkAdvPsModeCh1
        '
        Me.chkAdvPsModeCh1.AutoSize = True
        Me.chkAdvPsModeCh1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsModeCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsModeCh1.Location = New System.Drawing.Point(521, 77)
        Me.chkAdvPsModeCh1.Name = "chkAdvPsModeCh1"
        Me.chkAdvPsModeCh1.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsModeCh1.TabIndex = 30
        Me.chkAdvPsModeCh1.UseVisualStyleBackColor = True
        '
        'chkAdvPaPtatBgSelCh1
        '
        Me.chkAdvPaPtatBgSelCh1.AutoSize = True
        Me.chkAdvPaPtatBgSelCh1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaPtatBgSelCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaPtatBgSelCh1.Location = New System.Drawing.Point(580, 77)
        Me.chkAdvPaPtatBgSelCh1.Name = "chkAdvPaPtatBgSelCh1"
        Me.chkAdvPaPtatBgSelCh1.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaPtatBgSelCh1.TabIndex = 31
        Me.chkAdvPaPtatBgSelCh1.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(175, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(33, 24)
        Me.Label49.TabIndex = 32
        Me.Label49.Text = "Driver Enable"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(227, 14)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(48, 12)
        Me.Label52.TabIndex = 33
        Me.Label52.Text = "PA Enable"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(524, 14)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(43, 12)
        Me.Label54.TabIndex = 34
        Me.Label54.Text = "PS Mode"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(6, 162)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(34, 41)
        Me.Label61.TabIndex = 37
        Me.Label61.Text = "Ch3"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(6, 206)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(34, 41)
        Me.Label63.TabIndex = 38
        Me.Label63.Text = "Ch4"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(6, 250)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(34, 41)
        Me.Label80.TabIndex = 39
        Me.Label80.Text = "Ch5"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(6, 294)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(34, 41)
        Me.Label81.TabIndex = 40
        Me.Label81.Text = "Ch6"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(6, 338)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(34, 41)
        Me.Label82.TabIndex = 41
        Me.Label82.Text = "Ch7"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(6, 382)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(34, 41)
        Me.Label83.TabIndex = 42
        Me.Label83.Text = "Ch8"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(109, 14)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(47, 12)
        Me.Label94.TabIndex = 43
        Me.Label94.Text = "PS Enable"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdvVga1EnCh8
        '
        Me.chkAdvVga1EnCh8.AutoSize = True
        Me.chkAdvVga1EnCh8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvVga1EnCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvVga1EnCh8.Location = New System.Drawing.Point(49, 385)
        Me.chkAdvVga1EnCh8.Name = "chkAdvVga1EnCh8"
        Me.chkAdvVga1EnCh8.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvVga1EnCh8.TabIndex = 53
        Me.chkAdvVga1EnCh8.UseVisualStyleBackColor = True
        '
        'chkAdvVga1EnCh6
        '
        Me.chkAdvVga1EnCh6.AutoSize = True
        Me.chkAdvVga1EnCh6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvVga1EnCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvVga1EnCh6.Location = New System.Drawing.Point(49, 297)
        Me.chkAdvVga1EnCh6.Name = "chkAdvVga1EnCh6"
        Me.chkAdvVga1EnCh6.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvVga1EnCh6.TabIndex = 54
        Me.chkAdvVga1EnCh6.UseVisualStyleBackColor = True
        '
        'chkAdvVga1EnCh5
        '
        Me.chkAdvVga1EnCh5.AutoSize = True
        Me.chkAdvVga1EnCh5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvVga1EnCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvVga1EnCh5.Location = New System.Drawing.Point(49, 253)
        Me.chkAdvVga1EnCh5.Name = "chkAdvVga1EnCh5"
        Me.chkAdvVga1EnCh5.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvVga1EnCh5.TabIndex = 55
        Me.chkAdvVga1EnCh5.UseVisualStyleBackColor = True
        '
        'chkAdvVga1EnCh7
        '
        Me.chkAdvVga1EnCh7.AutoSize = True
        Me.chkAdvVga1EnCh7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvVga1EnCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvVga1EnCh7.Location = New System.Drawing.Point(49, 341)
        Me.chkAdvVga1EnCh7.Name = "chkAdvVga1EnCh7"
        Me.chkAdvVga1EnCh7.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvVga1EnCh7.TabIndex = 56
        Me.chkAdvVga1EnCh7.UseVisualStyleBackColor = True
        '
        'chkAdvVga1EnCh4
        '
        Me.chkAdvVga1EnCh4.AutoSize = True
        Me.chkAdvVga1EnCh4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvVga1EnCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvVga1EnCh4.Location = New System.Drawing.Point(49, 209)
        Me.chkAdvVga1EnCh4.Name = "chkAdvVga1EnCh4"
        Me.chkAdvVga1EnCh4.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvVga1EnCh4.TabIndex = 57
        Me.chkAdvVga1EnCh4.UseVisualStyleBackColor = True
        '
        'chkAdvVga1EnCh3
        '
        Me.chkAdvVga1EnCh3.AutoSize = True
        Me.chkAdvVga1EnCh3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvVga1EnCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvVga1EnCh3.Location = New System.Drawing.Point(49, 165)
        Me.chkAdvVga1EnCh3.Name = "chkAdvVga1EnCh3"
        Me.chkAdvVga1EnCh3.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvVga1EnCh3.TabIndex = 58
        Me.chkAdvVga1EnCh3.UseVisualStyleBackColor = True
        '
        'chkAdvPsEnCh2
        '
        Me.chkAdvPsEnCh2.AutoSize = True
        Me.chkAdvPsEnCh2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsEnCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsEnCh2.Location = New System.Drawing.Point(108, 121)
        Me.chkAdvPsEnCh2.Name = "chkAdvPsEnCh2"
        Me.chkAdvPsEnCh2.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsEnCh2.TabIndex = 59
        Me.chkAdvPsEnCh2.UseVisualStyleBackColor = True
        '
        'chkAdvVga1EnCh2
        '
        Me.chkAdvVga1EnCh2.AutoSize = True
        Me.chkAdvVga1EnCh2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvVga1EnCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvVga1EnCh2.Location = New System.Drawing.Point(49, 121)
        Me.chkAdvVga1EnCh2.Name = "chkAdvVga1EnCh2"
        Me.chkAdvVga1EnCh2.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvVga1EnCh2.TabIndex = 60
        Me.chkAdvVga1EnCh2.UseVisualStyleBackColor = True
        '
        'chkAdvPsEnCh4
        '
        Me.chkAdvPsEnCh4.AutoSize = True
        Me.chkAdvPsEnCh4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsEnCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsEnCh4.Location = New System.Drawing.Point(108, 209)
        Me.chkAdvPsEnCh4.Name = "chkAdvPsEnCh4"
        Me.chkAdvPsEnCh4.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsEnCh4.TabIndex = 61
        Me.chkAdvPsEnCh4.UseVisualStyleBackColor = True
        '
        'chkAdvPsEnCh3
        '
        Me.chkAdvPsEnCh3.AutoSize = True
        Me.chkAdvPsEnCh3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsEnCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsEnCh3.Location = New System.Drawing.Point(108, 165)
        Me.chkAdvPsEnCh3.Name = "chkAdvPsEnCh3"
        Me.chkAdvPsEnCh3.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsEnCh3.TabIndex = 62
        Me.chkAdvPsEnCh3.UseVisualStyleBackColor = True
        '
        'chkAdvPsEnCh5
        '
        Me.chkAdvPsEnCh5.AutoSize = True
        Me.chkAdvPsEnCh5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsEnCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsEnCh5.Location = New System.Drawing.Point(108, 253)
        Me.chkAdvPsEnCh5.Name = "chkAdvPsEnCh5"
        Me.chkAdvPsEnCh5.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsEnCh5.TabIndex = 63
        Me.chkAdvPsEnCh5.UseVisualStyleBackColor = True
        '
        'chkAdvPsEnCh6
        '
        Me.chkAdvPsEnCh6.AutoSize = True
        Me.chkAdvPsEnCh6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsEnCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsEnCh6.Location = New System.Drawing.Point(108, 297)
        Me.chkAdvPsEnCh6.Name = "chkAdvPsEnCh6"
        Me.chkAdvPsEnCh6.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsEnCh6.TabIndex = 64
        Me.chkAdvPsEnCh6.UseVisualStyleBackColor = True
        '
        'chkAdvPsEnCh8
        '
        Me.chkAdvPsEnCh8.AutoSize = True
        Me.chkAdvPsEnCh8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsEnCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsEnCh8.Location = New System.Drawing.Point(108, 385)
        Me.chkAdvPsEnCh8.Name = "chkAdvPsEnCh8"
        Me.chkAdvPsEnCh8.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsEnCh8.TabIndex = 65
        Me.chkAdvPsEnCh8.UseVisualStyleBackColor = True
        '
        'chkAdvPsEnCh7
        '
        Me.chkAdvPsEnCh7.AutoSize = True
        Me.chkAdvPsEnCh7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsEnCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsEnCh7.Location = New System.Drawing.Point(108, 341)
        Me.chkAdvPsEnCh7.Name = "chkAdvPsEnCh7"
        Me.chkAdvPsEnCh7.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsEnCh7.TabIndex = 66
        Me.chkAdvPsEnCh7.UseVisualStyleBackColor = True
        '
        'chkAdvPsEnCh1
        '
        Me.chkAdvPsEnCh1.AutoSize = True
        Me.chkAdvPsEnCh1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsEnCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsEnCh1.Location = New System.Drawing.Point(108, 77)
        Me.chkAdvPsEnCh1.Name = "chkAdvPsEnCh1"
        Me.chkAdvPsEnCh1.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsEnCh1.TabIndex = 67
        Me.chkAdvPsEnCh1.UseVisualStyleBackColor = True
        '
        'chkAdvPaPtatBgSelCh2
        '
        Me.chkAdvPaPtatBgSelCh2.AutoSize = True
        Me.chkAdvPaPtatBgSelCh2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaPtatBgSelCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaPtatBgSelCh2.Location = New System.Drawing.Point(580, 121)
        Me.chkAdvPaPtatBgSelCh2.Name = "chkAdvPaPtatBgSelCh2"
        Me.chkAdvPaPtatBgSelCh2.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaPtatBgSelCh2.TabIndex = 73
        Me.chkAdvPaPtatBgSelCh2.UseVisualStyleBackColor = True
        '
        'chkAdvPaEnCh2
        '
        Me.chkAdvPaEnCh2.AutoSize = True
        Me.chkAdvPaEnCh2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaEnCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaEnCh2.Location = New System.Drawing.Point(226, 121)
        Me.chkAdvPaEnCh2.Name = "chkAdvPaEnCh2"
        Me.chkAdvPaEnCh2.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaEnCh2.TabIndex = 74
        Me.chkAdvPaEnCh2.UseVisualStyleBackColor = True
        '
        'chkAdvDrvEnCh2
        '
        Me.chkAdvDrvEnCh2.AutoSize = True
        Me.chkAdvDrvEnCh2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvDrvEnCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvDrvEnCh2.Location = New System.Drawing.Point(167, 121)
        Me.chkAdvDrvEnCh2.Name = "chkAdvDrvEnCh2"
        Me.chkAdvDrvEnCh2.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvDrvEnCh2.TabIndex = 75
        Me.chkAdvDrvEnCh2.UseVisualStyleBackColor = True
        '
        'chkAdvDrvEnCh3
        '
        Me.chkAdvDrvEnCh3.AutoSize = True
        Me.chkAdvDrvEnCh3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvDrvEnCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvDrvEnCh3.Location = New System.Drawing.Point(167, 165)
        Me.chkAdvDrvEnCh3.Name = "chkAdvDrvEnCh3"
        Me.chkAdvDrvEnCh3.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvDrvEnCh3.TabIndex = 76
        Me.chkAdvDrvEnCh3.UseVisualStyleBackColor = True
        '
        'chkAdvPsModeCh2
        '
        Me.chkAdvPsModeCh2.AutoSize = True
        Me.chkAdvPsModeCh2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsModeCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsModeCh2.Location = New System.Drawing.Point(521, 121)
        Me.chkAdvPsModeCh2.Name = "chkAdvPsModeCh2"
        Me.chkAdvPsModeCh2.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsModeCh2.TabIndex = 77
        Me.chkAdvPsModeCh2.UseVisualStyleBackColor = True
        '
        'chkAdvPaEnCh3
        '
        Me.chkAdvPaEnCh3.AutoSize = True
        Me.chkAdvPaEnCh3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaEnCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaEnCh3.Location = New System.Drawing.Point(226, 165)
        Me.chkAdvPaEnCh3.Name = "chkAdvPaEnCh3"
        Me.chkAdvPaEnCh3.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaEnCh3.TabIndex = 78
        Me.chkAdvPaEnCh3.UseVisualStyleBackColor = True
        '
        'chkAdvPaPtatBgSelCh3
        '
        Me.chkAdvPaPtatBgSelCh3.AutoSize = True
        Me.chkAdvPaPtatBgSelCh3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaPtatBgSelCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaPtatBgSelCh3.Location = New System.Drawing.Point(580, 165)
        Me.chkAdvPaPtatBgSelCh3.Name = "chkAdvPaPtatBgSelCh3"
        Me.chkAdvPaPtatBgSelCh3.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaPtatBgSelCh3.TabIndex = 79
        Me.chkAdvPaPtatBgSelCh3.UseVisualStyleBackColor = True
        '
        'chkAdvPsModeCh3
        '
        Me.chkAdvPsModeCh3.AutoSize = True
        Me.chkAdvPsModeCh3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsModeCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsModeCh3.Location = New System.Drawing.Point(521, 165)
        Me.chkAdvPsModeCh3.Name = "chkAdvPsModeCh3"
        Me.chkAdvPsModeCh3.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsModeCh3.TabIndex = 80
        Me.chkAdvPsModeCh3.UseVisualStyleBackColor = True
        '
        'chkAdvDrvEnCh4
        '
        Me.chkAdvDrvEnCh4.AutoSize = True
        Me.chkAdvDrvEnCh4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvDrvEnCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvDrvEnCh4.Location = New System.Drawing.Point(167, 209)
        Me.chkAdvDrvEnCh4.Name = "chkAdvDrvEnCh4"
        Me.chkAdvDrvEnCh4.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvDrvEnCh4.TabIndex = 81
        Me.chkAdvDrvEnCh4.UseVisualStyleBackColor = True
        '
        'chkAdvPaEnCh4
        '
        Me.chkAdvPaEnCh4.AutoSize = True
        Me.chkAdvPaEnCh4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaEnCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaEnCh4.Location = New System.Drawing.Point(226, 209)
        Me.chkAdvPaEnCh4.Name = "chkAdvPaEnCh4"
        Me.chkAdvPaEnCh4.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaEnCh4.TabIndex = 82
        Me.chkAdvPaEnCh4.UseVisualStyleBackColor = True
        '
        'chkAdvPsModeCh4
        '
        Me.chkAdvPsModeCh4.AutoSize = True
        Me.chkAdvPsModeCh4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsModeCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsModeCh4.Location = New System.Drawing.Point(521, 209)
        Me.chkAdvPsModeCh4.Name = "chkAdvPsModeCh4"
    End Sub

#End Region

End Class
