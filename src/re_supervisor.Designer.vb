<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class re_supervisor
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.f7BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2 = New charityApplication.DataSet2()
        Me.charityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.f7TableAdapter = New charityApplication.DataSet2TableAdapters.f7TableAdapter()
        Me.charityTableAdapter = New charityApplication.DataSet2TableAdapters.charityTableAdapter()
        Me.DataSet2BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.F7BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CharityBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CharityBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New charityApplication.DataSet1()
        Me.CharityBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CharityTableAdapter1 = New charityApplication.DataSet1TableAdapters.charityTableAdapter()
        Me.f4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.f4TableAdapter = New charityApplication.DataSet1TableAdapters.f4TableAdapter()
        Me.f5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.f5TableAdapter = New charityApplication.DataSet1TableAdapters.f5TableAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.f7BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.charityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F7BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CharityBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CharityBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CharityBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'f7BindingSource
        '
        Me.f7BindingSource.DataMember = "f7"
        Me.f7BindingSource.DataSource = Me.DataSet2
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "DataSet2"
        Me.DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'charityBindingSource
        '
        Me.charityBindingSource.DataMember = "charity"
        Me.charityBindingSource.DataSource = Me.DataSet2
        '
        'DataSet2BindingSource
        '
        Me.DataSet2BindingSource.DataSource = Me.DataSet2
        Me.DataSet2BindingSource.Position = 0
        '
        'f7TableAdapter
        '
        Me.f7TableAdapter.ClearBeforeFill = True
        '
        'charityTableAdapter
        '
        Me.charityTableAdapter.ClearBeforeFill = True
        '
        'DataSet2BindingSource1
        '
        Me.DataSet2BindingSource1.DataSource = Me.DataSet2
        Me.DataSet2BindingSource1.Position = 0
        '
        'DataSet2BindingSource2
        '
        Me.DataSet2BindingSource2.DataSource = Me.DataSet2
        Me.DataSet2BindingSource2.Position = 0
        '
        'DataSet2BindingSource3
        '
        Me.DataSet2BindingSource3.DataSource = Me.DataSet2
        Me.DataSet2BindingSource3.Position = 0
        '
        'DataSet2BindingSource4
        '
        Me.DataSet2BindingSource4.DataSource = Me.DataSet2
        Me.DataSet2BindingSource4.Position = 0
        '
        'F7BindingSource1
        '
        Me.F7BindingSource1.DataMember = "f7"
        Me.F7BindingSource1.DataSource = Me.DataSet2BindingSource
        '
        'CharityBindingSource1
        '
        Me.CharityBindingSource1.DataMember = "charity"
        Me.CharityBindingSource1.DataSource = Me.DataSet2BindingSource
        '
        'CharityBindingSource2
        '
        Me.CharityBindingSource2.DataMember = "charity"
        Me.CharityBindingSource2.DataSource = Me.DataSet1BindingSource
        '
        'DataSet1BindingSource
        '
        Me.DataSet1BindingSource.DataSource = Me.DataSet1
        Me.DataSet1BindingSource.Position = 0
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CharityBindingSource3
        '
        Me.CharityBindingSource3.DataMember = "charity"
        Me.CharityBindingSource3.DataSource = Me.DataSet1BindingSource
        '
        'CharityTableAdapter1
        '
        Me.CharityTableAdapter1.ClearBeforeFill = True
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
        'f5BindingSource
        '
        Me.f5BindingSource.DataMember = "f5"
        Me.f5BindingSource.DataSource = Me.DataSet1
        '
        'f5TableAdapter
        '
        Me.f5TableAdapter.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet2_f7"
        ReportDataSource1.Value = Me.f7BindingSource
        ReportDataSource2.Name = "DataSet2_charity"
        ReportDataSource2.Value = Me.charityBindingSource
        ReportDataSource3.Name = "DataSet1_charity"
        ReportDataSource3.Value = Me.charityBindingSource
        ReportDataSource4.Name = "DataSet1_f7"
        ReportDataSource4.Value = Me.f7BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "charityApplication.rsupervisor.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(540, 273)
        Me.ReportViewer1.TabIndex = 0
        '
        're_supervisor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 273)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "re_supervisor"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "تقرير عن احد المشرفين"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.f7BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.charityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F7BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CharityBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CharityBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CharityBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents f7BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet2 As charityApplication.DataSet2
    Friend WithEvents charityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents f7TableAdapter As charityApplication.DataSet2TableAdapters.f7TableAdapter
    Friend WithEvents charityTableAdapter As charityApplication.DataSet2TableAdapters.charityTableAdapter
    Friend WithEvents DataSet1 As charityApplication.DataSet1
    Friend WithEvents DataSet2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet2BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet2BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet2BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet2BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents F7BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CharityBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CharityBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents CharityTableAdapter1 As charityApplication.DataSet1TableAdapters.charityTableAdapter
    Friend WithEvents CharityBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents f4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents f5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents f4TableAdapter As charityApplication.DataSet1TableAdapters.f4TableAdapter
    Friend WithEvents f5TableAdapter As charityApplication.DataSet1TableAdapters.f5TableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
