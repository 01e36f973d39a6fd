' Shows the supervisor table in a grid and deletes or renames the selected supervisor. Load fills
' dataset1 a single time and binds the grid and both boxes to that table, so moving through the
' grid moves both boxes. A delete refills the whole table afterwards, while a rename updates only
' the bound row.
Imports System.Data.OleDb

''' <summary>
''' The grid and both text boxes share one DataSet, so choosing a row shows its supervisor in both
''' boxes; disabled TextBox1 keeps the current value, the key of the WHERE.
''' </summary>
Public Class supervisorubdate
    Private dataset1 As New DataSet
    Private sqlstr1 As String = "select * from supervisor"
    ''' <summary>
    ''' Shares the module's conn; Fill uses the connection in whatever state it finds it, so Load
    ''' and delete open it before and close it after.
    ''' </summary>
    Private dataadapter1 As New OleDbDataAdapter(sqlstr1, conn)

    Private Sub supervisorubdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            conn.Open()
            dataadapter1.Fill(dataset1, "supervisor")
            DataGridView1.DataSource = dataset1
            DataGridView1.DataMember = "supervisor"
            DataGridView1.ColumnHeadersVisible = False
            TextBox1.DataBindings.Add("Text", dataset1, "supervisor.supervisor")
            ' Because of DataSourceUpdateMode.Never, edits in TextBox2 stay off the row, and the
            ' grid shows the stored name until Button3 pushes it.
            TextBox2.DataBindings.Add("Text", dataset1, "supervisor.supervisor", False, DataSourceUpdateMode.Never)
            conn.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("هل تريد حذف السجل الحالي", MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If
        Dim cmd = New OleDbCommand

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "DELETE FROM supervisor WHERE supervisor =?"
        cmd.Parameters.AddWithValue("@supervisor", Trim(TextBox1.Text))
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
            ' Clearing before the refill stops Fill from appending the surviving rows a second
            ' time, and removes the deleted supervisor from the grid.
            dataset1.Clear()
            dataadapter1.Fill(dataset1, "supervisor")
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
        Dim cmd = New OleDbCommand
        Try
            cmd.Connection = conn
            cmd.CommandType = CommandType.Text
            ' New value first, old value second, to match the ? marks by position.
            cmd.CommandText = "UPDATE supervisor SET  supervisor = ? WHERE supervisor =?"
            cmd.Parameters.AddWithValue("@newsupervisor", Trim(TextBox2.Text))
            cmd.Parameters.AddWithValue("@oldsupervisor", Trim(TextBox1.Text))
            conn.Open()
            cmd.ExecuteNonQuery()
            ' This line is reached only when the UPDATE did not throw, so a refused rename leaves
            ' the row unchanged. ReadValue then copies the new name into TextBox1, so renaming Ali
            ' to Omar makes Omar the key of the next WHERE.
            TextBox2.DataBindings("Text").WriteValue()
            TextBox1.DataBindings("Text").ReadValue()
            conn.Close()
            MsgBox("تم التعديل")
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
