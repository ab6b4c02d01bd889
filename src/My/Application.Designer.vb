Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TextHexDecoder.History
        End Sub
    End Class
End Namespace
