''' <summary>
''' A form for browsing and editing rows of the subsidies table. On load, dataset1 is filled through
''' dataadapter1 on the connection conn. The grid and the input controls are bound to that same
''' table, so they all show the current row. Delete and update run parameterized commands keyed on
''' the s_id in TextBox1. Only delete refills dataset1 afterwards. The date box takes its value from
''' a calendar that appears when the box is clicked.
''' </summary>
Public Class subsidiesubdate
    Dim dataset1 As New DataSet
    Dim sqlstr1 As String = "select * from subsidies"
    Dim dataadapter1 As New OleDb.OleDbDataAdapter(sqlstr1, conn)
    Private Sub subsidiesubdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The calendar stays hidden until TextBox3 is clicked.
        MonthCalendar1.Hide()
        Try
            conn.Open()

            dataadapter1.Fill(dataset1, "subsidies")
            DataGridView1.DataSource = dataset1
            DataGridView1.DataMember = "subsidies"
            DataGridView1.ColumnHeadersVisible = False
            ' Every binding uses dataset1 with the subsidies member, just as the grid does, so
            ' they share one position and follow the grid's selected row.
            TextBox1.DataBindings.Add("Text", dataset1, "subsidies.s_id")
            TextBox2.DataBindings.Add("Text", dataset1, "subsidies.s_value")
            TextBox3.DataBindings.Add("Text", dataset1, "subsidies.s_date")
            TextBox4.DataBindings.Add("Text", dataset1, "subsidies.s_notes")

            ' Fill appends rows, so the table is cleared first to avoid keeping rows from an
            ' earlier fill.
            familycodedataset.Clear()
            familycodedata.Fill(familycodedataset, "family_info")
            ComboBox1.DataSource = familycodedataset.Tables("family_info")
            ComboBox1.DisplayMember = "f_code"
            ' The list items come from family_info, but Text is bound to the subsidy row's f_code,
            ' so the box shows the current row's family code.
            ComboBox1.DataBindings.Add("Text", dataset1, "subsidies.f_code")
            ComboBox2.Items.Add("نقدية")
            ComboBox2.Items.Add("عينية")
            ' Two fixed type choices are offered, and Text is bound to the row's s_type.
            ComboBox2.DataBindings.Add("Text", dataset1, "subsidies.s_type")
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If (MsgBox("هل تريد حذف السجل الحالي", vbOKCancel)) = vbCancel Then
            Exit Sub

        End If
        Dim ad_sub As New OleDb.OleDbDataAdapter(sqlstr1, conn)
        Dim cmdelete As New OleDb.OleDbCommand

        cmdelete.Connection = conn
        cmdelete.CommandType = CommandType.Text
        ' OleDb matches ? markers by position, so the parameter name is only a label.
        cmdelete.CommandText = "DELETE FROM subsidies WHERE s_id = ?"
        cmdelete.Parameters.AddWithValue("s_id", Trim(TextBox1.Text))
        Try
            conn.Open()
            cmdelete.ExecuteNonQuery()
            ' The table is cleared and refilled so the grid and bound boxes drop the deleted row.
            dataset1.Clear()
            ad_sub.Fill(dataset1, "subsidies")
            conn.Close()

        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim sub_updatecmd As New OleDb.OleDbCommand
        Try
            sub_updatecmd.Connection = conn
            sub_updatecmd.CommandType = CommandType.Text
            ' The six markers are filled in the order of the AddWithValue calls below, with s_id
            ' last to match the WHERE clause.
            sub_updatecmd.CommandText = "UPDATE subsidies SET  f_code = ?,s_type= ?,s_value= ?,s_date= ?,s_notes= ? WHERE s_id = ?"
            sub_updatecmd.Parameters.AddWithValue("f_code", Trim(ComboBox1.Text))
            sub_updatecmd.Parameters.AddWithValue("s_type", Trim(ComboBox2.Text))
            sub_updatecmd.Parameters.AddWithValue("s_value", Trim(TextBox2.Text))
            sub_updatecmd.Parameters.AddWithValue("s_date", Trim(TextBox3.Text))
            sub_updatecmd.Parameters.AddWithValue("s_notes", Trim(TextBox4.Text))
            sub_updatecmd.Parameters.AddWithValue("s_id", Trim(TextBox1.Text))
            conn.Open()
            sub_updatecmd.ExecuteNonQuery()
            conn.Close()
            MsgBox("تم التعديل")
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.Click
        MonthCalendar1.Show()
    End Sub

    Private Sub MonthCalendar1_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        ' This assignment raises TextChanged, which keeps the text because it is a date.
        TextBox3.Text = MonthCalendar1.SelectionStart.Date()
        MonthCalendar1.Hide()

    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' Any text that IsDate rejects is cleared at once.
        If (Not IsDate(TextBox3.Text)) Then
            TextBox3.Text = ""
        End If

    End Sub
End Class
