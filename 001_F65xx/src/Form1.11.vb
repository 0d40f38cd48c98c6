Imports System.Drawing.Drawing2D
Imports System.ComponentModel


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.chkAdvDriverBiasSync.Size = New System.Drawing.Size(50, 17)
        Me.chkAdvDriverBiasSync.TabIndex = 42
        Me.chkAdvDriverBiasSync.Text = "Sync"
        Me.chkAdvDriverBiasSync.UseVisualStyleBackColor = True
        '
        'chkAdvPsBiasSync
        '
        Me.chkAdvPsBiasSync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvPsBiasSync.AutoSize = True
        Me.chkAdvPsBiasSync.Location = New System.Drawing.Point(481, 30)
        Me.chkAdvPsBiasSync.Name = "chkAdvPsBiasSync"
        Me.chkAdvPsBiasSync.Size = New System.Drawing.Size(50, 17)
        Me.chkAdvPsBiasSync.TabIndex = 43
        Me.chkAdvPsBiasSync.Text = "Sync"
        Me.chkAdvPsBiasSync.UseVisualStyleBackColor = True
        '
        'chkAdvVga1BiasSync
        '
        Me.chkAdvVga1BiasSync.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAdvVga1BiasSync.AutoSize = True
        Me.chkAdvVga1BiasSync.Location = New System.Drawing.Point(612, 30)
        Me.chkAdvVga1BiasSync.Name = "chkAdvVga1BiasSync"
        Me.chkAdvVga1BiasSync.Size = New System.Drawing.Size(50, 17)
        Me.chkAdvVga1BiasSync.TabIndex = 44
        Me.chkAdvVga1BiasSync.Text = "Sync"
        Me.chkAdvVga1BiasSync.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(14, 71)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(27, 13)
        Me.Label71.TabIndex = 45
        Me.Label71.Text = "RF1"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(14, 122)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(27, 13)
        Me.Label72.TabIndex = 46
        Me.Label72.Text = "RF2"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(14, 173)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(27, 13)
        Me.Label73.TabIndex = 47
        Me.Label73.Text = "RF3"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(14, 224)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(27, 13)
        Me.Label74.TabIndex = 48
        Me.Label74.Text = "RF4"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(14, 275)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(27, 13)
        Me.Label75.TabIndex = 49
        Me.Label75.Text = "RF5"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(14, 326)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(27, 13)
        Me.Label76.TabIndex = 50
        Me.Label76.Text = "RF6"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(14, 377)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(27, 13)
        Me.Label77.TabIndex = 51
        Me.Label77.Text = "RF7"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(14, 428)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(27, 13)
        Me.Label78.TabIndex = 52
        Me.Label78.Text = "RF8"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 13)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = "Port"
        '
        'nudAdvChanBiasCh1
        '
        Me.nudAdvChanBiasCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvChanBiasCh1.Location = New System.Drawing.Point(89, 68)
        Me.nudAdvChanBiasCh1.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvChanBiasCh1.Name = "nudAdvChanBiasCh1"
        Me.nudAdvChanBiasCh1.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvChanBiasCh1.TabIndex = 103
        Me.nudAdvChanBiasCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvChanBiasCh2
        '
        Me.nudAdvChanBiasCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvChanBiasCh2.Location = New System.Drawing.Point(89, 119)
        Me.nudAdvChanBiasCh2.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvChanBiasCh2.Name = "nudAdvChanBiasCh2"
        Me.nudAdvChanBiasCh2.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvChanBiasCh2.TabIndex = 104
        Me.nudAdvChanBiasCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvChanBiasCh4
        '
        Me.nudAdvChanBiasCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvChanBiasCh4.Location = New System.Drawing.Point(89, 221)
        Me.nudAdvChanBiasCh4.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvChanBiasCh4.Name = "nudAdvChanBiasCh4"
        Me.nudAdvChanBiasCh4.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvChanBiasCh4.TabIndex = 105
        Me.nudAdvChanBiasCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvChanBiasCh3
        '
        Me.nudAdvChanBiasCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvChanBiasCh3.Location = New System.Drawing.Point(89, 170)
        Me.nudAdvChanBiasCh3.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvChanBiasCh3.Name = "nudAdvChanBiasCh3"
        Me.nudAdvChanBiasCh3.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvChanBiasCh3.TabIndex = 106
        Me.nudAdvChanBiasCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvChanBiasCh5
        '
        Me.nudAdvChanBiasCh5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvChanBiasCh5.Location = New System.Drawing.Point(89, 272)
        Me.nudAdvChanBiasCh5.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvChanBiasCh5.Name = "nudAdvChanBiasCh5"
        Me.nudAdvChanBiasCh5.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvChanBiasCh5.TabIndex = 107
        Me.nudAdvChanBiasCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvChanBiasCh6
        '
        Me.nudAdvChanBiasCh6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvChanBiasCh6.Location = New System.Drawing.Point(89, 323)
        Me.nudAdvChanBiasCh6.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvChanBiasCh6.Name = "nudAdvChanBiasCh6"
        Me.nudAdvChanBiasCh6.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvChanBiasCh6.TabIndex = 108
        Me.nudAdvChanBiasCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvChanBiasCh7
        '
        Me.nudAdvChanBiasCh7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvChanBiasCh7.Location = New System.Drawing.Point(89, 374)
        Me.nudAdvChanBiasCh7.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvChanBiasCh7.Name = "nudAdvChanBiasCh7"
        Me.nudAdvChanBiasCh7.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvChanBiasCh7.TabIndex = 109
        Me.nudAdvChanBiasCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvChanBiasCh8
        '
        Me.nudAdvChanBiasCh8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvChanBiasCh8.Location = New System.Drawing.Point(89, 425)
        Me.nudAdvChanBiasCh8.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvChanBiasCh8.Name = "nudAdvChanBiasCh8"
        Me.nudAdvChanBiasCh8.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvChanBiasCh8.TabIndex = 110
        Me.nudAdvChanBiasCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaBiasCh1
        '
        Me.nudAdvPaBiasCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaBiasCh1.Location = New System.Drawing.Point(218, 68)
        Me.nudAdvPaBiasCh1.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudAdvPaBiasCh1.Name = "nudAdvPaBiasCh1"
        Me.nudAdvPaBiasCh1.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPaBiasCh1.TabIndex = 111
        Me.nudAdvPaBiasCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaBiasCh2
        '
        Me.nudAdvPaBiasCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaBiasCh2.Location = New System.Drawing.Point(218, 119)
        Me.nudAdvPaBiasCh2.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudAdvPaBiasCh2.Name = "nudAdvPaBiasCh2"
        Me.nudAdvPaBiasCh2.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPaBiasCh2.TabIndex = 112
        Me.nudAdvPaBiasCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaBiasCh3
        '
        Me.nudAdvPaBiasCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaBiasCh3.Location = New System.Drawing.Point(218, 170)
        Me.nudAdvPaBiasCh3.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudAdvPaBiasCh3.Name = "nudAdvPaBiasCh3"
        Me.nudAdvPaBiasCh3.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPaBiasCh3.TabIndex = 113
        Me.nudAdvPaBiasCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaBiasCh4
        '
        Me.nudAdvPaBiasCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaBiasCh4.Location = New System.Drawing.Point(218, 221)
        Me.nudAdvPaBiasCh4.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudAdvPaBiasCh4.Name = "nudAdvPaBiasCh4"
        Me.nudAdvPaBiasCh4.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPaBiasCh4.TabIndex = 114
        Me.nudAdvPaBiasCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaBiasCh5
        '
        Me.nudAdvPaBiasCh5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaBiasCh5.Location = New System.Drawing.Point(218, 272)
        Me.nudAdvPaBiasCh5.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudAdvPaBiasCh5.Name = "nudAdvPaBiasCh5"
        Me.nudAdvPaBiasCh5.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPaBiasCh5.TabIndex = 115
        Me.nudAdvPaBiasCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaBiasCh6
        '
        Me.nudAdvPaBiasCh6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaBiasCh6.Location = New System.Drawing.Point(218, 323)
        Me.nudAdvPaBiasCh6.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudAdvPaBiasCh6.Name = "nudAdvPaBiasCh6"
        Me.nudAdvPaBiasCh6.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPaBiasCh6.TabIndex = 116
        Me.nudAdvPaBiasCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaBiasCh7
        '
        Me.nudAdvPaBiasCh7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaBiasCh7.Location = New System.Drawing.Point(218, 374)
        Me.nudAdvPaBiasCh7.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudAdvPaBiasCh7.Name = "nudAdvPaBiasCh7"
        Me.nudAdvPaBiasCh7.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPaBiasCh7.TabIndex = 117
        Me.nudAdvPaBiasCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPaBiasCh8
        '
        Me.nudAdvPaBiasCh8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPaBiasCh8.Location = New System.Drawing.Point(218, 425)
        Me.nudAdvPaBiasCh8.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudAdvPaBiasCh8.Name = "nudAdvPaBiasCh8"
        Me.nudAdvPaBiasCh8.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPaBiasCh8.TabIndex = 118
        Me.nudAdvPaBiasCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsBiasCh8
        '
        Me.nudAdvPsBiasCh8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsBiasCh8.Location = New System.Drawing.Point(476, 425)
        Me.nudAdvPsBiasCh8.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvPsBiasCh8.Name = "nudAdvPsBiasCh8"
        Me.nudAdvPsBiasCh8.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPsBiasCh8.TabIndex = 119
        Me.nudAdvPsBiasCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvDrvBiasCh7
        '
        Me.nudAdvDrvBiasCh7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvDrvBiasCh7.Location = New System.Drawing.Point(347, 374)
        Me.nudAdvDrvBiasCh7.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvDrvBiasCh7.Name = "nudAdvDrvBiasCh7"
        Me.nudAdvDrvBiasCh7.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvDrvBiasCh7.TabIndex = 120
        Me.nudAdvDrvBiasCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvDrvBiasCh8
        '
        Me.nudAdvDrvBiasCh8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvDrvBiasCh8.Location = New System.Drawing.Point(347, 425)
        Me.nudAdvDrvBiasCh8.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvDrvBiasCh8.Name = "nudAdvDrvBiasCh8"
        Me.nudAdvDrvBiasCh8.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvDrvBiasCh8.TabIndex = 121
        Me.nudAdvDrvBiasCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsBiasCh7
        '
        Me.nudAdvPsBiasCh7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsBiasCh7.Location = New System.Drawing.Point(476, 374)
        Me.nudAdvPsBiasCh7.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvPsBiasCh7.Name = "nudAdvPsBiasCh7"
        Me.nudAdvPsBiasCh7.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPsBiasCh7.TabIndex = 122
        Me.nudAdvPsBiasCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvVga1BiasCh7
        '
        Me.nudAdvVga1BiasCh7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvVga1BiasCh7.Location = New System.Drawing.Point(607, 374)
        Me.nudAdvVga1BiasCh7.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvVga1BiasCh7.Name = "nudAdvVga1BiasCh7"
        Me.nudAdvVga1BiasCh7.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvVga1BiasCh7.TabIndex = 123
        Me.nudAdvVga1BiasCh7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvVga1BiasCh8
        '
        Me.nudAdvVga1BiasCh8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvVga1BiasCh8.Location = New System.Drawing.Point(607, 425)
        Me.nudAdvVga1BiasCh8.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvVga1BiasCh8.Name = "nudAdvVga1BiasCh8"
        Me.nudAdvVga1BiasCh8.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvVga1BiasCh8.TabIndex = 124
        Me.nudAdvVga1BiasCh8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsBiasCh6
        '
        Me.nudAdvPsBiasCh6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsBiasCh6.Location = New System.Drawing.Point(476, 323)
        Me.nudAdvPsBiasCh6.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvPsBiasCh6.Name = "nudAdvPsBiasCh6"
        Me.nudAdvPsBiasCh6.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPsBiasCh6.TabIndex = 126
        Me.nudAdvPsBiasCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvDrvBiasCh6
        '
        Me.nudAdvDrvBiasCh6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvDrvBiasCh6.Location = New System.Drawing.Point(347, 323)
        Me.nudAdvDrvBiasCh6.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvDrvBiasCh6.Name = "nudAdvDrvBiasCh6"
        Me.nudAdvDrvBiasCh6.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvDrvBiasCh6.TabIndex = 127
        Me.nudAdvDrvBiasCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvDrvBiasCh5
        '
        Me.nudAdvDrvBiasCh5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvDrvBiasCh5.Location = New System.Drawing.Point(347, 272)
        Me.nudAdvDrvBiasCh5.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvDrvBiasCh5.Name = "nudAdvDrvBiasCh5"
        Me.nudAdvDrvBiasCh5.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvDrvBiasCh5.TabIndex = 128
        Me.nudAdvDrvBiasCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvDrvBiasCh4
        '
        Me.nudAdvDrvBiasCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvDrvBiasCh4.Location = New System.Drawing.Point(347, 221)
        Me.nudAdvDrvBiasCh4.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvDrvBiasCh4.Name = "nudAdvDrvBiasCh4"
        Me.nudAdvDrvBiasCh4.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvDrvBiasCh4.TabIndex = 129
        Me.nudAdvDrvBiasCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvDrvBiasCh3
        '
        Me.nudAdvDrvBiasCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvDrvBiasCh3.Location = New System.Drawing.Point(347, 170)
        Me.nudAdvDrvBiasCh3.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvDrvBiasCh3.Name = "nudAdvDrvBiasCh3"
        Me.nudAdvDrvBiasCh3.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvDrvBiasCh3.TabIndex = 130
        Me.nudAdvDrvBiasCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvDrvBiasCh2
        '
        Me.nudAdvDrvBiasCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvDrvBiasCh2.Location = New System.Drawing.Point(347, 119)
        Me.nudAdvDrvBiasCh2.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvDrvBiasCh2.Name = "nudAdvDrvBiasCh2"
        Me.nudAdvDrvBiasCh2.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvDrvBiasCh2.TabIndex = 131
        Me.nudAdvDrvBiasCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvDrvBiasCh1
        '
        Me.nudAdvDrvBiasCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvDrvBiasCh1.Location = New System.Drawing.Point(347, 68)
        Me.nudAdvDrvBiasCh1.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvDrvBiasCh1.Name = "nudAdvDrvBiasCh1"
        Me.nudAdvDrvBiasCh1.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvDrvBiasCh1.TabIndex = 132
        Me.nudAdvDrvBiasCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsBiasCh1
        '
        Me.nudAdvPsBiasCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsBiasCh1.Location = New System.Drawing.Point(476, 68)
        Me.nudAdvPsBiasCh1.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvPsBiasCh1.Name = "nudAdvPsBiasCh1"
        Me.nudAdvPsBiasCh1.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPsBiasCh1.TabIndex = 133
        Me.nudAdvPsBiasCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsBiasCh2
        '
        Me.nudAdvPsBiasCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsBiasCh2.Location = New System.Drawing.Point(476, 119)
        Me.nudAdvPsBiasCh2.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvPsBiasCh2.Name = "nudAdvPsBiasCh2"
        Me.nudAdvPsBiasCh2.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPsBiasCh2.TabIndex = 134
        Me.nudAdvPsBiasCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsBiasCh3
        '
        Me.nudAdvPsBiasCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsBiasCh3.Location = New System.Drawing.Point(476, 170)
        Me.nudAdvPsBiasCh3.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvPsBiasCh3.Name = "nudAdvPsBiasCh3"
        Me.nudAdvPsBiasCh3.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPsBiasCh3.TabIndex = 135
        Me.nudAdvPsBiasCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsBiasCh4
        '
        Me.nudAdvPsBiasCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsBiasCh4.Location = New System.Drawing.Point(476, 221)
        Me.nudAdvPsBiasCh4.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvPsBiasCh4.Name = "nudAdvPsBiasCh4"
        Me.nudAdvPsBiasCh4.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPsBiasCh4.TabIndex = 136
        Me.nudAdvPsBiasCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvPsBiasCh5
        '
        Me.nudAdvPsBiasCh5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvPsBiasCh5.Location = New System.Drawing.Point(476, 272)
        Me.nudAdvPsBiasCh5.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvPsBiasCh5.Name = "nudAdvPsBiasCh5"
        Me.nudAdvPsBiasCh5.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvPsBiasCh5.TabIndex = 137
        Me.nudAdvPsBiasCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvVga1BiasCh6
        '
        Me.nudAdvVga1BiasCh6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvVga1BiasCh6.Location = New System.Drawing.Point(607, 323)
        Me.nudAdvVga1BiasCh6.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvVga1BiasCh6.Name = "nudAdvVga1BiasCh6"
        Me.nudAdvVga1BiasCh6.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvVga1BiasCh6.TabIndex = 138
        Me.nudAdvVga1BiasCh6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvVga1BiasCh4
        '
        Me.nudAdvVga1BiasCh4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvVga1BiasCh4.Location = New System.Drawing.Point(607, 221)
        Me.nudAdvVga1BiasCh4.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvVga1BiasCh4.Name = "nudAdvVga1BiasCh4"
        Me.nudAdvVga1BiasCh4.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvVga1BiasCh4.TabIndex = 139
        Me.nudAdvVga1BiasCh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvVga1BiasCh3
        '
        Me.nudAdvVga1BiasCh3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvVga1BiasCh3.Location = New System.Drawing.Point(607, 170)
        Me.nudAdvVga1BiasCh3.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvVga1BiasCh3.Name = "nudAdvVga1BiasCh3"
        Me.nudAdvVga1BiasCh3.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvVga1BiasCh3.TabIndex = 140
        Me.nudAdvVga1BiasCh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvVga1BiasCh2
        '
        Me.nudAdvVga1BiasCh2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvVga1BiasCh2.Location = New System.Drawing.Point(607, 119)
        Me.nudAdvVga1BiasCh2.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvVga1BiasCh2.Name = "nudAdvVga1BiasCh2"
        Me.nudAdvVga1BiasCh2.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvVga1BiasCh2.TabIndex = 141
        Me.nudAdvVga1BiasCh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvVga1BiasCh1
        '
        Me.nudAdvVga1BiasCh1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvVga1BiasCh1.Location = New System.Drawing.Point(607, 68)
        Me.nudAdvVga1BiasCh1.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvVga1BiasCh1.Name = "nudAdvVga1BiasCh1"
        Me.nudAdvVga1BiasCh1.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvVga1BiasCh1.TabIndex = 142
        Me.nudAdvVga1BiasCh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nudAdvVga1BiasCh5
        '
        Me.nudAdvVga1BiasCh5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudAdvVga1BiasCh5.Location = New System.Drawing.Point(607, 272)
        Me.nudAdvVga1BiasCh5.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nudAdvVga1BiasCh5.Name = "nudAdvVga1BiasCh5"
        Me.nudAdvVga1BiasCh5.Size = New System.Drawing.Size(60, 20)
        Me.nudAdvVga1BiasCh5.TabIndex = 143
        Me.nudAdvVga1BiasCh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label69
        '
        Me.Label69.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(608, 6)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(58, 13)
        Me.Label69.TabIndex = 38
        Me.Label69.Text = "VGA1 Bias"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(459, 6)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(93, 13)
        Me.Label66.TabIndex = 36
        Me.Label66.Text = "Phase Shifter Bias"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabPageLog
        '
        Me.tabPageLog.Controls.Add(Me.TableLayoutPanel10)
        Me.tabPageLog.Location = New System.Drawing.Point(4, 22)
        Me.tabPageLog.Name = "tabPageLog"
        Me.tabPageLog.Size = New System.Drawing.Size(713, 498)
        Me.tabPageLog.TabIndex = 8
        Me.tabPageLog.Text = "BitField Log"
        Me.tabPageLog.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 7
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.btnReadAllBitField, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.btnUpdateAllBitField, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.btnSaveFieldLog, 6, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.btnClearFieldLog, 5, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label126, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label127, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label128, 3, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label129, 4, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label130, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.txtBitFieldLog, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.chkEnableBitFieldLog, 3, 2)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 3
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(713, 498)
        Me.TableLayoutPanel10.TabIndex = 0
        '
        'btnReadAllBitField
        '
        Me.TableLayoutPanel10.SetColumnSpan(Me.btnReadAllBitField, 2)
        Me.btnReadAllBitField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReadAllBitField.Location = New System.Drawing.Point(150, 466)
        Me.btnReadAllBitField.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.btnReadAllBitField.Name = "btnReadAllBitField"
        Me.btnReadAllBitField.Size = New System.Drawing.Size(120, 29)
        Me.btnReadAllBitField.TabIndex = 10
        Me.btnReadAllBitField.Text = "Read All From Device"
        Me.btnReadAllBitField.UseVisualStyleBackColor = True
        '
        'btnUpdateAllBitField
        '
        Me.btnUpdateAllBitField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdateAllBitField.Location = New System.Drawing.Point(10, 466)
        Me.btnUpdateAllBitField.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.btnUpdateAllBitField.Name = "btnUpdateAllBitField"
        Me.btnUpdateAllBitField.Size = New System.Drawing.Size(120, 29)
        Me.btnUpdateAllBitField.TabIndex = 9
        Me.btnUpdateAllBitField.Text = "Write All To Device"
        Me.btnUpdateAllBitField.UseVisualStyleBackColor = True
        '
        'btnSaveFieldLog
        '
        Me.btnSaveFieldLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSaveFieldLog.Location = New System.Drawing.Point(597, 466)
        Me.btnSaveFieldLog.Name = "btnSaveFieldLog"
        Me.btnSaveFieldLog.Size = New System.Drawing.Size(113, 29)
        Me.btnSaveFieldLog.TabIndex = 0
        Me.btnSaveFieldLog.Text = "Save Log"
        Me.btnSaveFieldLog.UseVisualStyleBackColor = True
        '
        'btnClearFieldLog
        '
        Me.btnClearFieldLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClearFieldLog.Location = New System.Drawing.Point(478, 466)
        Me.btnClearFieldLog.Name = "btnClearFieldLog"
        Me.btnClearFieldLog.Size = New System.Drawing.Size(113, 29)
        Me.btnClearFieldLog.TabIndex = 1
        Me.btnClearFieldLog.Text = "Clear Log"
        Me.btnClearFieldLog.UseVisualStyleBackColor = True
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label126.Location = New System.Drawing.Point(3, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(134, 17)
        Me.Label126.TabIndex = 3
        Me.Label126.Text = "Time Stamp"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label127.Location = New System.Drawing.Point(213, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(64, 17)
        Me.Label127.TabIndex = 4
        Me.Label127.Text = "SPI Addr"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label128.Location = New System.Drawing.Point(283, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(144, 17)
        Me.Label128.TabIndex = 5
        Me.Label128.Text = "Device Field Name"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label129.Location = New System.Drawing.Point(433, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(39, 17)
        Me.Label129.TabIndex = 6
        Me.Label129.Text = "Value"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label130.Location = New System.Drawing.Point(143, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(64, 17)
        Me.Label130.TabIndex = 7
        Me.Label130.Text = "RD/ WR"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBitFieldLog
        '
        Me.txtBitFieldLog.BackColor = System.Drawing.SystemColors.Window
        Me.TableLayoutPanel10.SetColumnSpan(Me.txtBitFieldLog, 7)
        Me.txtBitFieldLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBitFieldLog.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBitFieldLog.HideSelection = False
        Me.txtBitFieldLog.Location = New System.Drawing.Point(3, 20)
        Me.txtBitFieldLog.MaxLength = 25000
        Me.txtBitFieldLog.Name = "txtBitFieldLog"
        Me.txtBitFieldLog.ReadOnly = True
        Me.txtBitFieldLog.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtBitFieldLog.Size = New System.Drawing.Size(707, 440)
        Me.txtBitFieldLog.TabIndex = 8
        Me.txtBitFieldLog.Text = ""
        '
        'chkEnableBitFieldLog
        '
        Me.chkEnableBitFieldLog.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkEnableBitFieldLog.AutoSize = True
        Me.TableLayoutPanel10.SetColumnSpan(Me.chkEnableBitFieldLog, 2)
        Me.chkEnableBitFieldLog.Location = New System.Drawing.Point(319, 472)
        Me.chkEnableBitFieldLog.Name = "chkEnableBitFieldLog"
        Me.chkEnableBitFieldLog.Size = New System.Drawing.Size(117, 17)
        Me.chkEnableBitFieldLog.TabIndex = 11
        Me.chkEnableBitFieldLog.Text = "Enable BitField Log"
        Me.chkEnableBitFieldLog.UseVisualStyleBackColor = True
        '
        'tabPageRegisterLog
        '
        Me.tabPageRegisterLog.Controls.Add(Me.TableLayoutPanel11)
        Me.tabPageRegisterLog.Location = New System.Drawing.Point(4, 22)
        Me.tabPageRegisterLog.Name = "tabPageRegisterLog"
        Me.tabPageRegisterLog.Size = New System.Drawing.Size(713, 498)
        Me.tabPageRegisterLog.TabIndex = 9
        Me.tabPageRegisterLog.Text = "Register Log"
        Me.tabPageRegisterLog.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 7
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.btnReadAllRegister, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.btnUpdateAllRegister, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.btnSaveRegisterLog, 6, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.btnClearRegisterLog, 5, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Label106, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label131, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label132, 3, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label133, 4, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label134, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.txtRegisterLog, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.chkEnableRegLog, 3, 2)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 3
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(713, 498)
        Me.TableLayoutPanel11.TabIndex = 1
        '
        'btnReadAllRegister
        '
        Me.TableLayoutPanel11.SetColumnSpan(Me.btnReadAllRegister, 2)
        Me.btnReadAllRegister.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReadAllRegister.Location = New System.Drawing.Point(150, 466)
        Me.btnReadAllRegister.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.btnReadAllRegister.Name = "btnReadAllRegister"
        Me.btnReadAllRegister.Size = New System.Drawing.Size(120, 29)
        Me.btnReadAllRegister.TabIndex = 9
        Me.btnReadAllRegister.Text = "Read all from device"
        Me.btnReadAllRegister.UseVisualStyleBackColor = True
        '
        'btnUpdateAllRegister
        '
        Me.btnUpdateAllRegister.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdateAllRegister.Location = New System.Drawing.Point(10, 466)
        Me.btnUpdateAllRegister.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.btnUpdateAllRegister.Name = "btnUpdateAllRegister"
        Me.btnUpdateAllRegister.Size = New System.Drawing.Size(120, 29)
        Me.btnUpdateAllRegister.TabIndex = 8
        Me.btnUpdateAllRegister.Text = "Write all to device"
        Me.btnUpdateAllRegister.UseVisualStyleBackColor = True
        '
        'btnSaveRegisterLog
        '
        Me.btnSaveRegisterLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSaveRegisterLog.Location = New System.Drawing.Point(597, 466)
        Me.btnSaveRegisterLog.Name = "btnSaveRegisterLog"
        Me.btnSaveRegisterLog.Size = New System.Drawing.Size(113, 29)
        Me.btnSaveRegisterLog.TabIndex = 0
        Me.btnSaveRegisterLog.Text = "Save Log"
        Me.btnSaveRegisterLog.UseVisualStyleBackColor = True
        '
        'btnClearRegisterLog
        '
        Me.btnClearRegisterLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClearRegisterLog.Location = New System.Drawing.Point(478, 466)
        Me.btnClearRegisterLog.Name = "btnClearRegisterLog"
        Me.btnClearRegisterLog.Size = New System.Drawing.Size(113, 29)
        Me.btnClearRegisterLog.TabIndex = 1
        Me.btnClearRegisterLog.Text = "Clear Log"
        Me.btnClearRegisterLog.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label106.Location = New System.Drawing.Point(3, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(134, 17)
        Me.Label106.TabIndex = 3
        Me.Label106.Text = "Time Stamp"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label131.Location = New System.Drawing.Point(213, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(64, 17)
        Me.Label131.TabIndex = 4
        Me.Label131.Text = "SPI Addr"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label132.Location = New System.Drawing.Point(283, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(144, 17)
        Me.Label132.TabIndex = 5
        Me.Label132.Text = "Register Address"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label133.Location = New System.Drawing.Point(433, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(39, 17)
        Me.Label133.TabIndex = 6
        Me.Label133.Text = "Value"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label134.Location = New System.Drawing.Point(143, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(64, 17)
        Me.Label134.TabIndex = 7
        Me.Label134.Text = "RD/ WR"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtRegisterLog
        '
        Me.txtRegisterLog.BackColor = System.Drawing.SystemColors.Window
        Me.TableLayoutPanel11.SetColumnSpan(Me.txtRegisterLog, 7)
        Me.txtRegisterLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRegisterLog.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegisterLog.HideSelection = False
        Me.txtRegisterLog.Location = New System.Drawing.Point(3, 20)
        Me.txtRegisterLog.MaxLength = 25000
        Me.txtRegisterLog.Name = "txtRegisterLog"
        Me.txtRegisterLog.ReadOnly = True
        Me.txtRegisterLog.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtRegisterLog.Size = New System.Drawing.Size(707, 440)
        Me.txtRegisterLog.TabIndex = 10
        Me.txtRegisterLog.Text = ""
        '
        'chkEnableRegLog
        '
        Me.chkEnableRegLog.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkEnableRegLog.AutoSize = True
        Me.TableLayoutPanel11.SetColumnSpan(Me.chkEnableRegLog, 2)
        Me.chkEnableRegLog.Location = New System.Drawing.Point(317, 472)
        Me.chkEnableRegLog.Name = "chkEnableRegLog"
        Me.chkEnableRegLog.Size = New System.Drawing.Size(120, 17)
        Me.chkEnableRegLog.TabIndex = 11
        Me.chkEnableRegLog.Text = "Enable Regster Log"
        Me.chkEnableRegLog.UseVisualStyleBackColor = True
        '
        'tabAdvRegRw
        '
        Me.tabAdvRegRw.Controls.Add(Me.TableLayoutPanel8)
        Me.tabAdvRegRw.Location = New System.Drawing.Point(4, 22)
        Me.tabAdvRegRw.Name = "tabAdvRegRw"
        Me.tabAdvRegRw.Size = New System.Drawing.Size(713, 498)
        Me.tabAdvRegRw.TabIndex = 6
        Me.tabAdvRegRw.Text = "Register RW"
        Me.tabAdvRegRw.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel8.ColumnCount = 7
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.txtRegisterRdWrLog, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.cbRegisterNames, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label29, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.nudRegValue, 2, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label4, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.btnReadRegister, 3, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.nudRegAddr, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label213, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label214, 4, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label6, 5, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.btnWriteRegister, 5, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.btnReadAllRawRegisters, 4, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label8, 6, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.btnClearDebugRegLog, 6, 1)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 3
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.389671!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.61033!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(713, 498)
        Me.TableLayoutPanel8.TabIndex = 1
        '
        'txtRegisterRdWrLog
        '
        Me.txtRegisterRdWrLog.BackColor = System.Drawing.SystemColors.Window
        Me.TableLayoutPanel8.SetColumnSpan(Me.txtRegisterRdWrLog, 8)
        Me.txtRegisterRdWrLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtRegisterRdWrLog.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegisterRdWrLog.HideSelection = False
        Me.txtRegisterRdWrLog.Location = New System.Drawing.Point(6, 75)
        Me.txtRegisterRdWrLog.MaxLength = 25000
        Me.txtRegisterRdWrLog.Name = "txtRegisterRdWrLog"
        Me.txtRegisterRdWrLog.ReadOnly = True
        Me.txtRegisterRdWrLog.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtRegisterRdWrLog.Size = New System.Drawing.Size(701, 417)
        Me.txtRegisterRdWrLog.TabIndex = 11
        Me.txtRegisterRdWrLog.Text = ""
        '
        'cbRegisterNames
        '
        Me.cbRegisterNames.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cbRegisterNames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbRegisterNames.FormattingEnabled = True
        Me.cbRegisterNames.Location = New System.Drawing.Point(10, 37)
        Me.cbRegisterNames.Name = "cbRegisterNames"
        Me.cbRegisterNames.Size = New System.Drawing.Size(146, 21)
        Me.cbRegisterNames.TabIndex = 0
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(42, 6)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(82, 13)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Register Names"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(172, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Register Address"
        '
        'nudRegValue
        '
        Me.nudRegValue.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRegValue.Hexadecimal = True
        Me.nudRegValue.Location = New System.Drawing.Point(278, 37)
        Me.nudRegValue.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudRegValue.Name = "nudRegValue"
        Me.nudRegValue.Size = New System.Drawing.Size(81, 20)
        Me.nudRegValue.TabIndex = 4
        Me.nudRegValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(281, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Register Value"
        '
        'btnReadRegister
        '
        Me.btnReadRegister.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnReadRegister.Location = New System.Drawing.Point(380, 35)
        Me.btnReadRegister.Name = "btnReadRegister"
        Me.btnReadRegister.Size = New System.Drawing.Size(65, 24)
        Me.btnReadRegister.TabIndex = 6
        Me.btnReadRegister.Text = "Read"
        Me.btnReadRegister.UseVisualStyleBackColor = True
        '
        'nudRegAddr
        '
        Me.nudRegAddr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.nudRegAddr.Hexadecimal = True
        Me.nudRegAddr.Location = New System.Drawing.Point(177, 37)
        Me.nudRegAddr.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudRegAddr.Name = "nudRegAddr"
        Me.nudRegAddr.Size = New System.Drawing.Size(77, 20)
        Me.nudRegAddr.TabIndex = 8
        Me.nudRegAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label213
        '
        Me.Label213.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label213.AutoSize = True
        Me.Label213.Location = New System.Drawing.Point(396, 6)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(33, 13)
        Me.Label213.TabIndex = 9
        Me.Label213.Text = "Read"
        '
        'Label214
        '
        Me.Label214.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label214.AutoSize = True
        Me.Label214.Location = New System.Drawing.Point(474, 6)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(47, 13)
        Me.Label214.TabIndex = 10
        Me.Label214.Text = "Read All"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(567, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Write"
        '
        'btnWriteRegister
        '
        Me.btnWriteRegister.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnWriteRegister.Location = New System.Drawing.Point(550, 35)
        Me.btnWriteRegister.Name = "btnWriteRegister"
        Me.btnWriteRegister.Size = New System.Drawing.Size(65, 24)
        Me.btnWriteRegister.TabIndex = 7
        Me.btnWriteRegister.Text = "Write"
        Me.btnWriteRegister.UseVisualStyleBackColor = True
        '
        'btnReadAllRawRegisters
        '
        Me.btnReadAllRawRegisters.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnReadAllRawRegisters.Location = New System.Drawing.Point(465, 35)
        Me.btnReadAllRawRegisters.Name = "btnReadAllRawRegisters"
        Me.btnReadAllRawRegisters.Size = New System.Drawing.Size(65, 24)
        Me.btnReadAllRawRegisters.TabIndex = 13
        Me.btnReadAllRawRegisters.Text = "Read All"
        Me.btnReadAllRawRegisters.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(653, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Clear"
        '
        'btnClearDebugRegLog
        '
        Me.btnClearDebugRegLog.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClearDebugRegLog.Location = New System.Drawing.Point(636, 35)
        Me.btnClearDebugRegLog.Name = "btnClearDebugRegLog"
        Me.btnClearDebugRegLog.Size = New System.Drawing.Size(65, 24)
        Me.btnClearDebugRegLog.TabIndex = 15
        Me.btnClearDebugRegLog.Text = "Clear"
        Me.btnClearDebugRegLog.UseVisualStyleBackColor = True
        '
        'btnToggleReset
        '
        Me.btnToggleReset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnToggleReset.Location = New System.Drawing.Point(405, 548)
        Me.btnToggleReset.Name = "btnToggleReset"
        Me.btnToggleReset.Size = New System.Drawing.Size(119, 24)
        Me.btnToggleReset.TabIndex = 8
        Me.btnToggleReset.Text = "Toggle Reset Line"
        Me.btnToggleReset.UseVisualStyleBackColor = True
        '
        'chkGlobalWrite
        '
        Me.chkGlobalWrite.AutoSize = True
        Me.chkGlobalWrite.Location = New System.Drawing.Point(3, 533)
        Me.chkGlobalWrite.Name = "chkGlobalWrite"
        Me.chkGlobalWrite.Size = New System.Drawing.Size(100, 9)
        Me.chkGlobalWrite.TabIndex = 5
        Me.chkGlobalWrite.Text = "Global Write En"
        Me.chkGlobalWrite.UseVisualStyleBackColor = True
        Me.chkGlobalWrite.Visible = False
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 548)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(192, 24)
        Me.TableLayoutPanel7.TabIndex = 96
        '
        'mainStatusStrip
        '
        Me.mainStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.toolStrLblWebLink, Me.toolStrLblConnectionStatus, Me.ToolStripSentLabel, Me.ToolStripProgressBar})
        Me.mainStatusStrip.Location = New System.Drawing.Point(0, 599)
        Me.mainStatusStrip.Name = "mainStatusStrip"
        Me.mainStatusStrip.Size = New System.Drawing.Size(947, 22)
        Me.mainStatusStrip.TabIndex = 6
        Me.mainStatusStrip.Text = "StatusStrip1"
        '
        'toolStrLblWebLink
        '
        Me.toolStrLblWebLink.IsLink = True
        Me.toolStrLblWebLink.Name = "toolStrLblWebLink"
        Me.toolStrLblWebLink.Size = New System.Drawing.Size(138, 17)
        Me.toolStrLblWebLink.Text = COMPANY_URL
        '
        'toolStrLblConnectionStatus
        '
        Me.toolStrLblConnectionStatus.Name = "toolStrLblConnectionStatus"
        Me.toolStrLblConnectionStatus.Size = New System.Drawing.Size(606, 17)
        Me.toolStrLblConnectionStatus.Spring = True
        Me.toolStrLblConnectionStatus.Text = "Application starting up... please wait..."
        '
        'ToolStripSentLabel
        '
        Me.ToolStripSentLabel.Name = "ToolStripSentLabel"
        Me.ToolStripSentLabel.Size = New System.Drawing.Size(86, 17)
        Me.ToolStripSentLabel.Text = "Value Updated!"
        '
        'ToolStripProgressBar
        '
        Me.ToolStripProgressBar.MarqueeAnimationSpeed = 1
    End Sub
#End Region

End Class
