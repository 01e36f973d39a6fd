Imports System.Data.OleDb

Module Module1
    ''' <summary>
    ''' The database path is built from Application.StartupPath, so CharityDb.mdb must sit in the
    ''' same folder as the executable.
    ''' </summary>
    Public ConStr As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source =" _
                              & Application.StartupPath & "\CharityDb.mdb;" _
                              & "Persist Security Info=True;" _
                              & "Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

    ''' <summary>
    ''' Every adapter below shares this one connection; Fill opens it when closed and closes it
    ''' again afterwards.
    ''' </summary>
    Public conn As OleDbConnection = New OleDbConnection(ConStr)
    Public povertyDataset As New DataSet
    Public classdataset As New DataSet
    Public supervisordataset As New DataSet
    Public familycodedataset As New DataSet
    Public povertySqlstr As String = "select poverty from poverty "
    Public supervisorsqlstr As String = "select supervisor from supervisor"
    Public classsqlstr As String = "select classification from class"
    Public familycodesqlstr As String = "select f_code from family_info "
    ''' <summary>
    ''' Each adapter takes its query text here, so reassigning a query string afterwards leaves the
    ''' adapter unchanged.
    ''' </summary>
    Public povertyData As OleDbDataAdapter = New OleDbDataAdapter _
                                       (povertySqlstr, conn)
    Public classdata As OleDbDataAdapter = New OleDbDataAdapter _
                                       (classsqlstr, conn)
    Public supervisordata As OleDbDataAdapter = New OleDbDataAdapter _
                                      (supervisorsqlstr, conn)
    Public familycodedata As OleDbDataAdapter = New OleDbDataAdapter _
                                      (familycodesqlstr, conn)
    Public passport As Integer = 0

    ''' <summary>
    ''' Lists one column of a table in a drop-down list through one of the adapters and DataSets
    ''' above; the DataSet is emptied first, so a screen opened again lists each value once.
    ''' </summary>
    Public Sub fillList(ByVal list As ComboBox, ByVal adapter As OleDbDataAdapter, ByVal data As DataSet,
                        ByVal table As String, ByVal column As String)
        data.Clear()
        adapter.Fill(data, table)
        list.DataSource = data.Tables(table)
        list.DisplayMember = column
    End Sub

    ''' <summary>
    ''' The passport whose bits are the checked boxes, the first box standing for bit 1, the next
    ''' for 2, then 4, 8 and 16.
    ''' </summary>
    Public Function passportOf(ByVal ParamArray boxes() As CheckBox) As Integer
        Dim checkedBits As Integer = 0
        For bit As Integer = 0 To boxes.Length - 1
            If boxes(bit).Checked Then checkedBits += 1 << bit
        Next
        Return checkedBits
    End Function
End Module
