Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.charityApplication.main
        End Sub
    End Class
End Namespace
