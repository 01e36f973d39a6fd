''' <summary>
''' Opens each report inside the main window that holds this panel.
''' </summary>
Public Class familyreport

    ''' <summary>
    ''' MdiParent is set before each Show, so the report opens as a child window beside this panel.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        f_family.MdiParent = Me.MdiParent
        f_family.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        nfamily.MdiParent = Me.MdiParent
        nfamily.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        re_supervisor.MdiParent = Me.MdiParent
        re_supervisor.Show()
    End Sub

    ''' <summary>
    ''' Closing this panel leaves its reports open, because their parent is the main window.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
