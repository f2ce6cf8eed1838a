Module core
    Public ixf As IXFLIB.IXFile
    Public filename As String                  ' the working copy
    Public first As Boolean                    ' the working copy notice is still to be shown
    Public zipobj As ZIP
    Public zipinfo() As Object                 ' each entry: name, central directory record, local record

    Public Sub ReadZIP(ByRef file As String)
        ' ReadZIP: makes the working copy of an archive and lists its entries

        Dim entries() As Object = ReadEntries(file)

        If entries Is Nothing Then
            ' nothing stays loaded
            ShowEntries(New Object() {})
            Exit Sub
        End If

        ' the working copy is a file of the program's own, kept for the whole run
        If filename = "" Then filename = System.IO.Path.GetTempFileName()
        If WriteEntries(filename, entries) = 0 Then ShowEntries(entries)
    End Sub

    Public Sub AddZIP(ByRef file As String)
        ' AddZIP: the entries of another archive join the working copy after its own

        Dim entries() As Object = ReadEntries(file)

        If entries Is Nothing Then Exit Sub
        entries = zipinfo.Concat(entries).ToArray()
        If WriteEntries(filename, entries) = 0 Then ShowEntries(entries)
    End Sub

    Public Sub ExtractZIP(ByRef file As String, ByRef sel() As Short)
        ' ExtractZIP: writes the selected entries as an archive of their own
        WriteEntries(file, sel.Select(Function(i) zipinfo(i)).ToArray())
    End Sub

    Public Sub DeleteZIP(ByRef sel() As Short)
        ' DeleteZIP: the selected entries leave the working copy

        Dim entries() As Object = zipinfo.Except(sel.Select(Function(i) zipinfo(i))).ToArray()

        If WriteEntries(filename, entries) = 0 Then ShowEntries(entries)
    End Sub

    Public Sub SaveZIP(ByRef file As String)
        ' SaveZIP: writes the working copy with all its changes to another file
        WriteEntries(file, zipinfo)
    End Sub

    Private Function ReadEntries(ByRef file As String) As Object()
        ' ReadEntries: each entry of the archive as its name, its central directory record, and its
        ' local record (the local header with the stored data that follows it); Nothing on failure

        Dim buffer() As Byte
        Dim central() As Byte
        Dim local() As Byte
        Dim size, tail, p, count, position, offset, length, signature, i As Integer
        Dim name As Object = Nothing
        Dim entries() As Object

        On Error GoTo ERRORHANDLER

        ' open a file for standard access
        ixf.Open(file, False, False, IXFLIB.AccessType.AccessStandard)

        ' the end of central directory record is last, but for a comment of up to 65535 bytes
        size = ixf.GetSize()
        tail = Math.Min(size, 65557)
        ReDim buffer(tail - 1)
        ixf.GetByte(buffer, tail, size - tail)
        For p = tail - 22 To 0 Step -1
            If BitConverter.ToInt32(buffer, p) = &H6054B50 Then Exit For
        Next p
        CheckSignature(buffer, p, &H6054B50, file)

        ' the number of entries and the start of the central directory
        ixf.GetShort(count, 1, size - tail + p + 10)
        ixf.GetLong(position, 1, size - tail + p + 16)

        ReDim entries(count - 1)
        For i = 0 To count - 1
            ' central directory record: 46 bytes, then the name, the extra field and the comment
            ReDim central(45)
            ixf.GetByte(central, 46, position)
            CheckSignature(central, 0, &H2014B50, file)
            length = 46 + BitConverter.ToUInt16(central, 28) + BitConverter.ToUInt16(central, 30) + BitConverter.ToUInt16(central, 32)
            ReDim central(length - 1)
            ixf.GetByte(central, length, position)
            ixf.GetText(name, BitConverter.ToUInt16(central, 28), position + 46, IXFLIB.TextFormat.FormatFixedLength)
            ' flag bit 11: the name is in UTF-8
            If (BitConverter.ToUInt16(central, 8) And &H800) <> 0 Then name = System.Text.Encoding.UTF8.GetString(central, 46, BitConverter.ToUInt16(central, 28))
            position = position + length

            ' local record: 30 bytes, the name, the extra field, the stored data, and a data
            ' descriptor when flag bit 3 is set
            offset = BitConverter.ToInt32(central, 42)
            ReDim local(29)
            ixf.GetByte(local, 30, offset)
            CheckSignature(local, 0, &H4034B50, file)
            length = 30 + BitConverter.ToUInt16(local, 26) + BitConverter.ToUInt16(local, 28) + BitConverter.ToInt32(central, 20)
            If (BitConverter.ToUInt16(central, 8) And 8) <> 0 Then
                ' the descriptor's signature is optional
                ixf.GetLong(signature, 1, offset + length)
                length = length + IIf(signature = &H8074B50, 16, 12)
            End If
            ReDim local(length - 1)
            ixf.GetByte(local, length, offset)

            entries(i) = New Object() {name, central, local}
        Next i

        ' close the file
        ixf.Close()

        ReadEntries = entries

        Exit Function

ERRORHANDLER:
        ' general error handling
        Call DisplayError(ixf)

        On Error Resume Next

        ' close the file
        ixf.Close()

        ' failure to complete
        ReadEntries = Nothing
    End Function

    Private Function WriteEntries(ByRef file As String, ByRef entries() As Object) As Integer
        ' WriteEntries: the file, replaced if it exists, becomes an archive of the entries

        Dim entry As Object
        Dim start, size As Integer

        On Error GoTo ERRORHANDLER

        ' open a new or emptied file for standard access
        ixf.Open(file, True, True, IXFLIB.AccessType.AccessStandard)

        For Each entry In entries
            ' the central directory record points at the local record's new place
            Array.Copy(BitConverter.GetBytes(ixf.GetPosition()), 0, entry(1), 42, 4)
            ixf.PutByte(entry(2), -1, -1)
        Next entry

        start = ixf.GetPosition()
        For Each entry In entries
            ixf.PutByte(entry(1), -1, -1)
        Next entry
        size = ixf.GetPosition() - start

        ' end of central directory: signature, disk numbers, entry counts, the directory's size and
        ' start, and no comment
        ixf.PutLong(&H6054B50, 1, -1)
        ixf.PutShort(New Short() {0, 0, entries.Length, entries.Length}, 4, -1)
        ixf.PutLong(New Integer() {size, start}, 2, -1)
        ixf.PutShort(0, 1, -1)

        ' close the file
        ixf.Close()

        ' successful completion
        WriteEntries = 0

        Exit Function

ERRORHANDLER:
        Call DisplayError(ixf)
        On Error Resume Next
        ixf.Close()
        WriteEntries = -1
    End Function

    Private Sub CheckSignature(ByRef data() As Byte, ByVal offset As Integer, ByVal signature As Integer, ByRef file As String)
        If offset < 0 OrElse BitConverter.ToInt32(data, offset) <> signature Then
            Err.Raise(vbObjectError + 1, "ZIP manager", file & " is not a ZIP archive.")
        End If
    End Sub

    Private Sub ShowEntries(ByRef entries() As Object)
        ' lists the entries and keeps them in zipinfo, a single Nothing element when there are none

        Dim entry As Object

        zipobj.List1.Items.Clear()
        For Each entry In entries
            zipobj.List1.Items.Add(entry(0))
        Next entry

        If entries.Length = 0 Then
            zipinfo = New Object() {Nothing}
        Else
            zipinfo = entries
        End If
    End Sub

    Public Sub DisplayError(ByRef ixf As IXFLIB.IXFile)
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
            ixf.ClearError()
        Else
            errmsg = Err.Description
        End If
        MsgBox(errmsg, MsgBoxStyle.Exclamation, "ZIP manager")
    End Sub

End Module
