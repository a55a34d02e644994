Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Hangman.FrmHangman
        End Sub
    End Class
End Namespace
