Imports System.Data.OleDb

''' <summary>
''' The grid and the boxes share one DataSet, so choosing a row shows its user name (disabled
''' TextBox1, the key of the WHERE) and password; the check boxes show the bits of its passport as
''' accounts_insert sets them.
''' </summary>
Public Class accounts_ubdate
    ''' <summary>
    ''' Holds the single "accounts" table that the grid, both text boxes and the check boxes read
    ''' from; the handlers clear and refill this same object rather than replacing it, so every
    ''' binding stays attached.
    ''' </summary>
    Private dataset1 As New DataSet
    Private sqlstr1 As String = "select * from accounts"
    ''' <summary>
    ''' Built on the shared conn. Its Fill opens conn only when conn is closed and closes it again
    ''' only in that case, so a Fill run while a handler holds conn open leaves it open.
    ''' </summary>
    Private dataadapter1 As New OleDbDataAdapter(sqlstr1, conn)

    Private Sub accounts_ubdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            conn.Open()
            dataadapter1.Fill(dataset1, "accounts")
            DataGridView1.DataSource = dataset1
            DataGridView1.DataMember = "accounts"
            DataGridView1.ColumnHeadersVisible = False
            TextBox1.DataBindings.Add("Text", dataset1, "accounts.user_name")
            TextBox2.DataBindings.Add("Text", dataset1, "accounts.password")
            ' The grid and the boxes move through this one binding manager, so CurrentChanged
            ' fires when a row is picked. The call on the next line sets the boxes for the first
            ' row, since no change has fired yet.
            AddHandler BindingContext(dataset1, "accounts").CurrentChanged, AddressOf showPassport
            showPassport(Nothing, Nothing)
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the current row's passport, or 0 when the table is empty; Current would throw with no
    ''' rows, hence the Count guard. Box i is checked when bit i is set, so passport 10 (8 + 2)
    ''' checks CheckBox2 and CheckBox4 and clears the rest.
    ''' </summary>
    Private Sub showPassport(ByVal sender As Object, ByVal e As EventArgs)
        Dim rowPassport As Integer = 0
        If BindingContext(dataset1, "accounts").Count > 0 Then
            rowPassport = BindingContext(dataset1, "accounts").Current("passport")
        End If
        Dim boxes() As CheckBox = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5}
        For bit As Integer = 0 To boxes.Length - 1
            boxes(bit).Checked = (rowPassport And (1 << bit)) <> 0
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("هل تريد حذف السجل الحالي", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        Dim cmd = New OleDbCommand

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        ' The key is the trimmed user name from the disabled TextBox1, the row the grid currently
        ' shows.
        cmd.CommandText = "DELETE FROM accounts WHERE user_name =?"
        cmd.Parameters.AddWithValue("@user_name", Trim(TextBox1.Text))
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
            dataset1.Clear()
            dataadapter1.Fill(dataset1, "accounts")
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
        ' Built from the same five boxes, in the same order that showPassport decodes them.
        Dim newPassport As Integer = passportOf(CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5)
        Dim cmd = New OleDbCommand
        Try
            cmd.Connection = conn
            cmd.CommandType = CommandType.Text
            ' The ? marks are filled in the order password, passport, user_name. The user name is
            ' the key and cannot be edited here.
            cmd.CommandText = "UPDATE accounts SET  password = ?,passport = ? WHERE user_name =?"
            cmd.Parameters.AddWithValue("@password", TextBox2.Text)
            cmd.Parameters.AddWithValue("@passport", newPassport)
            cmd.Parameters.AddWithValue("@user_name", Trim(TextBox1.Text))
            conn.Open()
            cmd.ExecuteNonQuery()
            dataset1.Clear()
            dataadapter1.Fill(dataset1, "accounts")
            conn.Close()
            MsgBox("تم التعديل")
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
