Module core
    Public ixf As IXFLIB.IXFile
    Public setnumber As Integer                ' the last set saved/loaded
    Public numberofsets As Integer             ' the number of sets saved
    Public filename As String
    Public introbj As Intro
    Public dataset() As Object

    Public Function ReadData(ByRef setnum As Integer) As Integer
        ' ReadData: loads the dataset into memory

        If setnum < 0 Then
            ReadData = 0
            Exit Function
        End If

        On Error GoTo ERRORHANDLER

        ' open a file for standard access
        ixf.Open(filename, False, False, IXFLIB.AccessType.AccessStandard)

        ' set the page size of the data access buffer
        ixf.SetActiveBufferSize(2072)

        ' set the current access position to the start of the requested set
        ixf.SetPosition(setnum * 2072)

        ' read the boolean byte array
        ixf.GetBit(dataset(0)(0), 1, -1)
        ixf.GetBit(dataset(0)(1), 1, -1)
        ixf.GetBit(dataset(0)(2), 1, -1)
        ixf.GetBit(dataset(0)(3), 1, -1)
        ixf.GetBit(dataset(0)(4), 1, -1)
        ixf.GetBit(dataset(0)(5), 1, -1)

        ' read the unsigned byte array
        ixf.GetByte(dataset(1), 3, -1)
        ' read the signed short array
        ixf.GetShort(dataset(2), 3, -1)
        ' read the signed integer array
        ixf.GetLong(dataset(3), 3, -1)
        ' read the single float array and double float array and the datetime array
        ' and the currency array and the currency total
        ixf.GetFloat(dataset(4), 2, -1)
        ixf.GetDouble(dataset(5), 2, -1)
        ixf.GetVariant(dataset(6), 2, -1, IXFLIB.VariantType.VariantDate)
        ixf.GetDouble(dataset(7), 2, -1)
        ' The order and counts of these reads must match the writes in SaveData exactly, or every
        ' later field is read from the wrong offset.
        ixf.GetVariant(dataset(8), 1, -1, IXFLIB.VariantType.VariantDecimal)

        ' read the string field array
        ixf.GetByte(dataset(9)(0)(1), 1, -1)
        ' Each text field is preceded by a flag byte. A nonzero flag means the text is stored as
        ' Unicode, so the flag must be read before the text it describes.
        If dataset(9)(0)(1) <> 0 Then
            ixf.GetUnicodeText(dataset(9)(0)(0), 256, -1, IXFLIB.TextFormat.FormatFixedLength)
        Else
            ixf.GetText(dataset(9)(0)(0), 256, -1, IXFLIB.TextFormat.FormatFixedLength)
        End If

        ixf.GetByte(dataset(9)(1)(1), 1, -1)
        If dataset(9)(1)(1) <> 0 Then
            ixf.GetUnicodeText(dataset(9)(1)(0), 256, -1, IXFLIB.TextFormat.FormatZeroTerminated)
        Else
            ixf.GetText(dataset(9)(1)(0), 256, -1, IXFLIB.TextFormat.FormatZeroTerminated)
        End If

        ixf.GetByte(dataset(9)(2)(1), 1, -1)
        If dataset(9)(2)(1) <> 0 Then
            ixf.GetUnicodeText(dataset(9)(2)(0), 256, -1, IXFLIB.TextFormat.FormatWordPrefixed)
        Else
            ixf.GetText(dataset(9)(2)(0), 256, -1, IXFLIB.TextFormat.FormatWordPrefixed)
        End If

        ixf.GetByte(dataset(9)(3)(1), 1, -1)
        If dataset(9)(3)(1) <> 0 Then
            ixf.GetUnicodeText(dataset(9)(3)(0), 100, -1, IXFLIB.TextFormat.FormatBytePrefixed)
        Else
            ixf.GetText(dataset(9)(3)(0), 100, -1, IXFLIB.TextFormat.FormatBytePrefixed)
        End If

        ' read the variant array
        ixf.GetVariant(dataset(10), -1, -1, IXFLIB.VariantType.VariantVariant)

        ' close the data buffer
        ixf.Close()

        ' update data and controls
        setnumber = setnum
        ' The current set and the controls are updated only after the whole set has been read.
        introbj.Select1.SelectedIndex = setnumber
        introbj.Save1.Enabled = True

        ' successful completion
        ReadData = 0

        Exit Function

' DisplayError runs before Close, so the failure being reported is the one that caused the jump,
' not one from closing.
ERRORHANDLER:
        ' general error handling
        Call DisplayError()

        ' If Close fails here, execution carries on instead of re-entering the handler, and the
        ' function still returns -1.
        On Error Resume Next

        ' close the file
        ixf.Close()

        ' failure to complete
        ReadData = -1
    End Function

    Public Function SaveData(ByRef setnum As Integer) As Integer
        ' SaveData: stores the dataset from memory to disk

        Dim result As Integer                     ' the result of any function return


        On Error GoTo ERRORHANDLER

        ' open a file for standard access
        ixf.Open(filename, False, False, IXFLIB.AccessType.AccessStandard)

        ' set the page size of the data access buffer
        ixf.SetActiveBufferSize(2072)

        ' A negative set number appends a new set at the end of the file. A zero or positive
        ' number overwrites that set in place.
        If setnum < 0 Then
            ' set the current access position to the end of the file
            ixf.SetPosition(-1)
        Else
            ' set the current access position to the start of the requested set
            ixf.SetPosition(setnum * 2072)
        End If

        ' store the boolean byte array
        ixf.PutBit(dataset(0)(0), 1, -1)
        ixf.PutBit(dataset(0)(1), 1, -1)
        ixf.PutBit(dataset(0)(2), 1, -1)
        ixf.PutBit(dataset(0)(3), 1, -1)
        ixf.PutBit(dataset(0)(4), 1, -1)
        ixf.PutBit(dataset(0)(5), 1, -1)

        ' store the unsigned byte array
        ixf.PutByte(dataset(1), 3, -1)
        ' store the signed short array
        ixf.PutShort(dataset(2), 3, -1)
        ' store the signed integer array
        ixf.PutLong(dataset(3), 3, -1)
        ' store the single float array and double float array and the datetime array
        ' and the currency array and the currency total
        ixf.PutFloat(dataset(4), 2, -1)
        ixf.PutDouble(dataset(5), 2, -1)
        ixf.PutVariant(dataset(6), 2, -1)
        ixf.PutDouble(dataset(7), 2, -1)
        ixf.PutVariant(dataset(8), 1, -1)

        ' store the string field array
        ixf.PutByte(dataset(9)(0)(1), 1, -1)
        If dataset(9)(0)(1) <> 0 Then
            ixf.PutUnicodeText(dataset(9)(0)(0), 256, -1, IXFLIB.TextFormat.FormatFixedLength)
        Else
            ixf.PutText(dataset(9)(0)(0), 256, -1, IXFLIB.TextFormat.FormatFixedLength)
        End If

        ixf.PutByte(dataset(9)(1)(1), 1, -1)
        If dataset(9)(1)(1) <> 0 Then
            ixf.PutUnicodeText(dataset(9)(1)(0), 256, -1, IXFLIB.TextFormat.FormatZeroTerminated)
        Else
            ixf.PutText(dataset(9)(1)(0), 256, -1, IXFLIB.TextFormat.FormatZeroTerminated)
        End If

        ixf.PutByte(dataset(9)(2)(1), 1, -1)
        If dataset(9)(2)(1) <> 0 Then
            ixf.PutUnicodeText(dataset(9)(2)(0), 256, -1, IXFLIB.TextFormat.FormatWordPrefixed)
        Else
            ixf.PutText(dataset(9)(2)(0), 256, -1, IXFLIB.TextFormat.FormatWordPrefixed)
        End If

        ixf.PutByte(dataset(9)(3)(1), 1, -1)
        If dataset(9)(3)(1) <> 0 Then
            ixf.PutUnicodeText(dataset(9)(3)(0), 100, -1, IXFLIB.TextFormat.FormatBytePrefixed)
        Else
            ixf.PutText(dataset(9)(3)(0), 100, -1, IXFLIB.TextFormat.FormatBytePrefixed)
        End If

        ' store the variant array
        ixf.PutVariant(dataset(10), -1, -1)

        ' store additional filler to obtain the correct file length
        If ixf.GetPosition() >= ixf.GetSize() Then
            result = ixf.GetWriteTransfer()

            ' This pads the record to 2072 bytes so the next appended set starts on a set
            ' boundary. For example, 1900 bytes written gives 172 bytes of filler.
            If result < 2072 Then
                ixf.Expand(-1, 2072 - result)
            End If
        End If


        ' close the data buffer
        ixf.Close()


        ' Counters and the list change only after an append has been written and closed without
        ' error. An overwrite leaves them as they are.
        If setnum < 0 Then
            ' update data and controls on a set save
            numberofsets = numberofsets + 1
            ' The new set's index is zero-based, but its list label is one-based. For example, set
            ' index 0 appears as "SET #1".
            setnumber = numberofsets - 1
            introbj.Select1.Items.Add("SET #" & (setnumber + 1))
            introbj.Select1.SelectedIndex = setnumber
            If numberofsets > 0 Then
                introbj.Load1.Enabled = True
            End If
        End If

        ' successful completion
        SaveData = 0

        Exit Function

ERRORHANDLER:
        ' general error handling
        Call DisplayError()

        On Error Resume Next

        ' close the file
        ixf.Close()


        ' failure to complete
        SaveData = -1
    End Function

    Public Sub InitData()
        ' The dataset has 11 slots (0 to 10). The indices used by ReadData, SaveData and ClearData
        ' depend on this layout and on the seed array sizes below.
        ReDim dataset(10)

        Dim byteseed(5) As Byte
        Dim bitseed(2) As Byte
        Dim variantbyteseed(3) As Byte
        Dim shortseed(2) As Short
        Dim integerseed(2) As Integer
        Dim floatseed(1) As Single
        Dim doubleseed(1) As Double
        Dim datetimeseed(1) As Date
        Dim currencyseed(1) As Double
        Dim fieldseed(1) As Object
        Dim fieldsetseed(3) As Object
        Dim dimensionseed(1) As String
        Dim variantseed(3) As Object

        ' initialize the variant array
        variantseed(0) = variantbyteseed.Clone()
        variantseed(1) = dimensionseed.Clone()
        variantseed(2) = CDbl(0)
        variantseed(3) = Now

        ' initialize the string fields
        fieldseed(0) = ""
        fieldseed(1) = CByte(0)
        ' Each field gets its own copy, so the four text fields do not share one [text, flag]
        ' array.
        fieldsetseed(0) = fieldseed.Clone()
        fieldsetseed(1) = fieldseed.Clone()
        fieldsetseed(2) = fieldseed.Clone()
        fieldsetseed(3) = fieldseed.Clone()

        ' initialize the dataset
        dataset(0) = byteseed.Clone()
        dataset(1) = bitseed.Clone()
        dataset(2) = shortseed.Clone()
        dataset(3) = integerseed.Clone()
        dataset(4) = floatseed.Clone()
        dataset(5) = doubleseed.Clone()
        dataset(6) = datetimeseed.Clone()
        dataset(7) = currencyseed.Clone()
        dataset(8) = CDec(0)
        dataset(9) = fieldsetseed.Clone()
        dataset(10) = variantseed.Clone()

        ' ClearData fills values into arrays that already exist, so it must run after the arrays
        ' are shaped here.
        ClearData()
    End Sub


    Public Sub ClearData()
        Dim i As Integer                        ' looping and array indices are usually Integer-type

        ' initialize the boolean byte array
        For i = 0 To 5
            dataset(0)(i) = CByte(0)
        Next i

        ' initialize the byte, short and integer arrays
        For i = 0 To 2
            dataset(1)(i) = CByte(0)
            dataset(2)(i) = CShort(0)
            dataset(3)(i) = 0
        Next i

        ' initialize the float, double, datetime and currency arrays
        For i = 0 To 1
            dataset(4)(i) = CSng(0)
            dataset(5)(i) = CDbl(0)
            dataset(6)(i) = Now
            dataset(7)(i) = CDbl(0)
        Next i

        ' initialize the currency total
        dataset(8) = CDec(0)

        ' initialize the string field array
        For i = 0 To 3
            ' The empty text and zero flag mean each field is written as non-Unicode until a
            ' caller sets the flag.
            dataset(9)(i)(0) = ""
            dataset(9)(i)(1) = CByte(0)
        Next i

        ' initialize the variant array
        For i = 0 To 3
            dataset(10)(0)(i) = CByte(0)
        Next i

        For i = 0 To 1
            dataset(10)(1)(i) = ""
        Next i

        dataset(10)(2) = CDbl(0)
        dataset(10)(3) = Now
    End Sub

    Public Sub DisplayError()
        ' DisplayError: displays the error dialog

        Dim errmsg As String

        ' A negative failure code means an IXFile method failed. Otherwise the error came from
        ' Visual Basic itself, and its own description is shown.
        If ixf.GetFailure() < 0 Then
            errmsg = "IXFile method failed on"

            Select Case ixf.GetFailure()
                Case IXFLIB.FailureType.FailureOperation
                    errmsg = errmsg & " internal operation."

                Case IXFLIB.FailureType.FailureOpen
                    errmsg = errmsg & " file opening."

                Case IXFLIB.FailureType.FailureClose
                    errmsg = errmsg & " file closing."

                Case IXFLIB.FailureType.FailureFlush
                    errmsg = errmsg & " file flushing."

                Case IXFLIB.FailureType.FailureRead
                    errmsg = errmsg & " file reading."

                Case IXFLIB.FailureType.FailureWrite
                    errmsg = errmsg & " file writing."

                Case IXFLIB.FailureType.FailureTell
                    errmsg = errmsg & " reading file position."

                Case IXFLIB.FailureType.FailureSeek
                    errmsg = errmsg & " file positioning."

                Case IXFLIB.FailureType.FailureGetSize
                    errmsg = errmsg & " reading file size."

                Case IXFLIB.FailureType.FailureSetSize
                    errmsg = errmsg & " file resizing."

                Case IXFLIB.FailureType.FailureStat
                    errmsg = errmsg & " retrieving file information."

                Case IXFLIB.FailureType.FailureFSO
                    errmsg = errmsg & " file system operation."

                Case IXFLIB.FailureType.FailureControl
                    errmsg = errmsg & " license verification."
            End Select

            errmsg = errmsg & Chr(10) & Chr(10) & ixf.GetErrorDescription()
            ' The library error is cleared so a later, unrelated error is not reported with this
            ' stale failure.
            ixf.ClearError()
        Else
            errmsg = Err.Description
        End If
        MsgBox(errmsg, MsgBoxStyle.Exclamation, "Intro")
    End Sub

End Module
