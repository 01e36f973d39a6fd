Imports System.Data.OleDb

Public Class FamilyInsert

    ''' <summary>
    ''' Opens the shared conn once for all three fillList calls and closes it on both paths; closing
    ''' in the Catch matters because conn is shared, and opening a connection that was left open
    ''' throws.
    ''' </summary>
    Private Sub FamilyInsert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            conn.Open()
            fillList(ComboBox1, classdata, classdataset, "class", "classification")
            fillList(ComboBox2, povertyData, povertyDataset, "poverty", "poverty")
            fillList(ComboBox3, supervisordata, supervisordataset, "supervisor", "supervisor")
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
            ' Ten columns and ten ? marks; only f_code is trimmed below, so the other nine values
            ' are stored exactly as typed, spaces included.
            insertCommand.CommandText = "INSERT INTO family_info(f_code,paterfamilias,f_type,father,mother,f_poverty,f_address,f_telephone,f_supervisor,f_notes)" + _
            "values (?,?,?,?,?,?,?,?,?,?) "
            ' The ? marks are filled by position, so these follow the column list.
            insertCommand.Parameters.AddWithValue("@f_code", Trim(TextBox1.Text))
            insertCommand.Parameters.AddWithValue("@paterfamilias", TextBox2.Text)
            insertCommand.Parameters.AddWithValue("@f_type", ComboBox1.Text)
            insertCommand.Parameters.AddWithValue("@father", TextBox3.Text)
            insertCommand.Parameters.AddWithValue("@mother", TextBox4.Text)
            insertCommand.Parameters.AddWithValue("@f_poverty", ComboBox2.Text)
            insertCommand.Parameters.AddWithValue("@f_address", TextBox5.Text)
            insertCommand.Parameters.AddWithValue("@f_telephone", TextBox6.Text)
            insertCommand.Parameters.AddWithValue("@f_supervisor", ComboBox3.Text)
            insertCommand.Parameters.AddWithValue("@f_notes", TextBox7.Text)

            ' conn stays open only around this one statement; any failure, from a refused row to a
            ' missing data file, goes to the Catch and leaves the form open with its entries.
            conn.Open()
            insertCommand.ExecuteNonQuery()
            conn.Close()
            MsgBox("تمت عملية الاضافة والحفظ في قاعدة البيانات بنجاح")
            ' The form closes only after the insert has succeeded.
            Me.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes without saving anything.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
