Imports System.Drawing
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Threading.Thread
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me.chkAdvPhaseSync.Name = "chkAdvPhaseSync"
        Me.chkAdvPhaseSync.Size = New System.Drawing.Size(83, 17)
        Me.chkAdvPhaseSync.TabIndex = 79
        Me.chkAdvPhaseSync.Text = "Sync Phase"
        Me.chkAdvPhaseSync.UseVisualStyleBackColor = True
        '
        'trkAdvVgaSetCh1
        '
        Me.trkAdvVgaSetCh1.ChangeIncrement = 1
        Me.trkAdvVgaSetCh1.ChangeLarge = 4
        Me.trkAdvVgaSetCh1.ChangeSmall = 1
        Me.trkAdvVgaSetCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvVgaSetCh1.Location = New System.Drawing.Point(94, 69)
        Me.trkAdvVgaSetCh1.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvVgaSetCh1.maxValue = 127
        Me.trkAdvVgaSetCh1.minValue = 0
        Me.trkAdvVgaSetCh1.Name = "trkAdvVgaSetCh1"
        Me.trkAdvVgaSetCh1.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvVgaSetCh1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvVgaSetCh1.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvVgaSetCh1.Size = New System.Drawing.Size(175, 31)
        Me.trkAdvVgaSetCh1.SkippedValues = Nothing
        Me.trkAdvVgaSetCh1.SkipValues = False
        Me.trkAdvVgaSetCh1.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvVgaSetCh1.TabIndex = 80
        Me.trkAdvVgaSetCh1.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvVgaSetCh1.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvVgaSetCh1.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvVgaSetCh1.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvVgaSetCh1.textBoxformatString = ""
        Me.trkAdvVgaSetCh1.textBoxName = Nothing
        Me.trkAdvVgaSetCh1.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvVgaSetCh1.textBoxStringPrepend = ""
        Me.trkAdvVgaSetCh1.TickInterval = 16
        Me.trkAdvVgaSetCh1.TickOffset = 3
        Me.trkAdvVgaSetCh1.TickThickness = 1.0!
        Me.trkAdvVgaSetCh1.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvVgaSetCh1.TickWidth = 7
        Me.trkAdvVgaSetCh1.ToolTipHints = ""
        Me.trkAdvVgaSetCh1.Value = 0
        Me.trkAdvVgaSetCh1.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetMsbCh1
        '
        Me.trkAdvDriverSetMsbCh1.ChangeIncrement = 1
        Me.trkAdvDriverSetMsbCh1.ChangeLarge = 1
        Me.trkAdvDriverSetMsbCh1.ChangeSmall = 1
        Me.trkAdvDriverSetMsbCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetMsbCh1.Location = New System.Drawing.Point(272, 69)
        Me.trkAdvDriverSetMsbCh1.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetMsbCh1.maxValue = 3
        Me.trkAdvDriverSetMsbCh1.minValue = 0
        Me.trkAdvDriverSetMsbCh1.Name = "trkAdvDriverSetMsbCh1"
        Me.trkAdvDriverSetMsbCh1.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetMsbCh1.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh1.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetMsbCh1.SkippedValues = Nothing
        Me.trkAdvDriverSetMsbCh1.SkipValues = False
        Me.trkAdvDriverSetMsbCh1.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetMsbCh1.TabIndex = 81
        Me.trkAdvDriverSetMsbCh1.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetMsbCh1.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetMsbCh1.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetMsbCh1.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetMsbCh1.textBoxformatString = ""
        Me.trkAdvDriverSetMsbCh1.textBoxName = Nothing
        Me.trkAdvDriverSetMsbCh1.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetMsbCh1.textBoxStringPrepend = ""
        Me.trkAdvDriverSetMsbCh1.TickInterval = 1
        Me.trkAdvDriverSetMsbCh1.TickOffset = 3
        Me.trkAdvDriverSetMsbCh1.TickThickness = 1.0!
        Me.trkAdvDriverSetMsbCh1.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetMsbCh1.TickWidth = 7
        Me.trkAdvDriverSetMsbCh1.ToolTipHints = ""
        Me.trkAdvDriverSetMsbCh1.Value = 0
        Me.trkAdvDriverSetMsbCh1.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetLsbCh1
        '
        Me.trkAdvDriverSetLsbCh1.ChangeIncrement = 1
        Me.trkAdvDriverSetLsbCh1.ChangeLarge = 1
        Me.trkAdvDriverSetLsbCh1.ChangeSmall = 1
        Me.trkAdvDriverSetLsbCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetLsbCh1.Location = New System.Drawing.Point(391, 69)
        Me.trkAdvDriverSetLsbCh1.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetLsbCh1.maxValue = 3
        Me.trkAdvDriverSetLsbCh1.minValue = 0
        Me.trkAdvDriverSetLsbCh1.Name = "trkAdvDriverSetLsbCh1"
        Me.trkAdvDriverSetLsbCh1.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetLsbCh1.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh1.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetLsbCh1.SkippedValues = Nothing
        Me.trkAdvDriverSetLsbCh1.SkipValues = False
        Me.trkAdvDriverSetLsbCh1.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetLsbCh1.TabIndex = 82
        Me.trkAdvDriverSetLsbCh1.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetLsbCh1.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetLsbCh1.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetLsbCh1.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetLsbCh1.textBoxformatString = ""
        Me.trkAdvDriverSetLsbCh1.textBoxName = Nothing
        Me.trkAdvDriverSetLsbCh1.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetLsbCh1.textBoxStringPrepend = ""
        Me.trkAdvDriverSetLsbCh1.TickInterval = 1
        Me.trkAdvDriverSetLsbCh1.TickOffset = 3
        Me.trkAdvDriverSetLsbCh1.TickThickness = 1.0!
        Me.trkAdvDriverSetLsbCh1.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetLsbCh1.TickWidth = 7
        Me.trkAdvDriverSetLsbCh1.ToolTipHints = ""
        Me.trkAdvDriverSetLsbCh1.Value = 0
        Me.trkAdvDriverSetLsbCh1.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvPhaseSetCh1
        '
        Me.trkAdvPhaseSetCh1.ChangeIncrement = 1
        Me.trkAdvPhaseSetCh1.ChangeLarge = 4
        Me.trkAdvPhaseSetCh1.ChangeSmall = 1
        Me.trkAdvPhaseSetCh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvPhaseSetCh1.Location = New System.Drawing.Point(510, 69)
        Me.trkAdvPhaseSetCh1.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvPhaseSetCh1.maxValue = 63
        Me.trkAdvPhaseSetCh1.minValue = 0
        Me.trkAdvPhaseSetCh1.Name = "trkAdvPhaseSetCh1"
        Me.trkAdvPhaseSetCh1.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvPhaseSetCh1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvPhaseSetCh1.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvPhaseSetCh1.Size = New System.Drawing.Size(177, 31)
        Me.trkAdvPhaseSetCh1.SkippedValues = Nothing
        Me.trkAdvPhaseSetCh1.SkipValues = False
        Me.trkAdvPhaseSetCh1.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvPhaseSetCh1.TabIndex = 83
        Me.trkAdvPhaseSetCh1.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvPhaseSetCh1.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvPhaseSetCh1.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvPhaseSetCh1.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvPhaseSetCh1.textBoxformatString = ""
        Me.trkAdvPhaseSetCh1.textBoxName = Nothing
        Me.trkAdvPhaseSetCh1.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvPhaseSetCh1.textBoxStringPrepend = ""
        Me.trkAdvPhaseSetCh1.TickInterval = 8
        Me.trkAdvPhaseSetCh1.TickOffset = 3
        Me.trkAdvPhaseSetCh1.TickThickness = 1.0!
        Me.trkAdvPhaseSetCh1.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvPhaseSetCh1.TickWidth = 7
        Me.trkAdvPhaseSetCh1.ToolTipHints = ""
        Me.trkAdvPhaseSetCh1.Value = 0
        Me.trkAdvPhaseSetCh1.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvVgaSetCh3
        '
        Me.trkAdvVgaSetCh3.ChangeIncrement = 1
        Me.trkAdvVgaSetCh3.ChangeLarge = 4
        Me.trkAdvVgaSetCh3.ChangeSmall = 1
        Me.trkAdvVgaSetCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvVgaSetCh3.Location = New System.Drawing.Point(94, 137)
        Me.trkAdvVgaSetCh3.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvVgaSetCh3.maxValue = 127
        Me.trkAdvVgaSetCh3.minValue = 0
        Me.trkAdvVgaSetCh3.Name = "trkAdvVgaSetCh3"
        Me.trkAdvVgaSetCh3.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvVgaSetCh3.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvVgaSetCh3.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvVgaSetCh3.Size = New System.Drawing.Size(175, 31)
        Me.trkAdvVgaSetCh3.SkippedValues = Nothing
        Me.trkAdvVgaSetCh3.SkipValues = False
        Me.trkAdvVgaSetCh3.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvVgaSetCh3.TabIndex = 85
        Me.trkAdvVgaSetCh3.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvVgaSetCh3.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvVgaSetCh3.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvVgaSetCh3.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvVgaSetCh3.textBoxformatString = ""
        Me.trkAdvVgaSetCh3.textBoxName = Nothing
        Me.trkAdvVgaSetCh3.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvVgaSetCh3.textBoxStringPrepend = ""
        Me.trkAdvVgaSetCh3.TickInterval = 16
        Me.trkAdvVgaSetCh3.TickOffset = 3
        Me.trkAdvVgaSetCh3.TickThickness = 1.0!
        Me.trkAdvVgaSetCh3.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvVgaSetCh3.TickWidth = 7
        Me.trkAdvVgaSetCh3.ToolTipHints = ""
        Me.trkAdvVgaSetCh3.Value = 0
        Me.trkAdvVgaSetCh3.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvVgaSetCh4
        '
        Me.trkAdvVgaSetCh4.ChangeIncrement = 1
        Me.trkAdvVgaSetCh4.ChangeLarge = 4
        Me.trkAdvVgaSetCh4.ChangeSmall = 1
        Me.trkAdvVgaSetCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvVgaSetCh4.Location = New System.Drawing.Point(94, 171)
        Me.trkAdvVgaSetCh4.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvVgaSetCh4.maxValue = 127
        Me.trkAdvVgaSetCh4.minValue = 0
        Me.trkAdvVgaSetCh4.Name = "trkAdvVgaSetCh4"
        Me.trkAdvVgaSetCh4.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvVgaSetCh4.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvVgaSetCh4.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvVgaSetCh4.Size = New System.Drawing.Size(175, 31)
        Me.trkAdvVgaSetCh4.SkippedValues = Nothing
        Me.trkAdvVgaSetCh4.SkipValues = False
        Me.trkAdvVgaSetCh4.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvVgaSetCh4.TabIndex = 86
        Me.trkAdvVgaSetCh4.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvVgaSetCh4.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvVgaSetCh4.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvVgaSetCh4.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvVgaSetCh4.textBoxformatString = ""
        Me.trkAdvVgaSetCh4.textBoxName = Nothing
        Me.trkAdvVgaSetCh4.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvVgaSetCh4.textBoxStringPrepend = ""
        Me.trkAdvVgaSetCh4.TickInterval = 16
        Me.trkAdvVgaSetCh4.TickOffset = 3
        Me.trkAdvVgaSetCh4.TickThickness = 1.0!
        Me.trkAdvVgaSetCh4.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvVgaSetCh4.TickWidth = 7
        Me.trkAdvVgaSetCh4.ToolTipHints = ""
        Me.trkAdvVgaSetCh4.Value = 0
        Me.trkAdvVgaSetCh4.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvVgaSetCh5
        '
        Me.trkAdvVgaSetCh5.ChangeIncrement = 1
        Me.trkAdvVgaSetCh5.ChangeLarge = 4
        Me.trkAdvVgaSetCh5.ChangeSmall = 1
        Me.trkAdvVgaSetCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvVgaSetCh5.Location = New System.Drawing.Point(94, 205)
        Me.trkAdvVgaSetCh5.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvVgaSetCh5.maxValue = 127
        Me.trkAdvVgaSetCh5.minValue = 0
        Me.trkAdvVgaSetCh5.Name = "trkAdvVgaSetCh5"
        Me.trkAdvVgaSetCh5.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvVgaSetCh5.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvVgaSetCh5.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvVgaSetCh5.Size = New System.Drawing.Size(175, 31)
        Me.trkAdvVgaSetCh5.SkippedValues = Nothing
        Me.trkAdvVgaSetCh5.SkipValues = False
        Me.trkAdvVgaSetCh5.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvVgaSetCh5.TabIndex = 87
        Me.trkAdvVgaSetCh5.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvVgaSetCh5.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvVgaSetCh5.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvVgaSetCh5.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvVgaSetCh5.textBoxformatString = ""
        Me.trkAdvVgaSetCh5.textBoxName = Nothing
        Me.trkAdvVgaSetCh5.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvVgaSetCh5.textBoxStringPrepend = ""
        Me.trkAdvVgaSetCh5.TickInterval = 16
        Me.trkAdvVgaSetCh5.TickOffset = 3
        Me.trkAdvVgaSetCh5.TickThickness = 1.0!
        Me.trkAdvVgaSetCh5.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvVgaSetCh5.TickWidth = 7
        Me.trkAdvVgaSetCh5.ToolTipHints = ""
        Me.trkAdvVgaSetCh5.Value = 0
        Me.trkAdvVgaSetCh5.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvVgaSetCh6
        '
        Me.trkAdvVgaSetCh6.ChangeIncrement = 1
        Me.trkAdvVgaSetCh6.ChangeLarge = 4
        Me.trkAdvVgaSetCh6.ChangeSmall = 1
        Me.trkAdvVgaSetCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvVgaSetCh6.Location = New System.Drawing.Point(94, 239)
        Me.trkAdvVgaSetCh6.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvVgaSetCh6.maxValue = 127
        Me.trkAdvVgaSetCh6.minValue = 0
        Me.trkAdvVgaSetCh6.Name = "trkAdvVgaSetCh6"
        Me.trkAdvVgaSetCh6.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvVgaSetCh6.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvVgaSetCh6.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvVgaSetCh6.Size = New System.Drawing.Size(175, 31)
        Me.trkAdvVgaSetCh6.SkippedValues = Nothing
        Me.trkAdvVgaSetCh6.SkipValues = False
        Me.trkAdvVgaSetCh6.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvVgaSetCh6.TabIndex = 88
        Me.trkAdvVgaSetCh6.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvVgaSetCh6.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvVgaSetCh6.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvVgaSetCh6.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvVgaSetCh6.textBoxformatString = ""
        Me.trkAdvVgaSetCh6.textBoxName = Nothing
        Me.trkAdvVgaSetCh6.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvVgaSetCh6.textBoxStringPrepend = ""
        Me.trkAdvVgaSetCh6.TickInterval = 16
        Me.trkAdvVgaSetCh6.TickOffset = 3
        Me.trkAdvVgaSetCh6.TickThickness = 1.0!
        Me.trkAdvVgaSetCh6.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvVgaSetCh6.TickWidth = 7
        Me.trkAdvVgaSetCh6.ToolTipHints = ""
        Me.trkAdvVgaSetCh6.Value = 0
        Me.trkAdvVgaSetCh6.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvVgaSetCh7
        '
        Me.trkAdvVgaSetCh7.ChangeIncrement = 1
        Me.trkAdvVgaSetCh7.ChangeLarge = 4
        Me.trkAdvVgaSetCh7.ChangeSmall = 1
        Me.trkAdvVgaSetCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvVgaSetCh7.Location = New System.Drawing.Point(94, 273)
        Me.trkAdvVgaSetCh7.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvVgaSetCh7.maxValue = 127
        Me.trkAdvVgaSetCh7.minValue = 0
        Me.trkAdvVgaSetCh7.Name = "trkAdvVgaSetCh7"
        Me.trkAdvVgaSetCh7.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvVgaSetCh7.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvVgaSetCh7.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvVgaSetCh7.Size = New System.Drawing.Size(175, 31)
        Me.trkAdvVgaSetCh7.SkippedValues = Nothing
        Me.trkAdvVgaSetCh7.SkipValues = False
        Me.trkAdvVgaSetCh7.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvVgaSetCh7.TabIndex = 89
        Me.trkAdvVgaSetCh7.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvVgaSetCh7.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvVgaSetCh7.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvVgaSetCh7.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvVgaSetCh7.textBoxformatString = ""
        Me.trkAdvVgaSetCh7.textBoxName = Nothing
        Me.trkAdvVgaSetCh7.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvVgaSetCh7.textBoxStringPrepend = ""
        Me.trkAdvVgaSetCh7.TickInterval = 16
        Me.trkAdvVgaSetCh7.TickOffset = 3
        Me.trkAdvVgaSetCh7.TickThickness = 1.0!
        Me.trkAdvVgaSetCh7.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvVgaSetCh7.TickWidth = 7
        Me.trkAdvVgaSetCh7.ToolTipHints = ""
        Me.trkAdvVgaSetCh7.Value = 0
        Me.trkAdvVgaSetCh7.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvVgaSetCh8
        '
        Me.trkAdvVgaSetCh8.ChangeIncrement = 1
        Me.trkAdvVgaSetCh8.ChangeLarge = 4
        Me.trkAdvVgaSetCh8.ChangeSmall = 1
        Me.trkAdvVgaSetCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvVgaSetCh8.Location = New System.Drawing.Point(94, 307)
        Me.trkAdvVgaSetCh8.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvVgaSetCh8.maxValue = 127
        Me.trkAdvVgaSetCh8.minValue = 0
        Me.trkAdvVgaSetCh8.Name = "trkAdvVgaSetCh8"
        Me.trkAdvVgaSetCh8.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvVgaSetCh8.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvVgaSetCh8.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvVgaSetCh8.Size = New System.Drawing.Size(175, 31)
        Me.trkAdvVgaSetCh8.SkippedValues = Nothing
        Me.trkAdvVgaSetCh8.SkipValues = False
        Me.trkAdvVgaSetCh8.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvVgaSetCh8.TabIndex = 90
        Me.trkAdvVgaSetCh8.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvVgaSetCh8.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvVgaSetCh8.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvVgaSetCh8.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvVgaSetCh8.textBoxformatString = ""
        Me.trkAdvVgaSetCh8.textBoxName = Nothing
        Me.trkAdvVgaSetCh8.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvVgaSetCh8.textBoxStringPrepend = ""
        Me.trkAdvVgaSetCh8.TickInterval = 16
        Me.trkAdvVgaSetCh8.TickOffset = 3
        Me.trkAdvVgaSetCh8.TickThickness = 1.0!
        Me.trkAdvVgaSetCh8.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvVgaSetCh8.TickWidth = 7
        Me.trkAdvVgaSetCh8.ToolTipHints = ""
        Me.trkAdvVgaSetCh8.Value = 0
        Me.trkAdvVgaSetCh8.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetMsbCh2
        '
        Me.trkAdvDriverSetMsbCh2.ChangeIncrement = 1
        Me.trkAdvDriverSetMsbCh2.ChangeLarge = 1
        Me.trkAdvDriverSetMsbCh2.ChangeSmall = 1
        Me.trkAdvDriverSetMsbCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetMsbCh2.Location = New System.Drawing.Point(272, 103)
        Me.trkAdvDriverSetMsbCh2.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetMsbCh2.maxValue = 3
        Me.trkAdvDriverSetMsbCh2.minValue = 0
        Me.trkAdvDriverSetMsbCh2.Name = "trkAdvDriverSetMsbCh2"
        Me.trkAdvDriverSetMsbCh2.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetMsbCh2.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh2.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetMsbCh2.SkippedValues = Nothing
        Me.trkAdvDriverSetMsbCh2.SkipValues = False
        Me.trkAdvDriverSetMsbCh2.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetMsbCh2.TabIndex = 91
        Me.trkAdvDriverSetMsbCh2.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetMsbCh2.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetMsbCh2.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetMsbCh2.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetMsbCh2.textBoxformatString = ""
        Me.trkAdvDriverSetMsbCh2.textBoxName = Nothing
        Me.trkAdvDriverSetMsbCh2.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetMsbCh2.textBoxStringPrepend = ""
        Me.trkAdvDriverSetMsbCh2.TickInterval = 1
        Me.trkAdvDriverSetMsbCh2.TickOffset = 3
        Me.trkAdvDriverSetMsbCh2.TickThickness = 1.0!
        Me.trkAdvDriverSetMsbCh2.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetMsbCh2.TickWidth = 7
        Me.trkAdvDriverSetMsbCh2.ToolTipHints = ""
        Me.trkAdvDriverSetMsbCh2.Value = 0
        Me.trkAdvDriverSetMsbCh2.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetMsbCh3
        '
        Me.trkAdvDriverSetMsbCh3.ChangeIncrement = 1
        Me.trkAdvDriverSetMsbCh3.ChangeLarge = 1
        Me.trkAdvDriverSetMsbCh3.ChangeSmall = 1
        Me.trkAdvDriverSetMsbCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetMsbCh3.Location = New System.Drawing.Point(272, 137)
        Me.trkAdvDriverSetMsbCh3.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetMsbCh3.maxValue = 3
        Me.trkAdvDriverSetMsbCh3.minValue = 0
        Me.trkAdvDriverSetMsbCh3.Name = "trkAdvDriverSetMsbCh3"
        Me.trkAdvDriverSetMsbCh3.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh3.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetMsbCh3.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh3.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetMsbCh3.SkippedValues = Nothing
        Me.trkAdvDriverSetMsbCh3.SkipValues = False
        Me.trkAdvDriverSetMsbCh3.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetMsbCh3.TabIndex = 92
        Me.trkAdvDriverSetMsbCh3.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetMsbCh3.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetMsbCh3.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetMsbCh3.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetMsbCh3.textBoxformatString = ""
        Me.trkAdvDriverSetMsbCh3.textBoxName = Nothing
        Me.trkAdvDriverSetMsbCh3.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetMsbCh3.textBoxStringPrepend = ""
        Me.trkAdvDriverSetMsbCh3.TickInterval = 1
        Me.trkAdvDriverSetMsbCh3.TickOffset = 3
        Me.trkAdvDriverSetMsbCh3.TickThickness = 1.0!
        Me.trkAdvDriverSetMsbCh3.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetMsbCh3.TickWidth = 7
        Me.trkAdvDriverSetMsbCh3.ToolTipHints = ""
        Me.trkAdvDriverSetMsbCh3.Value = 0
        Me.trkAdvDriverSetMsbCh3.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetMsbCh4
        '
        Me.trkAdvDriverSetMsbCh4.ChangeIncrement = 1
        Me.trkAdvDriverSetMsbCh4.ChangeLarge = 1
        Me.trkAdvDriverSetMsbCh4.ChangeSmall = 1
        Me.trkAdvDriverSetMsbCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetMsbCh4.Location = New System.Drawing.Point(272, 171)
        Me.trkAdvDriverSetMsbCh4.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetMsbCh4.maxValue = 3
        Me.trkAdvDriverSetMsbCh4.minValue = 0
        Me.trkAdvDriverSetMsbCh4.Name = "trkAdvDriverSetMsbCh4"
        Me.trkAdvDriverSetMsbCh4.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh4.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetMsbCh4.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh4.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetMsbCh4.SkippedValues = Nothing
        Me.trkAdvDriverSetMsbCh4.SkipValues = False
        Me.trkAdvDriverSetMsbCh4.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetMsbCh4.TabIndex = 93
        Me.trkAdvDriverSetMsbCh4.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetMsbCh4.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetMsbCh4.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetMsbCh4.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetMsbCh4.textBoxformatString = ""
        Me.trkAdvDriverSetMsbCh4.textBoxName = Nothing
        Me.trkAdvDriverSetMsbCh4.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetMsbCh4.textBoxStringPrepend = ""
        Me.trkAdvDriverSetMsbCh4.TickInterval = 1
        Me.trkAdvDriverSetMsbCh4.TickOffset = 3
        Me.trkAdvDriverSetMsbCh4.TickThickness = 1.0!
        Me.trkAdvDriverSetMsbCh4.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetMsbCh4.TickWidth = 7
        Me.trkAdvDriverSetMsbCh4.ToolTipHints = ""
        Me.trkAdvDriverSetMsbCh4.Value = 0
        Me.trkAdvDriverSetMsbCh4.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetMsbCh5
        '
        Me.trkAdvDriverSetMsbCh5.ChangeIncrement = 1
        Me.trkAdvDriverSetMsbCh5.ChangeLarge = 1
        Me.trkAdvDriverSetMsbCh5.ChangeSmall = 1
        Me.trkAdvDriverSetMsbCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetMsbCh5.Location = New System.Drawing.Point(272, 205)
        Me.trkAdvDriverSetMsbCh5.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetMsbCh5.maxValue = 3
        Me.trkAdvDriverSetMsbCh5.minValue = 0
        Me.trkAdvDriverSetMsbCh5.Name = "trkAdvDriverSetMsbCh5"
        Me.trkAdvDriverSetMsbCh5.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh5.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetMsbCh5.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh5.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetMsbCh5.SkippedValues = Nothing
        Me.trkAdvDriverSetMsbCh5.SkipValues = False
        Me.trkAdvDriverSetMsbCh5.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetMsbCh5.TabIndex = 94
        Me.trkAdvDriverSetMsbCh5.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetMsbCh5.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetMsbCh5.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetMsbCh5.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetMsbCh5.textBoxformatString = ""
        Me.trkAdvDriverSetMsbCh5.textBoxName = Nothing
        Me.trkAdvDriverSetMsbCh5.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetMsbCh5.textBoxStringPrepend = ""
        Me.trkAdvDriverSetMsbCh5.TickInterval = 1
        Me.trkAdvDriverSetMsbCh5.TickOffset = 3
        Me.trkAdvDriverSetMsbCh5.TickThickness = 1.0!
        Me.trkAdvDriverSetMsbCh5.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetMsbCh5.TickWidth = 7
        Me.trkAdvDriverSetMsbCh5.ToolTipHints = ""
        Me.trkAdvDriverSetMsbCh5.Value = 0
        Me.trkAdvDriverSetMsbCh5.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetMsbCh6
        '
        Me.trkAdvDriverSetMsbCh6.ChangeIncrement = 1
        Me.trkAdvDriverSetMsbCh6.ChangeLarge = 1
        Me.trkAdvDriverSetMsbCh6.ChangeSmall = 1
        Me.trkAdvDriverSetMsbCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetMsbCh6.Location = New System.Drawing.Point(272, 239)
        Me.trkAdvDriverSetMsbCh6.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetMsbCh6.maxValue = 3
        Me.trkAdvDriverSetMsbCh6.minValue = 0
        Me.trkAdvDriverSetMsbCh6.Name = "trkAdvDriverSetMsbCh6"
        Me.trkAdvDriverSetMsbCh6.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh6.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetMsbCh6.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh6.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetMsbCh6.SkippedValues = Nothing
        Me.trkAdvDriverSetMsbCh6.SkipValues = False
        Me.trkAdvDriverSetMsbCh6.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetMsbCh6.TabIndex = 95
        Me.trkAdvDriverSetMsbCh6.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetMsbCh6.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetMsbCh6.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetMsbCh6.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetMsbCh6.textBoxformatString = ""
        Me.trkAdvDriverSetMsbCh6.textBoxName = Nothing
        Me.trkAdvDriverSetMsbCh6.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetMsbCh6.textBoxStringPrepend = ""
        Me.trkAdvDriverSetMsbCh6.TickInterval = 1
        Me.trkAdvDriverSetMsbCh6.TickOffset = 3
        Me.trkAdvDriverSetMsbCh6.TickThickness = 1.0!
        Me.trkAdvDriverSetMsbCh6.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetMsbCh6.TickWidth = 7
        Me.trkAdvDriverSetMsbCh6.ToolTipHints = ""
        Me.trkAdvDriverSetMsbCh6.Value = 0
        Me.trkAdvDriverSetMsbCh6.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetMsbCh7
        '
        Me.trkAdvDriverSetMsbCh7.ChangeIncrement = 1
        Me.trkAdvDriverSetMsbCh7.ChangeLarge = 1
        Me.trkAdvDriverSetMsbCh7.ChangeSmall = 1
        Me.trkAdvDriverSetMsbCh7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetMsbCh7.Location = New System.Drawing.Point(272, 273)
        Me.trkAdvDriverSetMsbCh7.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetMsbCh7.maxValue = 3
        Me.trkAdvDriverSetMsbCh7.minValue = 0
        Me.trkAdvDriverSetMsbCh7.Name = "trkAdvDriverSetMsbCh7"
        Me.trkAdvDriverSetMsbCh7.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh7.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetMsbCh7.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh7.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetMsbCh7.SkippedValues = Nothing
        Me.trkAdvDriverSetMsbCh7.SkipValues = False
        Me.trkAdvDriverSetMsbCh7.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetMsbCh7.TabIndex = 96
        Me.trkAdvDriverSetMsbCh7.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetMsbCh7.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetMsbCh7.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetMsbCh7.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetMsbCh7.textBoxformatString = ""
        Me.trkAdvDriverSetMsbCh7.textBoxName = Nothing
        Me.trkAdvDriverSetMsbCh7.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetMsbCh7.textBoxStringPrepend = ""
        Me.trkAdvDriverSetMsbCh7.TickInterval = 1
        Me.trkAdvDriverSetMsbCh7.TickOffset = 3
        Me.trkAdvDriverSetMsbCh7.TickThickness = 1.0!
        Me.trkAdvDriverSetMsbCh7.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetMsbCh7.TickWidth = 7
        Me.trkAdvDriverSetMsbCh7.ToolTipHints = ""
        Me.trkAdvDriverSetMsbCh7.Value = 0
        Me.trkAdvDriverSetMsbCh7.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetMsbCh8
        '
        Me.trkAdvDriverSetMsbCh8.ChangeIncrement = 1
        Me.trkAdvDriverSetMsbCh8.ChangeLarge = 1
        Me.trkAdvDriverSetMsbCh8.ChangeSmall = 1
        Me.trkAdvDriverSetMsbCh8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetMsbCh8.Location = New System.Drawing.Point(272, 307)
        Me.trkAdvDriverSetMsbCh8.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetMsbCh8.maxValue = 3
        Me.trkAdvDriverSetMsbCh8.minValue = 0
        Me.trkAdvDriverSetMsbCh8.Name = "trkAdvDriverSetMsbCh8"
        Me.trkAdvDriverSetMsbCh8.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh8.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetMsbCh8.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetMsbCh8.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetMsbCh8.SkippedValues = Nothing
        Me.trkAdvDriverSetMsbCh8.SkipValues = False
        Me.trkAdvDriverSetMsbCh8.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetMsbCh8.TabIndex = 97
        Me.trkAdvDriverSetMsbCh8.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetMsbCh8.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetMsbCh8.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetMsbCh8.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetMsbCh8.textBoxformatString = ""
        Me.trkAdvDriverSetMsbCh8.textBoxName = Nothing
        Me.trkAdvDriverSetMsbCh8.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetMsbCh8.textBoxStringPrepend = ""
        Me.trkAdvDriverSetMsbCh8.TickInterval = 1
        Me.trkAdvDriverSetMsbCh8.TickOffset = 3
        Me.trkAdvDriverSetMsbCh8.TickThickness = 1.0!
        Me.trkAdvDriverSetMsbCh8.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetMsbCh8.TickWidth = 7
        Me.trkAdvDriverSetMsbCh8.ToolTipHints = ""
        Me.trkAdvDriverSetMsbCh8.Value = 0
        Me.trkAdvDriverSetMsbCh8.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetLsbCh2
        '
        Me.trkAdvDriverSetLsbCh2.ChangeIncrement = 1
        Me.trkAdvDriverSetLsbCh2.ChangeLarge = 1
        Me.trkAdvDriverSetLsbCh2.ChangeSmall = 1
        Me.trkAdvDriverSetLsbCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetLsbCh2.Location = New System.Drawing.Point(391, 103)
        Me.trkAdvDriverSetLsbCh2.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetLsbCh2.maxValue = 3
        Me.trkAdvDriverSetLsbCh2.minValue = 0
        Me.trkAdvDriverSetLsbCh2.Name = "trkAdvDriverSetLsbCh2"
        Me.trkAdvDriverSetLsbCh2.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetLsbCh2.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh2.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetLsbCh2.SkippedValues = Nothing
        Me.trkAdvDriverSetLsbCh2.SkipValues = False
        Me.trkAdvDriverSetLsbCh2.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetLsbCh2.TabIndex = 98
        Me.trkAdvDriverSetLsbCh2.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetLsbCh2.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetLsbCh2.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetLsbCh2.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetLsbCh2.textBoxformatString = ""
        Me.trkAdvDriverSetLsbCh2.textBoxName = Nothing
        Me.trkAdvDriverSetLsbCh2.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetLsbCh2.textBoxStringPrepend = ""
        Me.trkAdvDriverSetLsbCh2.TickInterval = 1
        Me.trkAdvDriverSetLsbCh2.TickOffset = 3
        Me.trkAdvDriverSetLsbCh2.TickThickness = 1.0!
        Me.trkAdvDriverSetLsbCh2.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetLsbCh2.TickWidth = 7
        Me.trkAdvDriverSetLsbCh2.ToolTipHints = ""
        Me.trkAdvDriverSetLsbCh2.Value = 0
        Me.trkAdvDriverSetLsbCh2.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvPhaseSetCh2
        '
        Me.trkAdvPhaseSetCh2.ChangeIncrement = 1
        Me.trkAdvPhaseSetCh2.ChangeLarge = 4
        Me.trkAdvPhaseSetCh2.ChangeSmall = 1
        Me.trkAdvPhaseSetCh2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvPhaseSetCh2.Location = New System.Drawing.Point(510, 103)
        Me.trkAdvPhaseSetCh2.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvPhaseSetCh2.maxValue = 63
        Me.trkAdvPhaseSetCh2.minValue = 0
        Me.trkAdvPhaseSetCh2.Name = "trkAdvPhaseSetCh2"
        Me.trkAdvPhaseSetCh2.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvPhaseSetCh2.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvPhaseSetCh2.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvPhaseSetCh2.Size = New System.Drawing.Size(177, 31)
        Me.trkAdvPhaseSetCh2.SkippedValues = Nothing
        Me.trkAdvPhaseSetCh2.SkipValues = False
        Me.trkAdvPhaseSetCh2.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvPhaseSetCh2.TabIndex = 99
        Me.trkAdvPhaseSetCh2.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvPhaseSetCh2.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvPhaseSetCh2.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvPhaseSetCh2.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvPhaseSetCh2.textBoxformatString = ""
        Me.trkAdvPhaseSetCh2.textBoxName = Nothing
        Me.trkAdvPhaseSetCh2.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvPhaseSetCh2.textBoxStringPrepend = ""
        Me.trkAdvPhaseSetCh2.TickInterval = 8
        Me.trkAdvPhaseSetCh2.TickOffset = 3
        Me.trkAdvPhaseSetCh2.TickThickness = 1.0!
        Me.trkAdvPhaseSetCh2.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvPhaseSetCh2.TickWidth = 7
        Me.trkAdvPhaseSetCh2.ToolTipHints = ""
        Me.trkAdvPhaseSetCh2.Value = 0
        Me.trkAdvPhaseSetCh2.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetLsbCh3
        '
        Me.trkAdvDriverSetLsbCh3.ChangeIncrement = 1
        Me.trkAdvDriverSetLsbCh3.ChangeLarge = 1
        Me.trkAdvDriverSetLsbCh3.ChangeSmall = 1
        Me.trkAdvDriverSetLsbCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetLsbCh3.Location = New System.Drawing.Point(391, 137)
        Me.trkAdvDriverSetLsbCh3.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetLsbCh3.maxValue = 3
        Me.trkAdvDriverSetLsbCh3.minValue = 0
        Me.trkAdvDriverSetLsbCh3.Name = "trkAdvDriverSetLsbCh3"
        Me.trkAdvDriverSetLsbCh3.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh3.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetLsbCh3.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh3.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetLsbCh3.SkippedValues = Nothing
        Me.trkAdvDriverSetLsbCh3.SkipValues = False
        Me.trkAdvDriverSetLsbCh3.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetLsbCh3.TabIndex = 100
        Me.trkAdvDriverSetLsbCh3.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetLsbCh3.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetLsbCh3.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetLsbCh3.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetLsbCh3.textBoxformatString = ""
        Me.trkAdvDriverSetLsbCh3.textBoxName = Nothing
        Me.trkAdvDriverSetLsbCh3.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetLsbCh3.textBoxStringPrepend = ""
        Me.trkAdvDriverSetLsbCh3.TickInterval = 1
        Me.trkAdvDriverSetLsbCh3.TickOffset = 3
        Me.trkAdvDriverSetLsbCh3.TickThickness = 1.0!
        Me.trkAdvDriverSetLsbCh3.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetLsbCh3.TickWidth = 7
        Me.trkAdvDriverSetLsbCh3.ToolTipHints = ""
        Me.trkAdvDriverSetLsbCh3.Value = 0
        Me.trkAdvDriverSetLsbCh3.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvPhaseSetCh3
        '
        Me.trkAdvPhaseSetCh3.ChangeIncrement = 1
        Me.trkAdvPhaseSetCh3.ChangeLarge = 4
        Me.trkAdvPhaseSetCh3.ChangeSmall = 1
        Me.trkAdvPhaseSetCh3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvPhaseSetCh3.Location = New System.Drawing.Point(510, 137)
        Me.trkAdvPhaseSetCh3.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvPhaseSetCh3.maxValue = 63
        Me.trkAdvPhaseSetCh3.minValue = 0
        Me.trkAdvPhaseSetCh3.Name = "trkAdvPhaseSetCh3"
        Me.trkAdvPhaseSetCh3.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvPhaseSetCh3.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvPhaseSetCh3.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvPhaseSetCh3.Size = New System.Drawing.Size(177, 31)
        Me.trkAdvPhaseSetCh3.SkippedValues = Nothing
        Me.trkAdvPhaseSetCh3.SkipValues = False
        Me.trkAdvPhaseSetCh3.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvPhaseSetCh3.TabIndex = 101
        Me.trkAdvPhaseSetCh3.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvPhaseSetCh3.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvPhaseSetCh3.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvPhaseSetCh3.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvPhaseSetCh3.textBoxformatString = ""
        Me.trkAdvPhaseSetCh3.textBoxName = Nothing
        Me.trkAdvPhaseSetCh3.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvPhaseSetCh3.textBoxStringPrepend = ""
        Me.trkAdvPhaseSetCh3.TickInterval = 8
        Me.trkAdvPhaseSetCh3.TickOffset = 3
        Me.trkAdvPhaseSetCh3.TickThickness = 1.0!
        Me.trkAdvPhaseSetCh3.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvPhaseSetCh3.TickWidth = 7
        Me.trkAdvPhaseSetCh3.ToolTipHints = ""
        Me.trkAdvPhaseSetCh3.Value = 0
        Me.trkAdvPhaseSetCh3.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetLsbCh4
        '
        Me.trkAdvDriverSetLsbCh4.ChangeIncrement = 1
        Me.trkAdvDriverSetLsbCh4.ChangeLarge = 1
        Me.trkAdvDriverSetLsbCh4.ChangeSmall = 1
        Me.trkAdvDriverSetLsbCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetLsbCh4.Location = New System.Drawing.Point(391, 171)
        Me.trkAdvDriverSetLsbCh4.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetLsbCh4.maxValue = 3
        Me.trkAdvDriverSetLsbCh4.minValue = 0
        Me.trkAdvDriverSetLsbCh4.Name = "trkAdvDriverSetLsbCh4"
        Me.trkAdvDriverSetLsbCh4.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh4.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetLsbCh4.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh4.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetLsbCh4.SkippedValues = Nothing
        Me.trkAdvDriverSetLsbCh4.SkipValues = False
        Me.trkAdvDriverSetLsbCh4.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetLsbCh4.TabIndex = 102
        Me.trkAdvDriverSetLsbCh4.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetLsbCh4.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetLsbCh4.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetLsbCh4.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetLsbCh4.textBoxformatString = ""
        Me.trkAdvDriverSetLsbCh4.textBoxName = Nothing
        Me.trkAdvDriverSetLsbCh4.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetLsbCh4.textBoxStringPrepend = ""
        Me.trkAdvDriverSetLsbCh4.TickInterval = 1
        Me.trkAdvDriverSetLsbCh4.TickOffset = 3
        Me.trkAdvDriverSetLsbCh4.TickThickness = 1.0!
        Me.trkAdvDriverSetLsbCh4.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetLsbCh4.TickWidth = 7
        Me.trkAdvDriverSetLsbCh4.ToolTipHints = ""
        Me.trkAdvDriverSetLsbCh4.Value = 0
        Me.trkAdvDriverSetLsbCh4.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvPhaseSetCh4
        '
        Me.trkAdvPhaseSetCh4.ChangeIncrement = 1
        Me.trkAdvPhaseSetCh4.ChangeLarge = 4
        Me.trkAdvPhaseSetCh4.ChangeSmall = 1
        Me.trkAdvPhaseSetCh4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvPhaseSetCh4.Location = New System.Drawing.Point(510, 171)
        Me.trkAdvPhaseSetCh4.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvPhaseSetCh4.maxValue = 63
        Me.trkAdvPhaseSetCh4.minValue = 0
        Me.trkAdvPhaseSetCh4.Name = "trkAdvPhaseSetCh4"
        Me.trkAdvPhaseSetCh4.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvPhaseSetCh4.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvPhaseSetCh4.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvPhaseSetCh4.Size = New System.Drawing.Size(177, 31)
        Me.trkAdvPhaseSetCh4.SkippedValues = Nothing
        Me.trkAdvPhaseSetCh4.SkipValues = False
        Me.trkAdvPhaseSetCh4.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvPhaseSetCh4.TabIndex = 103
        Me.trkAdvPhaseSetCh4.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvPhaseSetCh4.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvPhaseSetCh4.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvPhaseSetCh4.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvPhaseSetCh4.textBoxformatString = ""
        Me.trkAdvPhaseSetCh4.textBoxName = Nothing
        Me.trkAdvPhaseSetCh4.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvPhaseSetCh4.textBoxStringPrepend = ""
        Me.trkAdvPhaseSetCh4.TickInterval = 8
        Me.trkAdvPhaseSetCh4.TickOffset = 3
        Me.trkAdvPhaseSetCh4.TickThickness = 1.0!
        Me.trkAdvPhaseSetCh4.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvPhaseSetCh4.TickWidth = 7
        Me.trkAdvPhaseSetCh4.ToolTipHints = ""
        Me.trkAdvPhaseSetCh4.Value = 0
        Me.trkAdvPhaseSetCh4.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetLsbCh5
        '
        Me.trkAdvDriverSetLsbCh5.ChangeIncrement = 1
        Me.trkAdvDriverSetLsbCh5.ChangeLarge = 1
        Me.trkAdvDriverSetLsbCh5.ChangeSmall = 1
        Me.trkAdvDriverSetLsbCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetLsbCh5.Location = New System.Drawing.Point(391, 205)
        Me.trkAdvDriverSetLsbCh5.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetLsbCh5.maxValue = 3
        Me.trkAdvDriverSetLsbCh5.minValue = 0
        Me.trkAdvDriverSetLsbCh5.Name = "trkAdvDriverSetLsbCh5"
        Me.trkAdvDriverSetLsbCh5.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh5.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetLsbCh5.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh5.Size = New System.Drawing.Size(116, 31)
        Me.trkAdvDriverSetLsbCh5.SkippedValues = Nothing
        Me.trkAdvDriverSetLsbCh5.SkipValues = False
        Me.trkAdvDriverSetLsbCh5.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvDriverSetLsbCh5.TabIndex = 104
        Me.trkAdvDriverSetLsbCh5.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvDriverSetLsbCh5.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvDriverSetLsbCh5.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvDriverSetLsbCh5.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvDriverSetLsbCh5.textBoxformatString = ""
        Me.trkAdvDriverSetLsbCh5.textBoxName = Nothing
        Me.trkAdvDriverSetLsbCh5.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvDriverSetLsbCh5.textBoxStringPrepend = ""
        Me.trkAdvDriverSetLsbCh5.TickInterval = 1
        Me.trkAdvDriverSetLsbCh5.TickOffset = 3
        Me.trkAdvDriverSetLsbCh5.TickThickness = 1.0!
        Me.trkAdvDriverSetLsbCh5.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvDriverSetLsbCh5.TickWidth = 7
        Me.trkAdvDriverSetLsbCh5.ToolTipHints = ""
        Me.trkAdvDriverSetLsbCh5.Value = 0
        Me.trkAdvDriverSetLsbCh5.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvPhaseSetCh5
        '
        Me.trkAdvPhaseSetCh5.ChangeIncrement = 1
        Me.trkAdvPhaseSetCh5.ChangeLarge = 4
        Me.trkAdvPhaseSetCh5.ChangeSmall = 1
        Me.trkAdvPhaseSetCh5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvPhaseSetCh5.Location = New System.Drawing.Point(510, 205)
        Me.trkAdvPhaseSetCh5.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvPhaseSetCh5.maxValue = 63
        Me.trkAdvPhaseSetCh5.minValue = 0
        Me.trkAdvPhaseSetCh5.Name = "trkAdvPhaseSetCh5"
        Me.trkAdvPhaseSetCh5.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvPhaseSetCh5.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvPhaseSetCh5.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})
        Me.trkAdvPhaseSetCh5.Size = New System.Drawing.Size(177, 31)
        Me.trkAdvPhaseSetCh5.SkippedValues = Nothing
        Me.trkAdvPhaseSetCh5.SkipValues = False
        Me.trkAdvPhaseSetCh5.SliderSize = New System.Drawing.Size(10, 20)
        Me.trkAdvPhaseSetCh5.TabIndex = 105
        Me.trkAdvPhaseSetCh5.textBoxAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.trkAdvPhaseSetCh5.TextBoxDataType = idtGTRackBar.eTextBoxDataType.Int
        Me.trkAdvPhaseSetCh5.TextBoxFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trkAdvPhaseSetCh5.textBoxForeColor = System.Drawing.Color.Black
        Me.trkAdvPhaseSetCh5.textBoxformatString = ""
        Me.trkAdvPhaseSetCh5.textBoxName = Nothing
        Me.trkAdvPhaseSetCh5.TextBoxSize = New System.Drawing.Size(30, 20)
        Me.trkAdvPhaseSetCh5.textBoxStringPrepend = ""
        Me.trkAdvPhaseSetCh5.TickInterval = 8
        Me.trkAdvPhaseSetCh5.TickOffset = 3
        Me.trkAdvPhaseSetCh5.TickThickness = 1.0!
        Me.trkAdvPhaseSetCh5.TickType = gTrackBar.eTickType.Down_Left
        Me.trkAdvPhaseSetCh5.TickWidth = 7
        Me.trkAdvPhaseSetCh5.ToolTipHints = ""
        Me.trkAdvPhaseSetCh5.Value = 0
        Me.trkAdvPhaseSetCh5.ValueDivisior = gTrackBar.eValueDivisor.e1
        '
        'trkAdvDriverSetLsbCh6
        '
        Me.trkAdvDriverSetLsbCh6.ChangeIncrement = 1
        Me.trkAdvDriverSetLsbCh6.ChangeLarge = 1
        Me.trkAdvDriverSetLsbCh6.ChangeSmall = 1
        Me.trkAdvDriverSetLsbCh6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trkAdvDriverSetLsbCh6.Location = New System.Drawing.Point(391, 239)
        Me.trkAdvDriverSetLsbCh6.Margin = New System.Windows.Forms.Padding(0)
        Me.trkAdvDriverSetLsbCh6.maxValue = 3
        Me.trkAdvDriverSetLsbCh6.minValue = 0
        Me.trkAdvDriverSetLsbCh6.Name = "trkAdvDriverSetLsbCh6"
        Me.trkAdvDriverSetLsbCh6.OffsetValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.trkAdvDriverSetLsbCh6.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.trkAdvDriverSetLsbCh6.ScaleFactor = New Decimal(New Integer() {1, 0, 0, 0})

    End Sub

#End Region

End Class
