''' <summary>
''' Lets the user browse, change and delete family_persons rows. Every row is loaded into dataset1,
''' and the grid, the text boxes and both combo boxes are bound to that one table, so picking a row
''' shows the whole person. ComboBox1 gets the family codes from fillList before its Text is bound
''' to f_code, and ComboBox2 holds two fixed gender entries bound to p_gender. Delete removes the
''' row whose p_serial is in TextBox1, then clears and refills dataset1. Update writes every box,
''' trimmed, to that serial's row without refilling.
''' </summary>
Public Class personsubdate
    Dim dataset1 As New DataSet
    Dim sqlstr1 As String = "select * from family_persons"
    Dim dataadapter1 As New OleDb.OleDbDataAdapter(sqlstr1, conn)

    Private Sub personsubdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            conn.Open()
            dataadapter1.Fill(dataset1, "family_persons")
            DataGridView1.DataSource = dataset1
            DataGridView1.DataMember = "family_persons"
            DataGridView1.ColumnHeadersVisible = False
            ' Bound to the same source and member as the grid, so selecting a row moves every box
            ' to that person; disabled TextBox1 holds its serial, the key of the WHERE.
            TextBox1.DataBindings.Add("Text", dataset1, "family_persons.p_serial")
            TextBox2.DataBindings.Add("Text", dataset1, "family_persons.p_name")
            TextBox3.DataBindings.Add("Text", dataset1, "family_persons.p_kinship")
            TextBox4.DataBindings.Add("Text", dataset1, "family_persons.p_age")
            TextBox5.DataBindings.Add("Text", dataset1, "family_persons.p_job")
            TextBox6.DataBindings.Add("Text", dataset1, "family_persons.p_notes")

            fillList(ComboBox1, familycodedata, familycodedataset, "family_info", "f_code")
            ComboBox1.DataBindings.Add("Text", dataset1, "family_persons.f_code")
            ComboBox2.Items.Add("ذكر")
            ComboBox2.Items.Add("أنثى")
            ComboBox2.DataBindings.Add("Text", dataset1, "family_persons.p_gender")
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
        Dim cmdelete As New OleDb.OleDbCommand

        cmdelete.Connection = conn
        cmdelete.CommandType = CommandType.Text
        cmdelete.CommandText = "DELETE FROM family_persons WHERE p_serial = ?"
        cmdelete.Parameters.AddWithValue("p_serial", Trim(TextBox1.Text))
        Try
            conn.Open()
            cmdelete.ExecuteNonQuery()
            dataset1.Clear()
            dataadapter1.Fill(dataset1, "family_persons")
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
        Dim updatecmd As New OleDb.OleDbCommand
        Try
            updatecmd.Connection = conn
            updatecmd.CommandType = CommandType.Text
            updatecmd.CommandText = "UPDATE family_persons SET  f_code = ?,p_name = ?,p_kinship = ?,p_gender = ?,p_age = ?," + _
            "p_job = ?,p_notes = ? WHERE p_serial = ?"
            ' Added in the order of the ? marks, with p_serial last for the WHERE clause.
            updatecmd.Parameters.AddWithValue("f_code", Trim(ComboBox1.Text))
            updatecmd.Parameters.AddWithValue("p_name", Trim(TextBox2.Text))
            updatecmd.Parameters.AddWithValue("p_kinship", Trim(TextBox3.Text))
            updatecmd.Parameters.AddWithValue("p_gender", Trim(ComboBox2.Text))
            updatecmd.Parameters.AddWithValue("p_age", Trim(TextBox4.Text))
            updatecmd.Parameters.AddWithValue("p_job", Trim(TextBox5.Text))
            updatecmd.Parameters.AddWithValue("p_notes", Trim(TextBox6.Text))
            updatecmd.Parameters.AddWithValue("p_serial", Trim(TextBox1.Text))
            conn.Open()
            updatecmd.ExecuteNonQuery()
            conn.Close()
            MsgBox("تم التعديل")
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
