' Adds one new row to the poverty table, taking the text from TextBox2 and reporting either
' success or the error in a message box. The connection conn is opened only around the insert and
' closed on both the success and the error path.
Imports System.Data.OleDb

Public Class provertyinsert

    Private Sub provertyinsert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds As DataSet = New DataSet
        Dim sqlstr As String = "select * from poverty "
        Dim da = New OleDbDataAdapter(sqlstr, conn)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim cmd = New OleDbCommand

            cmd.Connection = conn
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "INSERT INTO poverty(poverty)values (?) "
            ' OleDb binds ? placeholders by position, so the parameter's name has no effect.
            cmd.Parameters.AddWithValue("@poverty", TextBox2.Text)
            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
            MsgBox("تمت عملية إضافة درجة جديد في قاعدة البيانات بنجاح")
            TextBox2.Clear()
        Catch ex As Exception
            ' Closing here lets the next click reopen conn after a failed insert.
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
