<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class familyreport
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 25)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(320, 30)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Text = "تقرير مفصل ببيانات اسرة"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(20, 65)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(320, 30)
        Me.Button3.TabIndex = 1
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Text = "تقرير بالاسر المحتاجة"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(20, 105)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(320, 30)
        Me.Button4.TabIndex = 2
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Text = "تقرير عن المشرفين"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(20, 145)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(320, 30)
        Me.Button2.TabIndex = 3
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Text = "خروج"
        '
        'familyreport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 230)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Name = "familyreport"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "لوحة التقارير"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
