' Keeps a three-column history list that survives between sessions in a text file. Loading splits
' each file line into an item and two subitems, while closing escapes every item and writes it
' back over the file. Escape and Unescape must stay inverse so both directions agree on the "="
' separator.
Imports System.IO

Public Class History
    Public myCoolFile As String = "C:\Temp\History.txt"

    Public Sub History_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' This constructor replaces the file's old contents, and any failure while saving is
            ' ignored.
            Dim myWriter As StreamWriter = New StreamWriter(myCoolFile)
            For Each item As ListViewItem In ListView1.Items
                ' Fields are joined with "=", the same separator History_Load splits on, so one
                ' item gives one line; Escape keeps a field's own "=" from being taken for it.
                myWriter.WriteLine(Escape(item.Text) & "=" & Escape(item.SubItems(1).Text) & "=" & Escape(item.SubItems(2).Text))
            Next
            myWriter.Close()
        Catch ex As Exception
        End Try

    End Sub
    Private Sub History_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If File.Exists(myCoolFile) Then
            Dim Arr() As String = File.ReadAllLines(myCoolFile)
            For Each itm As String In Arr
                ' Escaped fields hold no "=", so each saved line splits into exactly three parts.
                Dim dataitems = itm.Split("="c)
                Dim myitm As New ListViewItem(Unescape(dataitems(0)))
                myitm.SubItems.Add(Unescape(dataitems(1)))
                myitm.SubItems.Add(Unescape(dataitems(2)))
                ListView1.Items.Add(myitm)

            Next
        Else
            My.Computer.FileSystem.OpenTextFileWriter(myCoolFile, False).Close()

        End If
    End Sub

    Private Sub History_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        With ListView1
            ' The columns share the width 1:2:1, so a 400-pixel list gives 100, 200 and 100.
            .Columns(0).Width = CInt(.Width * 0.25)
            .Columns(1).Width = CInt(.Width * 0.5)
            .Columns(2).Width = CInt(.Width * 0.25)


        End With

    End Sub

    ' "%" and "=" in a field are written as "%25" and "%3D".
    Private Shared Function Escape(text As String) As String
        Return text.Replace("%", "%25").Replace("=", "%3D")
    End Function

    Private Shared Function Unescape(text As String) As String
        ' "%3D" is restored before "%25", so a literal "%3D", saved as "%253D", comes back
        ' unchanged.
        Return text.Replace("%3D", "=").Replace("%25", "%")
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only the list is emptied here, and the file becomes empty when the form next closes.
        ListView1.Items.Clear()
    End Sub
End Class
