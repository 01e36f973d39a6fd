<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class nfamily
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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.f6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.f_family_dataset = New charityApplication.f_family_dataset
        Me.charityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New charityApplication.DataSet1
        Me.f6TableAdapter = New charityApplication.f_family_datasetTableAdapters.f6TableAdapter
        Me.f4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.f4TableAdapter = New charityApplication.DataSet1TableAdapters.f4TableAdapter
        Me.f5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.f5TableAdapter = New charityApplication.DataSet1TableAdapters.f5TableAdapter
        Me.charityTableAdapter = New charityApplication.DataSet1TableAdapters.charityTableAdapter
        Me.CharityBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        CType(Me.f6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f_family_dataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.charityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.f5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CharityBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'f6BindingSource
        '
        Me.f6BindingSource.DataMember = "f6"
        Me.f6BindingSource.DataSource = Me.f_family_dataset
        '
        'f_family_dataset
        '
        Me.f_family_dataset.DataSetName = "f_family_dataset"
        Me.f_family_dataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'charityBindingSource
        '
        Me.charityBindingSource.DataMember = "charity"
        Me.charityBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'f6TableAdapter
        '
        Me.f6TableAdapter.ClearBeforeFill = True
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
        'charityTableAdapter
        '
        Me.charityTableAdapter.ClearBeforeFill = True
        '
        'CharityBindingSource1
        '
        Me.CharityBindingSource1.DataMember = "charity"
        Me.CharityBindingSource1.DataSource = Me.DataSet1
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "f_family_dataset_f6"
        ReportDataSource1.Value = Me.f6BindingSource
        ReportDataSource2.Name = "DataSet1_charity"
        ReportDataSource2.Value = Me.charityBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "charityApplication.nfamily.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(606, 415)
        Me.ReportViewer1.TabIndex = 0
        '
        'nfamily
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 415)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "nfamily"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "تقرير بجميع الاسر المحتاجة باحد الفئات"
        CType(Me.f6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f_family_dataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.charityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.f5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CharityBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents f6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents f_family_dataset As charityApplication.f_family_dataset
    Friend WithEvents f6TableAdapter As charityApplication.f_family_datasetTableAdapters.f6TableAdapter
    Friend WithEvents f4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As charityApplication.DataSet1
    Friend WithEvents f5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents charityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents f4TableAdapter As charityApplication.DataSet1TableAdapters.f4TableAdapter
    Friend WithEvents f5TableAdapter As charityApplication.DataSet1TableAdapters.f5TableAdapter
    Friend WithEvents charityTableAdapter As charityApplication.DataSet1TableAdapters.charityTableAdapter
    Friend WithEvents CharityBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
End Class
