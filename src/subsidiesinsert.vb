' Form that records a new subsidy. On load it fills the family-code combo from family_info and
' proposes the next s_id as the largest existing s_id plus one. It also offers two subsidy types.
' The save button inserts the entered values into subsidies and closes the form. A calendar,
' hidden until the date box is clicked, writes the chosen date into that box. The connection is
' opened and closed inside each handler.
Imports System.Data.OleDb

Public Class subsidiesinsert

    Private Sub subsidiesinsert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonthCalendar1.Hide()
        Try
            conn.Open()
            Dim dset As New DataSet
            Dim sql As String = "select * from family_info"
            Dim dadapt As OleDbDataAdapter = New OleDbDataAdapter(sql, conn)
            dadapt.Fill(dset, "family_info")
            ComboBox1.DataSource = dset.Tables("family_info")
            ComboBox1.DisplayMember = "f_code"

            Dim dset2 As New DataSet
            ' Multiplying by 1 sorts s_id numerically, so 10 follows 9 even if the column holds
            ' text.
            Dim sql2 As String = "select * from subsidies order by s_id * 1"
            Dim dadapt2 As OleDbDataAdapter = New OleDbDataAdapter(sql2, conn)
            dadapt2.Fill(dset2, "subsidies")
            ' Move to the last row, the greatest s_id by number, so the bound box holds it; the
            ' proposed number is that value plus one, e.g. 41 gives 42.
            BindingContext(dset2, "subsidies").Position = BindingContext(dset2, "subsidies").Count - 1
            TextBox5.DataBindings.Add("Text", dset2, "subsidies.s_id")
            ' An empty table leaves the box blank; 0 makes the first proposed id 1.
            If TextBox5.Text = "" Then
                TextBox5.Text = 0
            End If
            Dim m As Integer
            ' The box's text is converted to a number implicitly; a non-numeric s_id throws and
            ' lands in the Catch.
            m = TextBox5.Text + 1
            TextBox1.Text = m
            ComboBox2.Items.Add("نقدية")
            ComboBox2.Items.Add("عينية")
            ComboBox2.SelectedItem = "نقدية"
            TextBox5.Visible = False
            conn.Close()

        Catch ex As Exception
            ' Closing here lets a later Open succeed, since opening an already open
            ' OleDbConnection throws.
            conn.Close()
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim insertCommand As New OleDbCommand
            insertCommand.Connection = conn
            insertCommand.CommandType = CommandType.Text
            ' OleDb matches ? placeholders by position, not by the @ names, so the parameters
            ' below must stay in column order.
            insertCommand.CommandText = "INSERT INTO subsidies(s_id,f_code,s_type,s_value,s_date,s_notes)" + _
            "values (?,?,?,?,?,?) "
            insertCommand.Parameters.AddWithValue("@s_id", TextBox1.Text)
            insertCommand.Parameters.AddWithValue("@f_code", ComboBox1.Text)
            insertCommand.Parameters.AddWithValue("@s_type", ComboBox2.Text)
            insertCommand.Parameters.AddWithValue("@s_value", TextBox2.Text)
            insertCommand.Parameters.AddWithValue("@s_date", TextBox3.Text)
            insertCommand.Parameters.AddWithValue("@s_notes", TextBox4.Text)

            conn.Open()
            insertCommand.ExecuteNonQuery()
            conn.Close()
            MsgBox("تمت عملية الاضافة والحفظ في قاعدة البيانات بنجاح")
            Me.Close()
        Catch ex As Exception
            conn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.Click
        MonthCalendar1.Show()
    End Sub

    Private Sub MonthCalendar1_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        TextBox3.Text = MonthCalendar1.SelectionStart.Date
        MonthCalendar1.Hide()
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' Text that is not a date is wiped, so only a blank or a date reaches the insert.
        If Not IsDate(TextBox3.Text) Then
            TextBox3.Text = ""
            Exit Sub
        End If
    End Sub

End Class
