Imports System.Data.OleDb

''' <summary>
''' The grid and both text boxes share one DataSet, so choosing a row shows its poverty value in
''' both boxes.
''' </summary>
Public Class provertyubdate
    Private dataset1 As New DataSet
    Private sqlstr1 As String = "select * from poverty"
    Private dataadapter1 As New OleDbDataAdapter(sqlstr1, conn)
    Private Sub provertyinsrt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            conn.Open()
            dataadapter1.Fill(dataset1, "poverty")
            DataGridView1.DataSource = dataset1
            DataGridView1.DataMember = "poverty"
            DataGridView1.ColumnHeadersVisible = False
            ' Both boxes bind to the same column. Disabled TextBox1 keeps the current value, which
            ' serves as the WHERE value on update; TextBox2 writes to the row only once the update
            ' is saved.
            TextBox1.DataBindings.Add("Text", dataset1, "poverty.poverty")
            TextBox2.DataBindings.Add("Text", dataset1, "poverty.poverty", False, DataSourceUpdateMode.Never)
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

        '-----------------------------
        '  del row of current record 
        '-----------------------------

        '---------------------------------------------------
        Dim dataadapter1 As New OleDbDataAdapter(sqlstr1, conn)
        Dim cmd = New OleDbCommand


        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        ' Rows are matched by their text rather than a key, so every row with the selected text is
        ' deleted.
        cmd.CommandText = "DELETE FROM poverty WHERE poverty =?"
        cmd.Parameters.AddWithValue("@poverty", Trim(TextBox1.Text))

        Try
            conn.Open()
            cmd.ExecuteNonQuery()
            ' Fill adds to the rows already held, so clearing first keeps deleted rows out of the
            ' grid.
            dataset1.Clear()  'delete row of datagrid
            dataadapter1.Fill(dataset1, "poverty")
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
            ' New value first, old value second, to match the ? marks by position; every row
            ' holding the old text is renamed.
            cmd.CommandText = "UPDATE poverty SET  poverty = ? WHERE poverty =?"
            cmd.Parameters.AddWithValue("@newpoverty", Trim(TextBox2.Text))
            cmd.Parameters.AddWithValue("@oldpoverty", Trim(TextBox1.Text))
            conn.Open()
            cmd.ExecuteNonQuery()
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
