''' <summary>
''' Acts as the MDI container window of the program: when it loads it opens the login form inside
''' itself, and each menu item then opens one insert, update or report form as a child window.
''' Access is gated by passport, a bitmask that is read but never assigned in this class. Each gated
''' handler ANDs it with one flag and opens the form only when that bit is set; otherwise it shows a
''' no-permission message. Flag 1 guards the lookup, charity and account screens, 2 the family
''' screens, 4 the person screens, 8 the subsidy screens and 16 the family report, while the help
''' and Exit items are not gated.
''' </summary>
Public Class main
    Private Sub اسرةجديدةToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles اسرةجديدةToolStripMenuItem.Click
        ' The mask test isolates one bit. With passport = 5 (bits 1 and 4), 5 And 2 gives 0, so
        ' this family screen is refused, while 5 And 4 gives 4 and the person screens open.
        ' Comparing the result to the flag value works like a nonzero test because each mask has a
        ' single bit.
        If (passport And 2) = 2 Then
            ' MdiParent must be set before Show so the form opens inside this window. FamilyInsert
            ' is the VB default instance of that form, so repeated clicks act on the same instance
            ' while it stays open.
            FamilyInsert.MdiParent = Me
            FamilyInsert.Show()
        Else
            ' The text means you have no permission to enter this screen; every gated handler
            ' shows the same message.
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub خروجToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles خروجToolStripMenuItem.Click
        ' Closing the MDI parent also closes every child form opened inside it.
        Me.Close()
    End Sub

    Private Sub درجاتالحاجةToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles درجاتالحاجةToolStripMenuItem.Click
        ' Flag 1 is shared by the proverty, supervisor, class, charity and account screens, in
        ' both their insert and ubdate variants, so one bit grants the whole group.
        If (passport And 1) = 1 Then
            provertyinsert.MdiParent = Me
            provertyinsert.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub المشرفينToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles المشرفينToolStripMenuItem.Click
        If (passport And 1) = 1 Then
            supervisorinsert.MdiParent = Me
            supervisorinsert.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub التصانيفToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles التصانيفToolStripMenuItem.Click
        If (passport And 1) = 1 Then
            classinsert.MdiParent = Me
            classinsert.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub درجاتالحاجةToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles درجاتالحاجةToolStripMenuItem1.Click
        If (passport And 1) = 1 Then
            provertyubdate.MdiParent = Me
            provertyubdate.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub المشرفينToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles المشرفينToolStripMenuItem1.Click
        If (passport And 1) = 1 Then
            supervisorubdate.MdiParent = Me
            supervisorubdate.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub التصانيفToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles التصانيفToolStripMenuItem1.Click
        If (passport And 1) = 1 Then
            classubdate.MdiParent = Me
            classubdate.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub تعديلبيناتToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تعديلبيناتToolStripMenuItem.Click
        If (passport And 2) = 2 Then
            familyubdate.MdiParent = Me
            familyubdate.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub


    Private Sub افرادجددToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles افرادجددToolStripMenuItem.Click
        If (passport And 4) = 4 Then
            personsinsert.MdiParent = Me
            personsinsert.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub تعديلبياناتToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تعديلبياناتToolStripMenuItem.Click
        If (passport And 4) = 4 Then
            personsubdate.MdiParent = Me
            personsubdate.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub إضافةToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles إضافةToolStripMenuItem.Click
        If (passport And 8) = 8 Then
            subsidiesinsert.MdiParent = Me
            subsidiesinsert.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub تعديلوحذفToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تعديلوحذفToolStripMenuItem.Click
        If (passport And 8) = 8 Then
            subsidiesubdate.MdiParent = Me
            subsidiesubdate.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub تقرير1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تقرير1ToolStripMenuItem.Click
        ' Flag 16 is tested only here, for the family report.
        If (passport And 16) = 16 Then
            familyreport.MdiParent = Me
            familyreport.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Login opens as a child with no passport check as soon as this window loads, before any
        ' menu item can be used.
        login.MdiParent = Me
        login.Show()
    End Sub

    Private Sub بياناتالجمعيةToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بياناتالجمعيةToolStripMenuItem.Click
        If (passport And 1) = 1 Then
            charityupdate.MdiParent = Me
            charityupdate.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub اضافةToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles اضافةToolStripMenuItem.Click
        If (passport And 1) = 1 Then
            accounts_insert.MdiParent = Me
            accounts_insert.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub حذفوتعديلToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles حذفوتعديلToolStripMenuItem.Click
        If (passport And 1) = 1 Then
            accounts_ubdate.MdiParent = Me
            accounts_ubdate.Show()
        Else
            MsgBox("ليس لديك صلاحية للدخول لهذه الشاشة")
        End If
    End Sub

    Private Sub حولالبرنامجToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles حولالبرنامجToolStripMenuItem.Click
        ' No passport bit is checked here, and no MdiParent is assigned before Show.
        help.Show()
    End Sub
End Class
