' Tests drive the ZIP.ZIP form through its menu items against real archives built in a temporary
' folder, then check the listed entry names and the entries that a standard zip reader finds in
' the resulting files. The helper Loaded resets the shared state in ZIP.core and then loads a
' three-entry archive, so most tests begin from the same working copy. Answers is created with the
' file paths that the dialogs opened by the clicks should receive, in order. Answers also collects
' the messages the form shows.
Imports System.IO.Compression

Public Class ZipTests
    ''' <summary>
    ''' xUnit creates a new instance of the class for each test, so every test gets its own random
    ''' folder and archives from different tests never collide.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    ' A file stream that can't seek, so that ZipArchive writes a data descriptor after each entry.
    Private Class Unseekable
        Inherits FileStream
        Public Sub New(ByVal file As String)
            MyBase.New(file, FileMode.Create)
        End Sub
        Public Overrides ReadOnly Property CanSeek As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

    ' An archive of the named entries, each holding its name's text; with descriptors, each entry's
    ' data is followed by a data descriptor.
    Private Function Archive(ByVal name As String, ByVal descriptors As Boolean, ParamArray entries() As String) As String
        Dim file As String = Path.Combine(folder, name)
        ' The ZipArchive disposes the stream it is given, and it writes the central directory only
        ' on disposal, so the file is complete only after this Using block ends.
        Using zip As New ZipArchive(If(descriptors, New Unseekable(file), New FileStream(file, FileMode.Create)), ZipArchiveMode.Create)
            For Each entry As String In entries
                ' In Create mode only one entry can be open at a time, so each writer is closed
                ' before the next CreateEntry.
                Using writer As New StreamWriter(zip.CreateEntry(entry).Open())
                    writer.Write("content of " & entry)
                End Using
            Next
        End Using
        Return file
    End Function

    ' Each entry of the archive as "name=content", as a standard zip reader sees it.
    Private Shared Function Contents(ByVal file As String) As String()
        Using zip As ZipArchive = ZipFile.OpenRead(file)
            ' ToArray runs the lazy Select while the archive is still open; returning the query
            ' itself would read from a disposed archive.
            Return zip.Entries.Select(Function(entry) entry.FullName & "=" & New StreamReader(entry.Open()).ReadToEnd()).ToArray()
        End Using
    End Function

    Private Shared Function Listed(ByVal form As ZIP.ZIP) As String()
        Return form.List1.Items.Cast(Of String)().ToArray()
    End Function

    Private Function Loaded() As ZIP.ZIP
        ' Behind the licence check: a new IXFile in ixf and nothing loaded, then Load of an archive.
        Dim form As New ZIP.ZIP
        ' ixf and filename are shared through ZIP.core, so each test resets them before it loads
        ' anything.
        ZIP.core.ixf = New IXFLIB.IXFileClass
        ZIP.core.filename = ""
        ' This archive is written with data descriptors, so loading it shows that the form reads
        ' entries whose sizes follow their data.
        Using New Answers(Archive("abc.zip", True, "a.txt", "b.txt", "c.txt"))
            Answers.Click(form.Select1)
        End Using
        Return form
    End Function

    <Fact>
    Public Sub StartStopsAtTheLicenceCheckAndCloses()
        Dim form As New ZIP.ZIP
        Using answers As New Answers()
            form.Show()
            Assert.Equal({"ZIP manager: IXFile method failed on license verification." & vbLf & vbLf & "The IXFLIB stand-in can verify no licence key."}, answers.Messages)
        End Using
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub LoadListsTheEntries()
        Dim form As ZIP.ZIP = Loaded()
        Assert.Equal({"a.txt", "b.txt", "c.txt"}, Listed(form))
        ' Loading copies the chosen archive byte for byte to a working file, and core.filename
        ' names that copy rather than the original.
        Assert.Equal(File.ReadAllBytes(Path.Combine(folder, "abc.zip")), File.ReadAllBytes(ZIP.core.filename))
        ' a name that is not ASCII is stored in UTF-8
        Using New Answers(Archive("utf8.zip", False, "déjà vu.txt"))
            Answers.Click(form.Select1)
        End Using
        Assert.Equal({"déjà vu.txt"}, Listed(form))
    End Sub

    <Fact>
    Public Sub AddAppendsTheOtherArchive()
        Dim form As ZIP.ZIP = Loaded()
        Using New Answers(Archive("de.zip", False, "d.txt", "dir/e.txt"))
            Answers.Click(form.Add1)
        End Using
        Assert.Equal({"a.txt", "b.txt", "c.txt", "d.txt", "dir/e.txt"}, Listed(form))
    End Sub

    <Fact>
    Public Sub ExtractWritesTheSelectedEntries()
        Dim form As ZIP.ZIP = Loaded()
        ' Indices 0 and 2 pick a.txt and c.txt, leaving b.txt unselected.
        form.List1.SetSelected(0, True)
        form.List1.SetSelected(2, True)
        Dim target As String = Path.Combine(folder, "ac.zip")
        Using New Answers(target)
            Answers.Click(form.Extract1)
        End Using
        Assert.Equal({"a.txt=content of a.txt", "c.txt=content of c.txt"}, Contents(target))
        ' Extracting copies the entries out and leaves all three in the working copy.
        Assert.Equal(3, Contents(ZIP.core.filename).Length)
    End Sub

    <Fact>
    Public Sub DeleteLeavesTheOtherEntries()
        Dim form As ZIP.ZIP = Loaded()
        form.List1.SetSelected(1, True)
        ' Delete opens no dialog, so no paths are needed.
        Answers.Click(form.Delete1)
        Assert.Equal({"a.txt", "c.txt"}, Listed(form))
        Assert.Equal({"a.txt=content of a.txt", "c.txt=content of c.txt"}, Contents(ZIP.core.filename))
    End Sub

    <Fact>
    Public Sub SaveAsWritesEveryEntry()
        Dim form As ZIP.ZIP = Loaded()
        Dim target As String = Path.Combine(folder, "saved.zip")
        ' The first path answers the Add dialog and the second answers the Save dialog.
        Using New Answers(Archive("d.zip", False, "d.txt"), target)
            Answers.Click(form.Add1)
            Answers.Click(form.Save1)
        End Using
        Assert.Equal({"a.txt=content of a.txt", "b.txt=content of b.txt", "c.txt=content of c.txt", "d.txt=content of d.txt"}, Contents(target))
    End Sub

    <Fact>
    Public Sub ClosingDeletesTheWorkingCopy()
        Dim form As ZIP.ZIP = Loaded()
        Dim copy As String = ZIP.core.filename
        ' A form never shown has no window, and closing it would raise no Closed event.
        Dim window As IntPtr = form.Handle
        Assert.True(File.Exists(copy))
        Answers.Click(form.Exit1)
        Assert.False(File.Exists(copy))
    End Sub

    <Fact>
    Public Sub MistakesAreReported()
        Dim form As New ZIP.ZIP
        ZIP.core.ixf = New IXFLIB.IXFileClass
        ZIP.core.filename = ""
        Dim text As String = Path.Combine(folder, "text.zip")
        File.WriteAllText(text, "no archive")
        ' Across these clicks only one of the two Selects reports a failure. The form must end
        ' with nothing loaded, so the final Save is refused.
        Using answers As New Answers(Archive("a.zip", False, "a.txt"), text)
            Answers.Click(form.Add1)
            Answers.Click(form.Select1)
            Answers.Click(form.Select1)
            Answers.Click(form.Save1)
            Assert.Equal({"ZIP manager: Please select source archive first",
                "ZIP manager: " & text & " is not a ZIP archive.",
                "ZIP manager: Please select source archive first"}, answers.Messages)
        End Using
        Assert.Empty(form.List1.Items)
    End Sub
End Class
