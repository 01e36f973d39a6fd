' Stand-in for Microsoft.Reporting.WinForms, the report renderer, which no registry serves here.
' Only the members that the report forms use are here. RefreshReport does not lay out the report
' definition: it shows the rows of each data source handed to it as a read-only table under its
' name, or, where the program holds no embedded resource of the ReportEmbeddedResource name, that
' error in place of the report.
Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collections.ObjectModel.Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportViewer
        Inherits Panel

        Public ReadOnly Property LocalReport As New LocalReport()

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Sub RefreshReport()
            Controls.Clear()
            If GetType(ReportViewer).Assembly.GetManifestResourceStream(LocalReport.ReportEmbeddedResource) Is Nothing Then
                Controls.Add(New Label With {.Dock = DockStyle.Fill, .Text = "The report definition '" &
                                             LocalReport.ReportEmbeddedResource & "' is not embedded in the program."})
                Return
            End If
            ' Docked to the top in reverse order, so the first data source stands first.
            For Each source As ReportDataSource In LocalReport.DataSources.Reverse()
                Controls.Add(New DataGridView With {.Dock = DockStyle.Top, .ReadOnly = True, .DataSource = source.Value,
                                                    .AllowUserToAddRows = False})
                Controls.Add(New Label With {.Dock = DockStyle.Top, .Text = source.Name})
            Next
        End Sub
    End Class
End Namespace
