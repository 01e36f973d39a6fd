<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_family
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim reportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim reportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.F4BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New charityApplication.DataSet1()
        Me.F5BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.F4BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.F5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.F4BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.f4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.f4TableAdapter = New charityApplication.DataSet1TableAdapters.f4TableAdapter()
        Me.F5TableAdapter = New charityApplication.DataSet1TableAdapters.f5TableAdapter()
        Me.CharityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CharityTableAdapter = New charityApplication.DataSet1TableAdapters.charityTableAdapter()
        Me.CharityBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CharityBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CharityBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.F4BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F5BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F4BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F4BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CharityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CharityBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CharityBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CharityBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'F4BindingSource3
        '
        Me.F4BindingSource3.DataMember = "f4"
        Me.F4BindingSource3.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'F5BindingSource1
        '
        Me.F5BindingSource1.DataMember = "f5"
        Me.F5BindingSource1.DataSource = Me.DataSet1
        '
        'F4BindingSource1
        '
        Me.F4BindingSource1.DataMember = "f4"
        Me.F4BindingSource1.DataSource = Me.DataSet1BindingSource
        '
        'DataSet1BindingSource
        '
        Me.DataSet1BindingSource.DataSource = Me.DataSet1
        Me.DataSet1BindingSource.Position = 0
        '
        'F5BindingSource
        '
        Me.F5BindingSource.DataMember = "f5"
        Me.F5BindingSource.DataSource = Me.DataSet1BindingSource
        '
        'F4BindingSource2
        '
        Me.F4BindingSource2.DataMember = "f4"
        Me.F4BindingSource2.DataSource = Me.DataSet1BindingSource
        '
        'f4BindingSource
        '
        Me.f4BindingSource.DataMember = "f4"
        Me.f4BindingSource.DataSource = Me.DataSet1
        '
        'f4TableAdapter
        '
        Me.f4TableAdapter.ClearBeforeFill = True
        '
        'F5TableAdapter
        '
        Me.F5TableAdapter.ClearBeforeFill = True
        '
        'CharityBindingSource
        '
        Me.CharityBindingSource.DataMember = "charity"
        Me.CharityBindingSource.DataSource = Me.DataSet1BindingSource
        '
        'CharityTableAdapter
        '
        Me.CharityTableAdapter.ClearBeforeFill = True
        '
        'CharityBindingSource1
        '
        Me.CharityBindingSource1.DataMember = "charity"
        Me.CharityBindingSource1.DataSource = Me.DataSet1BindingSource
        '
        'CharityBindingSource2
        '
        Me.CharityBindingSource2.DataMember = "charity"
        Me.CharityBindingSource2.DataSource = Me.DataSet1
        '
        'CharityBindingSource3
        '
        Me.CharityBindingSource3.DataMember = "charity"
        Me.CharityBindingSource3.DataSource = Me.DataSet1BindingSource
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1_f4"
        ReportDataSource1.Value = Me.F4BindingSource3
        reportDataSource2.Name = "DataSet1_f5"
        reportDataSource2.Value = Me.F5BindingSource1
        reportDataSource3.Name = "DataSet1_charity"
        reportDataSource3.Value = Me.CharityBindingSource2
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(reportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "charityApplication.Reportforfamily.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(739, 339)
        Me.ReportViewer1.TabIndex = 0
        '
        'f_family
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(739, 339)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "f_family"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "تقرير مفصل ببيانات اسرة"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.F4BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F5BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F4BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F4BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CharityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CharityBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CharityBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CharityBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataSet1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents f4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As charityApplication.DataSet1
    Friend WithEvents f4TableAdapter As charityApplication.DataSet1TableAdapters.f4TableAdapter
    Friend WithEvents F4BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents F5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents F5TableAdapter As charityApplication.DataSet1TableAdapters.f5TableAdapter
    Friend WithEvents F4BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents F4BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents F5BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CharityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CharityTableAdapter As charityApplication.DataSet1TableAdapters.charityTableAdapter
    Friend WithEvents CharityBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents CharityBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CharityBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
