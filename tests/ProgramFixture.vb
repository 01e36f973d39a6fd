Imports System.Reflection
Imports Mono.Data.Sqlite
Imports charityApplication

''' <summary>
''' Each test starts from a new data file made from the schema, with nobody signed in and no
''' screen open, and closes every screen it opened.
''' </summary>
Public MustInherit Class ProgramFixture
    Implements IDisposable

    ''' <summary>The texts of the message boxes that Answering closed.</summary>
    Protected ReadOnly Messages As New List(Of String)

    Friend Shared ReadOnly Property Forms As Global.charityApplication.My.MyProject.MyForms
        Get
            Return Global.charityApplication.My.MyProject.Forms
        End Get
    End Property

    Protected Shared ReadOnly Property DataFile As String
        Get
            Return IO.Path.Combine(Application.StartupPath, "CharityDb.mdb")
        End Get
    End Property

    Protected Sub New()
        IO.File.Delete(DataFile)
        Module1.passport = 0
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        Application.DoEvents()
        Module1.passport = 0
    End Sub

    ''' <summary>Shows main, as the program starts (main_Load shows login inside it), then gives
    ''' passport the value that a sign-in would.</summary>
    Protected Function StartMain(Optional ByVal withPassport As Integer = 0) As main
        Forms.main.Show()
        Module1.passport = withPassport
        Return Forms.main
    End Function

    ''' <summary>Clicks a menu item of main and returns the screen it opened inside main.</summary>
    Protected Function Open(Of T As Form)(ByVal item As ToolStripMenuItem) As T
        Answering(DialogResult.OK, AddressOf item.PerformClick)
        Return Forms.main.MdiChildren.OfType(Of T)().Single(Function(f) Not TypeOf f Is login)
    End Function

    ''' <summary>main's menu item of that name, at any depth.</summary>
    Protected Shared Function MenuItem(ByVal name As String) As ToolStripMenuItem
        Return GetType(main).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Forms.main)
    End Function

    ''' <summary>Runs action, answering each message box it opens with result.</summary>
    Protected Sub Answering(ByVal result As DialogResult, ByVal action As Action)
        Using timer As New Timer With {.Interval = 30}
            AddHandler timer.Tick,
                Sub()
                    Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                    If box IsNot Nothing AndAlso box.DialogResult = DialogResult.None Then
                        Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        box.DialogResult = result
                    End If
                End Sub
            timer.Start()
            action()
        End Using
    End Sub

    ''' <summary>Clicks the button as a user does: the focus leaves the box typed in first.</summary>
    Protected Sub Click(ByVal button As Button, Optional ByVal result As DialogResult = DialogResult.OK)
        button.FindForm().ActiveControl = button
        Answering(result, AddressOf button.PerformClick)
    End Sub

    ''' <summary>Types text into a box as a user does, the box taking the focus first.</summary>
    Protected Shared Sub Type(ByVal box As Control, ByVal text As String)
        box.FindForm().ActiveControl = box
        box.Text = text
    End Sub

    ''' <summary>Makes the row whose column holds value the current row of the grid's binding, as
    ''' a click on the row does (Mono's grid does not show rows refilled after DataSet.Clear).</summary>
    Protected Shared Sub SelectRow(ByVal grid As DataGridView, ByVal column As String, ByVal value As String)
        Dim manager As CurrencyManager = grid.FindForm().BindingContext(grid.DataSource, grid.DataMember)
        manager.Position = Enumerable.Range(0, manager.Count).First(Function(i) CStr(CType(manager.List(i), DataRowView)(column)) = value)
    End Sub

    ''' <summary>Runs SQL on the data file itself, made from the schema first when it is missing.</summary>
    Protected Shared Function Query(ByVal sql As String) As DataTable
        If Not IO.File.Exists(DataFile) Then
            Module1.conn.Open()
            Module1.conn.Close()
        End If
        Dim table As New DataTable
        Using connection As New SqliteConnection("Data Source=" & DataFile)
            Using adapter As New SqliteDataAdapter(sql, connection)
                adapter.Fill(table)
            End Using
        End Using
        Return table
    End Function

    ''' <summary>The values of a one-column query, in order.</summary>
    Protected Shared Function Values(ByVal sql As String) As String()
        Return Query(sql).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray()
    End Function
End Class
