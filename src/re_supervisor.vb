''' <summary>
''' On load, fills DataSet2's f7 and charity tables through their table adapters, then refreshes
''' ReportViewer1.
''' </summary>
Public Class re_supervisor


    Private Sub re_supervisor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.f7TableAdapter.Fill(Me.DataSet2.f7)
        Me.charityTableAdapter.Fill(Me.DataSet2.charity)
        Me.charityTableAdapter.Fill(Me.DataSet2.charity)
        Me.f7TableAdapter.Fill(Me.DataSet2.f7)


        ' Refresh comes after the fills, so the report reads tables that are already populated.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
