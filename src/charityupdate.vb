Imports System.Data.OleDb
Public Class charityupdate

    ''' <summary>
    ''' Holds the charity table, loaded once when the form loads; the grid and all five text boxes
    ''' bind to it.
    ''' </summary>
    Dim dataset1 As New DataSet
    Dim sqlstr1 As String = "select * from charity"
    Dim dataadapter1 As New OleDbDataAdapter(sqlstr1, conn)


    Private Sub charityupdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Keeps the bound id of the current row hidden; Button3 uses it as the WHERE key.
        TextBox5.Hide()


        Try

            conn.Open()

            ' Fill leaves the explicitly opened connection open, so the Close below releases it.
            dataadapter1.Fill(dataset1, "charity")

            DataGridView1.DataSource = dataset1
            DataGridView1.DataMember = "charity"
            DataGridView1.ColumnHeadersVisible = False

            ' These boxes bind to the same data source and member as the grid, so they share its
            ' position and selecting a grid row refills them.
            TextBox1.DataBindings.Add("Text", dataset1, "charity.name")

            TextBox2.DataBindings.Add("Text", dataset1, "charity.serial")

            TextBox3.DataBindings.Add("Text", dataset1, "charity.tel")

            TextBox4.DataBindings.Add("Text", dataset1, "charity.address")

            TextBox5.DataBindings.Add("Text", dataset1, "charity.id")


            conn.Close()

        Catch ex As Exception

            conn.Close()
            MsgBox(ex.Message)

        End Try

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        Dim cmd As New OleDbCommand

        Try

            cmd.Connection = conn
            cmd.CommandType = CommandType.Text
            ' OleDb matches ? placeholders by position, not by name, so the AddWithValue calls
            ' must stay in this order.
            cmd.CommandText = "UPDATE charity SET  name = ?,serial= ?,tel = ?,address= ? WHERE id =?"
            cmd.Parameters.AddWithValue("@name", Trim(TextBox1.Text))
            cmd.Parameters.AddWithValue("@serial", Trim(TextBox2.Text))
            cmd.Parameters.AddWithValue("@tel", Trim(TextBox3.Text))
            cmd.Parameters.AddWithValue("@address", Trim(TextBox4.Text))
            cmd.Parameters.AddWithValue("@id", Trim(TextBox5.Text))

            conn.Open()
            ' Writes only to the database; dataset1 and the grid keep showing the old values.
            cmd.ExecuteNonQuery()
            conn.Close()

            MsgBox("تم التعديل")


        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
