Imports System.Data.OleDb

''' <summary>
''' Looks the user name and password up in accounts; on a match passport takes that account's bit
''' mask, which main's menus test, and the screen closes.
''' </summary>
Public Class login

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim cmd As New OleDbCommand
        Try
            cmd.Connection = conn
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "SELECT passport FROM accounts WHERE user_name = ? AND password = ?"
            cmd.Parameters.AddWithValue("@user_name", Trim(TextBox1.Text))
            cmd.Parameters.AddWithValue("@password", TextBox2.Text)
            conn.Open()
            Dim accountPassport As Object = cmd.ExecuteScalar()
            conn.Close()
            If accountPassport Is Nothing Then
                MsgBox("اسم المستخدم أو كلمة المرور غير صحيحة")
            Else
                passport = accountPassport
                Me.Close()
            End If
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
