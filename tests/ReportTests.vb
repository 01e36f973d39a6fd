Imports charityApplication
Imports Microsoft.Reporting.WinForms

''' <summary>
''' Report tests share the rows seeded in the constructor: two families, one member and one grant
''' (both of F1), and the charity name.
''' </summary>
Public Class ReportTests
    Inherits ProgramFixture

    Public Sub New()
        ' The charity row already exists in a file made from the schema, so only its name is
        ' updated.
        Query("update charity set name = 'جمعية الخير';" &
              "insert into family_info (f_code, paterfamilias, f_poverty, f_supervisor) values ('F1', 'أحمد', 'متوسطة', 'سالم');" &
              "insert into family_info (f_code, paterfamilias, f_poverty, f_supervisor) values ('F2', 'محمود', 'شديدة', 'خالد');" &
              "insert into family_persons (p_serial, f_code, p_name) values ('P1', 'F1', 'سارة');" &
              "insert into subsidies (s_id, f_code, s_value) values ('1', 'F1', '100')")
    End Sub

    ''' <summary>Opens the report panel from main's menu and clicks one of its buttons.</summary>
    Private Function OpenReport(Of T As Form)(ByVal pick As Func(Of familyreport, Button)) As T
        Dim panel As familyreport = Open(Of familyreport)(StartMain(31).تقرير1ToolStripMenuItem)
        Click(pick(panel))
        ' No message box may appear while the report form loads its data.
        Assert.Empty(Messages)
        Return Forms.main.MdiChildren.OfType(Of T)().Single()
    End Function

    ''' <summary>The names over the tables that the viewer shows, in order.</summary>
    Private Shared Function Shown(ByVal viewer As ReportViewer) As String()
        ' RefreshReport walks the sources in reverse, adding each source's grid and then its
        ' label, so the controls hold the last source's label first. Reversing them gives the
        ' sources' own order.
        Return viewer.Controls.OfType(Of Label)().Reverse().Select(Function(l) l.Text).ToArray()
    End Function

    Private Shared Function Codes(ByVal table As DataTable) As String()
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("f_code"))).ToArray()
    End Function

    <Fact>
    Public Sub FamilyReportShowsFamiliesWithMembersAndGrants()
        Dim report As f_family = OpenReport(Of f_family)(Function(p) p.Button1)
        ' Each table holds one row, since only F1 has a member and a grant.
        Assert.Equal({1, 1, 1}, {report.DataSet1.f4.Count, report.DataSet1.f5.Count, report.DataSet1.charity.Count})
        Assert.Equal("سارة", report.DataSet1.f4(0).p_name)
        Assert.Equal("100", report.DataSet1.f5(0).s_value)
        Assert.Equal("جمعية الخير", report.DataSet1.charity(0).name)
        Assert.Equal({"DataSet1_f4", "DataSet1_f5", "DataSet1_charity"}, Shown(report.ReportViewer1))
    End Sub

    <Fact>
    Public Sub NeedReportListsFamiliesByNeedLevel()
        Dim report As nfamily = OpenReport(Of nfamily)(Function(p) p.Button3)
        ' F2 comes before F1 in the order the report's data gives, with the charity row alongside.
        Assert.Equal({"F2", "F1"}, Codes(report.f_family_dataset.f6))
        Assert.Equal(1, report.DataSet1.charity.Count)
        Assert.Equal({"f_family_dataset_f6", "DataSet1_charity"}, Shown(report.ReportViewer1))
    End Sub

    <Fact>
    Public Sub SupervisorReportListsFamiliesBySupervisorOnceEach()
        Dim report As re_supervisor = OpenReport(Of re_supervisor)(Function(p) p.Button4)
        Assert.Equal({"F2", "F1"}, Codes(report.DataSet2.f7))
        Assert.Equal(1, report.DataSet2.charity.Count)
        ' Four labels mean the viewer was handed four data sources.
        Assert.Equal(4, Shown(report.ReportViewer1).Length)
    End Sub

    <Fact>
    Public Sub EveryReportDefinitionIsEmbedded()
        ' The forms are built without being shown. Each viewer names a definition that must be
        ' found among the manifest resources of the assembly that holds main.
        For Each viewer As ReportViewer In {New f_family().ReportViewer1, New nfamily().ReportViewer1, New re_supervisor().ReportViewer1}
            Assert.NotNull(GetType(main).Assembly.GetManifestResourceStream(viewer.LocalReport.ReportEmbeddedResource))
        Next
    End Sub
End Class
