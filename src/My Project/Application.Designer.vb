Namespace My

    Partial Friend Class MyApplication

        '- Starts the program on Form1
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.PlaylistMaker.Form1
        End Sub
    End Class
End Namespace
