' Windows Forms window and program entry point. Main runs an Intro form, whose constructor builds
' the designer controls and then stores the instance in core.introbj. The controls are public
' fields, so other modules can read and change them through that stored reference. Dispose
' releases the designer's component container along with the form.
Partial Public Class Intro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for COM-backed features such as the
    ''' clipboard and common dialogs.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
            ' Application.Run returns only when this form closes, so closing it ends the program.
            Application.Run(New Intro)
        End Sub
    Sub New()
        MyBase.New()
        InitializeComponent()
        ' The reference is stored after InitializeComponent, so code that reads core.introbj finds
        ' the controls already created.
        core.introbj = Me ' Save my objectref for other modules such as core.

    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not during finalization.
        If disposing Then
            ' The container stays Nothing unless the designer added a component that needs it.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Without WithEvents, no Handles clause can bind to this tooltip's events.
    ''' </summary>
    Public ToolTip1 As ToolTip
    ''' <summary>
    ''' WithEvents fields rewire Handles-bound event handlers whenever a new control is assigned to
    ''' them.
    ''' </summary>
    Public WithEvents VarDate As System.Windows.Forms.TextBox
    Public WithEvents VarDouble As System.Windows.Forms.TextBox
    Public WithEvents VarText2 As System.Windows.Forms.TextBox
    Public WithEvents VarText1 As System.Windows.Forms.TextBox
    Public WithEvents VarByte4 As System.Windows.Forms.TextBox
    Public WithEvents VarByte1 As System.Windows.Forms.TextBox
    Public WithEvents VarByte2 As System.Windows.Forms.TextBox
    Public WithEvents VarByte3 As System.Windows.Forms.TextBox
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label39 As System.Windows.Forms.Label
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents Frame6 As System.Windows.Forms.GroupBox
    Public WithEvents Unicode2 As System.Windows.Forms.CheckBox
    Public WithEvents Unicode3 As System.Windows.Forms.CheckBox
    Public WithEvents Unicode1 As System.Windows.Forms.CheckBox
    Public WithEvents Unicode4 As System.Windows.Forms.CheckBox
    Public WithEvents Text4 As System.Windows.Forms.TextBox
    Public WithEvents Text3 As System.Windows.Forms.TextBox
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Frame5 As System.Windows.Forms.GroupBox
    Public WithEvents Date1 As System.Windows.Forms.TextBox
    Public WithEvents Date2 As System.Windows.Forms.TextBox
    Public WithEvents Currency1 As System.Windows.Forms.TextBox
    Public WithEvents Currency2 As System.Windows.Forms.TextBox
    Public WithEvents Decimal1 As System.Windows.Forms.TextBox
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
End Class
