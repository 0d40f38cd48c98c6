Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.tbBasicAdcDigValPDetCh5.Location = New System.Drawing.Point(245, 254)
        Me.tbBasicAdcDigValPDetCh5.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcDigValPDetCh5.Name = "tbBasicAdcDigValPDetCh5"
        Me.tbBasicAdcDigValPDetCh5.ReadOnly = True
        Me.tbBasicAdcDigValPDetCh5.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcDigValPDetCh5.TabIndex = 66
        Me.tbBasicAdcDigValPDetCh5.Text = "0"
        Me.tbBasicAdcDigValPDetCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcDigValPDetCh6
        '
        Me.tbBasicAdcDigValPDetCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcDigValPDetCh6.Location = New System.Drawing.Point(245, 296)
        Me.tbBasicAdcDigValPDetCh6.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcDigValPDetCh6.Name = "tbBasicAdcDigValPDetCh6"
        Me.tbBasicAdcDigValPDetCh6.ReadOnly = True
        Me.tbBasicAdcDigValPDetCh6.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcDigValPDetCh6.TabIndex = 67
        Me.tbBasicAdcDigValPDetCh6.Text = "0"
        Me.tbBasicAdcDigValPDetCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcDigValPDetCh7
        '
        Me.tbBasicAdcDigValPDetCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcDigValPDetCh7.Location = New System.Drawing.Point(245, 338)
        Me.tbBasicAdcDigValPDetCh7.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcDigValPDetCh7.Name = "tbBasicAdcDigValPDetCh7"
        Me.tbBasicAdcDigValPDetCh7.ReadOnly = True
        Me.tbBasicAdcDigValPDetCh7.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcDigValPDetCh7.TabIndex = 68
        Me.tbBasicAdcDigValPDetCh7.Text = "0"
        Me.tbBasicAdcDigValPDetCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbBasicAdcDigValPDetCh8
        '
        Me.tbBasicAdcDigValPDetCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbBasicAdcDigValPDetCh8.Location = New System.Drawing.Point(245, 380)
        Me.tbBasicAdcDigValPDetCh8.Margin = New System.Windows.Forms.Padding(8, 8, 8, 20)
        Me.tbBasicAdcDigValPDetCh8.Name = "tbBasicAdcDigValPDetCh8"
        Me.tbBasicAdcDigValPDetCh8.ReadOnly = True
        Me.tbBasicAdcDigValPDetCh8.Size = New System.Drawing.Size(70, 20)
        Me.tbBasicAdcDigValPDetCh8.TabIndex = 69
        Me.tbBasicAdcDigValPDetCh8.Text = "0"
        Me.tbBasicAdcDigValPDetCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label38.Location = New System.Drawing.Point(6, 414)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(54, 39)
        Me.Label38.TabIndex = 70
        Me.Label38.Text = "All"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnBasicAdcMeasPdetGroup
        '
        Me.btnBasicAdcMeasPdetGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBasicAdcMeasPdetGroup.Location = New System.Drawing.Point(69, 417)
        Me.btnBasicAdcMeasPdetGroup.Name = "btnBasicAdcMeasPdetGroup"
        Me.btnBasicAdcMeasPdetGroup.Size = New System.Drawing.Size(84, 33)
        Me.btnBasicAdcMeasPdetGroup.TabIndex = 71
        Me.btnBasicAdcMeasPdetGroup.Text = "Measure All"
        Me.btnBasicAdcMeasPdetGroup.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label115.Location = New System.Drawing.Point(596, 3)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(97, 30)
        Me.Label115.TabIndex = 72
        Me.Label115.Text = "Units"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(634, 49)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(21, 13)
        Me.Label116.TabIndex = 73
        Me.Label116.Text = "° C"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(614, 91)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(60, 13)
        Me.Label117.TabIndex = 74
        Me.Label117.Text = "ADC Count"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(614, 133)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(60, 13)
        Me.Label118.TabIndex = 75
        Me.Label118.Text = "ADC Count"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(614, 175)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(60, 13)
        Me.Label119.TabIndex = 76
        Me.Label119.Text = "ADC Count"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label120
        '
        Me.Label120.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(614, 217)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(60, 13)
        Me.Label120.TabIndex = 77
        Me.Label120.Text = "ADC Count"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(614, 259)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(60, 13)
        Me.Label121.TabIndex = 78
        Me.Label121.Text = "ADC Count"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(614, 301)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(60, 13)
        Me.Label122.TabIndex = 79
        Me.Label122.Text = "ADC Count"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(614, 343)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(60, 13)
        Me.Label123.TabIndex = 80
        Me.Label123.Text = "ADC Count"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label124
        '
        Me.Label124.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(614, 385)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(60, 13)
        Me.Label124.TabIndex = 81
        Me.Label124.Text = "ADC Count"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label138.Location = New System.Drawing.Point(162, 3)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(69, 30)
        Me.Label138.TabIndex = 82
        Me.Label138.Text = "Repeat Count"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudBasicAdcTempCount
        '
        Me.nudBasicAdcTempCount.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudBasicAdcTempCount.Location = New System.Drawing.Point(169, 45)
        Me.nudBasicAdcTempCount.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudBasicAdcTempCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBasicAdcTempCount.Name = "nudBasicAdcTempCount"
        Me.nudBasicAdcTempCount.Size = New System.Drawing.Size(54, 20)
        Me.nudBasicAdcTempCount.TabIndex = 83
        Me.nudBasicAdcTempCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudBasicAdcTempCount.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'nudBasicAdcPdetCountCh1
        '
        Me.nudBasicAdcPdetCountCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudBasicAdcPdetCountCh1.Location = New System.Drawing.Point(169, 87)
        Me.nudBasicAdcPdetCountCh1.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh1.Name = "nudBasicAdcPdetCountCh1"
        Me.nudBasicAdcPdetCountCh1.Size = New System.Drawing.Size(54, 20)
        Me.nudBasicAdcPdetCountCh1.TabIndex = 84
        Me.nudBasicAdcPdetCountCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudBasicAdcPdetCountCh1.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'nudBasicAdcPdetCountCh2
        '
        Me.nudBasicAdcPdetCountCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudBasicAdcPdetCountCh2.Location = New System.Drawing.Point(169, 129)
        Me.nudBasicAdcPdetCountCh2.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh2.Name = "nudBasicAdcPdetCountCh2"
        Me.nudBasicAdcPdetCountCh2.Size = New System.Drawing.Size(54, 20)
        Me.nudBasicAdcPdetCountCh2.TabIndex = 85
        Me.nudBasicAdcPdetCountCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudBasicAdcPdetCountCh2.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'nudBasicAdcPdetCountCh3
        '
        Me.nudBasicAdcPdetCountCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudBasicAdcPdetCountCh3.Location = New System.Drawing.Point(169, 171)
        Me.nudBasicAdcPdetCountCh3.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh3.Name = "nudBasicAdcPdetCountCh3"
        Me.nudBasicAdcPdetCountCh3.Size = New System.Drawing.Size(54, 20)
        Me.nudBasicAdcPdetCountCh3.TabIndex = 86
        Me.nudBasicAdcPdetCountCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudBasicAdcPdetCountCh3.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'nudBasicAdcPdetCountCh4
        '
        Me.nudBasicAdcPdetCountCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudBasicAdcPdetCountCh4.Location = New System.Drawing.Point(169, 213)
        Me.nudBasicAdcPdetCountCh4.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh4.Name = "nudBasicAdcPdetCountCh4"
        Me.nudBasicAdcPdetCountCh4.Size = New System.Drawing.Size(54, 20)
        Me.nudBasicAdcPdetCountCh4.TabIndex = 87
        Me.nudBasicAdcPdetCountCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudBasicAdcPdetCountCh4.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'nudBasicAdcPdetCountCh5
        '
        Me.nudBasicAdcPdetCountCh5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudBasicAdcPdetCountCh5.Location = New System.Drawing.Point(169, 255)
        Me.nudBasicAdcPdetCountCh5.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh5.Name = "nudBasicAdcPdetCountCh5"
        Me.nudBasicAdcPdetCountCh5.Size = New System.Drawing.Size(54, 20)
        Me.nudBasicAdcPdetCountCh5.TabIndex = 88
        Me.nudBasicAdcPdetCountCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudBasicAdcPdetCountCh5.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'nudBasicAdcPdetCountCh6
        '
        Me.nudBasicAdcPdetCountCh6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudBasicAdcPdetCountCh6.Location = New System.Drawing.Point(169, 297)
        Me.nudBasicAdcPdetCountCh6.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh6.Name = "nudBasicAdcPdetCountCh6"
        Me.nudBasicAdcPdetCountCh6.Size = New System.Drawing.Size(54, 20)
        Me.nudBasicAdcPdetCountCh6.TabIndex = 89
        Me.nudBasicAdcPdetCountCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudBasicAdcPdetCountCh6.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'nudBasicAdcPdetCountCh7
        '
        Me.nudBasicAdcPdetCountCh7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudBasicAdcPdetCountCh7.Location = New System.Drawing.Point(169, 339)
        Me.nudBasicAdcPdetCountCh7.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh7.Name = "nudBasicAdcPdetCountCh7"
        Me.nudBasicAdcPdetCountCh7.Size = New System.Drawing.Size(54, 20)
        Me.nudBasicAdcPdetCountCh7.TabIndex = 90
        Me.nudBasicAdcPdetCountCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudBasicAdcPdetCountCh7.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'nudBasicAdcPdetCountCh8
        '
        Me.nudBasicAdcPdetCountCh8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudBasicAdcPdetCountCh8.Location = New System.Drawing.Point(169, 381)
        Me.nudBasicAdcPdetCountCh8.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudBasicAdcPdetCountCh8.Name = "nudBasicAdcPdetCountCh8"
        Me.nudBasicAdcPdetCountCh8.Size = New System.Drawing.Size(54, 20)
        Me.nudBasicAdcPdetCountCh8.TabIndex = 91
        Me.nudBasicAdcPdetCountCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudBasicAdcPdetCountCh8.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.TableLayoutPanel5.SetColumnSpan(Me.Label9, 4)
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(264, 417)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(299, 32)
        Me.Label9.TabIndex = 92
        Me.Label9.Text = "Master Bias must be enabled to read the sensors" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Channel must be enabled t" &
    "o read PDET."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabPageBasicFastBeamSteering
        '
        Me.tabPageBasicFastBeamSteering.Controls.Add(Me.tabControlFastBeamSteering)
        Me.tabPageBasicFastBeamSteering.Location = New System.Drawing.Point(4, 22)
        Me.tabPageBasicFastBeamSteering.Name = "tabPageBasicFastBeamSteering"
        Me.tabPageBasicFastBeamSteering.Size = New System.Drawing.Size(705, 472)
        Me.tabPageBasicFastBeamSteering.TabIndex = 3
        Me.tabPageBasicFastBeamSteering.Text = "Fast Beam Steering"
        Me.tabPageBasicFastBeamSteering.UseVisualStyleBackColor = True
        '
        'tabControlFastBeamSteering
        '
        Me.tabControlFastBeamSteering.Controls.Add(Me.TabPage4)
        Me.tabControlFastBeamSteering.Controls.Add(Me.TabPage5)
        Me.tabControlFastBeamSteering.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControlFastBeamSteering.Location = New System.Drawing.Point(0, 0)
        Me.tabControlFastBeamSteering.Name = "tabControlFastBeamSteering"
        Me.tabControlFastBeamSteering.SelectedIndex = 0
        Me.tabControlFastBeamSteering.Size = New System.Drawing.Size(705, 472)
        Me.tabControlFastBeamSteering.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel13)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(697, 446)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "LUT Entry Select"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 1
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel19, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.TableLayoutPanel15, 0, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 2
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(691, 440)
        Me.TableLayoutPanel13.TabIndex = 2
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel19.ColumnCount = 9
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel19.Controls.Add(Me.Label12, 1, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label13, 2, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label14, 3, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label15, 4, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label16, 5, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label21, 6, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label44, 7, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label57, 8, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.Label58, 0, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.Label60, 0, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.Label79, 0, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.Label99, 0, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadPhSet1, 1, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadPhSet2, 2, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadPhSet3, 3, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadPhSet4, 4, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadPhSet5, 5, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadPhSet6, 6, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadPhSet7, 7, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadPhSet8, 8, 2)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadDrSetMsb1, 1, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadDrSetMsb2, 2, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadDrSetMsb3, 3, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadDrSetMsb4, 4, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadDrSetMsb5, 5, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadDrSetMsb6, 6, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadDrSetMsb7, 7, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadVgaSet2, 2, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadDrSetMsb8, 8, 3)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadVgaSet1, 1, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadVgaSet3, 3, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadVgaSet4, 4, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadVgaSet5, 5, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadVgaSet7, 7, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadVgaSet8, 8, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadChPwd8, 8, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadChPwd7, 7, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadChPwd6, 6, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadChPwd5, 5, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadChPwd4, 4, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadChPwd3, 3, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadChPwd2, 2, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadChPwd1, 1, 5)
        Me.TableLayoutPanel19.Controls.Add(Me.txtFBSReadVgaSet6, 6, 4)
        Me.TableLayoutPanel19.Controls.Add(Me.Label100, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.chkFbsReadSRAM, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label101, 1, 0)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(3, 135)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 6
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(685, 302)
        Me.TableLayoutPanel19.TabIndex = 73
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(126, 37)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Chan 1"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(197, 37)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Chan 2"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(268, 37)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Chan 3"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(339, 37)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Chan 4"
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(410, 37)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 13)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Chan 5"
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(481, 37)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(47, 13)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Chan 6"
        '
        'Label44
        '
        Me.Label44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(552, 37)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(47, 13)
        Me.Label44.TabIndex = 6
        Me.Label44.Text = "Chan 7"
        '
        'Label57
        '
        Me.Label57.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(624, 37)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(47, 13)
        Me.Label57.TabIndex = 7
        Me.Label57.Text = "Chan 8"
        '
        'Label58
        '
        Me.Label58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(34, 81)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(48, 13)
        Me.Label58.TabIndex = 8
        Me.Label58.Text = "PS_SET"
        '
        'Label60
        '
        Me.Label60.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(18, 141)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(79, 13)
        Me.Label60.TabIndex = 9
        Me.Label60.Text = "DR_SET_MSB"
        '
        'Label79
        '
        Me.Label79.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(30, 201)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(56, 13)
        Me.Label79.TabIndex = 10
        Me.Label79.Text = "VGA_SET"
        '
        'Label99
        '
        Me.Label99.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(31, 262)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(54, 13)
        Me.Label99.TabIndex = 11
        Me.Label99.Text = "CH_PWD"
        '
        'txtFBSReadPhSet1
        '
        Me.txtFBSReadPhSet1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadPhSet1.Enabled = False
        Me.txtFBSReadPhSet1.Location = New System.Drawing.Point(125, 77)
        Me.txtFBSReadPhSet1.Name = "txtFBSReadPhSet1"
        Me.txtFBSReadPhSet1.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadPhSet1.TabIndex = 34
        Me.txtFBSReadPhSet1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadPhSet2
        '
        Me.txtFBSReadPhSet2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadPhSet2.Enabled = False
        Me.txtFBSReadPhSet2.Location = New System.Drawing.Point(196, 77)
        Me.txtFBSReadPhSet2.Name = "txtFBSReadPhSet2"
        Me.txtFBSReadPhSet2.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadPhSet2.TabIndex = 37
        Me.txtFBSReadPhSet2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadPhSet3
        '
        Me.txtFBSReadPhSet3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadPhSet3.Enabled = False
        Me.txtFBSReadPhSet3.Location = New System.Drawing.Point(267, 77)
        Me.txtFBSReadPhSet3.Name = "txtFBSReadPhSet3"
        Me.txtFBSReadPhSet3.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadPhSet3.TabIndex = 38
        Me.txtFBSReadPhSet3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadPhSet4
        '
        Me.txtFBSReadPhSet4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadPhSet4.Enabled = False
        Me.txtFBSReadPhSet4.Location = New System.Drawing.Point(338, 77)
        Me.txtFBSReadPhSet4.Name = "txtFBSReadPhSet4"
        Me.txtFBSReadPhSet4.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadPhSet4.TabIndex = 39
        Me.txtFBSReadPhSet4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadPhSet5
        '
        Me.txtFBSReadPhSet5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadPhSet5.Enabled = False
        Me.txtFBSReadPhSet5.Location = New System.Drawing.Point(409, 77)
        Me.txtFBSReadPhSet5.Name = "txtFBSReadPhSet5"
        Me.txtFBSReadPhSet5.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadPhSet5.TabIndex = 40
        Me.txtFBSReadPhSet5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadPhSet6
        '
        Me.txtFBSReadPhSet6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadPhSet6.Enabled = False
        Me.txtFBSReadPhSet6.Location = New System.Drawing.Point(480, 77)
        Me.txtFBSReadPhSet6.Name = "txtFBSReadPhSet6"
        Me.txtFBSReadPhSet6.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadPhSet6.TabIndex = 41
        Me.txtFBSReadPhSet6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadPhSet7
        '
        Me.txtFBSReadPhSet7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadPhSet7.Enabled = False
        Me.txtFBSReadPhSet7.Location = New System.Drawing.Point(551, 77)
        Me.txtFBSReadPhSet7.Name = "txtFBSReadPhSet7"
        Me.txtFBSReadPhSet7.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadPhSet7.TabIndex = 42
        Me.txtFBSReadPhSet7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadPhSet8
        '
        Me.txtFBSReadPhSet8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadPhSet8.Enabled = False
        Me.txtFBSReadPhSet8.Location = New System.Drawing.Point(622, 77)
        Me.txtFBSReadPhSet8.Name = "txtFBSReadPhSet8"
        Me.txtFBSReadPhSet8.Size = New System.Drawing.Size(51, 20)
        Me.txtFBSReadPhSet8.TabIndex = 43
        Me.txtFBSReadPhSet8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadDrSetMsb1
        '
        Me.txtFBSReadDrSetMsb1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadDrSetMsb1.Enabled = False
        Me.txtFBSReadDrSetMsb1.Location = New System.Drawing.Point(125, 137)
        Me.txtFBSReadDrSetMsb1.Name = "txtFBSReadDrSetMsb1"
        Me.txtFBSReadDrSetMsb1.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadDrSetMsb1.TabIndex = 44
        Me.txtFBSReadDrSetMsb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadDrSetMsb2
        '
        Me.txtFBSReadDrSetMsb2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadDrSetMsb2.Enabled = False
        Me.txtFBSReadDrSetMsb2.Location = New System.Drawing.Point(196, 137)
        Me.txtFBSReadDrSetMsb2.Name = "txtFBSReadDrSetMsb2"
        Me.txtFBSReadDrSetMsb2.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadDrSetMsb2.TabIndex = 45
        Me.txtFBSReadDrSetMsb2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadDrSetMsb3
        '
        Me.txtFBSReadDrSetMsb3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadDrSetMsb3.Enabled = False
        Me.txtFBSReadDrSetMsb3.Location = New System.Drawing.Point(267, 137)
        Me.txtFBSReadDrSetMsb3.Name = "txtFBSReadDrSetMsb3"
        Me.txtFBSReadDrSetMsb3.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadDrSetMsb3.TabIndex = 46
        Me.txtFBSReadDrSetMsb3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadDrSetMsb4
        '
        Me.txtFBSReadDrSetMsb4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadDrSetMsb4.Enabled = False
        Me.txtFBSReadDrSetMsb4.Location = New System.Drawing.Point(338, 137)
        Me.txtFBSReadDrSetMsb4.Name = "txtFBSReadDrSetMsb4"
        Me.txtFBSReadDrSetMsb4.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadDrSetMsb4.TabIndex = 47
        Me.txtFBSReadDrSetMsb4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadDrSetMsb5
        '
        Me.txtFBSReadDrSetMsb5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadDrSetMsb5.Enabled = False
        Me.txtFBSReadDrSetMsb5.Location = New System.Drawing.Point(409, 137)
        Me.txtFBSReadDrSetMsb5.Name = "txtFBSReadDrSetMsb5"
        Me.txtFBSReadDrSetMsb5.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadDrSetMsb5.TabIndex = 48
        Me.txtFBSReadDrSetMsb5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadDrSetMsb6
        '
        Me.txtFBSReadDrSetMsb6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadDrSetMsb6.Enabled = False
        Me.txtFBSReadDrSetMsb6.Location = New System.Drawing.Point(480, 137)
        Me.txtFBSReadDrSetMsb6.Name = "txtFBSReadDrSetMsb6"
        Me.txtFBSReadDrSetMsb6.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadDrSetMsb6.TabIndex = 49
        Me.txtFBSReadDrSetMsb6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadDrSetMsb7
        '
        Me.txtFBSReadDrSetMsb7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadDrSetMsb7.Enabled = False
        Me.txtFBSReadDrSetMsb7.Location = New System.Drawing.Point(551, 137)
        Me.txtFBSReadDrSetMsb7.Name = "txtFBSReadDrSetMsb7"
        Me.txtFBSReadDrSetMsb7.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadDrSetMsb7.TabIndex = 50
        Me.txtFBSReadDrSetMsb7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadVgaSet2
        '
        Me.txtFBSReadVgaSet2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadVgaSet2.Enabled = False
        Me.txtFBSReadVgaSet2.Location = New System.Drawing.Point(196, 197)
        Me.txtFBSReadVgaSet2.Name = "txtFBSReadVgaSet2"
        Me.txtFBSReadVgaSet2.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadVgaSet2.TabIndex = 51
        Me.txtFBSReadVgaSet2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadDrSetMsb8
        '
        Me.txtFBSReadDrSetMsb8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadDrSetMsb8.Enabled = False
        Me.txtFBSReadDrSetMsb8.Location = New System.Drawing.Point(622, 137)
        Me.txtFBSReadDrSetMsb8.Name = "txtFBSReadDrSetMsb8"
        Me.txtFBSReadDrSetMsb8.Size = New System.Drawing.Size(51, 20)
        Me.txtFBSReadDrSetMsb8.TabIndex = 52
        Me.txtFBSReadDrSetMsb8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadVgaSet1
        '
        Me.txtFBSReadVgaSet1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadVgaSet1.Enabled = False
        Me.txtFBSReadVgaSet1.Location = New System.Drawing.Point(125, 197)
        Me.txtFBSReadVgaSet1.Name = "txtFBSReadVgaSet1"
        Me.txtFBSReadVgaSet1.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadVgaSet1.TabIndex = 53
        Me.txtFBSReadVgaSet1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadVgaSet3
        '
        Me.txtFBSReadVgaSet3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadVgaSet3.Enabled = False
        Me.txtFBSReadVgaSet3.Location = New System.Drawing.Point(267, 197)
        Me.txtFBSReadVgaSet3.Name = "txtFBSReadVgaSet3"
        Me.txtFBSReadVgaSet3.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadVgaSet3.TabIndex = 54
        Me.txtFBSReadVgaSet3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadVgaSet4
        '
        Me.txtFBSReadVgaSet4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadVgaSet4.Enabled = False
        Me.txtFBSReadVgaSet4.Location = New System.Drawing.Point(338, 197)
        Me.txtFBSReadVgaSet4.Name = "txtFBSReadVgaSet4"
        Me.txtFBSReadVgaSet4.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadVgaSet4.TabIndex = 55
        Me.txtFBSReadVgaSet4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadVgaSet5
        '
        Me.txtFBSReadVgaSet5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadVgaSet5.Enabled = False
        Me.txtFBSReadVgaSet5.Location = New System.Drawing.Point(409, 197)
        Me.txtFBSReadVgaSet5.Name = "txtFBSReadVgaSet5"
        Me.txtFBSReadVgaSet5.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadVgaSet5.TabIndex = 56
        Me.txtFBSReadVgaSet5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadVgaSet7
        '
        Me.txtFBSReadVgaSet7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadVgaSet7.Enabled = False
        Me.txtFBSReadVgaSet7.Location = New System.Drawing.Point(551, 197)
        Me.txtFBSReadVgaSet7.Name = "txtFBSReadVgaSet7"
        Me.txtFBSReadVgaSet7.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadVgaSet7.TabIndex = 58
        Me.txtFBSReadVgaSet7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadVgaSet8
        '
        Me.txtFBSReadVgaSet8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadVgaSet8.Enabled = False
        Me.txtFBSReadVgaSet8.Location = New System.Drawing.Point(622, 197)
        Me.txtFBSReadVgaSet8.Name = "txtFBSReadVgaSet8"
        Me.txtFBSReadVgaSet8.Size = New System.Drawing.Size(51, 20)
        Me.txtFBSReadVgaSet8.TabIndex = 59
        Me.txtFBSReadVgaSet8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadChPwd8
        '
        Me.txtFBSReadChPwd8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadChPwd8.Enabled = False
        Me.txtFBSReadChPwd8.Location = New System.Drawing.Point(622, 259)
        Me.txtFBSReadChPwd8.Name = "txtFBSReadChPwd8"
        Me.txtFBSReadChPwd8.Size = New System.Drawing.Size(51, 20)
        Me.txtFBSReadChPwd8.TabIndex = 60
        Me.txtFBSReadChPwd8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadChPwd7
        '
        Me.txtFBSReadChPwd7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadChPwd7.Enabled = False
        Me.txtFBSReadChPwd7.Location = New System.Drawing.Point(551, 259)
        Me.txtFBSReadChPwd7.Name = "txtFBSReadChPwd7"
        Me.txtFBSReadChPwd7.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadChPwd7.TabIndex = 61
        Me.txtFBSReadChPwd7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadChPwd6
        '
        Me.txtFBSReadChPwd6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadChPwd6.Enabled = False
        Me.txtFBSReadChPwd6.Location = New System.Drawing.Point(480, 259)
        Me.txtFBSReadChPwd6.Name = "txtFBSReadChPwd6"
        Me.txtFBSReadChPwd6.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadChPwd6.TabIndex = 62
        Me.txtFBSReadChPwd6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadChPwd5
        '
        Me.txtFBSReadChPwd5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadChPwd5.Enabled = False
        Me.txtFBSReadChPwd5.Location = New System.Drawing.Point(409, 259)
        Me.txtFBSReadChPwd5.Name = "txtFBSReadChPwd5"
        Me.txtFBSReadChPwd5.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadChPwd5.TabIndex = 63
        Me.txtFBSReadChPwd5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadChPwd4
        '
        Me.txtFBSReadChPwd4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadChPwd4.Enabled = False
        Me.txtFBSReadChPwd4.Location = New System.Drawing.Point(338, 259)
        Me.txtFBSReadChPwd4.Name = "txtFBSReadChPwd4"
        Me.txtFBSReadChPwd4.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadChPwd4.TabIndex = 64
        Me.txtFBSReadChPwd4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadChPwd3
        '
        Me.txtFBSReadChPwd3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadChPwd3.Enabled = False
        Me.txtFBSReadChPwd3.Location = New System.Drawing.Point(267, 259)
        Me.txtFBSReadChPwd3.Name = "txtFBSReadChPwd3"
        Me.txtFBSReadChPwd3.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadChPwd3.TabIndex = 65
        Me.txtFBSReadChPwd3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadChPwd2
        '
        Me.txtFBSReadChPwd2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadChPwd2.Enabled = False
        Me.txtFBSReadChPwd2.Location = New System.Drawing.Point(196, 259)
        Me.txtFBSReadChPwd2.Name = "txtFBSReadChPwd2"
        Me.txtFBSReadChPwd2.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadChPwd2.TabIndex = 66
        Me.txtFBSReadChPwd2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadChPwd1
        '
        Me.txtFBSReadChPwd1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadChPwd1.Enabled = False
        Me.txtFBSReadChPwd1.Location = New System.Drawing.Point(125, 259)
        Me.txtFBSReadChPwd1.Name = "txtFBSReadChPwd1"
        Me.txtFBSReadChPwd1.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadChPwd1.TabIndex = 67
        Me.txtFBSReadChPwd1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFBSReadVgaSet6
        '
        Me.txtFBSReadVgaSet6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFBSReadVgaSet6.Enabled = False
        Me.txtFBSReadVgaSet6.Location = New System.Drawing.Point(480, 197)
        Me.txtFBSReadVgaSet6.Name = "txtFBSReadVgaSet6"
        Me.txtFBSReadVgaSet6.Size = New System.Drawing.Size(50, 20)
        Me.txtFBSReadVgaSet6.TabIndex = 68
        Me.txtFBSReadVgaSet6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label100
        '
        Me.Label100.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(41, 37)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(34, 13)
        Me.Label100.TabIndex = 69
        Me.Label100.Text = "Field"
        '
        'chkFbsReadSRAM
        '
        Me.chkFbsReadSRAM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkFbsReadSRAM.AutoSize = True
        Me.chkFbsReadSRAM.Location = New System.Drawing.Point(15, 7)
        Me.chkFbsReadSRAM.Name = "chkFbsReadSRAM"
        Me.chkFbsReadSRAM.Size = New System.Drawing.Size(86, 17)
        Me.chkFbsReadSRAM.TabIndex = 72
        Me.chkFbsReadSRAM.Text = "Read SRAM"
        Me.chkFbsReadSRAM.UseVisualStyleBackColor = True
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel19.SetColumnSpan(Me.Label101, 8)
        Me.Label101.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(116, 3)
        Me.Label101.Margin = New System.Windows.Forms.Padding(0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(566, 25)
        Me.Label101.TabIndex = 73
        Me.Label101.Text = "Values Read Back From SRAM After Activation"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel15.ColumnCount = 4
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 61.16505!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 9.708738!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.56311!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.56311!))
        Me.TableLayoutPanel15.Controls.Add(Me.Panel1, 2, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.nudBasicFastBeamIndex, 1, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.Label151, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label152, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label153, 2, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label154, 3, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.TableLayoutPanel16, 3, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.trkBasicFastBeamIndex, 0, 1)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel15.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 2
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(691, 132)
        Me.TableLayoutPanel15.TabIndex = 72
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbBasicFastBeamGlobal)
        Me.Panel1.Controls.Add(Me.rbBasicFastBeamLocal)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(487, 36)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(98, 93)
        Me.Panel1.TabIndex = 34
        '
        'rbBasicFastBeamGlobal
        '
        Me.rbBasicFastBeamGlobal.AutoSize = True
        Me.rbBasicFastBeamGlobal.Location = New System.Drawing.Point(12, 35)
        Me.rbBasicFastBeamGlobal.Name = "rbBasicFastBeamGlobal"
        Me.rbBasicFastBeamGlobal.Size = New System.Drawing.Size(55, 17)
        Me.rbBasicFastBeamGlobal.TabIndex = 1
        Me.rbBasicFastBeamGlobal.Text = "Global"
        Me.rbBasicFastBeamGlobal.UseVisualStyleBackColor = True
        '
        'rbBasicFastBeamLocal
        '
        Me.rbBasicFastBeamLocal.AutoSize = True
        Me.rbBasicFastBeamLocal.Checked = True
        Me.rbBasicFastBeamLocal.Location = New System.Drawing.Point(12, 10)
        Me.rbBasicFastBeamLocal.Name = "rbBasicFastBeamLocal"
        Me.rbBasicFastBeamLocal.Size = New System.Drawing.Size(51, 17)
        Me.rbBasicFastBeamLocal.TabIndex = 0
        Me.rbBasicFastBeamLocal.TabStop = True
        Me.rbBasicFastBeamLocal.Text = "Local"
        Me.rbBasicFastBeamLocal.UseVisualStyleBackColor = True
        '
        'nudBasicFastBeamIndex
        '
        Me.nudBasicFastBeamIndex.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudBasicFastBeamIndex.Location = New System.Drawing.Point(422, 72)
        Me.nudBasicFastBeamIndex.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.nudBasicFastBeamIndex.Name = "nudBasicFastBeamIndex"
        Me.nudBasicFastBeamIndex.Size = New System.Drawing.Size(58, 20)
        Me.nudBasicFastBeamIndex.TabIndex = 35
        Me.nudBasicFastBeamIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label151
        '
        Me.Label151.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(112, 11)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(194, 13)
        Me.Label151.TabIndex = 36
        Me.Label151.Text = "Fast Beam Index Slider Selection"
        '
        'Label152
        '
        Me.Label152.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(431, 3)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(41, 30)
        Me.Label152.TabIndex = 37
        Me.Label152.Text = " Fast Beam Index Direct Entry"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Me.Label153.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(494, 5)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(83, 26)
        Me.Label153.TabIndex = 38
        Me.Label153.Text = " Programming Mode"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(594, 5)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(88, 26)
        Me.Label154.TabIndex = 39
        Me.Label154.Text = "SPI Programmming"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 1
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.chkBasicFastBeamAuto, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.btnBasicFastBeamUpdateNow, 0, 1)
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(588, 36)
        Me.TableLayoutPanel16.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 2
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(99, 56)
        Me.TableLayoutPanel16.TabIndex = 40
        '
        'chkBasicFastBeamAuto
        '
        Me.chkBasicFastBeamAuto.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBasicFastBeamAuto.AutoSize = True
        Me.chkBasicFastBeamAuto.Checked = True
        Me.chkBasicFastBeamAuto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBasicFastBeamAuto.Location = New System.Drawing.Point(6, 5)
        Me.chkBasicFastBeamAuto.Name = "chkBasicFastBeamAuto"
        Me.chkBasicFastBeamAuto.Size = New System.Drawing.Size(86, 17)
        Me.chkBasicFastBeamAuto.TabIndex = 0
        Me.chkBasicFastBeamAuto.Text = "Auto Update"
        Me.chkBasicFastBeamAuto.UseVisualStyleBackColor = True
        '
        'btnBasicFastBeamUpdateNow
        '
        Me.btnBasicFastBeamUpdateNow.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnBasicFastBeamUpdateNow.Location = New System.Drawing.Point(12, 31)
        Me.btnBasicFastBeamUpdateNow.Name = "btnBasicFastBeamUpdateNow"
        Me.btnBasicFastBeamUpdateNow.Size = New System.Drawing.Size(75, 22)
        Me.btnBasicFastBeamUpdateNow.TabIndex = 1
        Me.btnBasicFastBeamUpdateNow.Text = "Update Now"
        Me.btnBasicFastBeamUpdateNow.UseVisualStyleBackColor = True
        '
        'trkBasicFastBeamIndex
        '
        Me.trkBasicFastBeamIndex.ChangeIncrement = 1
        Me.trkBasicFastBeamIndex.ChangeLarge = 4
        Me.trkBasicFastBeamIndex.ChangeSmall = 1
        Me.trkBasicFastBeamIndex.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicFastBeamIndex.Location = New System.Drawing.Point(6, 39)
    End Sub

End Class
