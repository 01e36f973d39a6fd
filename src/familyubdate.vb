''' <summary>
''' Lets the user browse, change and delete family_info rows. Every row is loaded into dataset1, and
''' the grid, the text boxes and the three combo boxes are bound to that one table, so picking a row
''' shows the whole family. The combo boxes get their lists from fillList before their Text is bound
''' to f_type, f_poverty and f_supervisor. Delete removes the row whose f_code is in TextBox1, then
''' clears and refills dataset1. Update writes every box, trimmed, to the row with that f_code, but
''' it does not refill dataset1.
''' </summary>
Public Class familyubdate
    Dim dataset1 As New DataSet
    Dim sqlstr1 As String = "select * from family_info"
    Dim dataadapter1 As New OleDb.OleDbDataAdapter(sqlstr1, conn)

    Private Sub familyubdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            conn.Open()
            dataadapter1.Fill(dataset1, "family_info")
            DataGridView1.DataSource = dataset1
            DataGridView1.DataMember = "family_info"
            DataGridView1.ColumnHeadersVisible = False
            ' Bound to the same source and member as the grid, so selecting a row moves every box
            ' to that family; disabled TextBox1 holds its code, the key of the WHERE.
            TextBox1.DataBindings.Add("Text", dataset1, "family_info.f_code")
            TextBox2.DataBindings.Add("Text", dataset1, "family_info.paterfamilias")
            TextBox3.DataBindings.Add("Text", dataset1, "family_info.father")
            TextBox4.DataBindings.Add("Text", dataset1, "family_info.mother")
            TextBox5.DataBindings.Add("Text", dataset1, "family_info.f_address")
            TextBox6.DataBindings.Add("Text", dataset1, "family_info.f_telephone")
            TextBox7.DataBindings.Add("Text", dataset1, "family_info.f_notes")

            fillList(ComboBox1, classdata, classdataset, "class", "classification")
            fillList(ComboBox2, povertyData, povertyDataset, "poverty", "poverty")
            fillList(ComboBox3, supervisordata, supervisordataset, "supervisor", "supervisor")
            ComboBox1.DataBindings.Add("Text", dataset1, "family_info.f_type")
            ComboBox2.DataBindings.Add("Text", dataset1, "family_info.f_poverty")
            ComboBox3.DataBindings.Add("Text", dataset1, "family_info.f_supervisor")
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
        cmdelete.CommandText = "DELETE FROM family_info WHERE f_code = ?"
        cmdelete.Parameters.AddWithValue("f_code", Trim(TextBox1.Text))
        Try
            conn.Open()
            cmdelete.ExecuteNonQuery()
            dataset1.Clear()
            dataadapter1.Fill(dataset1, "family_info")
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
            updatecmd.CommandText = "UPDATE family_info SET  paterfamilias = ?,f_type = ?,father = ?,mother = ?,f_poverty = ?," + _
            "f_address = ?,f_telephone = ?,f_supervisor = ?,f_notes = ? WHERE f_code = ?"
            ' Added in the order of the ? marks, with f_code last for the WHERE clause.
            updatecmd.Parameters.AddWithValue("paterfamilias", Trim(TextBox2.Text))
            updatecmd.Parameters.AddWithValue("f_type", Trim(ComboBox1.Text))
            updatecmd.Parameters.AddWithValue("father", Trim(TextBox3.Text))
            updatecmd.Parameters.AddWithValue("mother", Trim(TextBox4.Text))
            updatecmd.Parameters.AddWithValue("f_poverty", Trim(ComboBox2.Text))
            updatecmd.Parameters.AddWithValue("f_address", Trim(TextBox5.Text))
            updatecmd.Parameters.AddWithValue("f_telephone", Trim(TextBox6.Text))
            updatecmd.Parameters.AddWithValue("f_supervisor", Trim(ComboBox3.Text))
            updatecmd.Parameters.AddWithValue("f_notes", Trim(TextBox7.Text))
            updatecmd.Parameters.AddWithValue("f_code", Trim(TextBox1.Text))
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
