' A ZIP manager window that starts the application and sends each menu command to a shared routine
' after checking state. On load it creates and initializes an IXFLIB file object, and on close it
' closes that object and deletes the file named by filename. The form and the routines share
' module-level state: ixf, filename, zipinfo, first, and zipobj, which the constructor points at
' this form. Add and Save refuse to run until filename is set and the last zipinfo slot holds an
' entry. Add, Extract and Save also refuse a target path equal to filename.
Option Strict Off
Option Explicit On
Public Class ZIP
	Inherits System.Windows.Forms.Form

	' MAIN WINDOW
    <System.STAThread()> _
    Public Shared Sub Main()
        Application.Run(New ZIP)
	End Sub

	Public Sub New()
		MyBase.New()
		InitializeComponent()
		zipobj = Me
	End Sub
	
	Private Sub ZIP_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' If any step below fails, DisplayError reports it and the form closes, because every
		' later command needs a working ixf.
		On Error GoTo ErrorHandler
		
		' CREATE IXF HERE
		ixf = New IXFLIB.IXFileClass
		ixf.SetLicenseKey("YOUR-IXFLIB-LICENSE-KEY")
		' The mode flags are combined bitwise into a single mode value.
		ixf.Initialize(IXFLIB.ModeOfOperation.modeBufferedIO Or IXFLIB.ModeOfOperation.modeInserting Or IXFLIB.ModeOfOperation.modeZIP, 16384)
		
		' init variable
		first = True
		
		Exit Sub
ErrorHandler: 
		Call DisplayError(ixf)
		Me.Close()
	End Sub
	
	Private Sub ZIP_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		' Errors are ignored so that a failing Close still lets the delete run, and so does a
		' delete with no file chosen.
		On Error Resume Next
		
		ixf.Close()
		
		ixf.DeleteFile(filename)
		filename = ""
	End Sub
	
	Private Sub Select1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Select1.Click
		
		Dim x As New OpenFileDialog
		
		' The working-copy notice appears only once per run because first is cleared right after
		' it is shown.
		If first Then
			MsgBox("For your convenience a working copy of selected file is made." & vbCrLf & vbCrLf & "All operations are performed on this copy.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "ZIP manager")
			first = False
		End If
		
		x.Filter = "ZIP Archive (*.ZIP)|*.ZIP"
		x.FileName = ""
		
		If (x.ShowDialog = DialogResult.OK) Then
			Call ReadZIP(x.FileName)
		End If
	End Sub
	
	Private Sub Add1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Add1.Click
		Dim x As New OpenFileDialog
		Dim zi As Short
		
		If filename = "" Then
			zi = -1
		Else
			' With zipinfo bounds 0 to 4, zi is 4, the last slot. If that slot is empty, it is
			' treated as no archive loaded.
			zi = UBound(zipinfo) - LBound(zipinfo)
			If IsNothing(zipinfo(zi)) Then
				zi = -1
			End If
		End If
		
		If zi < 0 Then
			MsgBox("Please select source archive first", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "ZIP manager")
			Exit Sub
		End If
		
		x.Filter = "ZIP Archive (*.ZIP)|*.ZIP"
		x.FileName = ""
		
		If (x.ShowDialog = DialogResult.OK) Then
			If x.FileName = filename Then
				MsgBox("Cannot insert same file", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "ZIP manager")
			Else
				Call AddZIP(x.FileName)
			End If
		End If
	End Sub
	
	Private Sub Extract1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Extract1.Click
		Dim x As New SaveFileDialog
		Dim sel() As Short
		Dim k, i As Short
		
		If List1.SelectedItems.Count = 0 Then
			MsgBox("Please select file(s) to extract", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "ZIP manager")
			Exit Sub
		End If
		
		x.Filter = "ZIP Archive (*.ZIP)|*.ZIP"
		x.FileName = ""
		
		If (x.ShowDialog = DialogResult.OK) Then
			If x.FileName = filename Then
				MsgBox("Cannot extract data into the same file", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "ZIP manager")
			Else
				' Selected list positions are gathered in ascending order. For example, with items
				' 1 and 3 of 5 selected, k ends at 2 and sel is {1, 3}.
				ReDim sel(List1.SelectedItems.Count - 1)
				k = 0
				For i = 0 To List1.Items.Count - 1
					If List1.GetSelected(i) Then
						sel(k) = i
						k = k + 1
					End If
				Next i
				
				Call ExtractZIP(x.FileName, sel)
			End If
		End If
	End Sub
	
	Private Sub Delete1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Delete1.Click
		Dim sel() As Short
		Dim k, i As Short
		
		If List1.SelectedItems.Count = 0 Then
			MsgBox("Please select file(s) to delete", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "ZIP manager")
			Exit Sub
		End If
		
		' The index array is built the same way as for extraction. It has one entry for each
		' selected row, in list order.
		ReDim sel(List1.SelectedItems.Count - 1)
		k = 0
		For i = 0 To List1.Items.Count - 1
			If List1.GetSelected(i) Then
				sel(k) = i
				k = k + 1
			End If
		Next i
		
		Call DeleteZIP(sel)
	End Sub
	
	Private Sub Save1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Save1.Click
		Dim zi As Short
		Dim x As New SaveFileDialog
		
		If filename = "" Then
			zi = -1
		Else
			' This uses the same loaded-archive check as Add: it reads the last zipinfo slot and
			' rejects the command if that slot is Nothing.
			zi = UBound(zipinfo) - LBound(zipinfo)
			If IsNothing(zipinfo(zi)) Then
				zi = -1
			End If
		End If
		
		If zi < 0 Then
			MsgBox("Please select source archive first", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "ZIP manager")
			Exit Sub
		End If
		
		x.Filter = "ZIP Archive (*.ZIP)|*.ZIP"
		x.FileName = ""
		
		If (x.ShowDialog = DialogResult.OK) Then
			' Saving over filename is refused, so the output must go to a different path.
			If x.FileName = filename Then
				MsgBox("Cannot save to the same file", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "ZIP manager")
			Else
				Call SaveZIP(x.FileName)
			End If
		End If
	End Sub
	
	Private Sub Exit1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Exit1.Click
		Me.Close()
	End Sub
End Class
