''' <summary>
''' On form load, fills three dataset tables through their table adapters, then refreshes the report
''' viewer.
''' </summary>
Public Class f_family

    Private Sub r_family_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.CharityTableAdapter.Fill(Me.DataSet1.charity)
        Me.F5TableAdapter.Fill(Me.DataSet1.f5)
        Me.f4TableAdapter.Fill(Me.DataSet1.f4)

        ' Refreshing last means the viewer renders only after all three fills have finished.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
