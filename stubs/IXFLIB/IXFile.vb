' Stand-in for IXFLIB, the licensed file library that Intro and ZIP manager are written for, which
' can't be had here. It holds only the members the two programs call and does their work on real
' files, but it can verify no licence key: Initialize always fails with FailureControl.

Public Enum AccessType
    AccessStandard
End Enum

<Flags()> Public Enum ModeOfOperation
    modeOfOperationCompatibility = 0
    modeBufferedIO = 1
    modeInserting = 2
    modeZIP = 4
End Enum

Public Enum VariantType
    VariantVariant
    VariantDate
    VariantDecimal
End Enum

Public Enum TextFormat
    FormatFixedLength
    FormatZeroTerminated
    FormatWordPrefixed
    FormatBytePrefixed
End Enum

Public Enum FailureType
    FailureOperation = -1
    FailureOpen = -2
    FailureClose = -3
    FailureFlush = -4
    FailureRead = -5
    FailureWrite = -6
    FailureTell = -7
    FailureSeek = -8
    FailureGetSize = -9
    FailureSetSize = -10
    FailureStat = -11
    FailureFSO = -12
    FailureControl = -13
End Enum

''' <summary>
''' One file at a time. A data member takes one value or an array, how many values (-1: the whole
''' array) and the position (-1: the current one). A member that fails sets GetFailure and
''' GetErrorDescription and raises an error.
''' </summary>
Public Class IXFile
    Private stream As FileStream
    Private reader As BinaryReader
    Private writer As BinaryWriter
    Private written As Integer                 ' bytes written since Open
    Private failure As FailureType
    Private description As String

    ' Text takes a byte a character.
    Private Shared ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)

    Public Sub SetLicenseKey(ByVal key As String)
        ' No key can be verified here, so none is kept.
    End Sub

    Public Sub Initialize(ByVal mode As ModeOfOperation, ByVal bufferSize As Integer)
        Throw Failed(FailureType.FailureControl, "The IXFLIB stand-in can verify no licence key.")
    End Sub

    ''' <summary>create makes a missing file; truncate empties the file.</summary>
    Public Sub Open(ByVal name As String, ByVal create As Boolean, ByVal truncate As Boolean, ByVal access As AccessType)
        Attempt(FailureType.FailureOpen, Sub()
                                             stream = New FileStream(name, If(create, If(truncate, FileMode.Create, FileMode.OpenOrCreate), If(truncate, FileMode.Truncate, FileMode.Open)))
                                             reader = New BinaryReader(stream)
                                             writer = New BinaryWriter(stream)
                                             written = 0
                                         End Sub)
    End Sub

    Public Sub Close()
        Attempt(FailureType.FailureClose, Sub() stream?.Close())
    End Sub

    Public Sub DeleteFile(ByVal name As String)
        Attempt(FailureType.FailureFSO, Sub() File.Delete(name))
    End Sub

    Public Sub SetActiveBufferSize(ByVal size As Integer)
        ' The file stream keeps its own buffer, which has no page size to set.
    End Sub

    ''' <summary>-1 sets the end of the file.</summary>
    Public Sub SetPosition(ByVal position As Integer)
        Attempt(FailureType.FailureSeek, Sub() stream.Position = If(position < 0, stream.Length, position))
    End Sub

    Public Function GetPosition() As Integer
        Return Attempt(FailureType.FailureTell, Function() stream.Position)
    End Function

    Public Function GetSize() As Integer
        Return Attempt(FailureType.FailureGetSize, Function() stream.Length)
    End Function

    Public Function GetWriteTransfer() As Integer
        Return written
    End Function

    ''' <summary>Inserts count zero bytes at the position, and stays after them.</summary>
    Public Sub Expand(ByVal position As Integer, ByVal count As Integer)
        Attempt(FailureType.FailureSetSize, Sub()
                                                MoveTo(position)
                                                Dim tail() As Byte = reader.ReadBytes(CInt(stream.Length - stream.Position))
                                                stream.Position -= tail.Length
                                                writer.Write(New Byte(count - 1) {})
                                                writer.Write(tail)
                                                stream.Position -= tail.Length
                                            End Sub)
    End Sub

    Public Function GetFailure() As FailureType
        Return failure
    End Function

    Public Function GetErrorDescription() As String
        Return description
    End Function

    Public Sub ClearError()
        failure = 0
        description = ""
    End Sub

    Public Sub GetBit(ByRef value As Object, ByVal count As Integer, ByVal position As Integer)
        value = GetValues(value, count, position, Function() reader.ReadByte())
    End Sub

    Public Sub PutBit(ByRef value As Object, ByVal count As Integer, ByVal position As Integer)
        PutValues(value, count, position, Sub(item) writer.Write(CBool(item)))
    End Sub

    Public Sub GetByte(ByRef value As Object, ByVal count As Integer, ByVal position As Integer)
        value = GetValues(value, count, position, Function() reader.ReadByte())
    End Sub

    Public Sub PutByte(ByRef value As Object, ByVal count As Integer, ByVal position As Integer)
        PutValues(value, count, position, Sub(item) writer.Write(CByte(item)))
    End Sub

    Public Sub GetShort(ByRef value As Object, ByVal count As Integer, ByVal position As Integer)
        value = GetValues(value, count, position, Function() reader.ReadInt16())
    End Sub

    Public Sub PutShort(ByRef value As Object, ByVal count As Integer, ByVal position As Integer)
        PutValues(value, count, position, Sub(item) writer.Write(CShort(item)))
    End Sub

    Public Sub GetLong(ByRef value As Object, ByVal count As Integer, ByVal position As Integer)
        value = GetValues(value, count, position, Function() reader.ReadInt32())
    End Sub

    Public Sub PutLong(ByRef value As Object, ByVal count As Integer, ByVal position As Integer)
        PutValues(value, count, position, Sub(item) writer.Write(CInt(item)))
    End Sub

    Public Sub GetFloat(ByRef value As Object, ByVal count As Integer, ByVal position As Integer)
        value = GetValues(value, count, position, Function() reader.ReadSingle())
    End Sub

    Public Sub PutFloat(ByRef value As Object, ByVal count As Integer, ByVal position As Integer)
        PutValues(value, count, position, Sub(item) writer.Write(CSng(item)))
    End Sub

    Public Sub GetDouble(ByRef value As Object, ByVal count As Integer, ByVal position As Integer)
        value = GetValues(value, count, position, Function() reader.ReadDouble())
    End Sub

    Public Sub PutDouble(ByRef value As Object, ByVal count As Integer, ByVal position As Integer)
        PutValues(value, count, position, Sub(item) writer.Write(CDbl(item)))
    End Sub

    ''' <summary>kind says what each value is given back as; VariantVariant keeps its own type.</summary>
    Public Sub GetVariant(ByRef value As Object, ByVal count As Integer, ByVal position As Integer, ByVal kind As VariantType)
        value = GetValues(value, count, position, Function()
                                                      Select Case kind
                                                          Case VariantType.VariantDate : Return CDate(ReadVariant())
                                                          Case VariantType.VariantDecimal : Return CDec(ReadVariant())
                                                      End Select
                                                      Return ReadVariant()
                                                  End Function)
    End Sub

    Public Sub PutVariant(ByRef value As Object, ByVal count As Integer, ByVal position As Integer)
        PutValues(value, count, position, AddressOf WriteVariant)
    End Sub

    Public Sub GetText(ByRef value As Object, ByVal count As Integer, ByVal position As Integer, ByVal format As TextFormat)
        value = GetString(count, position, format, Latin1)
    End Sub

    Public Sub PutText(ByRef value As Object, ByVal count As Integer, ByVal position As Integer, ByVal format As TextFormat)
        PutString(value, count, position, format, Latin1)
    End Sub

    Public Sub GetUnicodeText(ByRef value As Object, ByVal count As Integer, ByVal position As Integer, ByVal format As TextFormat)
        value = GetString(count, position, format, Encoding.Unicode)
    End Sub

    Public Sub PutUnicodeText(ByRef value As Object, ByVal count As Integer, ByVal position As Integer, ByVal format As TextFormat)
        PutString(value, count, position, format, Encoding.Unicode)
    End Sub

    Private Function Failed(ByVal kind As FailureType, ByVal text As String) As Exception
        failure = kind
        description = text
        Return New Exception(text)
    End Function

    Private Function Attempt(ByVal kind As FailureType, ByVal work As Func(Of Object)) As Object
        Try
            Return work()
        Catch ex As Exception
            Throw Failed(kind, ex.Message)
        End Try
    End Function

    Private Sub Attempt(ByVal kind As FailureType, ByVal work As Action)
        Attempt(kind, Function()
                          work()
                          Return Nothing
                      End Function)
    End Sub

    Private Sub MoveTo(ByVal position As Integer)
        If position >= 0 Then stream.Position = position
    End Sub

    Private Function Take(ByVal size As Integer) As Byte()
        Take = reader.ReadBytes(size)
        If Take.Length < size Then Throw New EndOfStreamException()
    End Function

    Private Function GetValues(ByVal value As Object, ByVal count As Integer, ByVal position As Integer, ByVal read As Func(Of Object)) As Object
        Return Attempt(FailureType.FailureRead, Function()
                                                   MoveTo(position)
                                                   If Not TypeOf value Is Array Then Return read()
                                                   For i As Integer = 0 To If(count < 0, value.Length, count) - 1
                                                       value.SetValue(read(), i)
                                                   Next
                                                   Return value
                                               End Function)
    End Function

    Private Sub PutValues(ByVal value As Object, ByVal count As Integer, ByVal position As Integer, ByVal write As Action(Of Object))
        Attempt(FailureType.FailureWrite, Sub()
                                              MoveTo(position)
                                              Dim start As Long = stream.Position
                                              If TypeOf value Is Array Then
                                                  For i As Integer = 0 To If(count < 0, value.Length, count) - 1
                                                      write(value(i))
                                                  Next
                                              Else
                                                  write(value)
                                              End If
                                              written += stream.Position - start
                                          End Sub)
    End Sub

    ''' <summary>
    ''' Fixed length: always count characters, zero-padded. Zero terminated: at most count
    ''' characters, then a zero character if fewer. Word or byte prefixed: the length first.
    ''' </summary>
    Private Function GetString(ByVal count As Integer, ByVal position As Integer, ByVal format As TextFormat, ByVal encoding As Encoding) As String
        Return Attempt(FailureType.FailureRead, Function()
                                                   Dim size As Integer = encoding.GetByteCount(" ")
                                                   Dim data As New List(Of Byte)
                                                   MoveTo(position)
                                                   Select Case format
                                                       Case TextFormat.FormatWordPrefixed : count = reader.ReadInt16()
                                                       Case TextFormat.FormatBytePrefixed : count = reader.ReadByte()
                                                       Case TextFormat.FormatZeroTerminated
                                                           Do While data.Count < count * size
                                                               Dim unit() As Byte = Take(size)
                                                               If Array.TrueForAll(unit, Function(b) b = 0) Then Exit Do
                                                               data.AddRange(unit)
                                                           Loop
                                                           Return encoding.GetString(data.ToArray())
                                                   End Select
                                                   Return encoding.GetString(Take(count * size)).TrimEnd(ChrW(0))
                                               End Function)
    End Function

    Private Sub PutString(ByVal text As String, ByVal count As Integer, ByVal position As Integer, ByVal format As TextFormat, ByVal encoding As Encoding)
        Dim size As Integer = encoding.GetByteCount(" ")
        text = Left(text, count)
        Dim data() As Byte = encoding.GetBytes(text)
        Select Case format
            Case TextFormat.FormatFixedLength : ReDim Preserve data(count * size - 1)
            Case TextFormat.FormatZeroTerminated : If text.Length < count Then ReDim Preserve data(data.Length + size - 1)
            Case TextFormat.FormatWordPrefixed : data = BitConverter.GetBytes(CShort(text.Length)).Concat(data).ToArray()
            Case TextFormat.FormatBytePrefixed : data = {CByte(text.Length)}.Concat(data).ToArray()
        End Select
        PutByte(data, -1, position)
    End Sub

    ''' <summary>
    ''' A variant carries its own type: whether it is an array, then the TypeCode of the value or of
    ''' the elements, then the value, or the array's length and each element as a variant.
    ''' </summary>
    Private Sub WriteVariant(ByVal value As Object)
        Dim items As Array = TryCast(value, Array)
        writer.Write(items IsNot Nothing)
        If items IsNot Nothing Then
            writer.Write(CByte(Type.GetTypeCode(items.GetType().GetElementType())))
            writer.Write(items.Length)
            For Each item As Object In items
                WriteVariant(item)
            Next
            Exit Sub
        End If
        writer.Write(CByte(Convert.GetTypeCode(value)))
        If TypeOf value Is Date Then
            writer.Write(CDate(value).ToBinary())
        ElseIf value IsNot Nothing Then
            ' late bound, so the writer's overload for the value's own type is taken
            writer.Write(value)
        End If
    End Sub

    Private Function ReadVariant() As Object
        Dim holdsArray As Boolean = reader.ReadBoolean()
        Dim code As TypeCode = reader.ReadByte()
        If holdsArray Then
            Dim items As Array = Array.CreateInstance(Type.GetType("System." & code.ToString()), reader.ReadInt32())
            For i As Integer = 0 To items.Length - 1
                items.SetValue(ReadVariant(), i)
            Next
            Return items
        End If
        Select Case code
            Case TypeCode.Empty : Return Nothing
            Case TypeCode.DateTime : Return Date.FromBinary(reader.ReadInt64())
        End Select
        ' BinaryReader has a Read member named after each other TypeCode that a variant holds.
        Return CallByName(reader, "Read" & code.ToString(), CallType.Method)
    End Function
End Class

' The name 002_ZIP creates the class under.
Public Class IXFileClass
    Inherits IXFile
End Class
