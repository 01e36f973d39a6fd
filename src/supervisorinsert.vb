Imports System.Data.OleDb

''' <summary>
''' Adds one supervisor to the supervisor table each time Button1 is clicked; a value that is already
''' there is refused by the table's key.
''' </summary>
Public Class supervisorinsert

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim cmd = New OleDbCommand

            cmd.Connection = conn
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "INSERT INTO supervisor(supervisor)values (?) "
            cmd.Parameters.AddWithValue("@supervisor", TextBox2.Text)
            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
            MsgBox("تمت عملية إضافة مشرف جديد في قاعدة البيانات بنجاح")
            TextBox2.Clear()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
