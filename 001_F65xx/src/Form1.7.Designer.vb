Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'ToolStripProgressBar
        '
        Me.ToolStripProgressBar.Name = "ToolStripProgressBar"
        Me.ToolStripProgressBar.Size = New System.Drawing.Size(100, 16)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ControlToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(947, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenSettingsFileMenuItem, Me.ToolStripSeparator6, Me.SaveSettingsFileMenuItem, Me.ToolStripSeparator5, Me.OpenGainLutMenuItem, Me.ToolStripSeparator4, Me.OpenFastBeamSteeringLutMenuItem, Me.ToolStripSeparator7, Me.OpenBiasFileMenuItem, Me.ToolStripSeparator9, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenSettingsFileMenuItem
        '
        Me.OpenSettingsFileMenuItem.Name = "OpenSettingsFileMenuItem"
        Me.OpenSettingsFileMenuItem.Size = New System.Drawing.Size(288, 22)
        Me.OpenSettingsFileMenuItem.Text = "&Load Device Settings File ..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(285, 6)
        '
        'SaveSettingsFileMenuItem
        '
        Me.SaveSettingsFileMenuItem.Name = "SaveSettingsFileMenuItem"
        Me.SaveSettingsFileMenuItem.Size = New System.Drawing.Size(288, 22)
        Me.SaveSettingsFileMenuItem.Text = "&Save Device Settings File ..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(285, 6)
        '
        'OpenGainLutMenuItem
        '
        Me.OpenGainLutMenuItem.Name = "OpenGainLutMenuItem"
        Me.OpenGainLutMenuItem.Size = New System.Drawing.Size(288, 22)
        Me.OpenGainLutMenuItem.Text = "Load &Gain Mapping Table ..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(285, 6)
        '
        'OpenFastBeamSteeringLutMenuItem
        '
        Me.OpenFastBeamSteeringLutMenuItem.Name = "OpenFastBeamSteeringLutMenuItem"
        Me.OpenFastBeamSteeringLutMenuItem.Size = New System.Drawing.Size(288, 22)
        Me.OpenFastBeamSteeringLutMenuItem.Text = "Load &Fast Beam Steering Lookup Table ..."
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(285, 6)
        '
        'OpenBiasFileMenuItem
        '
        Me.OpenBiasFileMenuItem.Name = "OpenBiasFileMenuItem"
        Me.OpenBiasFileMenuItem.Size = New System.Drawing.Size(288, 22)
        Me.OpenBiasFileMenuItem.Text = "Open Custom &Bias File ..."
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(285, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(288, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ControlToolStripMenuItem
        '
        Me.ControlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetToolStripMenuItem, Me.ToolStripSeparator3, Me.VerifyEveryWriteToolStripMenuItem, Me.ToolStripSeparator8, Me.ProgramFbsLutToolStripMenuItem})
        Me.ControlToolStripMenuItem.Name = "ControlToolStripMenuItem"
        Me.ControlToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ControlToolStripMenuItem.Text = "&Control"
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.ResetToolStripMenuItem.Text = "Reset"
        Me.ResetToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(293, 6)
        Me.ToolStripSeparator3.Visible = False
        '
        'VerifyEveryWriteToolStripMenuItem
        '
        Me.VerifyEveryWriteToolStripMenuItem.Name = "VerifyEveryWriteToolStripMenuItem"
        Me.VerifyEveryWriteToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.VerifyEveryWriteToolStripMenuItem.Text = "Verify SPI Writes with Readback"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(293, 6)
        '
        'ProgramFbsLutToolStripMenuItem
        '
        Me.ProgramFbsLutToolStripMenuItem.Name = "ProgramFbsLutToolStripMenuItem"
        Me.ProgramFbsLutToolStripMenuItem.Size = New System.Drawing.Size(296, 22)
        Me.ProgramFbsLutToolStripMenuItem.Text = "Program &Fast Beam Steering Lookup Table"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ToolStripSeparator1, Me.InstallIODriversToolStripMenuItem, Me.ToolStripSeparator2, Me.EVBConnectionsToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(161, 6)
        '
        'InstallIODriversToolStripMenuItem
        '
        Me.InstallIODriversToolStripMenuItem.Name = "InstallIODriversToolStripMenuItem"
        Me.InstallIODriversToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.InstallIODriversToolStripMenuItem.Text = "&Install IO Drivers"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(161, 6)
        '
        'EVBConnectionsToolStripMenuItem
        '
        Me.EVBConnectionsToolStripMenuItem.Name = "EVBConnectionsToolStripMenuItem"
        Me.EVBConnectionsToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EVBConnectionsToolStripMenuItem.Text = "EVB &Connections"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.pbCompanyLogo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox2, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel12, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 24)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(220, 575)
        Me.TableLayoutPanel1.TabIndex = 8
        '
        'pbCompanyLogo
        '
        Me.pbCompanyLogo.BackColor = System.Drawing.Color.White
        Me.pbCompanyLogo.BackgroundImage = My.Resources.Resources.elmerex_logo
        Me.pbCompanyLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbCompanyLogo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbCompanyLogo.InitialImage = My.Resources.Resources.elmerex_logomark_l_clearspace
        Me.pbCompanyLogo.Location = New System.Drawing.Point(3, 3)
        Me.pbCompanyLogo.Name = "pbCompanyLogo"
        Me.pbCompanyLogo.Size = New System.Drawing.Size(214, 64)
        Me.pbCompanyLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbCompanyLogo.TabIndex = 0
        Me.pbCompanyLogo.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(3, 73)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(214, 129)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Communication Configuration"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.Controls.Add(Me.cbChipWriteMHz, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.cbChipReadMHz, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label97, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblAdapterSn, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cbAdapterSerialNumbers, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cbChipAddress, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label98, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label135, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label136, 0, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(208, 110)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'cbChipWriteMHz
        '
        Me.cbChipWriteMHz.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbChipWriteMHz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChipWriteMHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbChipWriteMHz.FormattingEnabled = True
        Me.cbChipWriteMHz.Location = New System.Drawing.Point(3, 81)
        Me.cbChipWriteMHz.Name = "cbChipWriteMHz"
        Me.cbChipWriteMHz.Size = New System.Drawing.Size(63, 24)
        Me.cbChipWriteMHz.TabIndex = 8
        '
        'cbChipReadMHz
        '
        Me.cbChipReadMHz.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbChipReadMHz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChipReadMHz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbChipReadMHz.FormattingEnabled = True
        Me.cbChipReadMHz.Location = New System.Drawing.Point(72, 81)
        Me.cbChipReadMHz.Name = "cbChipReadMHz"
        Me.cbChipReadMHz.Size = New System.Drawing.Size(63, 24)
        Me.cbChipReadMHz.TabIndex = 7
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label97.Location = New System.Drawing.Point(3, 61)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(63, 16)
        Me.Label97.TabIndex = 6
        Me.Label97.Text = "Write Spd"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdapterSn
        '
        Me.lblAdapterSn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblAdapterSn.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblAdapterSn, 3)
        Me.lblAdapterSn.Location = New System.Drawing.Point(32, 1)
        Me.lblAdapterSn.Name = "lblAdapterSn"
        Me.lblAdapterSn.Size = New System.Drawing.Size(143, 13)
        Me.lblAdapterSn.TabIndex = 0
        Me.lblAdapterSn.Text = "USB Interface Serial Number"
        '
        'cbAdapterSerialNumbers
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.cbAdapterSerialNumbers, 3)
        Me.cbAdapterSerialNumbers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbAdapterSerialNumbers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAdapterSerialNumbers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAdapterSerialNumbers.FormattingEnabled = True
        Me.cbAdapterSerialNumbers.Items.AddRange(New Object() {"None"})
        Me.cbAdapterSerialNumbers.Location = New System.Drawing.Point(3, 18)
        Me.cbAdapterSerialNumbers.Name = "cbAdapterSerialNumbers"
        Me.cbAdapterSerialNumbers.Size = New System.Drawing.Size(202, 24)
        Me.cbAdapterSerialNumbers.TabIndex = 1
        '
        'cbChipAddress
        '
        Me.cbChipAddress.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbChipAddress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChipAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbChipAddress.FormattingEnabled = True
        Me.cbChipAddress.Location = New System.Drawing.Point(141, 81)
        Me.cbChipAddress.Name = "cbChipAddress"
        Me.cbChipAddress.Size = New System.Drawing.Size(64, 24)
        Me.cbChipAddress.TabIndex = 3
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label98.Location = New System.Drawing.Point(141, 61)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(64, 16)
        Me.Label98.TabIndex = 4
        Me.Label98.Text = "Chip Addr"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(76, 62)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(55, 13)
        Me.Label135.TabIndex = 9
        Me.Label135.Text = "Read Spd"
        '
        'Label136
        '
        Me.Label136.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label136.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label136, 3)
        Me.Label136.Location = New System.Drawing.Point(21, 45)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(166, 16)
        Me.Label136.TabIndex = 10
        Me.Label136.Text = "SPI Communication Programming Settings"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rtbDeviceInfo)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(3, 258)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(214, 314)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Device Description"
        '
        'rtbDeviceInfo
        '
        Me.rtbDeviceInfo.BackColor = System.Drawing.SystemColors.Window
        Me.rtbDeviceInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbDeviceInfo.Location = New System.Drawing.Point(3, 16)
        Me.rtbDeviceInfo.Name = "rtbDeviceInfo"
        Me.rtbDeviceInfo.ReadOnly = True
        Me.rtbDeviceInfo.Size = New System.Drawing.Size(208, 295)
        Me.rtbDeviceInfo.TabIndex = 3
        Me.rtbDeviceInfo.Text = resources.GetString("rtbDeviceInfo.Text")
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 2
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.cbChipDeviceType, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label105, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.btnAutoDetectDevice, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label137, 1, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(3, 208)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 2
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 15.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(214, 44)
        Me.TableLayoutPanel12.TabIndex = 5
        '
        'cbChipDeviceType
        '
        Me.cbChipDeviceType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbChipDeviceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChipDeviceType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbChipDeviceType.FormattingEnabled = True
        Me.cbChipDeviceType.Location = New System.Drawing.Point(3, 18)
        Me.cbChipDeviceType.Name = "cbChipDeviceType"
        Me.cbChipDeviceType.Size = New System.Drawing.Size(104, 24)
        Me.cbChipDeviceType.TabIndex = 8
        '
        'Label105
        '
        Me.Label105.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(11, 1)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(88, 13)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "Device Selection"
        '
        'btnAutoDetectDevice
        '
        Me.btnAutoDetectDevice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAutoDetectDevice.Enabled = False
        Me.btnAutoDetectDevice.Location = New System.Drawing.Point(113, 18)
        Me.btnAutoDetectDevice.Name = "btnAutoDetectDevice"
        Me.btnAutoDetectDevice.Size = New System.Drawing.Size(98, 24)
        Me.btnAutoDetectDevice.TabIndex = 9
        Me.btnAutoDetectDevice.Text = "Detect"
        Me.btnAutoDetectDevice.UseVisualStyleBackColor = True
        '
        'Label137
        '
        Me.Label137.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(130, 1)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(64, 13)
        Me.Label137.TabIndex = 10
        Me.Label137.Text = "Auto Detect"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(947, 621)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.mainStatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Elmerex SATCOM Transmit Beamforming Evaluation System"
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.tabMainForm.ResumeLayout(False)
        Me.tabPageBlockDiagram.ResumeLayout(False)
        CType(Me.pbBlockDiagram, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hiddenTabControl.ResumeLayout(False)
        Me.tabPageBasicControl.ResumeLayout(False)
        Me.tabBasicControls.ResumeLayout(False)
        Me.tabBasicControl.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        CType(Me.nudMbPt2Slope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMbPtAdj, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBasicGainPhase.ResumeLayout(False)
        Me.tlpBasicGainPhase.ResumeLayout(False)
        Me.tlpBasicGainPhase.PerformLayout()
        Me.tabBasicSensors.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.nudBasicAdcTempCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBasicAdcPdetCountCh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBasicAdcPdetCountCh2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBasicAdcPdetCountCh3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBasicAdcPdetCountCh4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBasicAdcPdetCountCh5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBasicAdcPdetCountCh6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBasicAdcPdetCountCh7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudBasicAdcPdetCountCh8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageBasicFastBeamSteering.ResumeLayout(False)
        Me.tabControlFastBeamSteering.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel19.PerformLayout()
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.nudBasicFastBeamIndex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel16.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        CType(Me.nudBasicFastBeamEditIdx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageAdvancedControl.ResumeLayout(False)
        Me.tabAdvancedControls.ResumeLayout(False)
        Me.tabAdvGainPhase.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.tlpAdvGainPhase.ResumeLayout(False)
        Me.tlpAdvGainPhase.PerformLayout()
        Me.tabAdvChanControl.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.nudAdvPsTrimCh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsTrimCh2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsTrimCh3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsTrimCh4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsTrimCh5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsTrimCh6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsTrimCh7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsTrimCh8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaModeCh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaModeCh2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaModeCh3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaModeCh4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaModeCh5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaModeCh6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaModeCh7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaModeCh8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAdvBias.ResumeLayout(False)
        Me.tlpAdvBiasBeam1.ResumeLayout(False)
        Me.tlpAdvBiasBeam1.PerformLayout()
        CType(Me.nudAdvChanBiasCh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvChanBiasCh2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvChanBiasCh4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvChanBiasCh3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvChanBiasCh5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvChanBiasCh6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvChanBiasCh7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvChanBiasCh8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaBiasCh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaBiasCh2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaBiasCh3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaBiasCh4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaBiasCh5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaBiasCh6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaBiasCh7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPaBiasCh8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsBiasCh8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvDrvBiasCh7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvDrvBiasCh8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsBiasCh7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvVga1BiasCh7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvVga1BiasCh8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsBiasCh6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvDrvBiasCh6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvDrvBiasCh5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvDrvBiasCh4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvDrvBiasCh3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvDrvBiasCh2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvDrvBiasCh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsBiasCh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsBiasCh2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsBiasCh3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsBiasCh4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvPsBiasCh5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvVga1BiasCh6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvVga1BiasCh4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvVga1BiasCh3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvVga1BiasCh2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvVga1BiasCh1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAdvVga1BiasCh5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPageLog.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.tabPageRegisterLog.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.tabAdvRegRw.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        CType(Me.nudRegValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudRegAddr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mainStatusStrip.ResumeLayout(False)
        Me.mainStatusStrip.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.pbCompanyLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
