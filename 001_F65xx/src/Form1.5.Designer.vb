Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.trkBasicFastBeamIndex.maxValue = 127
        Me.trkBasicFastBeamIndex.minValue = 0
        Me.trkBasicFastBeamIndex.Name = "trkBasicFastBeamIndex"
        Me.trkBasicFastBeamIndex.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicFastBeamIndex.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicFastBeamIndex.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicFastBeamIndex.Size = New System.Drawing.Size(407, 87)
        Me.trkBasicFastBeamIndex.SkippedValues = Nothing
        Me.trkBasicFastBeamIndex.SkipValues = False
        Me.trkBasicFastBeamIndex.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicFastBeamIndex.TabIndex = 41
        Me.trkBasicFastBeamIndex.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicFastBeamIndex.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkBasicFastBeamIndex.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicFastBeamIndex.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicFastBeamIndex.textBoxformatString = ""
        Me.trkBasicFastBeamIndex.textBoxName = Nothing
        Me.trkBasicFastBeamIndex.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicFastBeamIndex.textBoxStringPrepend = ""
        Me.trkBasicFastBeamIndex.TickInterval = 8
        Me.trkBasicFastBeamIndex.TickOffset = 3
        Me.trkBasicFastBeamIndex.TickThickness = 1.0!
        Me.trkBasicFastBeamIndex.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicFastBeamIndex.TickWidth = 7
        Me.trkBasicFastBeamIndex.ToolTipHints = ""
        Me.trkBasicFastBeamIndex.Value = 0
        Me.trkBasicFastBeamIndex.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel14)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(697, 446)
        Me.TabPage5.TabIndex = 1
        Me.TabPage5.Text = "SRAM Editor"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel14.ColumnCount = 10
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel14.Controls.Add(Me.Label139, 2, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label140, 3, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label141, 4, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label142, 5, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label143, 6, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label144, 7, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label145, 8, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label146, 9, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label147, 1, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label148, 1, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.Label149, 1, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Label150, 1, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamPhSet1, 2, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamPhSet2, 3, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamPhSet3, 4, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamPhSet4, 5, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamPhSet5, 6, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamPhSet6, 7, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamPhSet7, 8, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamPhSet8, 9, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamDrSetMsb1, 2, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamDrSetMsb2, 3, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamDrSetMsb3, 4, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamDrSetMsb4, 5, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamDrSetMsb5, 6, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamDrSetMsb6, 7, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamDrSetMsb7, 8, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamVgaSet2, 3, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamDrSetMsb8, 9, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamVgaSet1, 2, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamVgaSet3, 4, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamVgaSet4, 5, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamVgaSet5, 6, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamVgaSet7, 8, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamVgaSet8, 9, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamChPwd8, 9, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamChPwd7, 8, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamChPwd6, 7, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamChPwd5, 6, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamChPwd4, 5, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamChPwd3, 4, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamChPwd2, 3, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamChPwd1, 2, 4)
        Me.TableLayoutPanel14.Controls.Add(Me.txtBasicFastBeamVgaSet6, 7, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.Label155, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label156, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.TableLayoutPanel17, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.TableLayoutPanel18, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.btnBasicFastBeamEditProgram, 0, 3)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 6
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(691, 440)
        Me.TableLayoutPanel14.TabIndex = 3
        '
        'Label139
        '
        Me.Label139.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(214, 6)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(47, 13)
        Me.Label139.TabIndex = 0
        Me.Label139.Text = "Chan 1"
        '
        'Label140
        '
        Me.Label140.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.Location = New System.Drawing.Point(274, 6)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(47, 13)
        Me.Label140.TabIndex = 1
        Me.Label140.Text = "Chan 2"
        '
        'Label141
        '
        Me.Label141.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(334, 6)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(47, 13)
        Me.Label141.TabIndex = 2
        Me.Label141.Text = "Chan 3"
        '
        'Label142
        '
        Me.Label142.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(394, 6)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(47, 13)
        Me.Label142.TabIndex = 3
        Me.Label142.Text = "Chan 4"
        '
        'Label143
        '
        Me.Label143.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(454, 6)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(47, 13)
        Me.Label143.TabIndex = 4
        Me.Label143.Text = "Chan 5"
        '
        'Label144
        '
        Me.Label144.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(514, 6)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(47, 13)
        Me.Label144.TabIndex = 5
        Me.Label144.Text = "Chan 6"
        '
        'Label145
        '
        Me.Label145.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(574, 6)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(47, 13)
        Me.Label145.TabIndex = 6
        Me.Label145.Text = "Chan 7"
        '
        'Label146
        '
        Me.Label146.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(635, 6)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(47, 13)
        Me.Label146.TabIndex = 7
        Me.Label146.Text = "Chan 8"
        '
        'Label147
        '
        Me.Label147.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(137, 66)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(48, 13)
        Me.Label147.TabIndex = 8
        Me.Label147.Text = "PS_SET"
        '
        'Label148
        '
        Me.Label148.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(121, 163)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(79, 13)
        Me.Label148.TabIndex = 9
        Me.Label148.Text = "DR_SET_MSB"
        '
        'Label149
        '
        Me.Label149.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(133, 260)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(56, 13)
        Me.Label149.TabIndex = 10
        Me.Label149.Text = "VGA_SET"
        '
        'Label150
        '
        Me.Label150.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(134, 357)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(54, 13)
        Me.Label150.TabIndex = 11
        Me.Label150.Text = "CH_PWD"
        '
        'txtBasicFastBeamPhSet1
        '
        Me.txtBasicFastBeamPhSet1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamPhSet1.Enabled = False
        Me.txtBasicFastBeamPhSet1.Location = New System.Drawing.Point(212, 63)
        Me.txtBasicFastBeamPhSet1.Name = "txtBasicFastBeamPhSet1"
        Me.txtBasicFastBeamPhSet1.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamPhSet1.TabIndex = 34
        '
        'txtBasicFastBeamPhSet2
        '
        Me.txtBasicFastBeamPhSet2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamPhSet2.Enabled = False
        Me.txtBasicFastBeamPhSet2.Location = New System.Drawing.Point(272, 63)
        Me.txtBasicFastBeamPhSet2.Name = "txtBasicFastBeamPhSet2"
        Me.txtBasicFastBeamPhSet2.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamPhSet2.TabIndex = 37
        '
        'txtBasicFastBeamPhSet3
        '
        Me.txtBasicFastBeamPhSet3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamPhSet3.Enabled = False
        Me.txtBasicFastBeamPhSet3.Location = New System.Drawing.Point(332, 63)
        Me.txtBasicFastBeamPhSet3.Name = "txtBasicFastBeamPhSet3"
        Me.txtBasicFastBeamPhSet3.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamPhSet3.TabIndex = 38
        '
        'txtBasicFastBeamPhSet4
        '
        Me.txtBasicFastBeamPhSet4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamPhSet4.Enabled = False
        Me.txtBasicFastBeamPhSet4.Location = New System.Drawing.Point(392, 63)
        Me.txtBasicFastBeamPhSet4.Name = "txtBasicFastBeamPhSet4"
        Me.txtBasicFastBeamPhSet4.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamPhSet4.TabIndex = 39
        '
        'txtBasicFastBeamPhSet5
        '
        Me.txtBasicFastBeamPhSet5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamPhSet5.Enabled = False
        Me.txtBasicFastBeamPhSet5.Location = New System.Drawing.Point(452, 63)
        Me.txtBasicFastBeamPhSet5.Name = "txtBasicFastBeamPhSet5"
        Me.txtBasicFastBeamPhSet5.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamPhSet5.TabIndex = 40
        '
        'txtBasicFastBeamPhSet6
        '
        Me.txtBasicFastBeamPhSet6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamPhSet6.Enabled = False
        Me.txtBasicFastBeamPhSet6.Location = New System.Drawing.Point(512, 63)
        Me.txtBasicFastBeamPhSet6.Name = "txtBasicFastBeamPhSet6"
        Me.txtBasicFastBeamPhSet6.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamPhSet6.TabIndex = 41
        '
        'txtBasicFastBeamPhSet7
        '
        Me.txtBasicFastBeamPhSet7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamPhSet7.Enabled = False
        Me.txtBasicFastBeamPhSet7.Location = New System.Drawing.Point(572, 63)
        Me.txtBasicFastBeamPhSet7.Name = "txtBasicFastBeamPhSet7"
        Me.txtBasicFastBeamPhSet7.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamPhSet7.TabIndex = 42
        '
        'txtBasicFastBeamPhSet8
        '
        Me.txtBasicFastBeamPhSet8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamPhSet8.Enabled = False
        Me.txtBasicFastBeamPhSet8.Location = New System.Drawing.Point(633, 63)
        Me.txtBasicFastBeamPhSet8.Name = "txtBasicFastBeamPhSet8"
        Me.txtBasicFastBeamPhSet8.Size = New System.Drawing.Size(51, 20)
        Me.txtBasicFastBeamPhSet8.TabIndex = 43
        '
        'txtBasicFastBeamDrSetMsb1
        '
        Me.txtBasicFastBeamDrSetMsb1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamDrSetMsb1.Enabled = False
        Me.txtBasicFastBeamDrSetMsb1.Location = New System.Drawing.Point(212, 160)
        Me.txtBasicFastBeamDrSetMsb1.Name = "txtBasicFastBeamDrSetMsb1"
        Me.txtBasicFastBeamDrSetMsb1.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamDrSetMsb1.TabIndex = 44
        '
        'txtBasicFastBeamDrSetMsb2
        '
        Me.txtBasicFastBeamDrSetMsb2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamDrSetMsb2.Enabled = False
        Me.txtBasicFastBeamDrSetMsb2.Location = New System.Drawing.Point(272, 160)
        Me.txtBasicFastBeamDrSetMsb2.Name = "txtBasicFastBeamDrSetMsb2"
        Me.txtBasicFastBeamDrSetMsb2.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamDrSetMsb2.TabIndex = 45
        '
        'txtBasicFastBeamDrSetMsb3
        '
        Me.txtBasicFastBeamDrSetMsb3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamDrSetMsb3.Enabled = False
        Me.txtBasicFastBeamDrSetMsb3.Location = New System.Drawing.Point(332, 160)
        Me.txtBasicFastBeamDrSetMsb3.Name = "txtBasicFastBeamDrSetMsb3"
        Me.txtBasicFastBeamDrSetMsb3.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamDrSetMsb3.TabIndex = 46
        '
        'txtBasicFastBeamDrSetMsb4
        '
        Me.txtBasicFastBeamDrSetMsb4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamDrSetMsb4.Enabled = False
        Me.txtBasicFastBeamDrSetMsb4.Location = New System.Drawing.Point(392, 160)
        Me.txtBasicFastBeamDrSetMsb4.Name = "txtBasicFastBeamDrSetMsb4"
        Me.txtBasicFastBeamDrSetMsb4.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamDrSetMsb4.TabIndex = 47
        '
        'txtBasicFastBeamDrSetMsb5
        '
        Me.txtBasicFastBeamDrSetMsb5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamDrSetMsb5.Enabled = False
        Me.txtBasicFastBeamDrSetMsb5.Location = New System.Drawing.Point(452, 160)
        Me.txtBasicFastBeamDrSetMsb5.Name = "txtBasicFastBeamDrSetMsb5"
        Me.txtBasicFastBeamDrSetMsb5.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamDrSetMsb5.TabIndex = 48
        '
        'txtBasicFastBeamDrSetMsb6
        '
        Me.txtBasicFastBeamDrSetMsb6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamDrSetMsb6.Enabled = False
        Me.txtBasicFastBeamDrSetMsb6.Location = New System.Drawing.Point(512, 160)
        Me.txtBasicFastBeamDrSetMsb6.Name = "txtBasicFastBeamDrSetMsb6"
        Me.txtBasicFastBeamDrSetMsb6.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamDrSetMsb6.TabIndex = 49
        '
        'txtBasicFastBeamDrSetMsb7
        '
        Me.txtBasicFastBeamDrSetMsb7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamDrSetMsb7.Enabled = False
        Me.txtBasicFastBeamDrSetMsb7.Location = New System.Drawing.Point(572, 160)
        Me.txtBasicFastBeamDrSetMsb7.Name = "txtBasicFastBeamDrSetMsb7"
        Me.txtBasicFastBeamDrSetMsb7.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamDrSetMsb7.TabIndex = 50
        '
        'txtBasicFastBeamVgaSet2
        '
        Me.txtBasicFastBeamVgaSet2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamVgaSet2.Enabled = False
        Me.txtBasicFastBeamVgaSet2.Location = New System.Drawing.Point(272, 257)
        Me.txtBasicFastBeamVgaSet2.Name = "txtBasicFastBeamVgaSet2"
        Me.txtBasicFastBeamVgaSet2.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamVgaSet2.TabIndex = 51
        '
        'txtBasicFastBeamDrSetMsb8
        '
        Me.txtBasicFastBeamDrSetMsb8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamDrSetMsb8.Enabled = False
        Me.txtBasicFastBeamDrSetMsb8.Location = New System.Drawing.Point(633, 160)
        Me.txtBasicFastBeamDrSetMsb8.Name = "txtBasicFastBeamDrSetMsb8"
        Me.txtBasicFastBeamDrSetMsb8.Size = New System.Drawing.Size(51, 20)
        Me.txtBasicFastBeamDrSetMsb8.TabIndex = 52
        '
        'txtBasicFastBeamVgaSet1
        '
        Me.txtBasicFastBeamVgaSet1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamVgaSet1.Enabled = False
        Me.txtBasicFastBeamVgaSet1.Location = New System.Drawing.Point(212, 257)
        Me.txtBasicFastBeamVgaSet1.Name = "txtBasicFastBeamVgaSet1"
        Me.txtBasicFastBeamVgaSet1.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamVgaSet1.TabIndex = 53
        '
        'txtBasicFastBeamVgaSet3
        '
        Me.txtBasicFastBeamVgaSet3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamVgaSet3.Enabled = False
        Me.txtBasicFastBeamVgaSet3.Location = New System.Drawing.Point(332, 257)
        Me.txtBasicFastBeamVgaSet3.Name = "txtBasicFastBeamVgaSet3"
        Me.txtBasicFastBeamVgaSet3.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamVgaSet3.TabIndex = 54
        '
        'txtBasicFastBeamVgaSet4
        '
        Me.txtBasicFastBeamVgaSet4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamVgaSet4.Enabled = False
        Me.txtBasicFastBeamVgaSet4.Location = New System.Drawing.Point(392, 257)
        Me.txtBasicFastBeamVgaSet4.Name = "txtBasicFastBeamVgaSet4"
        Me.txtBasicFastBeamVgaSet4.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamVgaSet4.TabIndex = 55
        '
        'txtBasicFastBeamVgaSet5
        '
        Me.txtBasicFastBeamVgaSet5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamVgaSet5.Enabled = False
        Me.txtBasicFastBeamVgaSet5.Location = New System.Drawing.Point(452, 257)
        Me.txtBasicFastBeamVgaSet5.Name = "txtBasicFastBeamVgaSet5"
        Me.txtBasicFastBeamVgaSet5.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamVgaSet5.TabIndex = 56
        '
        'txtBasicFastBeamVgaSet7
        '
        Me.txtBasicFastBeamVgaSet7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamVgaSet7.Enabled = False
        Me.txtBasicFastBeamVgaSet7.Location = New System.Drawing.Point(572, 257)
        Me.txtBasicFastBeamVgaSet7.Name = "txtBasicFastBeamVgaSet7"
        Me.txtBasicFastBeamVgaSet7.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamVgaSet7.TabIndex = 58
        '
        'txtBasicFastBeamVgaSet8
        '
        Me.txtBasicFastBeamVgaSet8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamVgaSet8.Enabled = False
        Me.txtBasicFastBeamVgaSet8.Location = New System.Drawing.Point(633, 257)
        Me.txtBasicFastBeamVgaSet8.Name = "txtBasicFastBeamVgaSet8"
        Me.txtBasicFastBeamVgaSet8.Size = New System.Drawing.Size(51, 20)
        Me.txtBasicFastBeamVgaSet8.TabIndex = 59
        '
        'txtBasicFastBeamChPwd8
        '
        Me.txtBasicFastBeamChPwd8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamChPwd8.Enabled = False
        Me.txtBasicFastBeamChPwd8.Location = New System.Drawing.Point(633, 354)
        Me.txtBasicFastBeamChPwd8.Name = "txtBasicFastBeamChPwd8"
        Me.txtBasicFastBeamChPwd8.Size = New System.Drawing.Size(51, 20)
        Me.txtBasicFastBeamChPwd8.TabIndex = 60
        '
        'txtBasicFastBeamChPwd7
        '
        Me.txtBasicFastBeamChPwd7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamChPwd7.Enabled = False
        Me.txtBasicFastBeamChPwd7.Location = New System.Drawing.Point(572, 354)
        Me.txtBasicFastBeamChPwd7.Name = "txtBasicFastBeamChPwd7"
        Me.txtBasicFastBeamChPwd7.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamChPwd7.TabIndex = 61
        '
        'txtBasicFastBeamChPwd6
        '
        Me.txtBasicFastBeamChPwd6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamChPwd6.Enabled = False
        Me.txtBasicFastBeamChPwd6.Location = New System.Drawing.Point(512, 354)
        Me.txtBasicFastBeamChPwd6.Name = "txtBasicFastBeamChPwd6"
        Me.txtBasicFastBeamChPwd6.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamChPwd6.TabIndex = 62
        '
        'txtBasicFastBeamChPwd5
        '
        Me.txtBasicFastBeamChPwd5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamChPwd5.Enabled = False
        Me.txtBasicFastBeamChPwd5.Location = New System.Drawing.Point(452, 354)
        Me.txtBasicFastBeamChPwd5.Name = "txtBasicFastBeamChPwd5"
        Me.txtBasicFastBeamChPwd5.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamChPwd5.TabIndex = 63
        '
        'txtBasicFastBeamChPwd4
        '
        Me.txtBasicFastBeamChPwd4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamChPwd4.Enabled = False
        Me.txtBasicFastBeamChPwd4.Location = New System.Drawing.Point(392, 354)
        Me.txtBasicFastBeamChPwd4.Name = "txtBasicFastBeamChPwd4"
        Me.txtBasicFastBeamChPwd4.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamChPwd4.TabIndex = 64
        '
        'txtBasicFastBeamChPwd3
        '
        Me.txtBasicFastBeamChPwd3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamChPwd3.Enabled = False
        Me.txtBasicFastBeamChPwd3.Location = New System.Drawing.Point(332, 354)
        Me.txtBasicFastBeamChPwd3.Name = "txtBasicFastBeamChPwd3"
        Me.txtBasicFastBeamChPwd3.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamChPwd3.TabIndex = 65
        '
        'txtBasicFastBeamChPwd2
        '
        Me.txtBasicFastBeamChPwd2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamChPwd2.Enabled = False
        Me.txtBasicFastBeamChPwd2.Location = New System.Drawing.Point(272, 354)
        Me.txtBasicFastBeamChPwd2.Name = "txtBasicFastBeamChPwd2"
        Me.txtBasicFastBeamChPwd2.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamChPwd2.TabIndex = 66
        '
        'txtBasicFastBeamChPwd1
        '
        Me.txtBasicFastBeamChPwd1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamChPwd1.Enabled = False
        Me.txtBasicFastBeamChPwd1.Location = New System.Drawing.Point(212, 354)
        Me.txtBasicFastBeamChPwd1.Name = "txtBasicFastBeamChPwd1"
        Me.txtBasicFastBeamChPwd1.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamChPwd1.TabIndex = 67
        '
        'txtBasicFastBeamVgaSet6
        '
        Me.txtBasicFastBeamVgaSet6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtBasicFastBeamVgaSet6.Enabled = False
        Me.txtBasicFastBeamVgaSet6.Location = New System.Drawing.Point(512, 257)
        Me.txtBasicFastBeamVgaSet6.Name = "txtBasicFastBeamVgaSet6"
        Me.txtBasicFastBeamVgaSet6.Size = New System.Drawing.Size(50, 20)
        Me.txtBasicFastBeamVgaSet6.TabIndex = 68
        '
        'Label155
        '
        Me.Label155.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(144, 6)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(34, 13)
        Me.Label155.TabIndex = 69
        Me.Label155.Text = "Field"
        '
        'Label156
        '
        Me.Label156.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(39, 6)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(38, 13)
        Me.Label156.TabIndex = 71
        Me.Label156.Text = "Index"
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel17.ColumnCount = 1
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.chkBasicFastBeamEditEn, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.btnBasicFastBeamEditCancel, 0, 1)
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(3, 26)
        Me.TableLayoutPanel17.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 2
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(110, 84)
        Me.TableLayoutPanel17.TabIndex = 75
        '
        'chkBasicFastBeamEditEn
        '
        Me.chkBasicFastBeamEditEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBasicFastBeamEditEn.AutoSize = True
        Me.chkBasicFastBeamEditEn.Location = New System.Drawing.Point(15, 13)
        Me.chkBasicFastBeamEditEn.Name = "chkBasicFastBeamEditEn"
        Me.chkBasicFastBeamEditEn.Size = New System.Drawing.Size(80, 17)
        Me.chkBasicFastBeamEditEn.TabIndex = 72
        Me.chkBasicFastBeamEditEn.Text = "Enable Edit"
        Me.chkBasicFastBeamEditEn.UseVisualStyleBackColor = True
        '
        'btnBasicFastBeamEditCancel
        '
        Me.btnBasicFastBeamEditCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnBasicFastBeamEditCancel.Enabled = False
        Me.btnBasicFastBeamEditCancel.Location = New System.Drawing.Point(17, 50)
        Me.btnBasicFastBeamEditCancel.Name = "btnBasicFastBeamEditCancel"
        Me.btnBasicFastBeamEditCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnBasicFastBeamEditCancel.TabIndex = 73
        Me.btnBasicFastBeamEditCancel.Text = "Cancel Edit"
        Me.btnBasicFastBeamEditCancel.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel18.ColumnCount = 1
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.nudBasicFastBeamEditIdx, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.Label11, 0, 0)
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(3, 123)
        Me.TableLayoutPanel18.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 2
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(110, 84)
        Me.TableLayoutPanel18.TabIndex = 76
        '
        'nudBasicFastBeamEditIdx
        '
        Me.nudBasicFastBeamEditIdx.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudBasicFastBeamEditIdx.Location = New System.Drawing.Point(13, 52)
        Me.nudBasicFastBeamEditIdx.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.nudBasicFastBeamEditIdx.Name = "nudBasicFastBeamEditIdx"
        Me.nudBasicFastBeamEditIdx.Size = New System.Drawing.Size(84, 20)
        Me.nudBasicFastBeamEditIdx.TabIndex = 70
        Me.nudBasicFastBeamEditIdx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 13)
        Me.Label11.TabIndex = 71
        Me.Label11.Text = "LUT Index Select"
        '
        'btnBasicFastBeamEditProgram
        '
        Me.btnBasicFastBeamEditProgram.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnBasicFastBeamEditProgram.Enabled = False
        Me.btnBasicFastBeamEditProgram.Location = New System.Drawing.Point(20, 242)
        Me.btnBasicFastBeamEditProgram.Name = "btnBasicFastBeamEditProgram"
        Me.btnBasicFastBeamEditProgram.Size = New System.Drawing.Size(75, 49)
        Me.btnBasicFastBeamEditProgram.TabIndex = 74
        Me.btnBasicFastBeamEditProgram.Text = "Program Index To Device"
        Me.btnBasicFastBeamEditProgram.UseVisualStyleBackColor = True
        '
        'tabPageAdvancedControl
        '
        Me.tabPageAdvancedControl.BackColor = System.Drawing.Color.White
        Me.tabPageAdvancedControl.Controls.Add(Me.tabAdvancedControls)
        Me.tabPageAdvancedControl.Location = New System.Drawing.Point(4, 22)
        Me.tabPageAdvancedControl.Name = "tabPageAdvancedControl"
        Me.tabPageAdvancedControl.Size = New System.Drawing.Size(713, 498)
        Me.tabPageAdvancedControl.TabIndex = 7
        Me.tabPageAdvancedControl.Text = "Advanced Controls"
        '
        'tabAdvancedControls
        '
        Me.tabAdvancedControls.Controls.Add(Me.tabAdvGainPhase)
        Me.tabAdvancedControls.Controls.Add(Me.tabAdvChanControl)
        Me.tabAdvancedControls.Controls.Add(Me.tabAdvBias)
        Me.tabAdvancedControls.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabAdvancedControls.Location = New System.Drawing.Point(0, 0)
        Me.tabAdvancedControls.Name = "tabAdvancedControls"
        Me.tabAdvancedControls.SelectedIndex = 0
        Me.tabAdvancedControls.Size = New System.Drawing.Size(713, 498)
        Me.tabAdvancedControls.TabIndex = 0
        '
        'tabAdvGainPhase
        '
        Me.tabAdvGainPhase.BackColor = System.Drawing.Color.White
        Me.tabAdvGainPhase.Controls.Add(Me.TableLayoutPanel9)
        Me.tabAdvGainPhase.Location = New System.Drawing.Point(4, 22)
        Me.tabAdvGainPhase.Name = "tabAdvGainPhase"
        Me.tabAdvGainPhase.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAdvGainPhase.Size = New System.Drawing.Size(705, 472)
        Me.tabAdvGainPhase.TabIndex = 1
        Me.tabAdvGainPhase.Text = "Gain & Phase"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.chkEnableAdvGainControls, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.tlpAdvGainPhase, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(699, 466)
        Me.TableLayoutPanel9.TabIndex = 0
        '
        'chkEnableAdvGainControls
        '
        Me.chkEnableAdvGainControls.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkEnableAdvGainControls.AutoSize = True
        Me.TableLayoutPanel9.SetColumnSpan(Me.chkEnableAdvGainControls, 2)
        Me.chkEnableAdvGainControls.Location = New System.Drawing.Point(261, 445)
        Me.chkEnableAdvGainControls.Name = "chkEnableAdvGainControls"
        Me.chkEnableAdvGainControls.Size = New System.Drawing.Size(177, 17)
        Me.chkEnableAdvGainControls.TabIndex = 123
        Me.chkEnableAdvGainControls.Text = "Enable Advanced Gain Controls"
        Me.chkEnableAdvGainControls.UseVisualStyleBackColor = True
        '
        'tlpAdvGainPhase
        '
        Me.tlpAdvGainPhase.BackColor = System.Drawing.Color.White
        Me.tlpAdvGainPhase.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.tlpAdvGainPhase.ColumnCount = 6
        Me.tlpAdvGainPhase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlpAdvGainPhase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpAdvGainPhase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpAdvGainPhase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpAdvGainPhase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpAdvGainPhase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvVgaSetCh2, 2, 3)
        Me.tlpAdvGainPhase.Controls.Add(Me.Label51, 0, 9)
        Me.tlpAdvGainPhase.Controls.Add(Me.Label84, 0, 8)
        Me.tlpAdvGainPhase.Controls.Add(Me.Label85, 0, 7)
        Me.tlpAdvGainPhase.Controls.Add(Me.Label86, 0, 6)
        Me.tlpAdvGainPhase.Controls.Add(Me.Label87, 0, 5)
        Me.tlpAdvGainPhase.Controls.Add(Me.Label88, 0, 4)
        Me.tlpAdvGainPhase.Controls.Add(Me.Label89, 0, 3)
        Me.tlpAdvGainPhase.Controls.Add(Me.Label90, 5, 0)
        Me.tlpAdvGainPhase.Controls.Add(Me.Label91, 2, 0)
        Me.tlpAdvGainPhase.Controls.Add(Me.Label92, 0, 2)
        Me.tlpAdvGainPhase.Controls.Add(Me.Label93, 1, 0)
        Me.tlpAdvGainPhase.Controls.Add(Me.Label95, 3, 0)
        Me.tlpAdvGainPhase.Controls.Add(Me.Label96, 4, 0)
        Me.tlpAdvGainPhase.Controls.Add(Me.Label125, 0, 1)
        Me.tlpAdvGainPhase.Controls.Add(Me.chkAdvDrvMsbSync, 3, 1)
        Me.tlpAdvGainPhase.Controls.Add(Me.chkAdvVgaSync, 2, 1)
        Me.tlpAdvGainPhase.Controls.Add(Me.chkAdvDrvLsbSync, 4, 1)
        Me.tlpAdvGainPhase.Controls.Add(Me.chkAdvPhaseSync, 5, 1)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvVgaSetCh1, 2, 2)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetMsbCh1, 3, 2)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetLsbCh1, 4, 2)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvPhaseSetCh1, 5, 2)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvVgaSetCh3, 2, 4)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvVgaSetCh4, 2, 5)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvVgaSetCh5, 2, 6)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvVgaSetCh6, 2, 7)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvVgaSetCh7, 2, 8)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvVgaSetCh8, 2, 9)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetMsbCh2, 3, 3)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetMsbCh3, 3, 4)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetMsbCh4, 3, 5)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetMsbCh5, 3, 6)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetMsbCh6, 3, 7)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetMsbCh7, 3, 8)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetMsbCh8, 3, 9)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetLsbCh2, 4, 3)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvPhaseSetCh2, 5, 3)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetLsbCh3, 4, 4)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvPhaseSetCh3, 5, 4)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetLsbCh4, 4, 5)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvPhaseSetCh4, 5, 5)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetLsbCh5, 4, 6)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvPhaseSetCh5, 5, 6)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetLsbCh6, 4, 7)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvPhaseSetCh6, 5, 7)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvPhaseSetCh7, 5, 8)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetLsbCh7, 4, 8)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvDriverSetLsbCh8, 4, 9)
        Me.tlpAdvGainPhase.Controls.Add(Me.trkAdvPhaseSetCh8, 5, 9)
        Me.tlpAdvGainPhase.Controls.Add(Me.btnAdvPwdOn, 1, 1)
        Me.tlpAdvGainPhase.Controls.Add(Me.btnAdvPwdOff, 1, 10)
        Me.tlpAdvGainPhase.Controls.Add(Me.chkAdvPwdCh1, 1, 2)
        Me.tlpAdvGainPhase.Controls.Add(Me.chkAdvPwdCh2, 1, 3)
        Me.tlpAdvGainPhase.Controls.Add(Me.chkAdvPwdCh4, 1, 5)
        Me.tlpAdvGainPhase.Controls.Add(Me.chkAdvPwdCh3, 1, 4)
        Me.tlpAdvGainPhase.Controls.Add(Me.chkAdvPwdCh5, 1, 6)
        Me.tlpAdvGainPhase.Controls.Add(Me.chkAdvPwdCh6, 1, 7)
        Me.tlpAdvGainPhase.Controls.Add(Me.chkAdvPwdCh7, 1, 8)
        Me.tlpAdvGainPhase.Controls.Add(Me.chkAdvPwdCh8, 1, 9)
        Me.tlpAdvGainPhase.Enabled = False
        Me.tlpAdvGainPhase.Location = New System.Drawing.Point(0, 0)
        Me.tlpAdvGainPhase.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpAdvGainPhase.Name = "tlpAdvGainPhase"
        Me.tlpAdvGainPhase.RowCount = 12
        Me.tlpAdvGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpAdvGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpAdvGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpAdvGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpAdvGainPhase.Size = New System.Drawing.Size(690, 398)
        Me.tlpAdvGainPhase.TabIndex = 3
        '
        'trkAdvVgaSetCh2
        '
        Me.trkAdvVgaSetCh2.ChangeIncrement = 1
        Me.trkAdvVgaSetCh2.ChangeLarge = 4
        Me.trkAdvVgaSetCh2.ChangeSmall = 1
        Me.trkAdvVgaSetCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvVgaSetCh2.Location = New System.Drawing.Point(94, 103)
        Me.trkAdvVgaSetCh2.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvVgaSetCh2.maxValue = 127
        Me.trkAdvVgaSetCh2.minValue = 0
        Me.trkAdvVgaSetCh2.Name = "trkAdvVgaSetCh2"
        Me.trkAdvVgaSetCh2.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvVgaSetCh2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvVgaSetCh2.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvVgaSetCh2.Size = New System.Drawing.Size(175, 31)
        Me.trkAdvVgaSetCh2.SkippedValues = Nothing
        Me.trkAdvVgaSetCh2.SkipValues = False
        Me.trkAdvVgaSetCh2.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvVgaSetCh2.TabIndex = 84
        Me.trkAdvVgaSetCh2.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvVgaSetCh2.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvVgaSetCh2.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvVgaSetCh2.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvVgaSetCh2.textBoxformatString = ""
        Me.trkAdvVgaSetCh2.textBoxName = Nothing
        Me.trkAdvVgaSetCh2.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvVgaSetCh2.textBoxStringPrepend = ""
        Me.trkAdvVgaSetCh2.TickInterval = 16
        Me.trkAdvVgaSetCh2.TickOffset = 3
        Me.trkAdvVgaSetCh2.TickThickness = 1.0!
        Me.trkAdvVgaSetCh2.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvVgaSetCh2.TickWidth = 7
        Me.trkAdvVgaSetCh2.ToolTipHints = ""
        Me.trkAdvVgaSetCh2.Value = 0
        Me.trkAdvVgaSetCh2.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'Label51
        '
        Me.Label51.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(6, 316)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(29, 13)
        Me.Label51.TabIndex = 27
        Me.Label51.Text = "Ch 8"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(6, 282)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(29, 13)
        Me.Label84.TabIndex = 24
        Me.Label84.Text = "Ch 7"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(6, 248)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(29, 13)
        Me.Label85.TabIndex = 21
        Me.Label85.Text = "Ch 6"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(6, 214)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(29, 13)
        Me.Label86.TabIndex = 18
        Me.Label86.Text = "Ch 5"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(6, 180)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(29, 13)
        Me.Label87.TabIndex = 15
        Me.Label87.Text = "Ch 4"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(6, 146)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(29, 13)
        Me.Label88.TabIndex = 12
        Me.Label88.Text = "Ch 3"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(6, 112)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(29, 13)
        Me.Label89.TabIndex = 9
        Me.Label89.Text = "Ch 2"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label90.Location = New System.Drawing.Point(513, 3)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(171, 30)
        Me.Label90.TabIndex = 6
        Me.Label90.Text = "Phase Shift"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label91.Location = New System.Drawing.Point(97, 3)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(169, 30)
        Me.Label91.TabIndex = 5
        Me.Label91.Text = "VGA Gain"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label92
        '
        Me.Label92.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 78)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(29, 13)
        Me.Label92.TabIndex = 4
        Me.Label92.Text = "Ch 1"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label93.Location = New System.Drawing.Point(44, 3)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(44, 30)
        Me.Label93.TabIndex = 32
        Me.Label93.Text = "Enable"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label95.Location = New System.Drawing.Point(275, 3)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(110, 30)
        Me.Label95.TabIndex = 34
        Me.Label95.Text = "Driver Set MSB"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label96.Location = New System.Drawing.Point(394, 3)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(110, 30)
        Me.Label96.TabIndex = 35
        Me.Label96.Text = "Driver Set LSB"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(5, 44)
        Me.Label125.Margin = New System.Windows.Forms.Padding(0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(31, 13)
        Me.Label125.TabIndex = 74
        Me.Label125.Text = "Sync"
        '
        'chkAdvDrvMsbSync
        '
        Me.chkAdvDrvMsbSync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvDrvMsbSync.AutoSize = True
        Me.chkAdvDrvMsbSync.Location = New System.Drawing.Point(276, 42)
        Me.chkAdvDrvMsbSync.Name = "chkAdvDrvMsbSync"
        Me.chkAdvDrvMsbSync.Size = New System.Drawing.Size(107, 17)
        Me.chkAdvDrvMsbSync.TabIndex = 76
        Me.chkAdvDrvMsbSync.Text = "Sync Driver MSB"
        Me.chkAdvDrvMsbSync.UseVisualStyleBackColor = True
        '
        'chkAdvVgaSync
        '
        Me.chkAdvVgaSync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvVgaSync.AutoSize = True
        Me.chkAdvVgaSync.Location = New System.Drawing.Point(144, 42)
        Me.chkAdvVgaSync.Name = "chkAdvVgaSync"
        Me.chkAdvVgaSync.Size = New System.Drawing.Size(75, 17)
        Me.chkAdvVgaSync.TabIndex = 77
        Me.chkAdvVgaSync.Text = "Sync Gain"
        Me.chkAdvVgaSync.UseVisualStyleBackColor = True
        '
        'chkAdvDrvLsbSync
        '
        Me.chkAdvDrvLsbSync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvDrvLsbSync.AutoSize = True
        Me.chkAdvDrvLsbSync.Location = New System.Drawing.Point(397, 42)
        Me.chkAdvDrvLsbSync.Name = "chkAdvDrvLsbSync"
        Me.chkAdvDrvLsbSync.Size = New System.Drawing.Size(104, 17)
        Me.chkAdvDrvLsbSync.TabIndex = 78
        Me.chkAdvDrvLsbSync.Text = "Sync Driver LSB"
        Me.chkAdvDrvLsbSync.UseVisualStyleBackColor = True
        '
        'chkAdvPhaseSync
        '
        Me.chkAdvPhaseSync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvPhaseSync.AutoSize = True
        Me.chkAdvPhaseSync.Location = New System.Drawing.Point(557, 42)
    End Sub
End Class
