Partial Class Intro
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents Double2 As System.Windows.Forms.TextBox
    Public WithEvents Double1 As System.Windows.Forms.TextBox
    Public WithEvents Single1 As System.Windows.Forms.TextBox
    Public WithEvents Single2 As System.Windows.Forms.TextBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents Long3 As System.Windows.Forms.TextBox
    Public WithEvents Long2 As System.Windows.Forms.TextBox
    Public WithEvents Long1 As System.Windows.Forms.TextBox
    Public WithEvents Short3 As System.Windows.Forms.TextBox
    Public WithEvents Short2 As System.Windows.Forms.TextBox
    Public WithEvents Short1 As System.Windows.Forms.TextBox
    Public WithEvents Byte3 As System.Windows.Forms.TextBox
    Public WithEvents Byte2 As System.Windows.Forms.TextBox
    Public WithEvents Byte1 As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents Bit6 As System.Windows.Forms.CheckBox
    Public WithEvents Bit5 As System.Windows.Forms.CheckBox
    Public WithEvents Bit4 As System.Windows.Forms.CheckBox
    Public WithEvents Bit1 As System.Windows.Forms.CheckBox
    Public WithEvents Bit2 As System.Windows.Forms.CheckBox
    Public WithEvents Bit3 As System.Windows.Forms.CheckBox
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents SaveNew1 As System.Windows.Forms.Button
    Public WithEvents Clear1 As System.Windows.Forms.Button
    Public WithEvents Exit1 As System.Windows.Forms.Button
    Public WithEvents Select1 As System.Windows.Forms.ComboBox
    Public WithEvents Load1 As System.Windows.Forms.Button
    Public WithEvents Save1 As System.Windows.Forms.Button
#End Region
End Class
