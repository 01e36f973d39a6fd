Option Strict Off
Option Explicit On

Partial Public Class genraldatset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class family_personsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p_job() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_persons.p_jobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_job' in table 'family_persons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_persons.p_jobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_persons.p_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_notes' in table 'family_persons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_persons.p_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_codeNull() As Boolean
            Return Me.IsNull(Me.tablefamily_persons.f_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_codeNull()
            Me(Me.tablefamily_persons.f_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp_nameNull() As Boolean
            Return Me.IsNull(Me.tablefamily_persons.p_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp_nameNull()
            Me(Me.tablefamily_persons.p_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp_kinshipNull() As Boolean
            Return Me.IsNull(Me.tablefamily_persons.p_kinshipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp_kinshipNull()
            Me(Me.tablefamily_persons.p_kinshipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp_genderNull() As Boolean
            Return Me.IsNull(Me.tablefamily_persons.p_genderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp_genderNull()
            Me(Me.tablefamily_persons.p_genderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp_ageNull() As Boolean
            Return Me.IsNull(Me.tablefamily_persons.p_ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp_ageNull()
            Me(Me.tablefamily_persons.p_ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp_jobNull() As Boolean
            Return Me.IsNull(Me.tablefamily_persons.p_jobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp_jobNull()
            Me(Me.tablefamily_persons.p_jobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp_notesNull() As Boolean
            Return Me.IsNull(Me.tablefamily_persons.p_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp_notesNull()
            Me(Me.tablefamily_persons.p_notesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class povertyRow
        Inherits Global.System.Data.DataRow
        
        Private tablepoverty As povertyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepoverty = CType(Me.Table,povertyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property poverty() As String
            Get
                Return CType(Me(Me.tablepoverty.povertyColumn),String)
            End Get
            Set
                Me(Me.tablepoverty.povertyColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class subsidiesRow
        Inherits Global.System.Data.DataRow
        
        Private tablesubsidies As subsidiesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesubsidies = CType(Me.Table,subsidiesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_id() As String
            Get
                Return CType(Me(Me.tablesubsidies.s_idColumn),String)
            End Get
            Set
                Me(Me.tablesubsidies.s_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubsidies.f_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'f_code' in table 'subsidies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubsidies.f_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_type() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubsidies.s_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_type' in table 'subsidies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubsidies.s_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubsidies.s_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_value' in table 'subsidies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubsidies.s_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_date() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubsidies.s_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_date' in table 'subsidies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubsidies.s_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubsidies.s_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_notes' in table 'subsidies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubsidies.s_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_codeNull() As Boolean
            Return Me.IsNull(Me.tablesubsidies.f_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_codeNull()
            Me(Me.tablesubsidies.f_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_typeNull() As Boolean
            Return Me.IsNull(Me.tablesubsidies.s_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_typeNull()
            Me(Me.tablesubsidies.s_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_valueNull() As Boolean
            Return Me.IsNull(Me.tablesubsidies.s_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_valueNull()
            Me(Me.tablesubsidies.s_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_dateNull() As Boolean
            Return Me.IsNull(Me.tablesubsidies.s_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_dateNull()
            Me(Me.tablesubsidies.s_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_notesNull() As Boolean
            Return Me.IsNull(Me.tablesubsidies.s_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_notesNull()
            Me(Me.tablesubsidies.s_notesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class supervisorRow
        Inherits Global.System.Data.DataRow
        
        Private tablesupervisor As supervisorDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesupervisor = CType(Me.Table,supervisorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property supervisor() As String
            Get
                Return CType(Me(Me.tablesupervisor.supervisorColumn),String)
            End Get
            Set
                Me(Me.tablesupervisor.supervisorColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class f4Row
        Inherits Global.System.Data.DataRow
        
        Private tablef4 As f4DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablef4 = CType(Me.Table,f4DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T1_f_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablef4.T1_f_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T1_f_code' in table 'f4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef4.T1_f_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property paterfamilias() As String
            Get
                Try 
                    Return CType(Me(Me.tablef4.paterfamiliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paterfamilias' in table 'f4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef4.paterfamiliasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_type() As String
            Get
                Try 
                    Return CType(Me(Me.tablef4.f_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'f_type' in table 'f4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef4.f_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_poverty() As String
            Get
                Try 
                    Return CType(Me(Me.tablef4.f_povertyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'f_poverty' in table 'f4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef4.f_povertyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property father() As String
            Get
                Try 
                    Return CType(Me(Me.tablef4.fatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'father' in table 'f4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef4.fatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mother() As String
            Get
                Try 
                    Return CType(Me(Me.tablef4.motherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mother' in table 'f4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef4.motherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_supervisor() As String
            Get
                Try 
                    Return CType(Me(Me.tablef4.f_supervisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'f_supervisor' in table 'f4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef4.f_supervisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T2_f_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablef4.T2_f_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T2_f_code' in table 'f4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef4.T2_f_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablef4.p_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_name' in table 'f4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef4.p_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p_kinship() As String
            Get
                Try 
                    Return CType(Me(Me.tablef4.p_kinshipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_kinship' in table 'f4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef4.p_kinshipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p_gender() As String
            Get
                Try 
                    Return CType(Me(Me.tablef4.p_genderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_gender' in table 'f4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef4.p_genderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p_age() As String
            Get
                Try 
                    Return CType(Me(Me.tablef4.p_ageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_age' in table 'f4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef4.p_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p_job() As String
            Get
                Try 
                    Return CType(Me(Me.tablef4.p_jobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_job' in table 'f4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef4.p_jobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT1_f_codeNull() As Boolean
            Return Me.IsNull(Me.tablef4.T1_f_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT1_f_codeNull()
            Me(Me.tablef4.T1_f_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspaterfamiliasNull() As Boolean
            Return Me.IsNull(Me.tablef4.paterfamiliasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpaterfamiliasNull()
            Me(Me.tablef4.paterfamiliasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_typeNull() As Boolean
            Return Me.IsNull(Me.tablef4.f_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_typeNull()
            Me(Me.tablef4.f_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_povertyNull() As Boolean
            Return Me.IsNull(Me.tablef4.f_povertyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_povertyNull()
            Me(Me.tablef4.f_povertyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfatherNull() As Boolean
            Return Me.IsNull(Me.tablef4.fatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfatherNull()
            Me(Me.tablef4.fatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmotherNull() As Boolean
            Return Me.IsNull(Me.tablef4.motherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmotherNull()
            Me(Me.tablef4.motherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_supervisorNull() As Boolean
            Return Me.IsNull(Me.tablef4.f_supervisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_supervisorNull()
            Me(Me.tablef4.f_supervisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsT2_f_codeNull() As Boolean
            Return Me.IsNull(Me.tablef4.T2_f_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetT2_f_codeNull()
            Me(Me.tablef4.T2_f_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp_nameNull() As Boolean
            Return Me.IsNull(Me.tablef4.p_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp_nameNull()
            Me(Me.tablef4.p_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp_kinshipNull() As Boolean
            Return Me.IsNull(Me.tablef4.p_kinshipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp_kinshipNull()
            Me(Me.tablef4.p_kinshipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp_genderNull() As Boolean
            Return Me.IsNull(Me.tablef4.p_genderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp_genderNull()
            Me(Me.tablef4.p_genderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp_ageNull() As Boolean
            Return Me.IsNull(Me.tablef4.p_ageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp_ageNull()
            Me(Me.tablef4.p_ageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp_jobNull() As Boolean
            Return Me.IsNull(Me.tablef4.p_jobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp_jobNull()
            Me(Me.tablef4.p_jobColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class f5Row
        Inherits Global.System.Data.DataRow
        
        Private tablef5 As f5DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablef5 = CType(Me.Table,f5DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablef5.f_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'f_code' in table 'f5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef5.f_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_id() As String
            Get
                Return CType(Me(Me.tablef5.s_idColumn),String)
            End Get
            Set
                Me(Me.tablef5.s_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_type() As String
            Get
                Try 
                    Return CType(Me(Me.tablef5.s_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_type' in table 'f5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef5.s_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_value() As String
            Get
                Try 
                    Return CType(Me(Me.tablef5.s_valueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_value' in table 'f5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef5.s_valueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_date() As String
            Get
                Try 
                    Return CType(Me(Me.tablef5.s_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's_date' in table 'f5' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablef5.s_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_codeNull() As Boolean
            Return Me.IsNull(Me.tablef5.f_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_codeNull()
            Me(Me.tablef5.f_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_typeNull() As Boolean
            Return Me.IsNull(Me.tablef5.s_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_typeNull()
            Me(Me.tablef5.s_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_valueNull() As Boolean
            Return Me.IsNull(Me.tablef5.s_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_valueNull()
            Me(Me.tablef5.s_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iss_dateNull() As Boolean
            Return Me.IsNull(Me.tablef5.s_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sets_dateNull()
            Me(Me.tablef5.s_dateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class f6Row
        Inherits Global.System.Data.DataRow
        
        Private tablef6 As f6DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablef6 = CType(Me.Table,f6DataTable)
        End Sub
        
    End Class
    
End Class
