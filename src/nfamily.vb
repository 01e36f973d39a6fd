''' <summary>
''' Fills the f4, f5 and charity tables and the f6 table of the form's two DataSets when the form
''' loads, then refreshes the report viewer so it shows that data.
''' </summary>
Public Class nfamily

    Private Sub nfamily_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.f4TableAdapter.Fill(Me.DataSet1.f4)

        Me.f5TableAdapter.Fill(Me.DataSet1.f5)

        Me.charityTableAdapter.Fill(Me.DataSet1.charity)

        Me.f6TableAdapter.Fill(Me.f_family_dataset.f6)

        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
