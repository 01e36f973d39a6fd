Imports charityApplication

''' <summary>
''' Tests for the screens that edit the charity record, the three single-value lists and the
''' accounts. Each test starts main with a chosen passport, opens a screen from its menu and reads
''' the data file back through Query.
''' </summary>
Public Class AdminScreensTests
    Inherits ProgramFixture

    <Fact>
    Public Sub CharityDataIsEdited()
        ' Passport 31 is what the admin account holds in the file made from the schema, as the
        ' accounts test reads back. Open answers any box with OK and fails unless exactly one
        ' screen of the type opened.
        Dim screen As charityupdate = Open(Of charityupdate)(StartMain(31).بياناتالجمعيةToolStripMenuItem)
        Type(screen.TextBox1, "جمعية الخير")
        Type(screen.TextBox2, "123")
        Type(screen.TextBox3, "555")
        Type(screen.TextBox4, "القاهرة")
        Click(screen.Button3)

        ' Messages holds only the boxes that Answering closed, so a single confirmation here also
        ' means no error box appeared.
        Assert.Equal({"تم التعديل"}, Messages)
        Assert.Equal({"جمعية الخير", "123", "555", "القاهرة"}, Query("select name, serial, tel, address from charity").Rows(0).ItemArray)
    End Sub

    <Theory>
    <InlineData("درجاتالحاجةToolStripMenuItem", "poverty", "poverty")>
    <InlineData("المشرفينToolStripMenuItem", "supervisor", "supervisor")>
    <InlineData("التصانيفToolStripMenuItem", "class", "classification")>
    Public Sub InsertScreenAddsAValue(ByVal item As String, ByVal table As String, ByVal column As String)
        StartMain(31)
        ' Each InlineData row runs the same steps on a different screen, found by menu item name.
        ' The screen is handled as a plain Form and its controls are reached by name.
        Dim screen As Form = Open(Of Form)(MenuItem(item))
        Type(screen.Controls("TextBox2"), "أ")
        Click(screen.Controls("Button1"))

        Assert.Single(Messages)
        Assert.Equal({"أ"}, Values("select " & column & " from " & table))
        ' The entry box is emptied after a save, ready for the next value.
        Assert.Equal("", screen.Controls("TextBox2").Text)
    End Sub

    <Theory>
    <InlineData("المشرفينToolStripMenuItem", "supervisor")>
    <InlineData("التصانيفToolStripMenuItem", "class")>
    Public Sub InsertScreenShowsTheKeyRefusingADuplicate(ByVal item As String, ByVal table As String)
        ' Query makes the data file from the schema before the program first touches it, so the
        ' row is in place when the screen loads.
        Query("insert into " & table & " values ('أ')")
        StartMain(31)
        Dim screen As Form = Open(Of Form)(MenuItem(item))
        Type(screen.Controls("TextBox2"), "أ")
        Click(screen.Controls("Button1"))

        ' The only box is the database's own error, which carries the word UNIQUE when the key
        ' refuses the value, and no row is added.
        Assert.Contains("UNIQUE", Assert.Single(Messages))
        Assert.Single(Values("select * from " & table))
    End Sub

    <Fact>
    Public Sub NeedLevelRefusedByTheKeyShowsTheErrorAndLeavesLaterSavesAndScreensWorking()
        Query("insert into poverty values ('high')")
        Dim window As main = StartMain(31)
        Dim screen As provertyinsert = Open(Of provertyinsert)(window.درجاتالحاجةToolStripMenuItem)
        Type(screen.TextBox2, "high")
        Click(screen.Button1)
        ' The refused value gives one error box. The next save of a new value must still succeed,
        ' giving the second box and a second row.
        Assert.Contains("UNIQUE", Assert.Single(Messages))
        Type(screen.TextBox2, "moderate")
        Click(screen.Button1)
        Assert.Equal(2, Messages.Count)
        Assert.Equal({"high", "moderate"}, Values("select poverty from poverty order by poverty"))

        ' Opening another screen shows no further box, so no error is left pending from the
        ' refused save.
        Open(Of charityupdate)(window.بياناتالجمعيةToolStripMenuItem)
        Assert.Equal(2, Messages.Count)
    End Sub

    <Fact>
    Public Sub NeedLevelRenamedToAnExistingOneShowsTheErrorOnceAndLaterScreensOpen()
        Query("insert into poverty values ('a'); insert into poverty values ('b')")
        Dim window As main = StartMain(31)
        ' The menu items ending in 1 open the edit screens, and the others open the insert
        ' screens.
        Dim screen As provertyubdate = Open(Of provertyubdate)(window.درجاتالحاجةToolStripMenuItem1)
        SelectRow(screen.DataGridView1, "poverty", "b")
        Type(screen.TextBox2, "a")
        ' Button3 saves the edit of the selected row. Renaming b to a is refused by the key, and
        ' the error must appear once.
        Click(screen.Button3)
        Assert.Contains("UNIQUE", Assert.Single(Messages))

        Open(Of charityupdate)(window.بياناتالجمعيةToolStripMenuItem)
        Assert.Single(Messages)
    End Sub

    <Theory>
    <InlineData("درجاتالحاجةToolStripMenuItem1", "poverty", "poverty")>
    <InlineData("المشرفينToolStripMenuItem1", "supervisor", "supervisor")>
    <InlineData("التصانيفToolStripMenuItem1", "class", "classification")>
    Public Sub UpdateScreenEditsAndDeletesOnlyTheSelectedRow(ByVal item As String, ByVal table As String, ByVal column As String)
        Query("insert into " & table & " values ('a'); insert into " & table & " values ('b'); insert into " & table & " values ('c')")
        StartMain(31)
        Dim screen As Form = Open(Of Form)(MenuItem(item))
        SelectRow(screen.Controls("DataGridView1"), column, "b")
        Type(screen.Controls("TextBox2"), "b2")
        ' Saving twice checks that the screen still points at the same row after its value changed
        ' from b to b2. The second save therefore ends as b3, and a and c are untouched.
        Click(screen.Controls("Button3"))
        Type(screen.Controls("TextBox2"), "b3")
        Click(screen.Controls("Button3"))
        Assert.Equal({"a", "b3", "c"}, Values("select " & column & " from " & table & " order by " & column))

        screen.Close()
        screen = Open(Of Form)(MenuItem(item))
        SelectRow(screen.Controls("DataGridView1"), column, "c")
        Type(screen.Controls("TextBox2"), "a")
        ' Button1 deletes after a confirmation box, and answering Cancel must leave all three
        ' rows.
        Click(screen.Controls("Button1"), DialogResult.Cancel)
        Assert.Equal(3, Values("select * from " & table).Length)
        Click(screen.Controls("Button1"), DialogResult.OK)
        ' With OK the selected row c goes, not a row matching the typed a, so deletion follows the
        ' selection rather than the text box.
        Assert.Equal({"a", "b3"}, Values("select " & column & " from " & table & " order by " & column))
    End Sub

    <Fact>
    Public Sub NewAccountSignsInWithJustItsCheckedScreens()
        Dim window As main = StartMain(31)
        Dim screen As accounts_insert = Open(Of accounts_insert)(window.اضافةToolStripMenuItem)
        Type(screen.TextBox1, "clerk")
        Type(screen.TextBox2, "pw")
        ' The checked boxes are saved as a passport of 10, and ticking CheckBox5 as well later
        ' saves 26. Both fit one bit per box, with CheckBox2 as 2, CheckBox4 as 8 and CheckBox5 as
        ' 16, while admin's 31 holds all five.
        screen.CheckBox2.Checked = True
        screen.CheckBox4.Checked = True
        Click(screen.Button1)
        Assert.Equal({"10"}, Values("select passport from accounts where user_name = 'clerk'"))

        ' Passport is cleared and the login screen is shown inside main, so the sign-in itself
        ' must set the new account's passport.
        Module1.passport = 0
        Forms.login.MdiParent = window
        Forms.login.Show()
        Type(Forms.login.TextBox1, "clerk")
        Type(Forms.login.TextBox2, "pw")
        Click(Forms.login.Button1)
        Assert.Equal(10, Module1.passport)
        ' Both opens pass only if their screen appears, since Open requires exactly one screen of
        ' that type.
        Open(Of FamilyInsert)(window.اسرةجديدةToolStripMenuItem)
        Open(Of subsidiesinsert)(window.إضافةToolStripMenuItem)
        Messages.Clear()
        ' With passport 10 these two menus are refused. Each click shows one refusal box, answered
        ' here with OK, and opens no screen.
        Answering(DialogResult.OK, AddressOf window.حذفوتعديلToolStripMenuItem.PerformClick)
        Answering(DialogResult.OK, AddressOf window.افرادجددToolStripMenuItem.PerformClick)
        Assert.Equal({"ليس لديك صلاحية للدخول لهذه الشاشة", "ليس لديك صلاحية للدخول لهذه الشاشة"}, Messages)
    End Sub

    <Fact>
    Public Sub AccountsScreenEditsAndDeletesOnlyTheSelectedAccount()
        Query("insert into accounts values ('clerk', 'pw', 10)")
        Dim screen As accounts_ubdate = Open(Of accounts_ubdate)(StartMain(31).حذفوتعديلToolStripMenuItem)
        SelectRow(screen.DataGridView1, "user_name", "clerk")
        ' Loading passport 10 ticks CheckBox2 and CheckBox4 only, the reverse of the sum made on
        ' insert.
        Assert.Equal({False, True, False, True, False},
                     {screen.CheckBox1.Checked, screen.CheckBox2.Checked, screen.CheckBox3.Checked, screen.CheckBox4.Checked, screen.CheckBox5.Checked})
        Assert.Equal("pw", screen.TextBox2.Text)

        Type(screen.TextBox2, "new")
        screen.CheckBox5.Checked = True
        Click(screen.Button3)
        ' Ticking CheckBox5 on top of the loaded 10 saves 26, and the password comes from the
        ' edited box; admin's row is unchanged.
        Assert.Equal({"admin|admin|31", "clerk|new|26"}, Values("select user_name || '|' || password || '|' || passport from accounts order by user_name"))

        screen.Close()
        screen = Open(Of accounts_ubdate)(Forms.main.حذفوتعديلToolStripMenuItem)
        SelectRow(screen.DataGridView1, "user_name", "clerk")
        Click(screen.Button1)
        ' Button1 with the default OK answer deletes only the selected clerk, leaving the admin
        ' account from the schema.
        Assert.Equal({"admin"}, Values("select user_name from accounts"))
    End Sub
End Class
