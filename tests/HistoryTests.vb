''' <summary>
''' Tests for the History form, run against a randomly named temp folder that each test instance
''' creates and Dispose deletes. Open points a form at that folder's history file before showing it,
''' so loading reads that file. List and Rows read the list view back, joining each row's subitem
''' texts with "=" to match the file's line format. The tests cover starting the built program,
''' loading, clearing, saving on close and column sizing.
''' </summary>
Public Class HistoryTests
    Implements IDisposable

    ''' <summary>
    ''' The random folder name keeps test instances from sharing a history file.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    Private ReadOnly historyFile As String = Path.Combine(folder, "history.txt")

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

    Private Function Open() As History
        ' The path must be set before Show, because loading happens when the form is shown.
        Dim form As New History With {.myCoolFile = historyFile}
        form.Show()
        Return form
    End Function

    Private Shared Function List(form As History) As ListView
        Return CType(form.Controls("ListView1"), ListView)
    End Function

    ''' <summary>
    ''' A row with subitems ab, 6162 and a date becomes "ab=6162=" followed by the date, so rows can
    ''' be compared with file lines.
    ''' </summary>
    Private Shared Function Rows(form As History) As String()
        Return List(form).Items.Cast(Of ListViewItem)().Select(
            Function(item) String.Join("=", item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToArray()
    End Function

    <Fact>
    Public Sub StartOpensHistoryWindow()
        Dim workDir = Directory.CreateDirectory(Path.Combine(folder, "run")).FullName
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TextHexDecoder.exe") & """") With {.WorkingDirectory = workDir, .UseShellExecute = False}
        Using program = Process.Start(info)
            Try
                ' On a Unix host this string is not rooted, so Path.Combine keeps it as a single
                ' file name with backslashes inside workDir.
                Dim created = Path.Combine(workDir, "C:\Temp\History.txt")
                Dim deadline = DateTime.Now.AddSeconds(60)
                ' Polls every 200 ms and stops when the file appears, the process exits, or 60
                ' seconds pass.
                Do Until File.Exists(created) OrElse program.HasExited OrElse DateTime.Now > deadline
                    Threading.Thread.Sleep(200)
                Loop
                ' The extra second lets a crash that follows file creation show up in HasExited.
                Threading.Thread.Sleep(1000)
                Assert.False(program.HasExited)
                Assert.Empty(File.ReadAllLines(created))
            Finally
                ' This sits in Finally so a failed assertion still stops the process.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub LoadShowsOneRowPerLineAndCreatesMissingFile()
        Using form = Open()
            Assert.Empty(Rows(form))
            Assert.Empty(File.ReadAllLines(historyFile))
        End Using

        File.WriteAllLines(historyFile, {"ab=6162=2026-01-01", "cd=6364=2026-01-02"})
        Using form = Open()
            Assert.Equal({"ab=6162=2026-01-01", "cd=6364=2026-01-02"}, Rows(form))
            Assert.Equal({"Input", "Output", "Date"}, List(form).Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Text))
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesListButNotFile()
        File.WriteAllLines(historyFile, {"ab=6162=2026-01-01"})
        Using form = Open()
            ' Clicking Button1 empties the list, but the file is only rewritten on close.
            CType(form.Controls("Button1"), Button).PerformClick()
            Assert.Empty(Rows(form))
            Assert.Equal({"ab=6162=2026-01-01"}, File.ReadAllLines(historyFile))
        End Using
    End Sub

    <Fact>
    Public Sub CloseSavesRowsAndNeverFails()
        File.WriteAllLines(historyFile, {"ab=6162=2026-01-01"})
        Dim form = Open()
        List(form).Items.Add(New ListViewItem({"cd", "6364", "2026-01-02"}))
        form.Close()
        Assert.Equal({"ab=6162=2026-01-01", "cd=6364=2026-01-02"}, File.ReadAllLines(historyFile))
        Using reopened = Open()
            Assert.Equal({"ab=6162=2026-01-01", "cd=6364=2026-01-02"}, Rows(reopened))
        End Using

        form = Open()
        ' The input contains "=", yet the reopened third row still has the three fields, so saving
        ' and loading must not split on that character.
        List(form).Items.Add(New ListViewItem({"a=b", "613d62", "2026-01-03"}))
        form.Close()
        Using reopened = Open()
            Assert.Equal({"a=b", "613d62", "2026-01-03"}, List(reopened).Items(2).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))
        End Using

        form = Open()
        ' Clearing and then closing writes an empty file.
        CType(form.Controls("Button1"), Button).PerformClick()
        form.Close()
        Assert.Empty(File.ReadAllLines(historyFile))

        form = Open()
        ' This path is inside a folder that does not exist, and closing must still dispose the
        ' form without throwing.
        form.myCoolFile = Path.Combine(folder, "missing", "history.txt")
        form.Close()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub ResizeSplitsColumnsQuarterHalfQuarter()
        Using form = Open()
            ' A width change triggers resizing. For a list 400 wide, the expected column widths
            ' are 100, 200 and 100.
            form.Width += 200
            Dim width = List(form).Width
            Assert.Equal({CInt(width * 0.25), CInt(width * 0.5), CInt(width * 0.25)}, List(form).Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Width))
        End Using
    End Sub
End Class
