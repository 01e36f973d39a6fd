<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.بياناتالجمعيةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.درجاتالحاجةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.المشرفينToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.التصانيفToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.إدخالدرجاتحاجةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.درجاتالحاجةToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.المشرفينToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.التصانيفToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.إدخالمشToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.اضافةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.حذفوتعديلToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.الاسرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.اسرةجديدةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.تعديلبيناتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.الافرادToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.افرادجددToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.تعديلبياناتToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.مساعدةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.إضافةToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.تعديلوحذفToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.تقاريرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.تقرير1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.خروجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.حولالبرنامجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.الاسرToolStripMenuItem, Me.الافرادToolStripMenuItem, Me.مساعدةToolStripMenuItem, Me.تقاريرToolStripMenuItem, Me.خروجToolStripMenuItem, Me.حولالبرنامجToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(6, 1, 0, 1)
        Me.MenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MenuStrip1.Size = New System.Drawing.Size(592, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.بياناتالجمعيةToolStripMenuItem, Me.ToolStripMenuItem2, Me.إدخالدرجاتحاجةToolStripMenuItem, Me.إدخالمشToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(77, 22)
        Me.ToolStripMenuItem1.Text = "إدارة البرنامج"
        '
        'بياناتالجمعيةToolStripMenuItem
        '
        Me.بياناتالجمعيةToolStripMenuItem.Name = "بياناتالجمعيةToolStripMenuItem"
        Me.بياناتالجمعيةToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.بياناتالجمعيةToolStripMenuItem.Text = "بيانات الجمعية"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.درجاتالحاجةToolStripMenuItem, Me.المشرفينToolStripMenuItem, Me.التصانيفToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem2.Text = "إضافة"
        '
        'درجاتالحاجةToolStripMenuItem
        '
        Me.درجاتالحاجةToolStripMenuItem.Name = "درجاتالحاجةToolStripMenuItem"
        Me.درجاتالحاجةToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.درجاتالحاجةToolStripMenuItem.Text = "درجات الحاجة"
        '
        'المشرفينToolStripMenuItem
        '
        Me.المشرفينToolStripMenuItem.Name = "المشرفينToolStripMenuItem"
        Me.المشرفينToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.المشرفينToolStripMenuItem.Text = "المشرفين"
        '
        'التصانيفToolStripMenuItem
        '
        Me.التصانيفToolStripMenuItem.Name = "التصانيفToolStripMenuItem"
        Me.التصانيفToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.التصانيفToolStripMenuItem.Text = "التصانيف"
        '
        'إدخالدرجاتحاجةToolStripMenuItem
        '
        Me.إدخالدرجاتحاجةToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.درجاتالحاجةToolStripMenuItem1, Me.المشرفينToolStripMenuItem1, Me.التصانيفToolStripMenuItem1})
        Me.إدخالدرجاتحاجةToolStripMenuItem.Name = "إدخالدرجاتحاجةToolStripMenuItem"
        Me.إدخالدرجاتحاجةToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.إدخالدرجاتحاجةToolStripMenuItem.Text = "تعديل وحذف"
        '
        'درجاتالحاجةToolStripMenuItem1
        '
        Me.درجاتالحاجةToolStripMenuItem1.Name = "درجاتالحاجةToolStripMenuItem1"
        Me.درجاتالحاجةToolStripMenuItem1.Size = New System.Drawing.Size(134, 22)
        Me.درجاتالحاجةToolStripMenuItem1.Text = "درجات الحاجة"
        '
        'المشرفينToolStripMenuItem1
        '
        Me.المشرفينToolStripMenuItem1.Name = "المشرفينToolStripMenuItem1"
        Me.المشرفينToolStripMenuItem1.Size = New System.Drawing.Size(134, 22)
        Me.المشرفينToolStripMenuItem1.Text = "المشرفين"
        '
        'التصانيفToolStripMenuItem1
        '
        Me.التصانيفToolStripMenuItem1.Name = "التصانيفToolStripMenuItem1"
        Me.التصانيفToolStripMenuItem1.Size = New System.Drawing.Size(134, 22)
        Me.التصانيفToolStripMenuItem1.Text = "التصانيف"
        '
        'إدخالمشToolStripMenuItem
        '
        Me.إدخالمشToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.اضافةToolStripMenuItem, Me.حذفوتعديلToolStripMenuItem})
        Me.إدخالمشToolStripMenuItem.Name = "إدخالمشToolStripMenuItem"
        Me.إدخالمشToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.إدخالمشToolStripMenuItem.Text = "إدارة المستخدمين"
        '
        'اضافةToolStripMenuItem
        '
        Me.اضافةToolStripMenuItem.Name = "اضافةToolStripMenuItem"
        Me.اضافةToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.اضافةToolStripMenuItem.Text = "اضافة"
        '
        'حذفوتعديلToolStripMenuItem
        '
        Me.حذفوتعديلToolStripMenuItem.Name = "حذفوتعديلToolStripMenuItem"
        Me.حذفوتعديلToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.حذفوتعديلToolStripMenuItem.Text = "حذف وتعديل"
        '
        'الاسرToolStripMenuItem
        '
        Me.الاسرToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.اسرةجديدةToolStripMenuItem, Me.تعديلبيناتToolStripMenuItem})
        Me.الاسرToolStripMenuItem.Name = "الاسرToolStripMenuItem"
        Me.الاسرToolStripMenuItem.Size = New System.Drawing.Size(45, 22)
        Me.الاسرToolStripMenuItem.Text = "الاسر"
        '
        'اسرةجديدةToolStripMenuItem
        '
        Me.اسرةجديدةToolStripMenuItem.Name = "اسرةجديدةToolStripMenuItem"
        Me.اسرةجديدةToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.اسرةجديدةToolStripMenuItem.Text = "اسرة جديدة"
        '
        'تعديلبيناتToolStripMenuItem
        '
        Me.تعديلبيناتToolStripMenuItem.Name = "تعديلبيناتToolStripMenuItem"
        Me.تعديلبيناتToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.تعديلبيناتToolStripMenuItem.Text = "تعديل بيانات"
        '
        'الافرادToolStripMenuItem
        '
        Me.الافرادToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.افرادجددToolStripMenuItem, Me.تعديلبياناتToolStripMenuItem})
        Me.الافرادToolStripMenuItem.Name = "الافرادToolStripMenuItem"
        Me.الافرادToolStripMenuItem.Size = New System.Drawing.Size(74, 22)
        Me.الافرادToolStripMenuItem.Text = "افراد الاسرة"
        '
        'افرادجددToolStripMenuItem
        '
        Me.افرادجددToolStripMenuItem.Name = "افرادجددToolStripMenuItem"
        Me.افرادجددToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.افرادجددToolStripMenuItem.Text = "افراد جدد"
        '
        'تعديلبياناتToolStripMenuItem
        '
        Me.تعديلبياناتToolStripMenuItem.Name = "تعديلبياناتToolStripMenuItem"
        Me.تعديلبياناتToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.تعديلبياناتToolStripMenuItem.Text = "تعديل بيانات"
        '
        'مساعدةToolStripMenuItem
        '
        Me.مساعدةToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.إضافةToolStripMenuItem, Me.تعديلوحذفToolStripMenuItem})
        Me.مساعدةToolStripMenuItem.Name = "مساعدةToolStripMenuItem"
        Me.مساعدةToolStripMenuItem.Size = New System.Drawing.Size(54, 22)
        Me.مساعدةToolStripMenuItem.Text = "الاعانات"
        '
        'إضافةToolStripMenuItem
        '
        Me.إضافةToolStripMenuItem.Name = "إضافةToolStripMenuItem"
        Me.إضافةToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.إضافةToolStripMenuItem.Text = "إضافة"
        '
        'تعديلوحذفToolStripMenuItem
        '
        Me.تعديلوحذفToolStripMenuItem.Name = "تعديلوحذفToolStripMenuItem"
        Me.تعديلوحذفToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.تعديلوحذفToolStripMenuItem.Text = "تعديل وحذف"
        '
        'تقاريرToolStripMenuItem
        '
        Me.تقاريرToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.تقرير1ToolStripMenuItem})
        Me.تقاريرToolStripMenuItem.Name = "تقاريرToolStripMenuItem"
        Me.تقاريرToolStripMenuItem.Size = New System.Drawing.Size(43, 22)
        Me.تقاريرToolStripMenuItem.Text = "تقارير"
        '
        'تقرير1ToolStripMenuItem
        '
        Me.تقرير1ToolStripMenuItem.Name = "تقرير1ToolStripMenuItem"
        Me.تقرير1ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.تقرير1ToolStripMenuItem.Text = "لوحة التقارير"
        '
        'خروجToolStripMenuItem
        '
        Me.خروجToolStripMenuItem.Name = "خروجToolStripMenuItem"
        Me.خروجToolStripMenuItem.Size = New System.Drawing.Size(43, 22)
        Me.خروجToolStripMenuItem.Text = "خروج"
        '
        'حولالبرنامجToolStripMenuItem
        '
        Me.حولالبرنامجToolStripMenuItem.Name = "حولالبرنامجToolStripMenuItem"
        Me.حولالبرنامجToolStripMenuItem.Size = New System.Drawing.Size(76, 22)
        Me.حولالبرنامجToolStripMenuItem.Text = "حول البرنامج"
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 515)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "main"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "برنامج إدارة الاعانات الإنسانية"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents الاسرToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents اسرةجديدةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تعديلبيناتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents الافرادToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents افرادجددToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تعديلبياناتToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تقاريرToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents مساعدةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents خروجToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents إدخالدرجاتحاجةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents إدخالمشToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents درجاتالحاجةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents المشرفينToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents التصانيفToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents درجاتالحاجةToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents المشرفينToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents التصانيفToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents إضافةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تعديلوحذفToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents تقرير1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بياناتالجمعيةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents اضافةToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents حذفوتعديلToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents حولالبرنامجToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
