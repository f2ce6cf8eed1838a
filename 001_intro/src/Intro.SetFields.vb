Partial Public Class Intro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every box from dataset and returns 0, or returns -1 after one message box at the first
    ''' value that fails. Boxes after the failing value keep whatever they showed before.
    ''' </summary>
    Private Function SetFields() As Integer

        ' The following code uses explicit error handling to avoid
        ' potential problems when the data can't be translated to
        ' the destination data type and/or when it won't evaluate
        ' such as in the case of a date value.

        On Error GoTo SetBitsError


        'dataset(0) contains the bit field values.
        'A nonzero value is shown in CheckBox as a checked box.
        '-1 traditionally is used as the return value of database functions
        '      to indicate True while 0 is the return value for False.
        If dataset(0)(0) <> 0 Then
            Me.Bit1.CheckState = CheckState.Checked
        Else
            Bit1.CheckState = CheckState.Unchecked
        End If
        ' Bit2 to Bit6 follow the same rule as Bit1: any nonzero value, such as -1, checks the
        ' box.
        If dataset(0)(1) <> 0 Then
            Bit2.CheckState = CheckState.Checked
        Else
            Bit2.CheckState = CheckState.Unchecked
        End If
        If dataset(0)(2) <> 0 Then
            Bit3.CheckState = CheckState.Checked
        Else
            Bit3.CheckState = CheckState.Unchecked
        End If
        If dataset(0)(3) <> 0 Then
            Bit4.CheckState = CheckState.Checked
        Else
            Bit4.CheckState = CheckState.Unchecked
        End If
        If dataset(0)(4) <> 0 Then
            Bit5.CheckState = CheckState.Checked
        Else
            Bit5.CheckState = CheckState.Unchecked
        End If
        If dataset(0)(5) <> 0 Then
            Bit6.CheckState = CheckState.Checked
        Else
            Bit6.CheckState = CheckState.Unchecked
        End If

        ' Each On Error GoTo replaces the handler before it, so an error reports the group of the
        ' nearest handler above the failing line. A line moved across one of these statements is
        ' reported under the other type.
        On Error GoTo SetBytesError
        'dataset(1) contains the byte-field values.
        Byte1.Text = dataset(1)(0)
        ' Each value is turned into text when assigned. A value that can't become a String raises
        ' an error, which goes to this group's handler.
        Byte2.Text = dataset(1)(1)
        Byte3.Text = dataset(1)(2)

        On Error GoTo SetShortError
        'dataset(2) contains the short-field values.
        Short1.Text = dataset(2)(0)
        Short2.Text = dataset(2)(1)
        Short3.Text = dataset(2)(2)

        On Error GoTo SetLongError
        'dataset(3) contains the long-field values.
        Long1.Text = dataset(3)(0)
        Long2.Text = dataset(3)(1)
        Long3.Text = dataset(3)(2)

        On Error GoTo SetSingleError
        'dataset(4) contains the single float field values.
        Single1.Text = dataset(4)(0)
        Single2.Text = dataset(4)(1)

        On Error GoTo SetDoubleError
        'dataset(5) contains the double float values.
        Double1.Text = dataset(5)(0)
        Double2.Text = dataset(5)(1)

        On Error GoTo SetDateError
        'dataset(6) contains the date-field values.
        Date1.Text = dataset(6)(0)
        Date2.Text = dataset(6)(1)

        ' These boxes take fixed text and read nothing from dataset. They are the only boxes
        ' between the date and decimal groups.
        Currency1.Text = "not available"
        Currency2.Text = "not available"

        ' dataset(8) is read whole, not indexed like the groups before it.
        On Error GoTo SetDecimalError
        'dataset(8) contains a single DECIMAL.
        Decimal1.Text = dataset(8)

        ' Each element of dataset(9) is a pair: text at index 0 and a flag at index 1. Elements 0
        ' to 3 match boxes 1 to 4.
        On Error GoTo SetTextError
        'dataset(9) contains the Text datatypes.
        Text1.Text = dataset(9)(0)(0)
        Text2.Text = dataset(9)(1)(0)
        Text3.Text = dataset(9)(2)(0)
        Text4.Text = dataset(9)(3)(0)

        ' A nonzero flag checks the matching Unicode box, the same rule as the bit fields.
        If dataset(9)(0)(1) <> 0 Then
            Unicode1.CheckState = CheckState.Checked
        Else
            Unicode1.CheckState = CheckState.Unchecked
        End If
        If dataset(9)(1)(1) <> 0 Then
            Unicode2.CheckState = CheckState.Checked
        Else
            Unicode2.CheckState = CheckState.Unchecked
        End If
        If dataset(9)(2)(1) <> 0 Then
            Unicode3.CheckState = CheckState.Checked
        Else
            Unicode3.CheckState = CheckState.Unchecked
        End If
        If dataset(9)(3)(1) <> 0 Then
            Unicode4.CheckState = CheckState.Checked
        Else
            Unicode4.CheckState = CheckState.Unchecked
        End If

        ' dataset(10) holds nested values. Element 0 holds four values, element 1 holds two texts,
        ' and elements 2 and 3 are read as single values.
        On Error GoTo SetVarBytesError
        'dataset(10) contains the values of a Variant array.
        VarByte1.Text = dataset(10)(0)(0)
        VarByte2.Text = dataset(10)(0)(1)
        VarByte3.Text = dataset(10)(0)(2)
        VarByte4.Text = dataset(10)(0)(3)
        ' The handler changes inside dataset(10), so the message names the element that failed,
        ' not just the array.
        On Error GoTo SetVarTextError
        VarText1.Text = dataset(10)(1)(0)
        VarText2.Text = dataset(10)(1)(1)
        ' This element is read whole, not indexed like elements 0 and 1.
        On Error GoTo SetVarDoubleError
        VarDouble.Text = dataset(10)(2)
        On Error GoTo SetVarDateError
        VarDate.Text = dataset(10)(3)

        ' This return must stay above the first label; without it a successful run would fall into
        ' SetBitsError, show a BIT error box and return -1.
        Return 0

' Each handler exits with Return and never resumes, so no later group is filled once one value
' fails.
SetBitsError:
        MsgBox("BIT field data error:" + vbCrLf + vbCrLf + Err.Description, _
            MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, "Intro")
        Return -1
SetBytesError:
        MsgBox("BYTE field data error:" + vbCrLf + vbCrLf + Err.Description, _
            MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, "Intro")
        Return -1
SetShortError:
        MsgBox("SHORT field data error:" + vbCrLf + vbCrLf + Err.Description, _
            MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, "Intro")
        Return -1
SetLongError:
        MsgBox("LONG field data error:" + vbCrLf + vbCrLf + Err.Description, _
            MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, "Intro")
        Return -1
SetSingleError:
        MsgBox("SINGLE field data error:" + vbCrLf + vbCrLf + Err.Description, _
            MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, "Intro")
        Return -1
SetDoubleError:
        MsgBox("DOUBLE field data error:" + vbCrLf + vbCrLf + Err.Description, _
            MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, "Intro")
        Return -1
SetDateError:
        MsgBox("DATE field data error:" + vbCrLf + vbCrLf + Err.Description, _
            MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, "Intro")
        Return -1
SetDecimalError:
        MsgBox("DECIMAL field data error:" + vbCrLf + vbCrLf + Err.Description, _
            MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, "Intro")
        Return -1
SetTextError:
        MsgBox("TEXT field data error:" + vbCrLf + vbCrLf + Err.Description, _
            MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, "Intro")
        Return -1
SetVarBytesError:
        MsgBox("VARIANT/BYTE field data error:" + vbCrLf + vbCrLf + Err.Description, _
            MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, "Intro")
        Return -1
SetVarTextError:
        MsgBox("VARIANT/TEXT field data error:" + vbCrLf + vbCrLf + Err.Description, _
            MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, "Intro")
        Return -1
SetVarDoubleError:
        MsgBox("VARIANT/DOUBLE field data error:" + vbCrLf + vbCrLf + Err.Description, _
            MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, "Intro")
        Return -1
SetVarDateError:
        MsgBox("VARIANT/DATE field data error:" + vbCrLf + vbCrLf + Err.Description, _
            MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, "Intro")
        Return -1

    End Function

End Class
