' Shows the class table in a grid and deletes or renames the selected classification. Load fills
' dataset1 once and binds the grid and both boxes to its one table, so the grid's current row
' drives both boxes. Delete reloads the whole table afterwards, while rename patches the bound row
' in place.
Imports System.Data.OleDb

''' <summary>
''' The grid and both text boxes share one DataSet, so choosing a row shows its classification in
''' both boxes; disabled TextBox1 keeps the current value, the key of the WHERE.
''' </summary>
Public Class classubdate
    Private dataset1 As New DataSet
    Private sqlstr1 As String = "select * from class"
    ''' <summary>
    ''' Built over the module's shared conn; Fill uses that connection as it stands, so Load and
    ''' delete open it first and close it after.
    ''' </summary>
    Private dataadapter1 As New OleDbDataAdapter(sqlstr1, conn)

    Private Sub classubdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            conn.Open()
            dataadapter1.Fill(dataset1, "class")
            DataGridView1.DataSource = dataset1
            DataGridView1.DataMember = "class"
            DataGridView1.ColumnHeadersVisible = False
            TextBox1.DataBindings.Add("Text", dataset1, "class.classification")
            ' With DataSourceUpdateMode.Never, typing in TextBox2 never reaches the row, so the
            ' grid keeps the stored value until Button3 writes it.
            TextBox2.DataBindings.Add("Text", dataset1, "class.classification", False, DataSourceUpdateMode.Never)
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
        cmd.CommandText = "DELETE FROM class WHERE classification =?"
        cmd.Parameters.AddWithValue("@classification", Trim(TextBox1.Text))
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
            ' Emptying first keeps Fill from adding the remaining rows again beside the old ones,
            ' and drops the deleted row from the grid.
            dataset1.Clear()
            dataadapter1.Fill(dataset1, "class")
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
            cmd.CommandText = "UPDATE class SET  classification = ? WHERE classification =?"
            cmd.Parameters.AddWithValue("@newclassification", Trim(TextBox2.Text))
            cmd.Parameters.AddWithValue("@oldclassification", Trim(TextBox1.Text))
            conn.Open()
            cmd.ExecuteNonQuery()
            ' The typed text is written into the row only once the UPDATE has succeeded. ReadValue
            ' then gives TextBox1 the new value, so renaming Food to Clothes leaves Clothes as the
            ' key of the next WHERE.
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
