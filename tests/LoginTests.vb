Imports charityApplication

''' <summary>
''' Sign-in tests start main with passport 0, so the login screen shown inside main is what sets it.
''' </summary>
Public Class LoginTests
    Inherits ProgramFixture

    <Fact>
    Public Sub AdminSignsInAndMenusOpenScreens()
        Dim window As main = StartMain()
        Forms.login.TextBox1.Text = "admin"
        Forms.login.TextBox2.Text = "admin"
        Click(Forms.login.Button1)

        ' The right admin credentials give passport 31 with no box, and the login screen closes
        ' itself.
        Assert.Equal(31, Module1.passport)
        Assert.Empty(Messages)
        Assert.DoesNotContain(window.MdiChildren, Function(f) TypeOf f Is login)
        window.بياناتالجمعيةToolStripMenuItem.PerformClick()
        Assert.Contains(window.MdiChildren, Function(f) TypeOf f Is charityupdate)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndMenusStayClosedButAbout()
        Dim window As main = StartMain()
        Forms.login.TextBox1.Text = "admin"
        Forms.login.TextBox2.Text = "wrong"
        Click(Forms.login.Button1)

        Assert.Equal({"اسم المستخدم أو كلمة المرور غير صحيحة"}, Messages)
        Assert.Equal(0, Module1.passport)
        Messages.Clear()
        ' Answering is needed because the refusal box would otherwise wait for a click.
        Answering(DialogResult.OK, AddressOf window.بياناتالجمعيةToolStripMenuItem.PerformClick)
        Assert.Equal({"ليس لديك صلاحية للدخول لهذه الشاشة"}, Messages)
        Assert.DoesNotContain(window.MdiChildren, Function(f) TypeOf f Is charityupdate)

        window.حولالبرنامجToolStripMenuItem.PerformClick()
        ' The about screen opens even with passport 0, as its own window rather than inside main.
        Assert.True(Forms.help.Visible)
        Assert.Null(Forms.help.MdiParent)
    End Sub
End Class
