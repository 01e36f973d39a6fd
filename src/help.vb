''' <summary>
''' Shows a window whose only action, Button2, closes it.
''' </summary>
Public Class help

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
