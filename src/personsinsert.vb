Imports System.Data.OleDb

Public Class personsinsert

    ''' <summary>
    ''' Fills ComboBox1 with the family codes in family_info, so existing families can be picked.
    ''' </summary>
    Private Sub personsinsert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            conn.Open()
            fillList(ComboBox1, familycodedata, familycodedataset, "family_info", "f_code")
            ' Two fixed gender entries; the first is preselected so that p_gender has a value when
            ' the user picks none.
            ComboBox2.Items.Add("ذكر")
            ComboBox2.Items.Add("أنثى")
            ComboBox2.SelectedItem = "ذكر"
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim insertCommand As New OleDbCommand
            insertCommand.Connection = conn
            insertCommand.CommandType = CommandType.Text
            ' Eight columns and eight ? marks. Only p_serial is trimmed, and f_code is ComboBox1's
            ' text as it stands, whether it was picked or typed.
            insertCommand.CommandText = "INSERT INTO family_persons(p_serial,f_code,p_name,p_kinship,p_gender,p_age,p_job,p_notes)" + _
            "values (?,?,?,?,?,?,?,?) "
            ' The ? marks are filled by position, so these follow the column list.
            insertCommand.Parameters.AddWithValue("@p_serial", Trim(TextBox1.Text))
            insertCommand.Parameters.AddWithValue("@f_code", ComboBox1.Text)
            insertCommand.Parameters.AddWithValue("@p_name", TextBox2.Text)
            insertCommand.Parameters.AddWithValue("@p_kinship", TextBox3.Text)
            insertCommand.Parameters.AddWithValue("@p_gender", ComboBox2.Text)
            ' The age goes in as the box's text. AddWithValue makes it a string parameter, which
            ' leaves any conversion to the database.
            insertCommand.Parameters.AddWithValue("@p_age", TextBox4.Text)
            insertCommand.Parameters.AddWithValue("@p_job", TextBox5.Text)
            insertCommand.Parameters.AddWithValue("@p_notes", TextBox6.Text)

            conn.Open()
            insertCommand.ExecuteNonQuery()
            conn.Close()
            MsgBox("تمت عملية الاضافة والحفظ في قاعدة البيانات بنجاح")
            ' The form closes only after a successful insert; on failure the Catch keeps it open
            ' with its entries.
            Me.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
