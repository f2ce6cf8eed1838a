' Runs a form that lists, loads and saves fixed-size data sets kept in intro.dat beside the
' executable, using an IXFLIB file object. On load, the file is opened only long enough to count
' its 2072-byte sets and fill the selector. The in-memory dataset is then reset and shown. Load
' reads the chosen set into dataset and pushes it to the controls. Save and Save New first pull
' and convert every control through GetFields, and write only when that succeeds.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class Intro
	Inherits System.Windows.Forms.Form

	Private Sub Intro_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		On Error GoTo ErrHandler
		' The data file path is built from the startup folder, so it does not depend on the
		' current working directory.
		filename = System.Windows.Forms.Application.StartupPath + "\intro.dat"
		ixf = New IXFLIB.IXFile
		ixf.SetLicenseKey("YOUR-LICENSE-KEY")
		ixf.Initialize(IXFLIB.ModeOfOperation.modeOfOperationCompatibility, 16384)
		ixf.Open(filename, True, False, 5)
		Dim i As Integer
		' The set count is the file size divided by the 2072-byte record size. For example, a
		' 4144-byte file gives 2 entries, "SET #1" and "SET #2", and an empty file gives none.
		numberofsets = ixf.GetSize / 2072
		If numberofsets > 0 Then
			For i = 1 To numberofsets
				Select1.Items.Add("SET #" & i)
			Next
			Load1.Enabled = True
		Else
			Load1.Enabled = False
		End If
		' Nothing is selected and setnumber starts at -1. Save stays disabled, so no set can be
		' overwritten before one is chosen.
		Select1.SelectedIndex = -1
		setnumber = -1
		Save1.Enabled = False
		' The file is closed once counting is done, so it is not held open between button events.
		ixf.Close()
		InitData()
		SetFields()
		Exit Sub

ErrHandler:
		DisplayError()
		' Resume Next keeps a failing Close, for example after Open itself failed, from raising
		' again inside the handler. The form is then closed.
		On Error Resume Next
		ixf.Close()
		Close()
	End Sub

	Private Sub Load1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Load1.Click
		If Select1.SelectedIndex < 0 Then
			MsgBox("Please select data set to be loaded", MsgBoxStyle.Information, "Intro")
			Exit Sub
		End If
		' The dataset is cleared before reading. If ReadData returns non-zero, SetFields is
		' skipped and the controls keep their previous values.
		ClearData()
		' SelectedIndex is zero-based, so "SET #1" is passed as 0.
		If ReadData((Select1.SelectedIndex)) <> 0 Then Exit Sub
		SetFields()
		Exit Sub
	End Sub

	Private Sub Save1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Save1.Click
		' Nothing is written unless every control converts cleanly into dataset.
		If GetFields() <> 0 Then Exit Sub
		SaveData(setnumber)
		SetFields()
		Exit Sub
	End Sub

	Private Sub SaveNew1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SaveNew1.Click
		If GetFields() <> 0 Then Exit Sub
		' Passing -1 instead of setnumber is the only difference from Save1_Click.
		SaveData(-1)
		SetFields()
		Exit Sub
	End Sub

	Private Sub Clear1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Clear1.Click
		ClearData()
		SetFields()
		Exit Sub
	End Sub

	Private Sub Exit1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Exit1.Click
		Close()
	End Sub

	''' <summary>
	''' Copies each control into its slot of the nested dataset array, one type group at a time.
	''' Each group re-targets On Error so that a failed conversion names its group. On failure it
	''' returns -1, and groups converted earlier stay written. On success it leaves the default
	''' return of 0, which callers test with &lt;&gt; 0.
	''' </summary>
	Private Function GetFields() As Integer
		' || BIT type fields (boolean) ||
		On Error GoTo ErrHandlerBit
		If Bit1.CheckState = System.Windows.Forms.CheckState.Checked Then
			' Check boxes are stored as byte 1 or 0. Indeterminate counts as unchecked.
			dataset(0)(0) = CByte(1)
		Else
			dataset(0)(0) = CByte(0)
		End If
		If Bit2.CheckState = System.Windows.Forms.CheckState.Checked Then
			dataset(0)(1) = CByte(1)
		Else
			dataset(0)(1) = CByte(0)
		End If
		If Bit3.CheckState = System.Windows.Forms.CheckState.Checked Then
			dataset(0)(2) = CByte(1)
		Else
			dataset(0)(2) = CByte(0)
		End If
		If Bit4.CheckState = System.Windows.Forms.CheckState.Checked Then
			dataset(0)(3) = CByte(1)
		Else
			dataset(0)(3) = CByte(0)
		End If
		If Bit5.CheckState = System.Windows.Forms.CheckState.Checked Then
			dataset(0)(4) = CByte(1)
		Else
			dataset(0)(4) = CByte(0)
		End If
		If Bit6.CheckState = System.Windows.Forms.CheckState.Checked Then
			dataset(0)(5) = CByte(1)
		Else
			dataset(0)(5) = CByte(0)
		End If
		' || BYTE type fields ||
		On Error GoTo ErrHandlerByte
		' CByte rejects non-numeric text and values outside 0 to 255. For example, "300" jumps to
		' ErrHandlerByte.
		dataset(1)(0) = CByte(Byte1.Text)
		dataset(1)(1) = CByte(Byte2.Text)
		dataset(1)(2) = CByte(Byte3.Text)
		' || SHORT type fields ||
		On Error GoTo ErrHandlerShort
		' CShort accepts -32768 to 32767 only.
		dataset(2)(0) = CShort(Short1.Text)
		dataset(2)(1) = CShort(Short2.Text)
		dataset(2)(2) = CShort(Short3.Text)
		' || LONG type fields ||
		On Error GoTo ErrHandlerLong
		' The LONG group is converted with CInt, a 32-bit integer.
		dataset(3)(0) = CInt(Long1.Text)
		dataset(3)(1) = CInt(Long2.Text)
		dataset(3)(2) = CInt(Long3.Text)
		' || SINGLE type fields ||
		On Error GoTo ErrHandlerSingle
		dataset(4)(0) = CSng(Single1.Text)
		dataset(4)(1) = CSng(Single2.Text)
		' || DOUBLE type fields ||
		On Error GoTo ErrHandlerDouble
		dataset(5)(0) = CDbl(Double1.Text)
		dataset(5)(1) = CDbl(Double2.Text)
		' || DATE type fields ||
		On Error GoTo ErrHandlerDate
		dataset(6)(0) = CDate(Date1.Text)
		dataset(6)(1) = CDate(Date2.Text)
		' || DECIMAL/NUMERIC type fields ||
		On Error GoTo ErrHandlerDecimal
		' The decimal value is stored directly in dataset(8), not in a nested array like the other
		' groups.
		dataset(8) = CDec(Decimal1.Text)
		' || TEXT/VARTEXT type field (Array) ||
		On Error GoTo ErrHandlerText
		' Each text entry is a pair: index 0 holds the string and index 1 holds its Unicode flag.
		dataset(9)(0)(0) = Text1.Text
		dataset(9)(1)(0) = Text2.Text
		dataset(9)(2)(0) = Text3.Text
		dataset(9)(3)(0) = Text4.Text
		' Unicode fields
		If Unicode1.CheckState = System.Windows.Forms.CheckState.Checked Then
			' The Unicode flags are still under ErrHandlerText, so a failure here reports as a
			' TEXT error.
			dataset(9)(0)(1) = CByte(1)
		Else
			dataset(9)(0)(1) = CByte(0)
		End If
		If Unicode2.CheckState = System.Windows.Forms.CheckState.Checked Then
			dataset(9)(1)(1) = CByte(1)
		Else
			dataset(9)(1)(1) = CByte(0)
		End If
		If Unicode3.CheckState = System.Windows.Forms.CheckState.Checked Then
			dataset(9)(2)(1) = CByte(1)
		Else
			dataset(9)(2)(1) = CByte(0)
		End If
		If Unicode4.CheckState = System.Windows.Forms.CheckState.Checked Then
			dataset(9)(3)(1) = CByte(1)
		Else
			dataset(9)(3)(1) = CByte(0)
		End If
		' || VARIANT fields ||
		' typed BYTE
		On Error GoTo ErrHandlerVarByte
		' The variant group in dataset(10) is mixed: slot 0 is four bytes, slot 1 is two strings,
		' and slots 2 and 3 are a single double and a single date.
		dataset(10)(0)(0) = CByte(VarByte1.Text)
		dataset(10)(0)(1) = CByte(VarByte2.Text)
		dataset(10)(0)(2) = CByte(VarByte3.Text)
		dataset(10)(0)(3) = CByte(VarByte4.Text)
		' typed TEXT
		On Error GoTo ErrHandlerVarText
		dataset(10)(1)(0) = VarText1.Text
		dataset(10)(1)(1) = VarText2.Text
		' typed DOUBLE
		On Error GoTo ErrHandlerVarDouble
		dataset(10)(2) = CDbl(VarDouble.Text)
		' typed DATE
		On Error GoTo ErrHandlerVarDate
		dataset(10)(3) = CDate(VarDate.Text)

		' Leaving here skips every handler label below. The function returns 0.
		Exit Function

' Each handler shows the group name with the runtime error text, then returns -1 so the caller
' skips saving.
ErrHandlerBit:
		MsgBox("BIT field data error:" + System.Environment.NewLine + System.Environment.NewLine + Err.Description, MsgBoxStyle.Exclamation, "Intro")
		Return -1
ErrHandlerByte:
		MsgBox("BYTE field data error:" + System.Environment.NewLine + System.Environment.NewLine + Err.Description, MsgBoxStyle.Exclamation, "Intro")
		Return -1
ErrHandlerShort:
		MsgBox("SHORT field data error:" + System.Environment.NewLine + System.Environment.NewLine + Err.Description, MsgBoxStyle.Exclamation, "Intro")
		Return -1
ErrHandlerLong:
		MsgBox("LONG field data error:" + System.Environment.NewLine + System.Environment.NewLine + Err.Description, MsgBoxStyle.Exclamation, "Intro")
		Return -1
ErrHandlerSingle:
		MsgBox("SINGLE field data error:" + System.Environment.NewLine + System.Environment.NewLine + Err.Description, MsgBoxStyle.Exclamation, "Intro")
		Return -1
ErrHandlerDouble:
		MsgBox("DOUBLE field data error:" + System.Environment.NewLine + System.Environment.NewLine + Err.Description, MsgBoxStyle.Exclamation, "Intro")
		Return -1
ErrHandlerDate:
		MsgBox("DATE field data error:" + System.Environment.NewLine + System.Environment.NewLine + Err.Description, MsgBoxStyle.Exclamation, "Intro")
		Return -1
ErrHandlerDecimal:
		MsgBox("DECIMAL field data error:" + System.Environment.NewLine + System.Environment.NewLine + Err.Description, MsgBoxStyle.Exclamation, "Intro")
		Return -1
ErrHandlerText:
		MsgBox("TEXT field data error:" + System.Environment.NewLine + System.Environment.NewLine + Err.Description, MsgBoxStyle.Exclamation, "Intro")
		Return -1
ErrHandlerVarByte:
		MsgBox("VARIANT/BYTE field data error:" + System.Environment.NewLine + System.Environment.NewLine + Err.Description, MsgBoxStyle.Exclamation, "Intro")
		Return -1
ErrHandlerVarText:
		MsgBox("VARIANT/TEXT field data error:" + System.Environment.NewLine + System.Environment.NewLine + Err.Description, MsgBoxStyle.Exclamation, "Intro")
		Return -1
ErrHandlerVarDouble:
		MsgBox("VARIANT/DOUBLE field data error:" + System.Environment.NewLine + System.Environment.NewLine + Err.Description, MsgBoxStyle.Exclamation, "Intro")
		Return -1
ErrHandlerVarDate:
		MsgBox("VARIANT/DATE field data error:" + System.Environment.NewLine + System.Environment.NewLine + Err.Description, MsgBoxStyle.Exclamation, "Intro")
		Return -1
	End Function
End Class
