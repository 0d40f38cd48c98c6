Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'hiddenTabControl
        '
        Me.hiddenTabControl.Size = New System.Drawing.Size(200, 100)
        Me.hiddenTabControl.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(192, 74)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'tabPage1
        '
        Me.tabPage1.Location = New System.Drawing.Point(4, 22)
        Me.tabPage1.Name = "tabPage1"
        Me.tabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage1.Size = New System.Drawing.Size(192, 74)
        Me.tabPage1.TabIndex = 0
        Me.tabPage1.Text = "TabPage1"
        Me.tabPage1.UseVisualStyleBackColor = True
        '
        'tabPageBasicControl
        '
        Me.tabPageBasicControl.BackColor = System.Drawing.Color.White
        Me.tabPageBasicControl.Controls.Add(Me.tabBasicControls)
        Me.tabPageBasicControl.Location = New System.Drawing.Point(4, 22)
        Me.tabPageBasicControl.Name = "tabPageBasicControl"
        Me.tabPageBasicControl.Size = New System.Drawing.Size(713, 498)
        Me.tabPageBasicControl.TabIndex = 6
        Me.tabPageBasicControl.Text = "Basic Controls"
        '
        'tabBasicControls
        '
        Me.tabBasicControls.Controls.Add(Me.tabBasicControl)
        Me.tabBasicControls.Controls.Add(Me.tabBasicGainPhase)
        Me.tabBasicControls.Controls.Add(Me.tabBasicSensors)
        Me.tabBasicControls.Controls.Add(Me.tabPageBasicFastBeamSteering)
        Me.tabBasicControls.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabBasicControls.Location = New System.Drawing.Point(0, 0)
        Me.tabBasicControls.Name = "tabBasicControls"
        Me.tabBasicControls.SelectedIndex = 0
        Me.tabBasicControls.Size = New System.Drawing.Size(713, 498)
        Me.tabBasicControls.TabIndex = 0
        '
        'tabBasicControl
        '
        Me.tabBasicControl.BackColor = System.Drawing.Color.White
        Me.tabBasicControl.Controls.Add(Me.TableLayoutPanel6)
        Me.tabBasicControl.Location = New System.Drawing.Point(4, 22)
        Me.tabBasicControl.Name = "tabBasicControl"
        Me.tabBasicControl.Padding = New System.Windows.Forms.Padding(3)
        Me.tabBasicControl.Size = New System.Drawing.Size(705, 472)
        Me.tabBasicControl.TabIndex = 2
        Me.tabBasicControl.Text = "Chip Control"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 133.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.Label103, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label104, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label39, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label40, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label41, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label42, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label43, 2, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.chkBasicMasterBiasEn, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.chkBasicGlobalPwd, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbPtAdjDesc, 2, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbPt2EnDesc, 2, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbPt2Desc, 2, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.nudMbPt2Slope, 1, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.nudMbPtAdj, 1, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.chkMbPt2En, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbPtAdjName, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbPt2Name, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbPt2EnName, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbRSelectName, 0, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.chkMbRSelect, 1, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbRSelectDesc, 2, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbBgSelectName, 0, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.chkMbBgSelect, 1, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.lblMbBgSelectDesc, 2, 7)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 9
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(699, 466)
        Me.TableLayoutPanel6.TabIndex = 1
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label103.Location = New System.Drawing.Point(205, 36)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(488, 50)
        Me.Label103.TabIndex = 11
        Me.Label103.Text = "Enables the on-chip bias generator. Memory is preserved when disabled"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label104.Location = New System.Drawing.Point(6, 36)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(127, 50)
        Me.Label104.TabIndex = 9
        Me.Label104.Text = "Master Bias Enable"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Location = New System.Drawing.Point(6, 3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(127, 30)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Name"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label40.Location = New System.Drawing.Point(142, 3)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(54, 30)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Setting"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Location = New System.Drawing.Point(205, 3)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(488, 30)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "Description"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label42.Location = New System.Drawing.Point(6, 89)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(127, 50)
        Me.Label42.TabIndex = 3
        Me.Label42.Text = "Global Channel Disable "
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Location = New System.Drawing.Point(205, 89)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(488, 50)
        Me.Label43.TabIndex = 5
        Me.Label43.Text = "Shuts down all RF channels, putting the chip into low power standby mode, preserv" & _
    "ing memory. When unchecked, individual channel enable controls determine the cha" & _
    "nnel state. "
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkBasicMasterBiasEn
        '
        Me.chkBasicMasterBiasEn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBasicMasterBiasEn.AutoSize = True
        Me.chkBasicMasterBiasEn.Location = New System.Drawing.Point(161, 54)
        Me.chkBasicMasterBiasEn.Name = "chkBasicMasterBiasEn"
        Me.chkBasicMasterBiasEn.Size = New System.Drawing.Size(15, 14)
        Me.chkBasicMasterBiasEn.TabIndex = 12
        Me.chkBasicMasterBiasEn.UseVisualStyleBackColor = True
        '
        'chkBasicGlobalPwd
        '
        Me.chkBasicGlobalPwd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBasicGlobalPwd.AutoSize = True
        Me.chkBasicGlobalPwd.Checked = True
        Me.chkBasicGlobalPwd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBasicGlobalPwd.Location = New System.Drawing.Point(161, 107)
        Me.chkBasicGlobalPwd.Name = "chkBasicGlobalPwd"
        Me.chkBasicGlobalPwd.Size = New System.Drawing.Size(15, 14)
        Me.chkBasicGlobalPwd.TabIndex = 13
        Me.chkBasicGlobalPwd.UseVisualStyleBackColor = True
        '
        'lblMbPtAdjDesc
        '
        Me.lblMbPtAdjDesc.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblMbPtAdjDesc.AutoSize = True
        Me.lblMbPtAdjDesc.Location = New System.Drawing.Point(205, 213)
        Me.lblMbPtAdjDesc.Name = "lblMbPtAdjDesc"
        Me.lblMbPtAdjDesc.Size = New System.Drawing.Size(455, 13)
        Me.lblMbPtAdjDesc.TabIndex = 19
        Me.lblMbPtAdjDesc.Text = "+/- 30% chip bias reference current adjustment.  Channel gain changes by 0.9dB pe" & _
    "r code step"
        '
        'lblMbPt2EnDesc
        '
        Me.lblMbPt2EnDesc.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblMbPt2EnDesc.AutoSize = True
        Me.lblMbPt2EnDesc.Location = New System.Drawing.Point(205, 160)
        Me.lblMbPt2EnDesc.Name = "lblMbPt2EnDesc"
        Me.lblMbPt2EnDesc.Size = New System.Drawing.Size(112, 13)
        Me.lblMbPt2EnDesc.TabIndex = 20
        Me.lblMbPt2EnDesc.Text = "Enable PTAT-squared"
        '
        'lblMbPt2Desc
        '
        Me.lblMbPt2Desc.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblMbPt2Desc.AutoSize = True
        Me.lblMbPt2Desc.Location = New System.Drawing.Point(205, 266)
        Me.lblMbPt2Desc.Name = "lblMbPt2Desc"
        Me.lblMbPt2Desc.Size = New System.Drawing.Size(167, 13)
        Me.lblMbPt2Desc.TabIndex = 21
        Me.lblMbPt2Desc.Text = "Changes the PTAT-squared slope"
        '
        'nudMbPt2Slope
        '
        Me.nudMbPt2Slope.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudMbPt2Slope.Location = New System.Drawing.Point(149, 263)
        Me.nudMbPt2Slope.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudMbPt2Slope.Name = "nudMbPt2Slope"
        Me.nudMbPt2Slope.Size = New System.Drawing.Size(40, 20)
        Me.nudMbPt2Slope.TabIndex = 28
        Me.nudMbPt2Slope.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudMbPtAdj
        '
        Me.nudMbPtAdj.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudMbPtAdj.Location = New System.Drawing.Point(149, 210)
        Me.nudMbPtAdj.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudMbPtAdj.Name = "nudMbPtAdj"
        Me.nudMbPtAdj.Size = New System.Drawing.Size(40, 20)
        Me.nudMbPtAdj.TabIndex = 29
        Me.nudMbPtAdj.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkMbPt2En
        '
        Me.chkMbPt2En.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkMbPt2En.AutoSize = True
        Me.chkMbPt2En.Location = New System.Drawing.Point(161, 160)
        Me.chkMbPt2En.Name = "chkMbPt2En"
        Me.chkMbPt2En.Size = New System.Drawing.Size(15, 14)
        Me.chkMbPt2En.TabIndex = 25
        Me.chkMbPt2En.UseVisualStyleBackColor = True
        '
        'lblMbPtAdjName
        '
        Me.lblMbPtAdjName.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMbPtAdjName.AutoSize = True
        Me.lblMbPtAdjName.Location = New System.Drawing.Point(14, 213)
        Me.lblMbPtAdjName.Name = "lblMbPtAdjName"
        Me.lblMbPtAdjName.Size = New System.Drawing.Size(111, 13)
        Me.lblMbPtAdjName.TabIndex = 16
        Me.lblMbPtAdjName.Text = "Master Bias PT Adjust"
        '
        'lblMbPt2Name
        '
        Me.lblMbPt2Name.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMbPt2Name.AutoSize = True
        Me.lblMbPt2Name.Location = New System.Drawing.Point(12, 266)
        Me.lblMbPt2Name.Name = "lblMbPt2Name"
        Me.lblMbPt2Name.Size = New System.Drawing.Size(115, 13)
        Me.lblMbPt2Name.TabIndex = 14
        Me.lblMbPt2Name.Text = "Master Bias PT2 Slope"
        '
        'lblMbPt2EnName
        '
        Me.lblMbPt2EnName.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMbPt2EnName.AutoSize = True
        Me.lblMbPt2EnName.Location = New System.Drawing.Point(9, 160)
        Me.lblMbPt2EnName.Name = "lblMbPt2EnName"
        Me.lblMbPt2EnName.Size = New System.Drawing.Size(121, 13)
        Me.lblMbPt2EnName.TabIndex = 15
        Me.lblMbPt2EnName.Text = "Master Bias PT2 Enable"
        '
        'lblMbRSelectName
        '
        Me.lblMbRSelectName.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMbRSelectName.AutoSize = True
        Me.lblMbRSelectName.Location = New System.Drawing.Point(16, 319)
        Me.lblMbRSelectName.Name = "lblMbRSelectName"
        Me.lblMbRSelectName.Size = New System.Drawing.Size(106, 13)
        Me.lblMbRSelectName.TabIndex = 18
        Me.lblMbRSelectName.Text = "Master Bias R Select"
        '
        'chkMbRSelect
        '
        Me.chkMbRSelect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkMbRSelect.AutoSize = True
        Me.chkMbRSelect.Location = New System.Drawing.Point(161, 319)
        Me.chkMbRSelect.Name = "chkMbRSelect"
        Me.chkMbRSelect.Size = New System.Drawing.Size(15, 14)
        Me.chkMbRSelect.TabIndex = 27
        Me.chkMbRSelect.UseVisualStyleBackColor = True
        '
        'lblMbRSelectDesc
        '
        Me.lblMbRSelectDesc.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblMbRSelectDesc.AutoSize = True
        Me.lblMbRSelectDesc.Location = New System.Drawing.Point(205, 319)
        Me.lblMbRSelectDesc.Name = "lblMbRSelectDesc"
        Me.lblMbRSelectDesc.Size = New System.Drawing.Size(289, 13)
        Me.lblMbRSelectDesc.TabIndex = 23
        Me.lblMbRSelectDesc.Text = "Reference resistor select.  Unchecked=INT, Checked=EXT"
        '
        'lblMbBgSelectName
        '
        Me.lblMbBgSelectName.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMbBgSelectName.AutoSize = True
        Me.lblMbBgSelectName.Location = New System.Drawing.Point(13, 372)
        Me.lblMbBgSelectName.Name = "lblMbBgSelectName"
        Me.lblMbBgSelectName.Size = New System.Drawing.Size(113, 13)
        Me.lblMbBgSelectName.TabIndex = 17
        Me.lblMbBgSelectName.Text = "Master Bias BG Select"
        '
        'chkMbBgSelect
        '
        Me.chkMbBgSelect.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkMbBgSelect.AutoSize = True
        Me.chkMbBgSelect.Location = New System.Drawing.Point(161, 372)
        Me.chkMbBgSelect.Name = "chkMbBgSelect"
        Me.chkMbBgSelect.Size = New System.Drawing.Size(15, 14)
        Me.chkMbBgSelect.TabIndex = 26
        Me.chkMbBgSelect.UseVisualStyleBackColor = True
        '
        'lblMbBgSelectDesc
        '
        Me.lblMbBgSelectDesc.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.lblMbBgSelectDesc.AutoSize = True
        Me.lblMbBgSelectDesc.Location = New System.Drawing.Point(205, 372)
        Me.lblMbBgSelectDesc.Name = "lblMbBgSelectDesc"
        Me.lblMbBgSelectDesc.Size = New System.Drawing.Size(256, 13)
        Me.lblMbBgSelectDesc.TabIndex = 22
        Me.lblMbBgSelectDesc.Text = "BG source select Unchecked=PTAT Checked=POR"
        '
        'tabBasicGainPhase
        '
        Me.tabBasicGainPhase.BackColor = System.Drawing.Color.White
        Me.tabBasicGainPhase.Controls.Add(Me.tlpBasicGainPhase)
        Me.tabBasicGainPhase.Location = New System.Drawing.Point(4, 22)
        Me.tabBasicGainPhase.Name = "tabBasicGainPhase"
        Me.tabBasicGainPhase.Padding = New System.Windows.Forms.Padding(3)
        Me.tabBasicGainPhase.Size = New System.Drawing.Size(705, 472)
        Me.tabBasicGainPhase.TabIndex = 0
        Me.tabBasicGainPhase.Text = "Gain & Phase"
        '
        'tlpBasicGainPhase
        '
        Me.tlpBasicGainPhase.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.tlpBasicGainPhase.ColumnCount = 4
        Me.tlpBasicGainPhase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpBasicGainPhase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpBasicGainPhase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpBasicGainPhase.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpBasicGainPhase.Controls.Add(Me.chkBasicGainSync, 2, 1)
        Me.tlpBasicGainPhase.Controls.Add(Me.ckhBasicEnableLookupTable, 0, 0)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label68, 0, 9)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label65, 0, 8)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label62, 0, 7)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label59, 0, 6)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label56, 0, 5)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label53, 0, 4)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label50, 0, 3)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label47, 3, 0)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label46, 2, 0)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label45, 0, 2)
        Me.tlpBasicGainPhase.Controls.Add(Me.Label10, 1, 0)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkBasicPhaseSync, 3, 1)
        Me.tlpBasicGainPhase.Controls.Add(Me.btnBasicAllChanOn, 1, 1)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkBasicPwdCh1, 1, 2)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkBasicPwdCh2, 1, 3)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkBasicPwdCh3, 1, 4)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkBasicPwdCh4, 1, 5)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkBasicPwdCh5, 1, 6)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkBasicPwdCh6, 1, 7)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkBasicPwdCh7, 1, 8)
        Me.tlpBasicGainPhase.Controls.Add(Me.chkBasicPwdCh8, 1, 9)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicVgaSetCh1, 2, 2)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicVgaSetCh2, 2, 3)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicVgaSetCh3, 2, 4)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicVgaSetCh4, 2, 5)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicVgaSetCh5, 2, 6)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicVgaSetCh6, 2, 7)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicVgaSetCh7, 2, 8)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicVgaSetCh8, 2, 9)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicPhaseSetCh1, 3, 2)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicPhaseSetCh2, 3, 3)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicPhaseSetCh3, 3, 4)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicPhaseSetCh4, 3, 5)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicPhaseSetCh5, 3, 6)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicPhaseSetCh6, 3, 7)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicPhaseSetCh7, 3, 8)
        Me.tlpBasicGainPhase.Controls.Add(Me.trkBasicPhaseSetCh8, 3, 9)
        Me.tlpBasicGainPhase.Controls.Add(Me.btnBasicAllChanOff, 1, 10)
        Me.tlpBasicGainPhase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpBasicGainPhase.Location = New System.Drawing.Point(3, 3)
        Me.tlpBasicGainPhase.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpBasicGainPhase.Name = "tlpBasicGainPhase"
        Me.tlpBasicGainPhase.RowCount = 12
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpBasicGainPhase.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlpBasicGainPhase.Size = New System.Drawing.Size(699, 466)
        Me.tlpBasicGainPhase.TabIndex = 1
        '
        'chkBasicGainSync
        '
        Me.chkBasicGainSync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBasicGainSync.AutoSize = True
        Me.chkBasicGainSync.Location = New System.Drawing.Point(202, 37)
        Me.chkBasicGainSync.Name = "chkBasicGainSync"
        Me.chkBasicGainSync.Size = New System.Drawing.Size(136, 17)
        Me.chkBasicGainSync.TabIndex = 62
        Me.chkBasicGainSync.Text = "Sync Gain All Channels"
        Me.chkBasicGainSync.UseVisualStyleBackColor = True
        '
        'ckhBasicEnableLookupTable
        '
        Me.ckhBasicEnableLookupTable.AutoSize = True
        Me.ckhBasicEnableLookupTable.Checked = True
        Me.ckhBasicEnableLookupTable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckhBasicEnableLookupTable.Dock = System.Windows.Forms.DockStyle.Left
        Me.ckhBasicEnableLookupTable.Location = New System.Drawing.Point(6, 6)
        Me.ckhBasicEnableLookupTable.Name = "ckhBasicEnableLookupTable"
        Me.ckhBasicEnableLookupTable.Size = New System.Drawing.Size(54, 19)
        Me.ckhBasicEnableLookupTable.TabIndex = 61
        Me.ckhBasicEnableLookupTable.Text = "Enable Lookup Table"
        Me.ckhBasicEnableLookupTable.UseVisualStyleBackColor = True
        Me.ckhBasicEnableLookupTable.Visible = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label68.Location = New System.Drawing.Point(6, 379)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(54, 42)
        Me.Label68.TabIndex = 27
        Me.Label68.Text = "Ch 8"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label65.Location = New System.Drawing.Point(6, 334)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(54, 42)
        Me.Label65.TabIndex = 24
        Me.Label65.Text = "Ch 7"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label62.Location = New System.Drawing.Point(6, 289)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(54, 42)
        Me.Label62.TabIndex = 21
        Me.Label62.Text = "Ch 6"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.Location = New System.Drawing.Point(6, 244)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(54, 42)
        Me.Label59.TabIndex = 18
        Me.Label59.Text = "Ch 5"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label56.Location = New System.Drawing.Point(6, 199)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(54, 42)
        Me.Label56.TabIndex = 15
        Me.Label56.Text = "Ch 4"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Location = New System.Drawing.Point(6, 154)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(54, 42)
        Me.Label53.TabIndex = 12
        Me.Label53.Text = "Ch 3"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label50.Location = New System.Drawing.Point(6, 109)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(54, 42)
        Me.Label50.TabIndex = 9
        Me.Label50.Text = "Ch 2"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Location = New System.Drawing.Point(417, 3)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(276, 25)
        Me.Label47.TabIndex = 6
        Me.Label47.Text = "Phase Shift"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label46.Location = New System.Drawing.Point(132, 3)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(276, 25)
        Me.Label46.TabIndex = 5
        Me.Label46.Text = "Gain"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Location = New System.Drawing.Point(6, 64)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(54, 42)
        Me.Label45.TabIndex = 4
        Me.Label45.Text = "Ch 1"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(69, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 25)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Enable"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkBasicPhaseSync
        '
        Me.chkBasicPhaseSync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBasicPhaseSync.AutoSize = True
        Me.chkBasicPhaseSync.Location = New System.Drawing.Point(483, 37)
        Me.chkBasicPhaseSync.Name = "chkBasicPhaseSync"
        Me.chkBasicPhaseSync.Size = New System.Drawing.Size(144, 17)
        Me.chkBasicPhaseSync.TabIndex = 59
        Me.chkBasicPhaseSync.Text = "Sync Phase All Channels"
        Me.chkBasicPhaseSync.UseVisualStyleBackColor = True
        '
        'btnBasicAllChanOn
        '
        Me.btnBasicAllChanOn.Location = New System.Drawing.Point(69, 34)
        Me.btnBasicAllChanOn.Name = "btnBasicAllChanOn"
        Me.btnBasicAllChanOn.Size = New System.Drawing.Size(54, 23)
        Me.btnBasicAllChanOn.TabIndex = 63
        Me.btnBasicAllChanOn.Text = "All On"
        Me.btnBasicAllChanOn.UseVisualStyleBackColor = True
        '
        'chkBasicPwdCh1
        '
        Me.chkBasicPwdCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBasicPwdCh1.AutoSize = True
        Me.chkBasicPwdCh1.Checked = True
        Me.chkBasicPwdCh1.Location = New System.Drawing.Point(88, 78)
        Me.chkBasicPwdCh1.Name = "chkBasicPwdCh1"
        Me.chkBasicPwdCh1.Size = New System.Drawing.Size(15, 14)
        Me.chkBasicPwdCh1.TabIndex = 65
        Me.chkBasicPwdCh1.UseVisualStyleBackColor = True
        '
        'chkBasicPwdCh2
        '
        Me.chkBasicPwdCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBasicPwdCh2.AutoSize = True
        Me.chkBasicPwdCh2.Checked = True
        Me.chkBasicPwdCh2.Location = New System.Drawing.Point(88, 123)
        Me.chkBasicPwdCh2.Name = "chkBasicPwdCh2"
        Me.chkBasicPwdCh2.Size = New System.Drawing.Size(15, 14)
        Me.chkBasicPwdCh2.TabIndex = 66
        Me.chkBasicPwdCh2.UseVisualStyleBackColor = True
        '
        'chkBasicPwdCh3
        '
        Me.chkBasicPwdCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBasicPwdCh3.AutoSize = True
        Me.chkBasicPwdCh3.Checked = True
        Me.chkBasicPwdCh3.Location = New System.Drawing.Point(88, 168)
        Me.chkBasicPwdCh3.Name = "chkBasicPwdCh3"
        Me.chkBasicPwdCh3.Size = New System.Drawing.Size(15, 14)
        Me.chkBasicPwdCh3.TabIndex = 67
        Me.chkBasicPwdCh3.UseVisualStyleBackColor = True
        '
        'chkBasicPwdCh4
        '
        Me.chkBasicPwdCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBasicPwdCh4.AutoSize = True
        Me.chkBasicPwdCh4.Checked = True
        Me.chkBasicPwdCh4.Location = New System.Drawing.Point(88, 213)
        Me.chkBasicPwdCh4.Name = "chkBasicPwdCh4"
        Me.chkBasicPwdCh4.Size = New System.Drawing.Size(15, 14)
        Me.chkBasicPwdCh4.TabIndex = 68
        Me.chkBasicPwdCh4.UseVisualStyleBackColor = True
        '
        'chkBasicPwdCh5
        '
        Me.chkBasicPwdCh5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBasicPwdCh5.AutoSize = True
        Me.chkBasicPwdCh5.Checked = True
        Me.chkBasicPwdCh5.Location = New System.Drawing.Point(88, 258)
        Me.chkBasicPwdCh5.Name = "chkBasicPwdCh5"
        Me.chkBasicPwdCh5.Size = New System.Drawing.Size(15, 14)
        Me.chkBasicPwdCh5.TabIndex = 69
        Me.chkBasicPwdCh5.UseVisualStyleBackColor = True
        '
        'chkBasicPwdCh6
        '
        Me.chkBasicPwdCh6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBasicPwdCh6.AutoSize = True
        Me.chkBasicPwdCh6.Checked = True
        Me.chkBasicPwdCh6.Location = New System.Drawing.Point(88, 303)
        Me.chkBasicPwdCh6.Name = "chkBasicPwdCh6"
        Me.chkBasicPwdCh6.Size = New System.Drawing.Size(15, 14)
        Me.chkBasicPwdCh6.TabIndex = 70
        Me.chkBasicPwdCh6.UseVisualStyleBackColor = True
        '
        'chkBasicPwdCh7
        '
        Me.chkBasicPwdCh7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBasicPwdCh7.AutoSize = True
        Me.chkBasicPwdCh7.Checked = True
        Me.chkBasicPwdCh7.Location = New System.Drawing.Point(88, 348)
        Me.chkBasicPwdCh7.Name = "chkBasicPwdCh7"
        Me.chkBasicPwdCh7.Size = New System.Drawing.Size(15, 14)
        Me.chkBasicPwdCh7.TabIndex = 71
        Me.chkBasicPwdCh7.UseVisualStyleBackColor = True
        '
        'chkBasicPwdCh8
        '
        Me.chkBasicPwdCh8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkBasicPwdCh8.AutoSize = True
        Me.chkBasicPwdCh8.Checked = True
        Me.chkBasicPwdCh8.Location = New System.Drawing.Point(88, 393)
        Me.chkBasicPwdCh8.Name = "chkBasicPwdCh8"
        Me.chkBasicPwdCh8.Size = New System.Drawing.Size(15, 14)
        Me.chkBasicPwdCh8.TabIndex = 72
        Me.chkBasicPwdCh8.UseVisualStyleBackColor = True
        '
        'trkBasicVgaSetCh1
        '
        Me.trkBasicVgaSetCh1.ChangeIncrement = 1
        Me.trkBasicVgaSetCh1.ChangeLarge = 8
        Me.trkBasicVgaSetCh1.ChangeSmall = 1
        Me.trkBasicVgaSetCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicVgaSetCh1.Location = New System.Drawing.Point(132, 67)
        Me.trkBasicVgaSetCh1.maxValue = 127
        Me.trkBasicVgaSetCh1.minValue = 0
        Me.trkBasicVgaSetCh1.Name = "trkBasicVgaSetCh1"
        Me.trkBasicVgaSetCh1.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicVgaSetCh1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicVgaSetCh1.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicVgaSetCh1.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicVgaSetCh1.SkippedValues = Nothing
        Me.trkBasicVgaSetCh1.SkipValues = False
        Me.trkBasicVgaSetCh1.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicVgaSetCh1.TabIndex = 73
        Me.trkBasicVgaSetCh1.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicVgaSetCh1.TextBoxDataType = F65xx.idtGTRackBar.eTextBoxDataType.[Int]
        Me.trkBasicVgaSetCh1.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicVgaSetCh1.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicVgaSetCh1.textBoxformatString = ""
        Me.trkBasicVgaSetCh1.textBoxName = Nothing
        Me.trkBasicVgaSetCh1.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicVgaSetCh1.textBoxStringPrepend = ""
        Me.trkBasicVgaSetCh1.TickInterval = 8
        Me.trkBasicVgaSetCh1.TickOffset = 3
        Me.trkBasicVgaSetCh1.TickThickness = 1.0!
        Me.trkBasicVgaSetCh1.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicVgaSetCh1.TickWidth = 7
        Me.trkBasicVgaSetCh1.ToolTipHints = ""
        Me.trkBasicVgaSetCh1.Value = 0
        Me.trkBasicVgaSetCh1.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicVgaSetCh2
        '
        Me.trkBasicVgaSetCh2.ChangeIncrement = 1
        Me.trkBasicVgaSetCh2.ChangeLarge = 8
        Me.trkBasicVgaSetCh2.ChangeSmall = 1
        Me.trkBasicVgaSetCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicVgaSetCh2.Location = New System.Drawing.Point(132, 112)
        Me.trkBasicVgaSetCh2.maxValue = 127
        Me.trkBasicVgaSetCh2.minValue = 0
        Me.trkBasicVgaSetCh2.Name = "trkBasicVgaSetCh2"
        Me.trkBasicVgaSetCh2.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicVgaSetCh2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicVgaSetCh2.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicVgaSetCh2.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicVgaSetCh2.SkippedValues = Nothing
        Me.trkBasicVgaSetCh2.SkipValues = False
        Me.trkBasicVgaSetCh2.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicVgaSetCh2.TabIndex = 74
        Me.trkBasicVgaSetCh2.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicVgaSetCh2.TextBoxDataType = F65xx.idtGTRackBar.eTextBoxDataType.[Int]
        Me.trkBasicVgaSetCh2.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicVgaSetCh2.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicVgaSetCh2.textBoxformatString = ""
        Me.trkBasicVgaSetCh2.textBoxName = Nothing
        Me.trkBasicVgaSetCh2.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicVgaSetCh2.textBoxStringPrepend = ""
        Me.trkBasicVgaSetCh2.TickInterval = 8
        Me.trkBasicVgaSetCh2.TickOffset = 3
        Me.trkBasicVgaSetCh2.TickThickness = 1.0!
        Me.trkBasicVgaSetCh2.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicVgaSetCh2.TickWidth = 7
        Me.trkBasicVgaSetCh2.ToolTipHints = ""
        Me.trkBasicVgaSetCh2.Value = 0
        Me.trkBasicVgaSetCh2.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicVgaSetCh3
        '
        Me.trkBasicVgaSetCh3.ChangeIncrement = 1
        Me.trkBasicVgaSetCh3.ChangeLarge = 8
        Me.trkBasicVgaSetCh3.ChangeSmall = 1
        Me.trkBasicVgaSetCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicVgaSetCh3.Location = New System.Drawing.Point(132, 157)
        Me.trkBasicVgaSetCh3.maxValue = 127
        Me.trkBasicVgaSetCh3.minValue = 0
        Me.trkBasicVgaSetCh3.Name = "trkBasicVgaSetCh3"
        Me.trkBasicVgaSetCh3.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicVgaSetCh3.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicVgaSetCh3.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicVgaSetCh3.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicVgaSetCh3.SkippedValues = Nothing
        Me.trkBasicVgaSetCh3.SkipValues = False
        Me.trkBasicVgaSetCh3.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicVgaSetCh3.TabIndex = 75
        Me.trkBasicVgaSetCh3.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicVgaSetCh3.TextBoxDataType = F65xx.idtGTRackBar.eTextBoxDataType.[Int]
        Me.trkBasicVgaSetCh3.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicVgaSetCh3.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicVgaSetCh3.textBoxformatString = ""
        Me.trkBasicVgaSetCh3.textBoxName = Nothing
        Me.trkBasicVgaSetCh3.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicVgaSetCh3.textBoxStringPrepend = ""
        Me.trkBasicVgaSetCh3.TickInterval = 8
        Me.trkBasicVgaSetCh3.TickOffset = 3
        Me.trkBasicVgaSetCh3.TickThickness = 1.0!
        Me.trkBasicVgaSetCh3.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicVgaSetCh3.TickWidth = 7
        Me.trkBasicVgaSetCh3.ToolTipHints = ""
        Me.trkBasicVgaSetCh3.Value = 0
        Me.trkBasicVgaSetCh3.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicVgaSetCh4
        '
        Me.trkBasicVgaSetCh4.ChangeIncrement = 1
        Me.trkBasicVgaSetCh4.ChangeLarge = 8
        Me.trkBasicVgaSetCh4.ChangeSmall = 1
        Me.trkBasicVgaSetCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicVgaSetCh4.Location = New System.Drawing.Point(132, 202)
        Me.trkBasicVgaSetCh4.maxValue = 127
        Me.trkBasicVgaSetCh4.minValue = 0
        Me.trkBasicVgaSetCh4.Name = "trkBasicVgaSetCh4"
        Me.trkBasicVgaSetCh4.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicVgaSetCh4.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicVgaSetCh4.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicVgaSetCh4.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicVgaSetCh4.SkippedValues = Nothing
        Me.trkBasicVgaSetCh4.SkipValues = False
        Me.trkBasicVgaSetCh4.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicVgaSetCh4.TabIndex = 76
        Me.trkBasicVgaSetCh4.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicVgaSetCh4.TextBoxDataType = F65xx.idtGTRackBar.eTextBoxDataType.[Int]
        Me.trkBasicVgaSetCh4.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicVgaSetCh4.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicVgaSetCh4.textBoxformatString = ""
        Me.trkBasicVgaSetCh4.textBoxName = Nothing
        Me.trkBasicVgaSetCh4.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicVgaSetCh4.textBoxStringPrepend = ""
        Me.trkBasicVgaSetCh4.TickInterval = 8
        Me.trkBasicVgaSetCh4.TickOffset = 3
        Me.trkBasicVgaSetCh4.TickThickness = 1.0!
        Me.trkBasicVgaSetCh4.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicVgaSetCh4.TickWidth = 7
        Me.trkBasicVgaSetCh4.ToolTipHints = ""
        Me.trkBasicVgaSetCh4.Value = 0
        Me.trkBasicVgaSetCh4.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicVgaSetCh5
        '
        Me.trkBasicVgaSetCh5.ChangeIncrement = 1
        Me.trkBasicVgaSetCh5.ChangeLarge = 8
        Me.trkBasicVgaSetCh5.ChangeSmall = 1
        Me.trkBasicVgaSetCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicVgaSetCh5.Location = New System.Drawing.Point(132, 247)
        Me.trkBasicVgaSetCh5.maxValue = 127
        Me.trkBasicVgaSetCh5.minValue = 0
        Me.trkBasicVgaSetCh5.Name = "trkBasicVgaSetCh5"
        Me.trkBasicVgaSetCh5.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicVgaSetCh5.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicVgaSetCh5.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicVgaSetCh5.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicVgaSetCh5.SkippedValues = Nothing
        Me.trkBasicVgaSetCh5.SkipValues = False
        Me.trkBasicVgaSetCh5.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicVgaSetCh5.TabIndex = 77
        Me.trkBasicVgaSetCh5.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicVgaSetCh5.TextBoxDataType = F65xx.idtGTRackBar.eTextBoxDataType.[Int]
        Me.trkBasicVgaSetCh5.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicVgaSetCh5.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicVgaSetCh5.textBoxformatString = ""
        Me.trkBasicVgaSetCh5.textBoxName = Nothing
        Me.trkBasicVgaSetCh5.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicVgaSetCh5.textBoxStringPrepend = ""
        Me.trkBasicVgaSetCh5.TickInterval = 8
        Me.trkBasicVgaSetCh5.TickOffset = 3
        Me.trkBasicVgaSetCh5.TickThickness = 1.0!
        Me.trkBasicVgaSetCh5.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicVgaSetCh5.TickWidth = 7
        Me.trkBasicVgaSetCh5.ToolTipHints = ""
        Me.trkBasicVgaSetCh5.Value = 0
        Me.trkBasicVgaSetCh5.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicVgaSetCh6
        '
        Me.trkBasicVgaSetCh6.ChangeIncrement = 1
        Me.trkBasicVgaSetCh6.ChangeLarge = 8
        Me.trkBasicVgaSetCh6.ChangeSmall = 1
        Me.trkBasicVgaSetCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicVgaSetCh6.Location = New System.Drawing.Point(132, 292)
        Me.trkBasicVgaSetCh6.maxValue = 127
        Me.trkBasicVgaSetCh6.minValue = 0
        Me.trkBasicVgaSetCh6.Name = "trkBasicVgaSetCh6"
        Me.trkBasicVgaSetCh6.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicVgaSetCh6.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicVgaSetCh6.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicVgaSetCh6.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicVgaSetCh6.SkippedValues = Nothing
        Me.trkBasicVgaSetCh6.SkipValues = False
        Me.trkBasicVgaSetCh6.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicVgaSetCh6.TabIndex = 78
        Me.trkBasicVgaSetCh6.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicVgaSetCh6.TextBoxDataType = F65xx.idtGTRackBar.eTextBoxDataType.[Int]
        Me.trkBasicVgaSetCh6.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicVgaSetCh6.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicVgaSetCh6.textBoxformatString = ""
        Me.trkBasicVgaSetCh6.textBoxName = Nothing
        Me.trkBasicVgaSetCh6.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicVgaSetCh6.textBoxStringPrepend = ""
        Me.trkBasicVgaSetCh6.TickInterval = 8
        Me.trkBasicVgaSetCh6.TickOffset = 3
        Me.trkBasicVgaSetCh6.TickThickness = 1.0!
        Me.trkBasicVgaSetCh6.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicVgaSetCh6.TickWidth = 7
        Me.trkBasicVgaSetCh6.ToolTipHints = ""
        Me.trkBasicVgaSetCh6.Value = 0
        Me.trkBasicVgaSetCh6.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicVgaSetCh7
        '
        Me.trkBasicVgaSetCh7.ChangeIncrement = 1
        Me.trkBasicVgaSetCh7.ChangeLarge = 8
        Me.trkBasicVgaSetCh7.ChangeSmall = 1
        Me.trkBasicVgaSetCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicVgaSetCh7.Location = New System.Drawing.Point(132, 337)
        Me.trkBasicVgaSetCh7.maxValue = 127
        Me.trkBasicVgaSetCh7.minValue = 0
        Me.trkBasicVgaSetCh7.Name = "trkBasicVgaSetCh7"
        Me.trkBasicVgaSetCh7.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicVgaSetCh7.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicVgaSetCh7.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicVgaSetCh7.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicVgaSetCh7.SkippedValues = Nothing
        Me.trkBasicVgaSetCh7.SkipValues = False
        Me.trkBasicVgaSetCh7.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicVgaSetCh7.TabIndex = 79
        Me.trkBasicVgaSetCh7.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicVgaSetCh7.TextBoxDataType = F65xx.idtGTRackBar.eTextBoxDataType.[Int]
        Me.trkBasicVgaSetCh7.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicVgaSetCh7.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicVgaSetCh7.textBoxformatString = ""
        Me.trkBasicVgaSetCh7.textBoxName = Nothing
        Me.trkBasicVgaSetCh7.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicVgaSetCh7.textBoxStringPrepend = ""
        Me.trkBasicVgaSetCh7.TickInterval = 8
        Me.trkBasicVgaSetCh7.TickOffset = 3
        Me.trkBasicVgaSetCh7.TickThickness = 1.0!
        Me.trkBasicVgaSetCh7.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicVgaSetCh7.TickWidth = 7
        Me.trkBasicVgaSetCh7.ToolTipHints = ""
        Me.trkBasicVgaSetCh7.Value = 0
        Me.trkBasicVgaSetCh7.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicVgaSetCh8
        '
        Me.trkBasicVgaSetCh8.ChangeIncrement = 1
        Me.trkBasicVgaSetCh8.ChangeLarge = 8
        Me.trkBasicVgaSetCh8.ChangeSmall = 1
        Me.trkBasicVgaSetCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicVgaSetCh8.Location = New System.Drawing.Point(132, 382)
        Me.trkBasicVgaSetCh8.maxValue = 127
        Me.trkBasicVgaSetCh8.minValue = 0
        Me.trkBasicVgaSetCh8.Name = "trkBasicVgaSetCh8"
        Me.trkBasicVgaSetCh8.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicVgaSetCh8.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicVgaSetCh8.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicVgaSetCh8.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicVgaSetCh8.SkippedValues = Nothing
        Me.trkBasicVgaSetCh8.SkipValues = False
        Me.trkBasicVgaSetCh8.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicVgaSetCh8.TabIndex = 80
        Me.trkBasicVgaSetCh8.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicVgaSetCh8.TextBoxDataType = F65xx.idtGTRackBar.eTextBoxDataType.[Int]
        Me.trkBasicVgaSetCh8.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicVgaSetCh8.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicVgaSetCh8.textBoxformatString = ""
        Me.trkBasicVgaSetCh8.textBoxName = Nothing
        Me.trkBasicVgaSetCh8.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicVgaSetCh8.textBoxStringPrepend = ""
        Me.trkBasicVgaSetCh8.TickInterval = 8
        Me.trkBasicVgaSetCh8.TickOffset = 3
        Me.trkBasicVgaSetCh8.TickThickness = 1.0!
        Me.trkBasicVgaSetCh8.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicVgaSetCh8.TickWidth = 7
        Me.trkBasicVgaSetCh8.ToolTipHints = ""
        Me.trkBasicVgaSetCh8.Value = 0
        Me.trkBasicVgaSetCh8.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicPhaseSetCh1
        '
        Me.trkBasicPhaseSetCh1.ChangeIncrement = 1
        Me.trkBasicPhaseSetCh1.ChangeLarge = 4
        Me.trkBasicPhaseSetCh1.ChangeSmall = 1
        Me.trkBasicPhaseSetCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicPhaseSetCh1.Location = New System.Drawing.Point(417, 67)
        Me.trkBasicPhaseSetCh1.maxValue = 63
        Me.trkBasicPhaseSetCh1.minValue = 0
        Me.trkBasicPhaseSetCh1.Name = "trkBasicPhaseSetCh1"
        Me.trkBasicPhaseSetCh1.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicPhaseSetCh1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicPhaseSetCh1.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicPhaseSetCh1.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicPhaseSetCh1.SkippedValues = Nothing
        Me.trkBasicPhaseSetCh1.SkipValues = False
        Me.trkBasicPhaseSetCh1.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicPhaseSetCh1.TabIndex = 81
        Me.trkBasicPhaseSetCh1.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicPhaseSetCh1.TextBoxDataType = F65xx.idtGTRackBar.eTextBoxDataType.[Int]
        Me.trkBasicPhaseSetCh1.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicPhaseSetCh1.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicPhaseSetCh1.textBoxformatString = ""
        Me.trkBasicPhaseSetCh1.textBoxName = Nothing
        Me.trkBasicPhaseSetCh1.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicPhaseSetCh1.textBoxStringPrepend = ""
        Me.trkBasicPhaseSetCh1.TickInterval = 8
        Me.trkBasicPhaseSetCh1.TickOffset = 3
        Me.trkBasicPhaseSetCh1.TickThickness = 1.0!
        Me.trkBasicPhaseSetCh1.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicPhaseSetCh1.TickWidth = 7
        Me.trkBasicPhaseSetCh1.ToolTipHints = ""
        Me.trkBasicPhaseSetCh1.Value = 0
        Me.trkBasicPhaseSetCh1.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicPhaseSetCh2
        '
        Me.trkBasicPhaseSetCh2.ChangeIncrement = 1
        Me.trkBasicPhaseSetCh2.ChangeLarge = 4
        Me.trkBasicPhaseSetCh2.ChangeSmall = 1
        Me.trkBasicPhaseSetCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicPhaseSetCh2.Location = New System.Drawing.Point(417, 112)
        Me.trkBasicPhaseSetCh2.maxValue = 63
        Me.trkBasicPhaseSetCh2.minValue = 0
        Me.trkBasicPhaseSetCh2.Name = "trkBasicPhaseSetCh2"
        Me.trkBasicPhaseSetCh2.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkBasicPhaseSetCh2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkBasicPhaseSetCh2.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkBasicPhaseSetCh2.Size = New System.Drawing.Size(276, 36)
        Me.trkBasicPhaseSetCh2.SkippedValues = Nothing
        Me.trkBasicPhaseSetCh2.SkipValues = False
        Me.trkBasicPhaseSetCh2.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkBasicPhaseSetCh2.TabIndex = 82
        Me.trkBasicPhaseSetCh2.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkBasicPhaseSetCh2.TextBoxDataType = F65xx.idtGTRackBar.eTextBoxDataType.[Int]
        Me.trkBasicPhaseSetCh2.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkBasicPhaseSetCh2.textBoxForeColor = System.Drawing.Color.Black
        Me.trkBasicPhaseSetCh2.textBoxformatString = ""
        Me.trkBasicPhaseSetCh2.textBoxName = Nothing
        Me.trkBasicPhaseSetCh2.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkBasicPhaseSetCh2.textBoxStringPrepend = ""
        Me.trkBasicPhaseSetCh2.TickInterval = 8
        Me.trkBasicPhaseSetCh2.TickOffset = 3
        Me.trkBasicPhaseSetCh2.TickThickness = 1.0!
        Me.trkBasicPhaseSetCh2.TickType = gTrackBar.eTickType.Down_Left
        Me.trkBasicPhaseSetCh2.TickWidth = 7
        Me.trkBasicPhaseSetCh2.ToolTipHints = ""
        Me.trkBasicPhaseSetCh2.Value = 0
        Me.trkBasicPhaseSetCh2.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkBasicPhaseSetCh3
        '
        Me.trkBasicPhaseSetCh3.ChangeIncrement = 1
        Me.trkBasicPhaseSetCh3.ChangeLarge = 4
        Me.trkBasicPhaseSetCh3.ChangeSmall = 1
        Me.trkBasicPhaseSetCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkBasicPhaseSetCh3.Location = New System.Drawing.Point(417, 157)
        Me.trkBasicPhaseSetCh3.maxValue = 63
        Me.trkBasicPhaseSetCh3.minValue = 0
        Me.trkBasicPhaseSetCh3.Name = "trkBasicPhaseSetCh3"
    End Sub
End Class
