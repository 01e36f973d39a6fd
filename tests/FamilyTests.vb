Imports charityApplication

''' <summary>
''' Tests for the family, member and grant screens. Each test seeds rows with Query first, then
''' drives the screen and reads the stored columns back joined by bars.
''' </summary>
Public Class FamilyTests
    Inherits ProgramFixture

    ''' <summary>
    ''' One value goes in each list, so each list's combo box has a single entry that the insert
    ''' screen takes without a choice being made.
    ''' </summary>
    Private Shared Sub SeedLists()
        Query("insert into class values ('أيتام'); insert into poverty values ('شديدة'); insert into supervisor values ('سالم')")
    End Sub

    <Fact>
    Public Sub FamilyIsAddedAndADuplicateCodeRefused()
        SeedLists()
        Dim window As main = StartMain(31)
        Dim screen As FamilyInsert = Open(Of FamilyInsert)(window.اسرةجديدةToolStripMenuItem)
        Type(screen.TextBox1, "F1")
        Type(screen.TextBox2, "أحمد")
        Type(screen.TextBox3, "أحمد")
        Type(screen.TextBox4, "فاطمة")
        Type(screen.TextBox5, "القاهرة")
        Type(screen.TextBox6, "555")
        Type(screen.TextBox7, "لا")
        Click(screen.Button1)
        ' f_type, f_poverty and f_supervisor hold the seeded list values though no box was typed
        ' for them, so the combo boxes default to their only entry.
        Assert.Equal({"F1|أحمد|أيتام|أحمد|فاطمة|شديدة|القاهرة|555|سالم|لا"},
                     Values("select f_code || '|' || paterfamilias || '|' || f_type || '|' || father || '|' || mother || '|' || f_poverty || '|' || f_address || '|' || f_telephone || '|' || f_supervisor || '|' || f_notes from family_info"))

        Messages.Clear()
        screen = Open(Of FamilyInsert)(window.اسرةجديدةToolStripMenuItem)
        ' A second opening lists the single class once, so reloading does not add the entries
        ' again.
        Assert.Equal(1, screen.ComboBox1.Items.Count)
        Type(screen.TextBox1, "F1")
        Click(screen.Button1)
        ' Reusing code F1 is refused by the database key. The error box is the only message, and
        ' no second row is stored.
        Assert.Contains("UNIQUE", Assert.Single(Messages))
        Assert.Single(Values("select f_code from family_info"))
    End Sub

    <Fact>
    Public Sub FamilyScreenEditsAndDeletesOnlyTheSelectedFamily()
        SeedLists()
        Query("insert into family_info (f_code, paterfamilias) values ('F1', 'أحمد'); insert into family_info (f_code, paterfamilias) values ('F2', 'محمود')")
        Dim screen As familyubdate = Open(Of familyubdate)(StartMain(31).تعديلبيناتToolStripMenuItem)
        SelectRow(screen.DataGridView1, "f_code", "F2")
        ' Selecting F2 fills the boxes from that row.
        Assert.Equal("محمود", screen.TextBox2.Text)
        Type(screen.TextBox2, "علي")
        ' The combo box text is set directly, to a supervisor name that is in the seeded list.
        screen.ComboBox3.Text = "سالم"
        Click(screen.Button3)
        ' ifnull turns F1's missing supervisor into a blank, since joining a NULL in SQLite makes
        ' the whole value NULL.
        Assert.Equal({"F1|أحمد|", "F2|علي|سالم"}, Values("select f_code || '|' || paterfamilias || '|' || ifnull(f_supervisor, '') from family_info order by f_code"))

        screen.Close()
        screen = Open(Of familyubdate)(Forms.main.تعديلبيناتToolStripMenuItem)
        SelectRow(screen.DataGridView1, "f_code", "F1")
        ' Cancel on the confirmation keeps both families, and the later default OK deletes only
        ' the selected F1.
        Click(screen.Button1, DialogResult.Cancel)
        Assert.Equal(2, Values("select f_code from family_info").Length)
        Click(screen.Button1)
        Assert.Equal({"F2"}, Values("select f_code from family_info"))
    End Sub

    <Fact>
    Public Sub PersonIsAddedToAFamilyFromTheList()
        Query("insert into family_info (f_code) values ('F1')")
        Dim screen As personsinsert = Open(Of personsinsert)(StartMain(31).افرادجددToolStripMenuItem)
        ' With one family stored, the family list starts on F1, so no choice is needed.
        Assert.Equal("F1", screen.ComboBox1.Text)
        Type(screen.TextBox1, "P1")
        Type(screen.TextBox2, "سارة")
        Type(screen.TextBox3, "ابنة")
        ' SelectedItem takes effect only for a value that is among the gender box's items.
        screen.ComboBox2.SelectedItem = "أنثى"
        Type(screen.TextBox4, "10")
        Type(screen.TextBox5, "طالبة")
        Type(screen.TextBox6, "لا")
        Click(screen.Button1)
        Assert.Equal({"P1|F1|سارة|ابنة|أنثى|10|طالبة|لا"},
                     Values("select p_serial || '|' || f_code || '|' || p_name || '|' || p_kinship || '|' || p_gender || '|' || p_age || '|' || p_job || '|' || p_notes from family_persons"))
    End Sub

    <Fact>
    Public Sub PersonScreenEditsAndDeletesOnlyTheSelectedPerson()
        Query("insert into family_info (f_code) values ('F1'); insert into family_persons (p_serial, f_code, p_name, p_gender) values ('P1', 'F1', 'سارة', 'أنثى');" &
              "insert into family_persons (p_serial, f_code, p_name, p_gender) values ('P2', 'F1', 'عمر', 'ذكر')")
        Dim screen As personsubdate = Open(Of personsubdate)(StartMain(31).تعديلبياناتToolStripMenuItem)
        SelectRow(screen.DataGridView1, "p_serial", "P2")
        ' Selecting P2 sets the gender box from that row rather than leaving it on its first item.
        Assert.Equal("ذكر", screen.ComboBox2.Text)
        Type(screen.TextBox2, "عمرو")
        Click(screen.Button3)
        Assert.Equal({"P1|سارة", "P2|عمرو"}, Values("select p_serial || '|' || p_name from family_persons order by p_serial"))

        screen.Close()
        screen = Open(Of personsubdate)(Forms.main.تعديلبياناتToolStripMenuItem)
        SelectRow(screen.DataGridView1, "p_serial", "P1")
        Click(screen.Button1)
        Assert.Equal({"P2"}, Values("select p_serial from family_persons"))
    End Sub

    <Fact>
    Public Sub GrantIsNumberedAfterTheLastAndSaved()
        Query("insert into family_info (f_code) values ('F1')")
        Dim window As main = StartMain(31)
        Dim screen As subsidiesinsert = Open(Of subsidiesinsert)(window.إضافةToolStripMenuItem)
        ' With no grants stored, the next number is 1.
        Assert.Equal("1", screen.TextBox1.Text)
        screen.Close()

        Query("insert into subsidies (s_id, f_code) values ('41', 'F1'); insert into subsidies (s_id, f_code) values ('9', 'F1')")
        screen = Open(Of subsidiesinsert)(window.إضافةToolStripMenuItem)
        ' The next number follows the numeric largest, 41 plus 1; compared as text, 9 would win
        ' and give 10.
        Assert.Equal("42", screen.TextBox1.Text)
        Type(screen.TextBox3, "أمس")
        ' A value that is not a date is cleared from the box when typed.
        Assert.Equal("", screen.TextBox3.Text)
        Type(screen.TextBox3, "2026/12/01")
        Type(screen.TextBox2, "500")
        Click(screen.Button1)
        ' The new grant gets type نقدية without it being typed. The older rows have no value, so
        ' ifnull collapses their tail, and text order puts 9 after 42.
        Assert.Equal({"41|F1|", "42|F1|500|2026/12/01|نقدية", "9|F1|"},
                     Values("select s_id || '|' || f_code || '|' || ifnull(s_value || '|' || s_date || '|' || s_type, '') from subsidies order by s_id"))
    End Sub

    <Fact>
    Public Sub GrantScreenListsFamiliesOnceAndEditsAndDeletesOnlyTheSelectedGrant()
        Query("insert into family_info (f_code) values ('F1'); insert into family_info (f_code) values ('F2');" &
              "insert into subsidies values ('1', 'F1', 'نقدية', '100', '2026/01/01', ''); insert into subsidies values ('2', 'F1', 'نقدية', '200', '2026/01/02', '')")
        Dim window As main = StartMain(31)
        ' Opening and closing once first checks that the family list is not filled twice: two
        ' families must give two items on the second opening.
        Open(Of subsidiesubdate)(window.تعديلوحذفToolStripMenuItem).Close()
        Dim screen As subsidiesubdate = Open(Of subsidiesubdate)(window.تعديلوحذفToolStripMenuItem)
        Assert.Equal(2, screen.ComboBox1.Items.Count)

        SelectRow(screen.DataGridView1, "s_id", "2")
        ' Changing the family text moves the grant to F2 on save, along with its new value.
        screen.ComboBox1.Text = "F2"
        Type(screen.TextBox2, "250")
        Click(screen.Button3)
        Assert.Equal({"1|F1|100", "2|F2|250"}, Values("select s_id || '|' || f_code || '|' || s_value from subsidies order by s_id"))

        screen.Close()
        screen = Open(Of subsidiesubdate)(window.تعديلوحذفToolStripMenuItem)
        SelectRow(screen.DataGridView1, "s_id", "1")
        ' Deleting grant 1 leaves grant 2 in place.
        Click(screen.Button1)
        Assert.Equal({"2"}, Values("select s_id from subsidies"))
    End Sub
End Class
