Imports System.Data.OleDb

''' <summary>
''' Adds a user account whose passport is the sum of the checked bits: CheckBox1 to CheckBox5 stand
''' for 1 program management and user accounts, 2 families, 4 family members, 8 aid, 16 reports.
''' </summary>
Public Class accounts_insert

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim newPassport As Integer = passportOf(CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5)
        Try
            Dim cmd = New OleDbCommand
            cmd.Connection = conn
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "INSERT INTO accounts(user_name,password,passport)values (?,?,?) "
            cmd.Parameters.AddWithValue("@user_name", Trim(TextBox1.Text))
            cmd.Parameters.AddWithValue("@password", TextBox2.Text)
            cmd.Parameters.AddWithValue("@passport", newPassport)
            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
            MsgBox("تمت عملية إضافة مستخدم جديد في قاعدة البيانات بنجاح")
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
