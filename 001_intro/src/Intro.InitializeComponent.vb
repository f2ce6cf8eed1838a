Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class Intro
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Intro))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.SaveNew1 = New System.Windows.Forms.Button
        Me.Clear1 = New System.Windows.Forms.Button
        Me.Exit1 = New System.Windows.Forms.Button
        Me.Select1 = New System.Windows.Forms.ComboBox
        Me.Load1 = New System.Windows.Forms.Button
        Me.Frame6 = New System.Windows.Forms.GroupBox
        Me.VarDate = New System.Windows.Forms.TextBox
        Me.VarDouble = New System.Windows.Forms.TextBox
        Me.VarText2 = New System.Windows.Forms.TextBox
        Me.VarText1 = New System.Windows.Forms.TextBox
        Me.VarByte4 = New System.Windows.Forms.TextBox
        Me.VarByte1 = New System.Windows.Forms.TextBox
        Me.VarByte2 = New System.Windows.Forms.TextBox
        Me.VarByte3 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Frame5 = New System.Windows.Forms.GroupBox
        Me.Unicode2 = New System.Windows.Forms.CheckBox
        Me.Unicode3 = New System.Windows.Forms.CheckBox
        Me.Unicode1 = New System.Windows.Forms.CheckBox
        Me.Unicode4 = New System.Windows.Forms.CheckBox
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.Date1 = New System.Windows.Forms.TextBox
        Me.Date2 = New System.Windows.Forms.TextBox
        Me.Currency1 = New System.Windows.Forms.TextBox
        Me.Currency2 = New System.Windows.Forms.TextBox
        Me.Decimal1 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Save1 = New System.Windows.Forms.Button
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.Double2 = New System.Windows.Forms.TextBox
        Me.Double1 = New System.Windows.Forms.TextBox
        Me.Single1 = New System.Windows.Forms.TextBox
        Me.Single2 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Long3 = New System.Windows.Forms.TextBox
        Me.Long2 = New System.Windows.Forms.TextBox
        Me.Long1 = New System.Windows.Forms.TextBox
        Me.Short3 = New System.Windows.Forms.TextBox
        Me.Short2 = New System.Windows.Forms.TextBox
        Me.Short1 = New System.Windows.Forms.TextBox
        Me.Byte3 = New System.Windows.Forms.TextBox
        Me.Byte2 = New System.Windows.Forms.TextBox
        Me.Byte1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Bit6 = New System.Windows.Forms.CheckBox
        Me.Bit5 = New System.Windows.Forms.CheckBox
        Me.Bit4 = New System.Windows.Forms.CheckBox
        Me.Bit1 = New System.Windows.Forms.CheckBox
        Me.Bit2 = New System.Windows.Forms.CheckBox
        Me.Bit3 = New System.Windows.Forms.CheckBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Frame6.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SaveNew1
        '
        Me.SaveNew1.BackColor = System.Drawing.SystemColors.Control
        Me.SaveNew1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SaveNew1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SaveNew1.Location = New System.Drawing.Point(520, 492)
        Me.SaveNew1.Name = "SaveNew1"
        Me.SaveNew1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SaveNew1.Size = New System.Drawing.Size(67, 27)
        Me.SaveNew1.TabIndex = 91
        Me.SaveNew1.Text = "Save New"
        '
        'Clear1
        '
        Me.Clear1.BackColor = System.Drawing.SystemColors.Control
        Me.Clear1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Clear1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Clear1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Clear1.Location = New System.Drawing.Point(328, 492)
        Me.Clear1.Name = "Clear1"
        Me.Clear1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Clear1.Size = New System.Drawing.Size(67, 27)
        Me.Clear1.TabIndex = 90
        Me.Clear1.Text = "Clear"
        '
        'Exit1
        '
        Me.Exit1.BackColor = System.Drawing.SystemColors.Control
        Me.Exit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Exit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Exit1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Exit1.Location = New System.Drawing.Point(672, 492)
        Me.Exit1.Name = "Exit1"
        Me.Exit1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Exit1.Size = New System.Drawing.Size(67, 27)
        Me.Exit1.TabIndex = 43
        Me.Exit1.Text = "Exit"
        '
        'Select1
        '
        Me.Select1.BackColor = System.Drawing.SystemColors.Window
        Me.Select1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Select1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Select1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Select1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Select1.Location = New System.Drawing.Point(100, 495)
        Me.Select1.Name = "Select1"
        Me.Select1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Select1.Size = New System.Drawing.Size(112, 21)
        Me.Select1.TabIndex = 1
        '
        'Load1
        '
        Me.Load1.BackColor = System.Drawing.SystemColors.Control
        Me.Load1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Load1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Load1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Load1.Location = New System.Drawing.Point(228, 492)
        Me.Load1.Name = "Load1"
        Me.Load1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Load1.Size = New System.Drawing.Size(67, 27)
        Me.Load1.TabIndex = 2
        Me.Load1.Text = "Load"
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.VarDate)
        Me.Frame6.Controls.Add(Me.VarDouble)
        Me.Frame6.Controls.Add(Me.VarText2)
        Me.Frame6.Controls.Add(Me.VarText1)
        Me.Frame6.Controls.Add(Me.VarByte4)
        Me.Frame6.Controls.Add(Me.VarByte1)
        Me.Frame6.Controls.Add(Me.VarByte2)
        Me.Frame6.Controls.Add(Me.VarByte3)
        Me.Frame6.Controls.Add(Me.Label40)
        Me.Frame6.Controls.Add(Me.Label39)
        Me.Frame6.Controls.Add(Me.Label38)
        Me.Frame6.Controls.Add(Me.Label37)
        Me.Frame6.Controls.Add(Me.Label36)
        Me.Frame6.Controls.Add(Me.Label35)
        Me.Frame6.Controls.Add(Me.Label34)
        Me.Frame6.Controls.Add(Me.Label33)
        Me.Frame6.Controls.Add(Me.Label32)
        Me.Frame6.Controls.Add(Me.Label31)
        Me.Frame6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(372, 336)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(394, 147)
        Me.Frame6.TabIndex = 75
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "Variant"
        '
        'VarDate
        '
        Me.VarDate.AcceptsReturn = True
        Me.VarDate.AutoSize = False
        Me.VarDate.BackColor = System.Drawing.SystemColors.Window
        Me.VarDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VarDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VarDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VarDate.Location = New System.Drawing.Point(252, 108)
        Me.VarDate.MaxLength = 24
        Me.VarDate.Name = "VarDate"
        Me.VarDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VarDate.Size = New System.Drawing.Size(125, 19)
        Me.VarDate.TabIndex = 41
        Me.VarDate.Text = ""
        '
        'VarDouble
        '
        Me.VarDouble.AcceptsReturn = True
        Me.VarDouble.AutoSize = False
        Me.VarDouble.BackColor = System.Drawing.SystemColors.Window
        Me.VarDouble.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VarDouble.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VarDouble.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VarDouble.Location = New System.Drawing.Point(66, 108)
        Me.VarDouble.MaxLength = 24
        Me.VarDouble.Name = "VarDouble"
        Me.VarDouble.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VarDouble.Size = New System.Drawing.Size(125, 19)
        Me.VarDouble.TabIndex = 40
        Me.VarDouble.Text = ""
        '
        'VarText2
        '
        Me.VarText2.AcceptsReturn = True
        Me.VarText2.AutoSize = False
        Me.VarText2.BackColor = System.Drawing.SystemColors.Window
        Me.VarText2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VarText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VarText2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VarText2.Location = New System.Drawing.Point(268, 70)
        Me.VarText2.MaxLength = 50
        Me.VarText2.Name = "VarText2"
        Me.VarText2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VarText2.Size = New System.Drawing.Size(109, 19)
        Me.VarText2.TabIndex = 39
        Me.VarText2.Text = ""
        '
        'VarText1
        '
        Me.VarText1.AcceptsReturn = True
        Me.VarText1.AutoSize = False
        Me.VarText1.BackColor = System.Drawing.SystemColors.Window
        Me.VarText1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VarText1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VarText1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VarText1.Location = New System.Drawing.Point(114, 70)
        Me.VarText1.MaxLength = 50
        Me.VarText1.Name = "VarText1"
        Me.VarText1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VarText1.Size = New System.Drawing.Size(109, 19)
        Me.VarText1.TabIndex = 38
        Me.VarText1.Text = ""
        '
        'VarByte4
        '
        Me.VarByte4.AcceptsReturn = True
        Me.VarByte4.AutoSize = False
        Me.VarByte4.BackColor = System.Drawing.SystemColors.Window
        Me.VarByte4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VarByte4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VarByte4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VarByte4.Location = New System.Drawing.Point(345, 30)
        Me.VarByte4.MaxLength = 3
        Me.VarByte4.Name = "VarByte4"
        Me.VarByte4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VarByte4.Size = New System.Drawing.Size(32, 19)
        Me.VarByte4.TabIndex = 37
        Me.VarByte4.Text = ""
        '
        'VarByte1
        '
        Me.VarByte1.AcceptsReturn = True
        Me.VarByte1.AutoSize = False
        Me.VarByte1.BackColor = System.Drawing.SystemColors.Window
        Me.VarByte1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VarByte1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VarByte1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VarByte1.Location = New System.Drawing.Point(114, 30)
        Me.VarByte1.MaxLength = 3
        Me.VarByte1.Name = "VarByte1"
        Me.VarByte1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VarByte1.Size = New System.Drawing.Size(32, 19)
        Me.VarByte1.TabIndex = 34
        Me.VarByte1.Text = ""
        '
        'VarByte2
        '
        Me.VarByte2.AcceptsReturn = True
        Me.VarByte2.AutoSize = False
        Me.VarByte2.BackColor = System.Drawing.SystemColors.Window
        Me.VarByte2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VarByte2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VarByte2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VarByte2.Location = New System.Drawing.Point(191, 30)
        Me.VarByte2.MaxLength = 3
        Me.VarByte2.Name = "VarByte2"
        Me.VarByte2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VarByte2.Size = New System.Drawing.Size(32, 19)
        Me.VarByte2.TabIndex = 35
        Me.VarByte2.Text = ""
        '
        'VarByte3
        '
        Me.VarByte3.AcceptsReturn = True
        Me.VarByte3.AutoSize = False
        Me.VarByte3.BackColor = System.Drawing.SystemColors.Window
        Me.VarByte3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VarByte3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.VarByte3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VarByte3.Location = New System.Drawing.Point(268, 30)
        Me.VarByte3.MaxLength = 3
        Me.VarByte3.Name = "VarByte3"
        Me.VarByte3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VarByte3.Size = New System.Drawing.Size(32, 19)
        Me.VarByte3.TabIndex = 36
        Me.VarByte3.Text = ""
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(216, 111)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(54, 17)
        Me.Label40.TabIndex = 89
        Me.Label40.Text = "date"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(15, 111)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(54, 17)
        Me.Label39.TabIndex = 88
        Me.Label39.Text = "double"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(248, 71)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(17, 17)
        Me.Label38.TabIndex = 87
        Me.Label38.Text = "#2"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(94, 71)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(17, 17)
        Me.Label37.TabIndex = 86
        Me.Label37.Text = "#1"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(15, 71)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(69, 17)
        Me.Label36.TabIndex = 85
        Me.Label36.Text = "array of texts"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(324, 32)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(19, 16)
        Me.Label35.TabIndex = 84
        Me.Label35.Text = "#4"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(15, 32)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(73, 17)
        Me.Label34.TabIndex = 83
        Me.Label34.Text = "array of bytes"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(94, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(17, 17)
        Me.Label33.TabIndex = 82
        Me.Label33.Text = "#1"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(171, 32)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(17, 17)
        Me.Label32.TabIndex = 81
        Me.Label32.Text = "#2"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(248, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(17, 17)
        Me.Label31.TabIndex = 80
        Me.Label31.Text = "#3"
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Control
        Me.Frame5.Controls.Add(Me.Unicode2)
        Me.Frame5.Controls.Add(Me.Unicode3)
        Me.Frame5.Controls.Add(Me.Unicode1)
        Me.Frame5.Controls.Add(Me.Unicode4)
        Me.Frame5.Controls.Add(Me.Text4)
        Me.Frame5.Controls.Add(Me.Text3)
        Me.Frame5.Controls.Add(Me.Text2)
        Me.Frame5.Controls.Add(Me.Text1)
        Me.Frame5.Controls.Add(Me.Label25)
        Me.Frame5.Controls.Add(Me.Label16)
        Me.Frame5.Controls.Add(Me.Label14)
        Me.Frame5.Controls.Add(Me.Label13)
        Me.Frame5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(372, 8)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(394, 320)
        Me.Frame5.TabIndex = 74
        Me.Frame5.TabStop = False
        Me.Frame5.Text = "Text"
        '
        'Unicode2
        '
        Me.Unicode2.BackColor = System.Drawing.SystemColors.Control
        Me.Unicode2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Unicode2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Unicode2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Unicode2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Unicode2.Location = New System.Drawing.Point(312, 112)
        Me.Unicode2.Name = "Unicode2"
        Me.Unicode2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Unicode2.Size = New System.Drawing.Size(64, 17)
        Me.Unicode2.TabIndex = 30
        Me.Unicode2.Text = "unicode"
        '
        'Unicode3
        '
        Me.Unicode3.BackColor = System.Drawing.SystemColors.Control
        Me.Unicode3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Unicode3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Unicode3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Unicode3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Unicode3.Location = New System.Drawing.Point(312, 208)
        Me.Unicode3.Name = "Unicode3"
        Me.Unicode3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Unicode3.Size = New System.Drawing.Size(64, 17)
        Me.Unicode3.TabIndex = 32
        Me.Unicode3.Text = "unicode"
        '
        'Unicode1
        '
        Me.Unicode1.BackColor = System.Drawing.SystemColors.Control
        Me.Unicode1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Unicode1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Unicode1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Unicode1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Unicode1.Location = New System.Drawing.Point(312, 24)
        Me.Unicode1.Name = "Unicode1"
        Me.Unicode1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Unicode1.Size = New System.Drawing.Size(64, 17)
        Me.Unicode1.TabIndex = 28
        Me.Unicode1.Text = "unicode"
        '
        'Unicode4
        '
        Me.Unicode4.BackColor = System.Drawing.SystemColors.Control
        Me.Unicode4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Unicode4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Unicode4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Unicode4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Unicode4.Location = New System.Drawing.Point(309, 264)
        Me.Unicode4.Name = "Unicode4"
        Me.Unicode4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Unicode4.Size = New System.Drawing.Size(67, 17)
        Me.Unicode4.TabIndex = 44
        Me.Unicode4.Text = "unicode"
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.AutoSize = False
        Me.Text4.BackColor = System.Drawing.SystemColors.Window
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(15, 288)
        Me.Text4.MaxLength = 100
        Me.Text4.Multiline = True
        Me.Text4.Name = "Text4"
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(364, 19)
        Me.Text4.TabIndex = 33
        Me.Text4.Text = ""
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.AutoSize = False
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(15, 232)
        Me.Text3.MaxLength = 256
        Me.Text3.Multiline = True
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(364, 19)
        Me.Text3.TabIndex = 31
        Me.Text3.Text = ""
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.AutoSize = False
        Me.Text2.BackColor = System.Drawing.SystemColors.Window
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(16, 136)
        Me.Text2.MaxLength = 256
        Me.Text2.Multiline = True
        Me.Text2.Name = "Text2"
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(364, 60)
        Me.Text2.TabIndex = 29
        Me.Text2.Text = ""
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.AutoSize = False
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(16, 45)
        Me.Text1.MaxLength = 256
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(364, 60)
        Me.Text1.TabIndex = 27
        Me.Text1.Text = ""
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(17, 112)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(88, 17)
        Me.Label25.TabIndex = 79
        Me.Label25.Text = "null terminated"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(17, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(88, 17)
        Me.Label16.TabIndex = 78
        Me.Label16.Text = "length prefixed"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(17, 208)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(103, 13)
        Me.Label14.TabIndex = 77
        Me.Label14.Text = "line (crlf terminated)"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(17, 264)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(154, 17)
        Me.Label13.TabIndex = 76
        Me.Label13.Text = "fixed length (100 characters)"
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.Date1)
        Me.Frame4.Controls.Add(Me.Date2)
        Me.Frame4.Controls.Add(Me.Currency1)
        Me.Frame4.Controls.Add(Me.Currency2)
        Me.Frame4.Controls.Add(Me.Decimal1)
        Me.Frame4.Controls.Add(Me.Label30)
        Me.Frame4.Controls.Add(Me.Label29)
        Me.Frame4.Controls.Add(Me.Label28)
        Me.Frame4.Controls.Add(Me.Label27)
        Me.Frame4.Controls.Add(Me.Label26)
        Me.Frame4.Controls.Add(Me.Label22)
        Me.Frame4.Controls.Add(Me.Label19)
        Me.Frame4.Controls.Add(Me.Label15)
        Me.Frame4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(12, 336)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(340, 147)
        Me.Frame4.TabIndex = 65
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Other types"
        '
        'Date1
        '
        Me.Date1.AcceptsReturn = True
        Me.Date1.AutoSize = False
        Me.Date1.BackColor = System.Drawing.SystemColors.Window
        Me.Date1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Date1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Date1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Date1.Location = New System.Drawing.Point(88, 31)
        Me.Date1.MaxLength = 24
        Me.Date1.Name = "Date1"
        Me.Date1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Date1.Size = New System.Drawing.Size(96, 19)
        Me.Date1.TabIndex = 22
        Me.Date1.Text = ""
        '
        'Date2
        '
        Me.Date2.AcceptsReturn = True
        Me.Date2.AutoSize = False
        Me.Date2.BackColor = System.Drawing.SystemColors.Window
        Me.Date2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Date2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Date2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Date2.Location = New System.Drawing.Point(224, 31)
        Me.Date2.MaxLength = 24
        Me.Date2.Name = "Date2"
        Me.Date2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Date2.Size = New System.Drawing.Size(96, 19)
        Me.Date2.TabIndex = 23
        Me.Date2.Text = ""
        '
        'Currency1
        '
        Me.Currency1.AcceptsReturn = True
        Me.Currency1.AutoSize = False
        Me.Currency1.BackColor = System.Drawing.SystemColors.Window
        Me.Currency1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Currency1.Enabled = False
        Me.Currency1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Currency1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Currency1.Location = New System.Drawing.Point(88, 69)
        Me.Currency1.MaxLength = 30
        Me.Currency1.Name = "Currency1"
        Me.Currency1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Currency1.Size = New System.Drawing.Size(96, 19)
        Me.Currency1.TabIndex = 24
        Me.Currency1.Text = ""
        '
        'Currency2
        '
        Me.Currency2.AcceptsReturn = True
        Me.Currency2.AutoSize = False
        Me.Currency2.BackColor = System.Drawing.SystemColors.Window
        Me.Currency2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Currency2.Enabled = False
        Me.Currency2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Currency2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Currency2.Location = New System.Drawing.Point(224, 69)
        Me.Currency2.MaxLength = 30
        Me.Currency2.Name = "Currency2"
        Me.Currency2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Currency2.Size = New System.Drawing.Size(96, 19)
        Me.Currency2.TabIndex = 25
        Me.Currency2.Text = ""
        '
        'Decimal1
        '
        Me.Decimal1.AcceptsReturn = True
        Me.Decimal1.AutoSize = False
        Me.Decimal1.BackColor = System.Drawing.SystemColors.Window
        Me.Decimal1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Decimal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Decimal1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Decimal1.Location = New System.Drawing.Point(88, 109)
        Me.Decimal1.MaxLength = 40
        Me.Decimal1.Name = "Decimal1"
        Me.Decimal1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Decimal1.Size = New System.Drawing.Size(232, 19)
        Me.Decimal1.TabIndex = 26
        Me.Decimal1.Text = ""
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(15, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(33, 17)
        Me.Label30.TabIndex = 73
        Me.Label30.Text = "date"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(15, 72)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(49, 17)
        Me.Label29.TabIndex = 72
        Me.Label29.Text = "currency"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(15, 111)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(49, 17)
        Me.Label28.TabIndex = 71
        Me.Label28.Text = "decimal"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(66, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(17, 17)
        Me.Label27.TabIndex = 70
        Me.Label27.Text = "#1"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(200, 32)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(17, 17)
        Me.Label26.TabIndex = 69
        Me.Label26.Text = "#2"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(66, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(25, 16)
        Me.Label22.TabIndex = 68
        Me.Label22.Text = "#1"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(200, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(25, 16)
        Me.Label19.TabIndex = 67
        Me.Label19.Text = "#2"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(66, 111)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(25, 16)
        Me.Label15.TabIndex = 66
        Me.Label15.Text = "#1"
        '
        'Save1
        '
        Me.Save1.BackColor = System.Drawing.SystemColors.Control
        Me.Save1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Save1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Save1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Save1.Location = New System.Drawing.Point(440, 492)
        Me.Save1.Name = "Save1"
        Me.Save1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Save1.Size = New System.Drawing.Size(67, 27)
        Me.Save1.TabIndex = 42
        Me.Save1.Text = "Save"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.Double2)
        Me.Frame3.Controls.Add(Me.Double1)
        Me.Frame3.Controls.Add(Me.Single1)
        Me.Frame3.Controls.Add(Me.Single2)
        Me.Frame3.Controls.Add(Me.Label24)
        Me.Frame3.Controls.Add(Me.Label23)
        Me.Frame3.Controls.Add(Me.Label21)
        Me.Frame3.Controls.Add(Me.Label20)
        Me.Frame3.Controls.Add(Me.Label18)
        Me.Frame3.Controls.Add(Me.Label17)
        Me.Frame3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(12, 224)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(340, 104)
        Me.Frame3.TabIndex = 58
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Floating point values"
        '
        'Double2
        '
        Me.Double2.AcceptsReturn = True
        Me.Double2.AutoSize = False
        Me.Double2.BackColor = System.Drawing.SystemColors.Window
        Me.Double2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Double2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Double2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Double2.Location = New System.Drawing.Point(224, 69)
        Me.Double2.MaxLength = 24
        Me.Double2.Name = "Double2"
        Me.Double2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Double2.Size = New System.Drawing.Size(96, 19)
        Me.Double2.TabIndex = 21
        Me.Double2.Text = ""
        '
        'Double1
        '
        Me.Double1.AcceptsReturn = True
        Me.Double1.AutoSize = False
        Me.Double1.BackColor = System.Drawing.SystemColors.Window
        Me.Double1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Double1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Double1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Double1.Location = New System.Drawing.Point(88, 69)
        Me.Double1.MaxLength = 24
        Me.Double1.Name = "Double1"
        Me.Double1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Double1.Size = New System.Drawing.Size(96, 19)
        Me.Double1.TabIndex = 20
        Me.Double1.Text = ""
        '
        'Single1
        '
        Me.Single1.AcceptsReturn = True
        Me.Single1.AutoSize = False
        Me.Single1.BackColor = System.Drawing.SystemColors.Window
        Me.Single1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Single1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Single1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Single1.Location = New System.Drawing.Point(88, 31)
        Me.Single1.MaxLength = 24
        Me.Single1.Name = "Single1"
        Me.Single1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Single1.Size = New System.Drawing.Size(96, 19)
        Me.Single1.TabIndex = 18
        Me.Single1.Text = ""
        '
        'Single2
        '
        Me.Single2.AcceptsReturn = True
        Me.Single2.AutoSize = False
        Me.Single2.BackColor = System.Drawing.SystemColors.Window
        Me.Single2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Single2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Single2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Single2.Location = New System.Drawing.Point(224, 32)
        Me.Single2.MaxLength = 24
        Me.Single2.Name = "Single2"
        Me.Single2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Single2.Size = New System.Drawing.Size(96, 19)
        Me.Single2.TabIndex = 19
        Me.Single2.Text = ""
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(15, 32)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(41, 17)
        Me.Label24.TabIndex = 64
        Me.Label24.Text = "single"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(15, 72)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(41, 17)
        Me.Label23.TabIndex = 63
        Me.Label23.Text = "double"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(66, 32)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(17, 17)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "#1"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(200, 30)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(17, 17)
        Me.Label20.TabIndex = 61
        Me.Label20.Text = "#2"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(66, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(25, 16)
        Me.Label18.TabIndex = 60
        Me.Label18.Text = "#1"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(200, 72)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(25, 16)
        Me.Label17.TabIndex = 59
        Me.Label17.Text = "#2"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.Long3)
        Me.Frame2.Controls.Add(Me.Long2)
        Me.Frame2.Controls.Add(Me.Long1)
        Me.Frame2.Controls.Add(Me.Short3)
        Me.Frame2.Controls.Add(Me.Short2)
        Me.Frame2.Controls.Add(Me.Short1)
        Me.Frame2.Controls.Add(Me.Byte3)
        Me.Frame2.Controls.Add(Me.Byte2)
        Me.Frame2.Controls.Add(Me.Byte1)
        Me.Frame2.Controls.Add(Me.Label12)
        Me.Frame2.Controls.Add(Me.Label11)
        Me.Frame2.Controls.Add(Me.Label10)
        Me.Frame2.Controls.Add(Me.Label9)
        Me.Frame2.Controls.Add(Me.Label8)
        Me.Frame2.Controls.Add(Me.Label7)
        Me.Frame2.Controls.Add(Me.Label6)
        Me.Frame2.Controls.Add(Me.Label5)
        Me.Frame2.Controls.Add(Me.Label4)
        Me.Frame2.Controls.Add(Me.Label3)
        Me.Frame2.Controls.Add(Me.Label2)
        Me.Frame2.Controls.Add(Me.Label1)
        Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(12, 72)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(340, 144)
        Me.Frame2.TabIndex = 45
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Integral values"
        '
        'Long3
        '
        Me.Long3.AcceptsReturn = True
        Me.Long3.AutoSize = False
        Me.Long3.BackColor = System.Drawing.SystemColors.Window
        Me.Long3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Long3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Long3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Long3.Location = New System.Drawing.Point(272, 109)
        Me.Long3.MaxLength = 11
        Me.Long3.Name = "Long3"
        Me.Long3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Long3.Size = New System.Drawing.Size(48, 19)
        Me.Long3.TabIndex = 17
        Me.Long3.Text = ""
        '
        'Long2
        '
        Me.Long2.AcceptsReturn = True
        Me.Long2.AutoSize = False
        Me.Long2.BackColor = System.Drawing.SystemColors.Window
        Me.Long2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Long2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Long2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Long2.Location = New System.Drawing.Point(180, 109)
        Me.Long2.MaxLength = 11
        Me.Long2.Name = "Long2"
        Me.Long2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Long2.Size = New System.Drawing.Size(48, 19)
        Me.Long2.TabIndex = 16
        Me.Long2.Text = ""
        '
        'Long1
        '
        Me.Long1.AcceptsReturn = True
        Me.Long1.AutoSize = False
        Me.Long1.BackColor = System.Drawing.SystemColors.Window
        Me.Long1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Long1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Long1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Long1.Location = New System.Drawing.Point(88, 109)
        Me.Long1.MaxLength = 11
        Me.Long1.Name = "Long1"
        Me.Long1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Long1.Size = New System.Drawing.Size(48, 19)
        Me.Long1.TabIndex = 15
        Me.Long1.Text = ""
        '
        'Short3
        '
        Me.Short3.AcceptsReturn = True
        Me.Short3.AutoSize = False
        Me.Short3.BackColor = System.Drawing.SystemColors.Window
        Me.Short3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Short3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Short3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Short3.Location = New System.Drawing.Point(272, 69)
        Me.Short3.MaxLength = 6
        Me.Short3.Name = "Short3"
        Me.Short3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Short3.Size = New System.Drawing.Size(48, 19)
        Me.Short3.TabIndex = 14
        Me.Short3.Text = ""
        '
        'Short2
        '
        Me.Short2.AcceptsReturn = True
        Me.Short2.AutoSize = False
        Me.Short2.BackColor = System.Drawing.SystemColors.Window
        Me.Short2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Short2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Short2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Short2.Location = New System.Drawing.Point(180, 69)
        Me.Short2.MaxLength = 6
        Me.Short2.Name = "Short2"
        Me.Short2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Short2.Size = New System.Drawing.Size(48, 19)
        Me.Short2.TabIndex = 13
        Me.Short2.Text = ""
        '
        'Short1
        '
        Me.Short1.AcceptsReturn = True
        Me.Short1.AutoSize = False
        Me.Short1.BackColor = System.Drawing.SystemColors.Window
        Me.Short1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Short1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Short1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Short1.Location = New System.Drawing.Point(88, 69)
        Me.Short1.MaxLength = 6
        Me.Short1.Name = "Short1"
        Me.Short1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Short1.Size = New System.Drawing.Size(48, 19)
        Me.Short1.TabIndex = 12
        Me.Short1.Text = ""
        '
        'Byte3
        '
        Me.Byte3.AcceptsReturn = True
        Me.Byte3.AutoSize = False
        Me.Byte3.BackColor = System.Drawing.SystemColors.Window
        Me.Byte3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Byte3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Byte3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Byte3.Location = New System.Drawing.Point(272, 31)
        Me.Byte3.MaxLength = 3
        Me.Byte3.Name = "Byte3"
        Me.Byte3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Byte3.Size = New System.Drawing.Size(48, 19)
        Me.Byte3.TabIndex = 11
        Me.Byte3.Text = ""
        '
        'Byte2
        '
        Me.Byte2.AcceptsReturn = True
        Me.Byte2.AutoSize = False
        Me.Byte2.BackColor = System.Drawing.SystemColors.Window
        Me.Byte2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Byte2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Byte2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Byte2.Location = New System.Drawing.Point(180, 31)
        Me.Byte2.MaxLength = 3
        Me.Byte2.Name = "Byte2"
        Me.Byte2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Byte2.Size = New System.Drawing.Size(48, 19)
        Me.Byte2.TabIndex = 10
        Me.Byte2.Text = ""
        '
        'Byte1
        '
        Me.Byte1.AcceptsReturn = True
        Me.Byte1.AutoSize = False
        Me.Byte1.BackColor = System.Drawing.SystemColors.Window
        Me.Byte1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Byte1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Byte1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Byte1.Location = New System.Drawing.Point(88, 31)
        Me.Byte1.MaxLength = 3
        Me.Byte1.Name = "Byte1"
        Me.Byte1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Byte1.Size = New System.Drawing.Size(48, 19)
        Me.Byte1.TabIndex = 9
        Me.Byte1.Text = ""
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(248, 111)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(25, 16)
        Me.Label12.TabIndex = 57
        Me.Label12.Text = "#3"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(152, 111)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(25, 16)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = "#2"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(66, 111)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(25, 16)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "#1"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(248, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(25, 16)
        Me.Label9.TabIndex = 54
        Me.Label9.Text = "#3"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(152, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(25, 16)
        Me.Label8.TabIndex = 53
        Me.Label8.Text = "#2"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(66, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(25, 16)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "#1"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(248, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(17, 17)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "#3"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(152, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(17, 17)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "#2"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(66, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(17, 17)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "#1"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(15, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(33, 17)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "long"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(15, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(33, 17)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "short"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(15, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(33, 17)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "byte"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Bit6)
        Me.Frame1.Controls.Add(Me.Bit5)
        Me.Frame1.Controls.Add(Me.Bit4)
        Me.Frame1.Controls.Add(Me.Bit1)
        Me.Frame1.Controls.Add(Me.Bit2)
        Me.Frame1.Controls.Add(Me.Bit3)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(12, 8)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(340, 56)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Bit values"
        '
        'Bit6
        '
        Me.Bit6.BackColor = System.Drawing.SystemColors.Control
        Me.Bit6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bit6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bit6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bit6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Bit6.Location = New System.Drawing.Point(288, 24)
        Me.Bit6.Name = "Bit6"
        Me.Bit6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Bit6.Size = New System.Drawing.Size(37, 17)
        Me.Bit6.TabIndex = 8
        Me.Bit6.Text = "#6"
        '
        'Bit5
        '
        Me.Bit5.BackColor = System.Drawing.SystemColors.Control
        Me.Bit5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bit5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bit5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bit5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Bit5.Location = New System.Drawing.Point(232, 24)
        Me.Bit5.Name = "Bit5"
        Me.Bit5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Bit5.Size = New System.Drawing.Size(37, 17)
        Me.Bit5.TabIndex = 7
        Me.Bit5.Text = "#5"
        '
        'Bit4
        '
        Me.Bit4.BackColor = System.Drawing.SystemColors.Control
        Me.Bit4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bit4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bit4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bit4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Bit4.Location = New System.Drawing.Point(176, 24)
        Me.Bit4.Name = "Bit4"
        Me.Bit4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Bit4.Size = New System.Drawing.Size(37, 17)
        Me.Bit4.TabIndex = 6
        Me.Bit4.Text = "#4"
        '
        'Bit1
        '
        Me.Bit1.BackColor = System.Drawing.SystemColors.Control
        Me.Bit1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bit1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bit1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Bit1.Location = New System.Drawing.Point(8, 24)
        Me.Bit1.Name = "Bit1"
        Me.Bit1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Bit1.Size = New System.Drawing.Size(37, 17)
        Me.Bit1.TabIndex = 3
        Me.Bit1.Text = "#1"
        '
        'Bit2
        '
        Me.Bit2.BackColor = System.Drawing.SystemColors.Control
        Me.Bit2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bit2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bit2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bit2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Bit2.Location = New System.Drawing.Point(64, 24)
        Me.Bit2.Name = "Bit2"
        Me.Bit2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Bit2.Size = New System.Drawing.Size(37, 17)
        Me.Bit2.TabIndex = 4
        Me.Bit2.Text = "#2"
        '
        'Bit3
        '
        Me.Bit3.BackColor = System.Drawing.SystemColors.Control
        Me.Bit3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bit3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Bit3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bit3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Bit3.Location = New System.Drawing.Point(120, 24)
        Me.Bit3.Name = "Bit3"
        Me.Bit3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Bit3.Size = New System.Drawing.Size(37, 17)
        Me.Bit3.TabIndex = 5
        Me.Bit3.Text = "#3"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(48, 499)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(48, 17)
        Me.Label41.TabIndex = 92
        Me.Label41.Text = "Data set"
        '
        'Intro
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(778, 527)
        Me.Controls.Add(Me.SaveNew1)
        Me.Controls.Add(Me.Clear1)
        Me.Controls.Add(Me.Exit1)
        Me.Controls.Add(Me.Select1)
        Me.Controls.Add(Me.Load1)
        Me.Controls.Add(Me.Frame6)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Save1)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Label41)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Intro"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Intro"
        Me.Frame6.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
