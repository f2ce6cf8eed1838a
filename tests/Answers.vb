Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal boxes that a handler shows, from a WinForms timer on the test's thread: each
''' message box is recorded as "title: text" and closed, and each file dialog is given the next path
''' and accepted.
''' </summary>
Public Class Answers
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly paths As Queue(Of String)
    Private WithEvents timer As New Timer With {.Interval = 50}

    Public Sub New(ParamArray files() As String)
        paths = New Queue(Of String)(files)
        timer.Start()
    End Sub

    Private Sub Answer() Handles timer.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            Dim text As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(box.Text & ": " & text.GetValue(box))
                box.Close()
            Else
                ' Mono's dialog accepts no file while the folder it shows is gone: its Personal button shows the home folder first.
                Click(box.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)()).First(Function(c) c.Text = "Personal"))
                box.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = paths.Dequeue()
                CType(box.AcceptButton, Button).PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Raises the button's Click event, as a click on a shown form would.</summary>
    Public Shared Sub Click(ByVal button As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
