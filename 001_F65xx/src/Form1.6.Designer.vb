Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.chkAdvPsModeCh4.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsModeCh4.TabIndex = 83
        Me.chkAdvPsModeCh4.UseVisualStyleBackColor = True
        '
        'chkAdvPaPtatBgSelCh4
        '
        Me.chkAdvPaPtatBgSelCh4.AutoSize = True
        Me.chkAdvPaPtatBgSelCh4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaPtatBgSelCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaPtatBgSelCh4.Location = New System.Drawing.Point(580, 209)
        Me.chkAdvPaPtatBgSelCh4.Name = "chkAdvPaPtatBgSelCh4"
        Me.chkAdvPaPtatBgSelCh4.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaPtatBgSelCh4.TabIndex = 84
        Me.chkAdvPaPtatBgSelCh4.UseVisualStyleBackColor = True
        '
        'chkAdvPaEnCh5
        '
        Me.chkAdvPaEnCh5.AutoSize = True
        Me.chkAdvPaEnCh5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaEnCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaEnCh5.Location = New System.Drawing.Point(226, 253)
        Me.chkAdvPaEnCh5.Name = "chkAdvPaEnCh5"
        Me.chkAdvPaEnCh5.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaEnCh5.TabIndex = 85
        Me.chkAdvPaEnCh5.UseVisualStyleBackColor = True
        '
        'chkAdvDrvEnCh5
        '
        Me.chkAdvDrvEnCh5.AutoSize = True
        Me.chkAdvDrvEnCh5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvDrvEnCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvDrvEnCh5.Location = New System.Drawing.Point(167, 253)
        Me.chkAdvDrvEnCh5.Name = "chkAdvDrvEnCh5"
        Me.chkAdvDrvEnCh5.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvDrvEnCh5.TabIndex = 86
        Me.chkAdvDrvEnCh5.UseVisualStyleBackColor = True
        '
        'chkAdvPaPtatBgSelCh5
        '
        Me.chkAdvPaPtatBgSelCh5.AutoSize = True
        Me.chkAdvPaPtatBgSelCh5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaPtatBgSelCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaPtatBgSelCh5.Location = New System.Drawing.Point(580, 253)
        Me.chkAdvPaPtatBgSelCh5.Name = "chkAdvPaPtatBgSelCh5"
        Me.chkAdvPaPtatBgSelCh5.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaPtatBgSelCh5.TabIndex = 87
        Me.chkAdvPaPtatBgSelCh5.UseVisualStyleBackColor = True
        '
        'chkAdvPsModeCh5
        '
        Me.chkAdvPsModeCh5.AutoSize = True
        Me.chkAdvPsModeCh5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsModeCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsModeCh5.Location = New System.Drawing.Point(521, 253)
        Me.chkAdvPsModeCh5.Name = "chkAdvPsModeCh5"
        Me.chkAdvPsModeCh5.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsModeCh5.TabIndex = 88
        Me.chkAdvPsModeCh5.UseVisualStyleBackColor = True
        '
        'chkAdvDrvEnCh6
        '
        Me.chkAdvDrvEnCh6.AutoSize = True
        Me.chkAdvDrvEnCh6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvDrvEnCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvDrvEnCh6.Location = New System.Drawing.Point(167, 297)
        Me.chkAdvDrvEnCh6.Name = "chkAdvDrvEnCh6"
        Me.chkAdvDrvEnCh6.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvDrvEnCh6.TabIndex = 89
        Me.chkAdvDrvEnCh6.UseVisualStyleBackColor = True
        '
        'chkAdvPaEnCh6
        '
        Me.chkAdvPaEnCh6.AutoSize = True
        Me.chkAdvPaEnCh6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaEnCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaEnCh6.Location = New System.Drawing.Point(226, 297)
        Me.chkAdvPaEnCh6.Name = "chkAdvPaEnCh6"
        Me.chkAdvPaEnCh6.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaEnCh6.TabIndex = 90
        Me.chkAdvPaEnCh6.UseVisualStyleBackColor = True
        '
        'chkAdvPsModeCh6
        '
        Me.chkAdvPsModeCh6.AutoSize = True
        Me.chkAdvPsModeCh6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsModeCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsModeCh6.Location = New System.Drawing.Point(521, 297)
        Me.chkAdvPsModeCh6.Name = "chkAdvPsModeCh6"
        Me.chkAdvPsModeCh6.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsModeCh6.TabIndex = 91
        Me.chkAdvPsModeCh6.UseVisualStyleBackColor = True
        '
        'chkAdvPaPtatBgSelCh7
        '
        Me.chkAdvPaPtatBgSelCh7.AutoSize = True
        Me.chkAdvPaPtatBgSelCh7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaPtatBgSelCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaPtatBgSelCh7.Location = New System.Drawing.Point(580, 341)
        Me.chkAdvPaPtatBgSelCh7.Name = "chkAdvPaPtatBgSelCh7"
        Me.chkAdvPaPtatBgSelCh7.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaPtatBgSelCh7.TabIndex = 93
        Me.chkAdvPaPtatBgSelCh7.UseVisualStyleBackColor = True
        '
        'chkAdvPaPtatBgSelCh6
        '
        Me.chkAdvPaPtatBgSelCh6.AutoSize = True
        Me.chkAdvPaPtatBgSelCh6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaPtatBgSelCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaPtatBgSelCh6.Location = New System.Drawing.Point(580, 297)
        Me.chkAdvPaPtatBgSelCh6.Name = "chkAdvPaPtatBgSelCh6"
        Me.chkAdvPaPtatBgSelCh6.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaPtatBgSelCh6.TabIndex = 95
        Me.chkAdvPaPtatBgSelCh6.UseVisualStyleBackColor = True
        '
        'chkAdvPsModeCh8
        '
        Me.chkAdvPsModeCh8.AutoSize = True
        Me.chkAdvPsModeCh8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsModeCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsModeCh8.Location = New System.Drawing.Point(521, 385)
        Me.chkAdvPsModeCh8.Name = "chkAdvPsModeCh8"
        Me.chkAdvPsModeCh8.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsModeCh8.TabIndex = 96
        Me.chkAdvPsModeCh8.UseVisualStyleBackColor = True
        '
        'chkAdvPaEnCh7
        '
        Me.chkAdvPaEnCh7.AutoSize = True
        Me.chkAdvPaEnCh7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaEnCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaEnCh7.Location = New System.Drawing.Point(226, 341)
        Me.chkAdvPaEnCh7.Name = "chkAdvPaEnCh7"
        Me.chkAdvPaEnCh7.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaEnCh7.TabIndex = 97
        Me.chkAdvPaEnCh7.UseVisualStyleBackColor = True
        '
        'chkAdvPsModeCh7
        '
        Me.chkAdvPsModeCh7.AutoSize = True
        Me.chkAdvPsModeCh7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPsModeCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPsModeCh7.Location = New System.Drawing.Point(521, 341)
        Me.chkAdvPsModeCh7.Name = "chkAdvPsModeCh7"
        Me.chkAdvPsModeCh7.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPsModeCh7.TabIndex = 98
        Me.chkAdvPsModeCh7.UseVisualStyleBackColor = True
        '
        'chkAdvDrvEnCh7
        '
        Me.chkAdvDrvEnCh7.AutoSize = True
        Me.chkAdvDrvEnCh7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvDrvEnCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvDrvEnCh7.Location = New System.Drawing.Point(167, 341)
        Me.chkAdvDrvEnCh7.Name = "chkAdvDrvEnCh7"
        Me.chkAdvDrvEnCh7.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvDrvEnCh7.TabIndex = 99
        Me.chkAdvDrvEnCh7.UseVisualStyleBackColor = True
        '
        'chkAdvDrvEnCh8
        '
        Me.chkAdvDrvEnCh8.AutoSize = True
        Me.chkAdvDrvEnCh8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvDrvEnCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvDrvEnCh8.Location = New System.Drawing.Point(167, 385)
        Me.chkAdvDrvEnCh8.Name = "chkAdvDrvEnCh8"
        Me.chkAdvDrvEnCh8.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvDrvEnCh8.TabIndex = 100
        Me.chkAdvDrvEnCh8.UseVisualStyleBackColor = True
        '
        'chkAdvPaPtatBgSelCh8
        '
        Me.chkAdvPaPtatBgSelCh8.AutoSize = True
        Me.chkAdvPaPtatBgSelCh8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaPtatBgSelCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaPtatBgSelCh8.Location = New System.Drawing.Point(580, 385)
        Me.chkAdvPaPtatBgSelCh8.Name = "chkAdvPaPtatBgSelCh8"
        Me.chkAdvPaPtatBgSelCh8.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaPtatBgSelCh8.TabIndex = 101
        Me.chkAdvPaPtatBgSelCh8.UseVisualStyleBackColor = True
        '
        'chkAdvPaEnCh8
        '
        Me.chkAdvPaEnCh8.AutoSize = True
        Me.chkAdvPaEnCh8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAdvPaEnCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAdvPaEnCh8.Location = New System.Drawing.Point(226, 385)
        Me.chkAdvPaEnCh8.Name = "chkAdvPaEnCh8"
        Me.chkAdvPaEnCh8.Size = New System.Drawing.Size(50, 35)
        Me.chkAdvPaEnCh8.TabIndex = 102
        Me.chkAdvPaEnCh8.UseVisualStyleBackColor = True
        '
        'btnAdvVga1EnAllOn
        '
        Me.btnAdvVga1EnAllOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdvVga1EnAllOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvVga1EnAllOn.Location = New System.Drawing.Point(50, 45)
        Me.btnAdvVga1EnAllOn.Name = "btnAdvVga1EnAllOn"
        Me.btnAdvVga1EnAllOn.Size = New System.Drawing.Size(47, 22)
        Me.btnAdvVga1EnAllOn.TabIndex = 114
        Me.btnAdvVga1EnAllOn.Text = "All On"
        Me.btnAdvVga1EnAllOn.UseVisualStyleBackColor = True
        '
        'btnAdvPsEnAllOn
        '
        Me.btnAdvPsEnAllOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdvPsEnAllOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvPsEnAllOn.Location = New System.Drawing.Point(109, 45)
        Me.btnAdvPsEnAllOn.Name = "btnAdvPsEnAllOn"
        Me.btnAdvPsEnAllOn.Size = New System.Drawing.Size(47, 22)
        Me.btnAdvPsEnAllOn.TabIndex = 115
        Me.btnAdvPsEnAllOn.Text = "All On"
        Me.btnAdvPsEnAllOn.UseVisualStyleBackColor = True
        '
        'btnAdvDrvEnAllOn
        '
        Me.btnAdvDrvEnAllOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdvDrvEnAllOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvDrvEnAllOn.Location = New System.Drawing.Point(168, 45)
        Me.btnAdvDrvEnAllOn.Name = "btnAdvDrvEnAllOn"
        Me.btnAdvDrvEnAllOn.Size = New System.Drawing.Size(47, 22)
        Me.btnAdvDrvEnAllOn.TabIndex = 116
        Me.btnAdvDrvEnAllOn.Text = "All On"
        Me.btnAdvDrvEnAllOn.UseVisualStyleBackColor = True
        '
        'btnAdvPaEnAllOn
        '
        Me.btnAdvPaEnAllOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdvPaEnAllOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvPaEnAllOn.Location = New System.Drawing.Point(227, 45)
        Me.btnAdvPaEnAllOn.Name = "btnAdvPaEnAllOn"
        Me.btnAdvPaEnAllOn.Size = New System.Drawing.Size(47, 22)
        Me.btnAdvPaEnAllOn.TabIndex = 117
        Me.btnAdvPaEnAllOn.Text = "All On"
        Me.btnAdvPaEnAllOn.UseVisualStyleBackColor = True
        '
        'btnAdvPsModeAllOn
        '
        Me.btnAdvPsModeAllOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdvPsModeAllOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvPsModeAllOn.Location = New System.Drawing.Point(522, 45)
        Me.btnAdvPsModeAllOn.Name = "btnAdvPsModeAllOn"
        Me.btnAdvPsModeAllOn.Size = New System.Drawing.Size(47, 22)
        Me.btnAdvPsModeAllOn.TabIndex = 118
        Me.btnAdvPsModeAllOn.Text = "All On"
        Me.btnAdvPsModeAllOn.UseVisualStyleBackColor = True
        '
        'btnAdvPaPtatBgSelAllOn
        '
        Me.btnAdvPaPtatBgSelAllOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdvPaPtatBgSelAllOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvPaPtatBgSelAllOn.Location = New System.Drawing.Point(581, 45)
        Me.btnAdvPaPtatBgSelAllOn.Name = "btnAdvPaPtatBgSelAllOn"
        Me.btnAdvPaPtatBgSelAllOn.Size = New System.Drawing.Size(47, 22)
        Me.btnAdvPaPtatBgSelAllOn.TabIndex = 119
        Me.btnAdvPaPtatBgSelAllOn.Text = "All On"
        Me.btnAdvPaPtatBgSelAllOn.UseVisualStyleBackColor = True
        '
        'btnAdvPaPtatBgSelAllOff
        '
        Me.btnAdvPaPtatBgSelAllOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdvPaPtatBgSelAllOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvPaPtatBgSelAllOff.Location = New System.Drawing.Point(581, 429)
        Me.btnAdvPaPtatBgSelAllOff.Name = "btnAdvPaPtatBgSelAllOff"
        Me.btnAdvPaPtatBgSelAllOff.Size = New System.Drawing.Size(47, 23)
        Me.btnAdvPaPtatBgSelAllOff.TabIndex = 120
        Me.btnAdvPaPtatBgSelAllOff.Text = "All Off"
        Me.btnAdvPaPtatBgSelAllOff.UseVisualStyleBackColor = True
        '
        'btnAdvPsModeAllOff
        '
        Me.btnAdvPsModeAllOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdvPsModeAllOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvPsModeAllOff.Location = New System.Drawing.Point(522, 429)
        Me.btnAdvPsModeAllOff.Name = "btnAdvPsModeAllOff"
        Me.btnAdvPsModeAllOff.Size = New System.Drawing.Size(47, 23)
        Me.btnAdvPsModeAllOff.TabIndex = 121
        Me.btnAdvPsModeAllOff.Text = "All Off"
        Me.btnAdvPsModeAllOff.UseVisualStyleBackColor = True
        '
        'btnAdvDrvEnAllOff
        '
        Me.btnAdvDrvEnAllOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdvDrvEnAllOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvDrvEnAllOff.Location = New System.Drawing.Point(168, 429)
        Me.btnAdvDrvEnAllOff.Name = "btnAdvDrvEnAllOff"
        Me.btnAdvDrvEnAllOff.Size = New System.Drawing.Size(47, 23)
        Me.btnAdvDrvEnAllOff.TabIndex = 122
        Me.btnAdvDrvEnAllOff.Text = "All Off"
        Me.btnAdvDrvEnAllOff.UseVisualStyleBackColor = True
        '
        'btnAdvPaEnAllOff
        '
        Me.btnAdvPaEnAllOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdvPaEnAllOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvPaEnAllOff.Location = New System.Drawing.Point(227, 429)
        Me.btnAdvPaEnAllOff.Name = "btnAdvPaEnAllOff"
        Me.btnAdvPaEnAllOff.Size = New System.Drawing.Size(47, 23)
        Me.btnAdvPaEnAllOff.TabIndex = 123
        Me.btnAdvPaEnAllOff.Text = "All Off"
        Me.btnAdvPaEnAllOff.UseVisualStyleBackColor = True
        '
        'btnAdvPsEnAllOff
        '
        Me.btnAdvPsEnAllOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdvPsEnAllOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvPsEnAllOff.Location = New System.Drawing.Point(109, 429)
        Me.btnAdvPsEnAllOff.Name = "btnAdvPsEnAllOff"
        Me.btnAdvPsEnAllOff.Size = New System.Drawing.Size(47, 23)
        Me.btnAdvPsEnAllOff.TabIndex = 124
        Me.btnAdvPsEnAllOff.Text = "All Off"
        Me.btnAdvPsEnAllOff.UseVisualStyleBackColor = True
        '
        'btnAdvVga1EnAllOff
        '
        Me.btnAdvVga1EnAllOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAdvVga1EnAllOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvVga1EnAllOff.Location = New System.Drawing.Point(50, 429)
        Me.btnAdvVga1EnAllOff.Name = "btnAdvVga1EnAllOff"
        Me.btnAdvVga1EnAllOff.Size = New System.Drawing.Size(47, 23)
        Me.btnAdvVga1EnAllOff.TabIndex = 125
        Me.btnAdvVga1EnAllOff.Text = "All Off"
        Me.btnAdvVga1EnAllOff.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(294, 8)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(31, 24)
        Me.Label55.TabIndex = 35
        Me.Label55.Text = "VGA1 Mode"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(353, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 24)
        Me.Label7.TabIndex = 126
        Me.Label7.Text = "Driver Mode"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(406, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 12)
        Me.Label17.TabIndex = 127
        Me.Label17.Text = "Ch Mode"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(468, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(37, 12)
        Me.Label18.TabIndex = 128
        Me.Label18.Text = "PS Trim"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(583, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 24)
        Me.Label19.TabIndex = 129
        Me.Label19.Text = "PA PTAT BG Sel"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdvPsTrimSync
        '
        Me.chkAdvPsTrimSync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvPsTrimSync.AutoSize = True
        Me.chkAdvPsTrimSync.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdvPsTrimSync.Location = New System.Drawing.Point(464, 48)
        Me.chkAdvPsTrimSync.Name = "chkAdvPsTrimSync"
        Me.chkAdvPsTrimSync.Size = New System.Drawing.Size(45, 16)
        Me.chkAdvPsTrimSync.TabIndex = 130
        Me.chkAdvPsTrimSync.Text = "Sync"
        Me.chkAdvPsTrimSync.UseVisualStyleBackColor = True
        '
        'nudAdvPsTrimCh1
        '
        Me.nudAdvPsTrimCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsTrimCh1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPsTrimCh1.Location = New System.Drawing.Point(469, 84)
        Me.nudAdvPsTrimCh1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPsTrimCh1.Name = "nudAdvPsTrimCh1"
        Me.nudAdvPsTrimCh1.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPsTrimCh1.TabIndex = 131
        Me.nudAdvPsTrimCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsTrimCh2
        '
        Me.nudAdvPsTrimCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsTrimCh2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPsTrimCh2.Location = New System.Drawing.Point(469, 128)
        Me.nudAdvPsTrimCh2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPsTrimCh2.Name = "nudAdvPsTrimCh2"
        Me.nudAdvPsTrimCh2.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPsTrimCh2.TabIndex = 132
        Me.nudAdvPsTrimCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsTrimCh3
        '
        Me.nudAdvPsTrimCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsTrimCh3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPsTrimCh3.Location = New System.Drawing.Point(469, 172)
        Me.nudAdvPsTrimCh3.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPsTrimCh3.Name = "nudAdvPsTrimCh3"
        Me.nudAdvPsTrimCh3.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPsTrimCh3.TabIndex = 133
        Me.nudAdvPsTrimCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsTrimCh4
        '
        Me.nudAdvPsTrimCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsTrimCh4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPsTrimCh4.Location = New System.Drawing.Point(469, 216)
        Me.nudAdvPsTrimCh4.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPsTrimCh4.Name = "nudAdvPsTrimCh4"
        Me.nudAdvPsTrimCh4.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPsTrimCh4.TabIndex = 134
        Me.nudAdvPsTrimCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsTrimCh5
        '
        Me.nudAdvPsTrimCh5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsTrimCh5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPsTrimCh5.Location = New System.Drawing.Point(469, 260)
        Me.nudAdvPsTrimCh5.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPsTrimCh5.Name = "nudAdvPsTrimCh5"
        Me.nudAdvPsTrimCh5.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPsTrimCh5.TabIndex = 135
        Me.nudAdvPsTrimCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsTrimCh6
        '
        Me.nudAdvPsTrimCh6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsTrimCh6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPsTrimCh6.Location = New System.Drawing.Point(469, 304)
        Me.nudAdvPsTrimCh6.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPsTrimCh6.Name = "nudAdvPsTrimCh6"
        Me.nudAdvPsTrimCh6.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPsTrimCh6.TabIndex = 136
        Me.nudAdvPsTrimCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsTrimCh7
        '
        Me.nudAdvPsTrimCh7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsTrimCh7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPsTrimCh7.Location = New System.Drawing.Point(469, 348)
        Me.nudAdvPsTrimCh7.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPsTrimCh7.Name = "nudAdvPsTrimCh7"
        Me.nudAdvPsTrimCh7.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPsTrimCh7.TabIndex = 137
        Me.nudAdvPsTrimCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsTrimCh8
        '
        Me.nudAdvPsTrimCh8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsTrimCh8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPsTrimCh8.Location = New System.Drawing.Point(469, 392)
        Me.nudAdvPsTrimCh8.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPsTrimCh8.Name = "nudAdvPsTrimCh8"
        Me.nudAdvPsTrimCh8.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPsTrimCh8.TabIndex = 138
        Me.nudAdvPsTrimCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(644, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 12)
        Me.Label20.TabIndex = 139
        Me.Label20.Text = "PA Mode"
        '
        'btnAdvVga1ModeAllOn
        '
        Me.btnAdvVga1ModeAllOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvVga1ModeAllOn.Location = New System.Drawing.Point(285, 44)
        Me.btnAdvVga1ModeAllOn.Name = "btnAdvVga1ModeAllOn"
        Me.btnAdvVga1ModeAllOn.Size = New System.Drawing.Size(47, 23)
        Me.btnAdvVga1ModeAllOn.TabIndex = 140
        Me.btnAdvVga1ModeAllOn.Text = "All On"
        Me.btnAdvVga1ModeAllOn.UseVisualStyleBackColor = True
        '
        'btnAdvDrvModeAllOn
        '
        Me.btnAdvDrvModeAllOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvDrvModeAllOn.Location = New System.Drawing.Point(344, 44)
        Me.btnAdvDrvModeAllOn.Name = "btnAdvDrvModeAllOn"
        Me.btnAdvDrvModeAllOn.Size = New System.Drawing.Size(47, 23)
        Me.btnAdvDrvModeAllOn.TabIndex = 141
        Me.btnAdvDrvModeAllOn.Text = "All On"
        Me.btnAdvDrvModeAllOn.UseVisualStyleBackColor = True
        '
        'btnAdvChModeAllOn
        '
        Me.btnAdvChModeAllOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvChModeAllOn.Location = New System.Drawing.Point(403, 44)
        Me.btnAdvChModeAllOn.Name = "btnAdvChModeAllOn"
        Me.btnAdvChModeAllOn.Size = New System.Drawing.Size(47, 23)
        Me.btnAdvChModeAllOn.TabIndex = 142
        Me.btnAdvChModeAllOn.Text = "All On"
        Me.btnAdvChModeAllOn.UseVisualStyleBackColor = True
        '
        'btnAdvVga1ModeAllOff
        '
        Me.btnAdvVga1ModeAllOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvVga1ModeAllOff.Location = New System.Drawing.Point(285, 429)
        Me.btnAdvVga1ModeAllOff.Name = "btnAdvVga1ModeAllOff"
        Me.btnAdvVga1ModeAllOff.Size = New System.Drawing.Size(47, 23)
        Me.btnAdvVga1ModeAllOff.TabIndex = 143
        Me.btnAdvVga1ModeAllOff.Text = "All Off"
        Me.btnAdvVga1ModeAllOff.UseVisualStyleBackColor = True
        '
        'btnAdvDrvModeAllOff
        '
        Me.btnAdvDrvModeAllOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvDrvModeAllOff.Location = New System.Drawing.Point(344, 429)
        Me.btnAdvDrvModeAllOff.Name = "btnAdvDrvModeAllOff"
        Me.btnAdvDrvModeAllOff.Size = New System.Drawing.Size(47, 23)
        Me.btnAdvDrvModeAllOff.TabIndex = 144
        Me.btnAdvDrvModeAllOff.Text = "All Off"
        Me.btnAdvDrvModeAllOff.UseVisualStyleBackColor = True
        '
        'btnAdvChModeAllOff
        '
        Me.btnAdvChModeAllOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdvChModeAllOff.Location = New System.Drawing.Point(403, 429)
        Me.btnAdvChModeAllOff.Name = "btnAdvChModeAllOff"
        Me.btnAdvChModeAllOff.Size = New System.Drawing.Size(47, 23)
        Me.btnAdvChModeAllOff.TabIndex = 145
        Me.btnAdvChModeAllOff.Text = "All Off"
        Me.btnAdvChModeAllOff.UseVisualStyleBackColor = True
        '
        'chkAdvPaModeSync
        '
        Me.chkAdvPaModeSync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvPaModeSync.AutoSize = True
        Me.chkAdvPaModeSync.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdvPaModeSync.Location = New System.Drawing.Point(643, 48)
        Me.chkAdvPaModeSync.Name = "chkAdvPaModeSync"
        Me.chkAdvPaModeSync.Size = New System.Drawing.Size(45, 16)
        Me.chkAdvPaModeSync.TabIndex = 146
        Me.chkAdvPaModeSync.Text = "Sync"
        Me.chkAdvPaModeSync.UseVisualStyleBackColor = True
        '
        'nudAdvPaModeCh1
        '
        Me.nudAdvPaModeCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaModeCh1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPaModeCh1.Location = New System.Drawing.Point(648, 84)
        Me.nudAdvPaModeCh1.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPaModeCh1.Name = "nudAdvPaModeCh1"
        Me.nudAdvPaModeCh1.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPaModeCh1.TabIndex = 147
        Me.nudAdvPaModeCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaModeCh2
        '
        Me.nudAdvPaModeCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaModeCh2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPaModeCh2.Location = New System.Drawing.Point(648, 128)
        Me.nudAdvPaModeCh2.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPaModeCh2.Name = "nudAdvPaModeCh2"
        Me.nudAdvPaModeCh2.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPaModeCh2.TabIndex = 148
        Me.nudAdvPaModeCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaModeCh3
        '
        Me.nudAdvPaModeCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaModeCh3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPaModeCh3.Location = New System.Drawing.Point(648, 172)
        Me.nudAdvPaModeCh3.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPaModeCh3.Name = "nudAdvPaModeCh3"
        Me.nudAdvPaModeCh3.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPaModeCh3.TabIndex = 149
        Me.nudAdvPaModeCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaModeCh4
        '
        Me.nudAdvPaModeCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaModeCh4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPaModeCh4.Location = New System.Drawing.Point(648, 216)
        Me.nudAdvPaModeCh4.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPaModeCh4.Name = "nudAdvPaModeCh4"
        Me.nudAdvPaModeCh4.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPaModeCh4.TabIndex = 150
        Me.nudAdvPaModeCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaModeCh5
        '
        Me.nudAdvPaModeCh5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaModeCh5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPaModeCh5.Location = New System.Drawing.Point(648, 260)
        Me.nudAdvPaModeCh5.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPaModeCh5.Name = "nudAdvPaModeCh5"
        Me.nudAdvPaModeCh5.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPaModeCh5.TabIndex = 151
        Me.nudAdvPaModeCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaModeCh6
        '
        Me.nudAdvPaModeCh6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaModeCh6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPaModeCh6.Location = New System.Drawing.Point(648, 304)
        Me.nudAdvPaModeCh6.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPaModeCh6.Name = "nudAdvPaModeCh6"
        Me.nudAdvPaModeCh6.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPaModeCh6.TabIndex = 152
        Me.nudAdvPaModeCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaModeCh7
        '
        Me.nudAdvPaModeCh7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaModeCh7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPaModeCh7.Location = New System.Drawing.Point(648, 348)
        Me.nudAdvPaModeCh7.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPaModeCh7.Name = "nudAdvPaModeCh7"
        Me.nudAdvPaModeCh7.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPaModeCh7.TabIndex = 153
        Me.nudAdvPaModeCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaModeCh8
        '
        Me.nudAdvPaModeCh8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaModeCh8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudAdvPaModeCh8.Location = New System.Drawing.Point(648, 392)
        Me.nudAdvPaModeCh8.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudAdvPaModeCh8.Name = "nudAdvPaModeCh8"
        Me.nudAdvPaModeCh8.Size = New System.Drawing.Size(35, 20)
        Me.nudAdvPaModeCh8.TabIndex = 154
        Me.nudAdvPaModeCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkAdvVga1ModeCh1
        '
        Me.chkAdvVga1ModeCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvVga1ModeCh1.AutoSize = True
        Me.chkAdvVga1ModeCh1.Location = New System.Drawing.Point(302, 87)
        Me.chkAdvVga1ModeCh1.Name = "chkAdvVga1ModeCh1"
        Me.chkAdvVga1ModeCh1.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvVga1ModeCh1.TabIndex = 155
        Me.chkAdvVga1ModeCh1.UseVisualStyleBackColor = True
        '
        'chkAdvDrvModeCh1
        '
        Me.chkAdvDrvModeCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvDrvModeCh1.AutoSize = True
        Me.chkAdvDrvModeCh1.Location = New System.Drawing.Point(361, 87)
        Me.chkAdvDrvModeCh1.Name = "chkAdvDrvModeCh1"
        Me.chkAdvDrvModeCh1.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvDrvModeCh1.TabIndex = 156
        Me.chkAdvDrvModeCh1.UseVisualStyleBackColor = True
        '
        'chkAdvChModeCh1
        '
        Me.chkAdvChModeCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvChModeCh1.AutoSize = True
        Me.chkAdvChModeCh1.Location = New System.Drawing.Point(420, 87)
        Me.chkAdvChModeCh1.Name = "chkAdvChModeCh1"
        Me.chkAdvChModeCh1.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvChModeCh1.TabIndex = 157
        Me.chkAdvChModeCh1.UseVisualStyleBackColor = True
        '
        'chkAdvVga1ModeCh2
        '
        Me.chkAdvVga1ModeCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvVga1ModeCh2.AutoSize = True
        Me.chkAdvVga1ModeCh2.Location = New System.Drawing.Point(302, 131)
        Me.chkAdvVga1ModeCh2.Name = "chkAdvVga1ModeCh2"
        Me.chkAdvVga1ModeCh2.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvVga1ModeCh2.TabIndex = 158
        Me.chkAdvVga1ModeCh2.UseVisualStyleBackColor = True
        '
        'chkAdvDrvModeCh2
        '
        Me.chkAdvDrvModeCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvDrvModeCh2.AutoSize = True
        Me.chkAdvDrvModeCh2.Location = New System.Drawing.Point(361, 131)
        Me.chkAdvDrvModeCh2.Name = "chkAdvDrvModeCh2"
        Me.chkAdvDrvModeCh2.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvDrvModeCh2.TabIndex = 159
        Me.chkAdvDrvModeCh2.UseVisualStyleBackColor = True
        '
        'chkAdvChModeCh2
        '
        Me.chkAdvChModeCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvChModeCh2.AutoSize = True
        Me.chkAdvChModeCh2.Location = New System.Drawing.Point(420, 131)
        Me.chkAdvChModeCh2.Name = "chkAdvChModeCh2"
        Me.chkAdvChModeCh2.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvChModeCh2.TabIndex = 160
        Me.chkAdvChModeCh2.UseVisualStyleBackColor = True
        '
        'chkAdvVga1ModeCh3
        '
        Me.chkAdvVga1ModeCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvVga1ModeCh3.AutoSize = True
        Me.chkAdvVga1ModeCh3.Location = New System.Drawing.Point(302, 175)
        Me.chkAdvVga1ModeCh3.Name = "chkAdvVga1ModeCh3"
        Me.chkAdvVga1ModeCh3.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvVga1ModeCh3.TabIndex = 161
        Me.chkAdvVga1ModeCh3.UseVisualStyleBackColor = True
        '
        'chkAdvDrvModeCh3
        '
        Me.chkAdvDrvModeCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvDrvModeCh3.AutoSize = True
        Me.chkAdvDrvModeCh3.Location = New System.Drawing.Point(361, 175)
        Me.chkAdvDrvModeCh3.Name = "chkAdvDrvModeCh3"
        Me.chkAdvDrvModeCh3.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvDrvModeCh3.TabIndex = 162
        Me.chkAdvDrvModeCh3.UseVisualStyleBackColor = True
        '
        'chkAdvChModeCh3
        '
        Me.chkAdvChModeCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvChModeCh3.AutoSize = True
        Me.chkAdvChModeCh3.Location = New System.Drawing.Point(420, 175)
        Me.chkAdvChModeCh3.Name = "chkAdvChModeCh3"
        Me.chkAdvChModeCh3.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvChModeCh3.TabIndex = 163
        Me.chkAdvChModeCh3.UseVisualStyleBackColor = True
        '
        'chkAdvVga1ModeCh4
        '
        Me.chkAdvVga1ModeCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvVga1ModeCh4.AutoSize = True
        Me.chkAdvVga1ModeCh4.Location = New System.Drawing.Point(302, 219)
        Me.chkAdvVga1ModeCh4.Name = "chkAdvVga1ModeCh4"
        Me.chkAdvVga1ModeCh4.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvVga1ModeCh4.TabIndex = 164
        Me.chkAdvVga1ModeCh4.UseVisualStyleBackColor = True
        '
        'chkAdvDrvModeCh4
        '
        Me.chkAdvDrvModeCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvDrvModeCh4.AutoSize = True
        Me.chkAdvDrvModeCh4.Location = New System.Drawing.Point(361, 219)
        Me.chkAdvDrvModeCh4.Name = "chkAdvDrvModeCh4"
        Me.chkAdvDrvModeCh4.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvDrvModeCh4.TabIndex = 165
        Me.chkAdvDrvModeCh4.UseVisualStyleBackColor = True
        '
        'chkAdvChModeCh4
        '
        Me.chkAdvChModeCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvChModeCh4.AutoSize = True
        Me.chkAdvChModeCh4.Location = New System.Drawing.Point(420, 219)
        Me.chkAdvChModeCh4.Name = "chkAdvChModeCh4"
        Me.chkAdvChModeCh4.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvChModeCh4.TabIndex = 166
        Me.chkAdvChModeCh4.UseVisualStyleBackColor = True
        '
        'chkAdvVga1ModeCh5
        '
        Me.chkAdvVga1ModeCh5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvVga1ModeCh5.AutoSize = True
        Me.chkAdvVga1ModeCh5.Location = New System.Drawing.Point(302, 263)
        Me.chkAdvVga1ModeCh5.Name = "chkAdvVga1ModeCh5"
        Me.chkAdvVga1ModeCh5.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvVga1ModeCh5.TabIndex = 167
        Me.chkAdvVga1ModeCh5.UseVisualStyleBackColor = True
        '
        'chkAdvDrvModeCh5
        '
        Me.chkAdvDrvModeCh5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvDrvModeCh5.AutoSize = True
        Me.chkAdvDrvModeCh5.Location = New System.Drawing.Point(361, 263)
        Me.chkAdvDrvModeCh5.Name = "chkAdvDrvModeCh5"
        Me.chkAdvDrvModeCh5.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvDrvModeCh5.TabIndex = 168
        Me.chkAdvDrvModeCh5.UseVisualStyleBackColor = True
        '
        'chkAdvChModeCh5
        '
        Me.chkAdvChModeCh5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvChModeCh5.AutoSize = True
        Me.chkAdvChModeCh5.Location = New System.Drawing.Point(420, 263)
        Me.chkAdvChModeCh5.Name = "chkAdvChModeCh5"
        Me.chkAdvChModeCh5.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvChModeCh5.TabIndex = 169
        Me.chkAdvChModeCh5.UseVisualStyleBackColor = True
        '
        'chkAdvVga1ModeCh6
        '
        Me.chkAdvVga1ModeCh6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvVga1ModeCh6.AutoSize = True
        Me.chkAdvVga1ModeCh6.Location = New System.Drawing.Point(302, 307)
        Me.chkAdvVga1ModeCh6.Name = "chkAdvVga1ModeCh6"
        Me.chkAdvVga1ModeCh6.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvVga1ModeCh6.TabIndex = 170
        Me.chkAdvVga1ModeCh6.UseVisualStyleBackColor = True
        '
        'chkAdvDrvModeCh6
        '
        Me.chkAdvDrvModeCh6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvDrvModeCh6.AutoSize = True
        Me.chkAdvDrvModeCh6.Location = New System.Drawing.Point(361, 307)
        Me.chkAdvDrvModeCh6.Name = "chkAdvDrvModeCh6"
        Me.chkAdvDrvModeCh6.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvDrvModeCh6.TabIndex = 171
        Me.chkAdvDrvModeCh6.UseVisualStyleBackColor = True
        '
        'chkAdvChModeCh6
        '
        Me.chkAdvChModeCh6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvChModeCh6.AutoSize = True
        Me.chkAdvChModeCh6.Location = New System.Drawing.Point(420, 307)
        Me.chkAdvChModeCh6.Name = "chkAdvChModeCh6"
        Me.chkAdvChModeCh6.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvChModeCh6.TabIndex = 172
        Me.chkAdvChModeCh6.UseVisualStyleBackColor = True
        '
        'chkAdvVga1ModeCh7
        '
        Me.chkAdvVga1ModeCh7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvVga1ModeCh7.AutoSize = True
        Me.chkAdvVga1ModeCh7.Location = New System.Drawing.Point(302, 351)
        Me.chkAdvVga1ModeCh7.Name = "chkAdvVga1ModeCh7"
        Me.chkAdvVga1ModeCh7.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvVga1ModeCh7.TabIndex = 173
        Me.chkAdvVga1ModeCh7.UseVisualStyleBackColor = True
        '
        'chkAdvDrvModeCh7
        '
        Me.chkAdvDrvModeCh7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvDrvModeCh7.AutoSize = True
        Me.chkAdvDrvModeCh7.Location = New System.Drawing.Point(361, 351)
        Me.chkAdvDrvModeCh7.Name = "chkAdvDrvModeCh7"
        Me.chkAdvDrvModeCh7.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvDrvModeCh7.TabIndex = 174
        Me.chkAdvDrvModeCh7.UseVisualStyleBackColor = True
        '
        'chkAdvChModeCh7
        '
        Me.chkAdvChModeCh7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvChModeCh7.AutoSize = True
        Me.chkAdvChModeCh7.Location = New System.Drawing.Point(420, 351)
        Me.chkAdvChModeCh7.Name = "chkAdvChModeCh7"
        Me.chkAdvChModeCh7.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvChModeCh7.TabIndex = 175
        Me.chkAdvChModeCh7.UseVisualStyleBackColor = True
        '
        'chkAdvChModeCh8
        '
        Me.chkAdvChModeCh8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvChModeCh8.AutoSize = True
        Me.chkAdvChModeCh8.Location = New System.Drawing.Point(420, 395)
        Me.chkAdvChModeCh8.Name = "chkAdvChModeCh8"
        Me.chkAdvChModeCh8.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvChModeCh8.TabIndex = 176
        Me.chkAdvChModeCh8.UseVisualStyleBackColor = True
        '
        'chkAdvDrvModeCh8
        '
        Me.chkAdvDrvModeCh8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvDrvModeCh8.AutoSize = True
        Me.chkAdvDrvModeCh8.Location = New System.Drawing.Point(361, 395)
        Me.chkAdvDrvModeCh8.Name = "chkAdvDrvModeCh8"
        Me.chkAdvDrvModeCh8.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvDrvModeCh8.TabIndex = 177
        Me.chkAdvDrvModeCh8.UseVisualStyleBackColor = True
        '
        'chkAdvVga1ModeCh8
        '
        Me.chkAdvVga1ModeCh8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvVga1ModeCh8.AutoSize = True
        Me.chkAdvVga1ModeCh8.Location = New System.Drawing.Point(302, 395)
        Me.chkAdvVga1ModeCh8.Name = "chkAdvVga1ModeCh8"
        Me.chkAdvVga1ModeCh8.Size = New System.Drawing.Size(15, 14)
        Me.chkAdvVga1ModeCh8.TabIndex = 178
        Me.chkAdvVga1ModeCh8.UseVisualStyleBackColor = True
        '
        'tabAdvBias
        '
        Me.tabAdvBias.BackColor = System.Drawing.Color.White
        Me.tabAdvBias.Controls.Add(Me.tlpAdvBiasBeam1)
        Me.tabAdvBias.Location = New System.Drawing.Point(4, 22)
        Me.tabAdvBias.Name = "tabAdvBias"
        Me.tabAdvBias.Size = New System.Drawing.Size(705, 472)
        Me.tabAdvBias.TabIndex = 5
        Me.tabAdvBias.Text = "Bias"
        '
        'tlpAdvBiasBeam1
        '
        Me.tlpAdvBiasBeam1.BackColor = System.Drawing.Color.White
        Me.tlpAdvBiasBeam1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.tlpAdvBiasBeam1.ColumnCount = 6
        Me.tlpAdvBiasBeam1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpAdvBiasBeam1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpAdvBiasBeam1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpAdvBiasBeam1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpAdvBiasBeam1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpAdvBiasBeam1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpAdvBiasBeam1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpAdvBiasBeam1.Controls.Add(Me.Label64, 2, 0)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.Label67, 3, 0)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.Label70, 1, 0)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.chkAdvChBiasSync, 1, 1)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.chkAdvPaBiasSync, 2, 1)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.chkAdvDriverBiasSync, 3, 1)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.chkAdvPsBiasSync, 4, 1)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.chkAdvVga1BiasSync, 5, 1)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.Label71, 0, 2)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.Label72, 0, 3)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.Label73, 0, 4)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.Label74, 0, 5)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.Label75, 0, 6)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.Label76, 0, 7)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.Label77, 0, 8)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.Label78, 0, 9)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.Label5, 0, 0)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvChanBiasCh1, 1, 2)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvChanBiasCh2, 1, 3)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvChanBiasCh4, 1, 5)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvChanBiasCh3, 1, 4)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvChanBiasCh5, 1, 6)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvChanBiasCh6, 1, 7)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvChanBiasCh7, 1, 8)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvChanBiasCh8, 1, 9)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPaBiasCh1, 2, 2)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPaBiasCh2, 2, 3)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPaBiasCh3, 2, 4)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPaBiasCh4, 2, 5)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPaBiasCh5, 2, 6)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPaBiasCh6, 2, 7)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPaBiasCh7, 2, 8)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPaBiasCh8, 2, 9)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPsBiasCh8, 4, 9)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvDrvBiasCh7, 3, 8)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvDrvBiasCh8, 3, 9)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPsBiasCh7, 4, 8)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvVga1BiasCh7, 5, 8)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvVga1BiasCh8, 5, 9)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPsBiasCh6, 4, 7)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvDrvBiasCh6, 3, 7)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvDrvBiasCh5, 3, 6)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvDrvBiasCh4, 3, 5)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvDrvBiasCh3, 3, 4)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvDrvBiasCh2, 3, 3)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvDrvBiasCh1, 3, 2)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPsBiasCh1, 4, 2)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPsBiasCh2, 4, 3)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPsBiasCh3, 4, 4)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPsBiasCh4, 4, 5)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvPsBiasCh5, 4, 6)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvVga1BiasCh6, 5, 7)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvVga1BiasCh4, 5, 5)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvVga1BiasCh3, 5, 4)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvVga1BiasCh2, 5, 3)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvVga1BiasCh1, 5, 2)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.nudAdvVga1BiasCh5, 5, 6)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.Label69, 5, 0)
        Me.tlpAdvBiasBeam1.Controls.Add(Me.Label66, 4, 0)
        Me.tlpAdvBiasBeam1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpAdvBiasBeam1.Location = New System.Drawing.Point(0, 0)
        Me.tlpAdvBiasBeam1.Name = "tlpAdvBiasBeam1"
        Me.tlpAdvBiasBeam1.RowCount = 11
        Me.tlpAdvBiasBeam1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpAdvBiasBeam1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpAdvBiasBeam1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvBiasBeam1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvBiasBeam1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvBiasBeam1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvBiasBeam1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvBiasBeam1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvBiasBeam1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvBiasBeam1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpAdvBiasBeam1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlpAdvBiasBeam1.Size = New System.Drawing.Size(705, 472)
        Me.tlpAdvBiasBeam1.TabIndex = 2
        '
        'Label64
        '
        Me.Label64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(226, 6)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(44, 13)
        Me.Label64.TabIndex = 35
        Me.Label64.Text = "PA Bias"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(348, 6)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(58, 13)
        Me.Label67.TabIndex = 37
        Me.Label67.Text = "Driver Bias"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(84, 6)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(69, 13)
        Me.Label70.TabIndex = 39
        Me.Label70.Text = "Channel Bias"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAdvChBiasSync
        '
        Me.chkAdvChBiasSync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvChBiasSync.AutoSize = True
        Me.chkAdvChBiasSync.Location = New System.Drawing.Point(94, 30)
        Me.chkAdvChBiasSync.Name = "chkAdvChBiasSync"
        Me.chkAdvChBiasSync.Size = New System.Drawing.Size(50, 17)
        Me.chkAdvChBiasSync.TabIndex = 40
        Me.chkAdvChBiasSync.Text = "Sync"
        Me.chkAdvChBiasSync.UseVisualStyleBackColor = True
        '
        'chkAdvPaBiasSync
        '
        Me.chkAdvPaBiasSync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvPaBiasSync.AutoSize = True
        Me.chkAdvPaBiasSync.Location = New System.Drawing.Point(223, 30)
        Me.chkAdvPaBiasSync.Name = "chkAdvPaBiasSync"
        Me.chkAdvPaBiasSync.Size = New System.Drawing.Size(50, 17)
        Me.chkAdvPaBiasSync.TabIndex = 41
        Me.chkAdvPaBiasSync.Text = "Sync"
        Me.chkAdvPaBiasSync.UseVisualStyleBackColor = True
        '
        'chkAdvDriverBiasSync
        '
        Me.chkAdvDriverBiasSync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvDriverBiasSync.AutoSize = True
        Me.chkAdvDriverBiasSync.Location = New System.Drawing.Point(352, 30)
        Me.chkAdvDriverBiasSync.Name = "chkAdvDriverBiasSync"
    End Sub

End Class
