' Stand-in for System.Data.OleDb and the Jet engine behind CharityDb.mdb, which can't be had here
' (Mono's OleDb is not implemented; Jet is a Windows DLL). It is compiled into the program, so its
' classes take the place of System.Data's, and it hands the work to Mono.Data.Sqlite: the data file
' is an SQLite database under its old name. Only the members that the program calls are here.
' The Data Source of the connection string is the file (backslashes as folder separators,
' |DataDirectory| as the program's folder); the provider, password and other Jet options are
' ignored. A file that does not exist yet is made on first opening by running the schema file of
' the same name ending in .sql, from the same folder.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Inner As SqliteConnection
        Private ReadOnly file As String

        Public Sub New(ByVal connectionString As String)
            For Each part As String In connectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso String.Compare(pair(0).Trim(), "Data Source", True) = 0 Then
                    file = pair(1).Trim().Replace("|DataDirectory|", Windows.Forms.Application.StartupPath) _
                                         .Replace("\"c, IO.Path.DirectorySeparatorChar)
                End If
            Next
            Inner = New SqliteConnection("Data Source=" & file)
        End Sub

        ''' <summary>Throws when the connection is open already, as OLE DB does.</summary>
        Public Sub Open()
            Dim isNew As Boolean = Not IO.File.Exists(file)
            Inner.Open()
            If isNew Then
                Using schema As New SqliteCommand(IO.File.ReadAllText(IO.Path.ChangeExtension(file, ".sql")), Inner)
                    schema.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    ''' <summary>Fills ? marks by position, whatever names the parameters are added under.</summary>
    Public Class OleDbCommand
        Private ReadOnly inner As New SqliteCommand()

        Public Property Connection As OleDbConnection
        Public Property CommandType As CommandType

        Public Property CommandText As String
            Get
                Return inner.CommandText
            End Get
            Set(ByVal value As String)
                inner.CommandText = value
            End Set
        End Property

        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return inner.Parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            inner.Connection = Connection.Inner
            Return inner.ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            inner.Connection = Connection.Inner
            Return inner.ExecuteScalar()
        End Function
    End Class

    ''' <summary>Fill opens the connection when it is closed and closes it again afterwards.</summary>
    Public Class OleDbDataAdapter
        Private ReadOnly selectCommandText As String
        Private ReadOnly selectConnection As OleDbConnection

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.selectCommandText = selectCommandText
            Me.selectConnection = selectConnection
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Run(Function(adapter) adapter.Fill(dataSet, srcTable))
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Run(Function(adapter) adapter.Fill(dataTable))
        End Function

        Private Function Run(ByVal fill As Func(Of SqliteDataAdapter, Integer)) As Integer
            Dim wasClosed As Boolean = selectConnection.Inner.State = ConnectionState.Closed
            If wasClosed Then selectConnection.Open()
            Try
                Using adapter As New SqliteDataAdapter(New SqliteCommand(selectCommandText, selectConnection.Inner))
                    Return fill(adapter)
                End Using
            Finally
                If wasClosed Then selectConnection.Close()
            End Try
        End Function
    End Class
End Namespace
