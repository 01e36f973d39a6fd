Partial Public Class genraldatset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class f7DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event f7RowDeleted As f7RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addf7Row(ByVal row As f7Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addf7Row(ByVal f_code As String, ByVal paterfamilias As String, ByVal f_type As String, ByVal f_poverty As String, ByVal father As String, ByVal mother As String, ByVal f_notes As String, ByVal f_telephone As String, ByVal f_supervisor As String) As f7Row
            Dim rowf7Row As f7Row = CType(Me.NewRow,f7Row)
            Dim columnValuesArray() As Object = New Object() {f_code, paterfamilias, f_type, f_poverty, father, mother, f_notes, f_telephone, f_supervisor}
            rowf7Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowf7Row)
            Return rowf7Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByf_code(ByVal f_code As String) As f7Row
            Return CType(Me.Rows.Find(New Object() {f_code}),f7Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As f7DataTable = CType(MyBase.Clone,f7DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New f7DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnf_code = MyBase.Columns("f_code")
            Me.columnpaterfamilias = MyBase.Columns("paterfamilias")
            Me.columnf_type = MyBase.Columns("f_type")
            Me.columnf_poverty = MyBase.Columns("f_poverty")
            Me.columnfather = MyBase.Columns("father")
            Me.columnmother = MyBase.Columns("mother")
            Me.columnf_notes = MyBase.Columns("f_notes")
            Me.columnf_telephone = MyBase.Columns("f_telephone")
            Me.columnf_supervisor = MyBase.Columns("f_supervisor")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnf_code = New Global.System.Data.DataColumn("f_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_code)
            Me.columnpaterfamilias = New Global.System.Data.DataColumn("paterfamilias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaterfamilias)
            Me.columnf_type = New Global.System.Data.DataColumn("f_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_type)
            Me.columnf_poverty = New Global.System.Data.DataColumn("f_poverty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_poverty)
            Me.columnfather = New Global.System.Data.DataColumn("father", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfather)
            Me.columnmother = New Global.System.Data.DataColumn("mother", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmother)
            Me.columnf_notes = New Global.System.Data.DataColumn("f_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_notes)
            Me.columnf_telephone = New Global.System.Data.DataColumn("f_telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_telephone)
            Me.columnf_supervisor = New Global.System.Data.DataColumn("f_supervisor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf_supervisor)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnf_code}, true))
            Me.columnf_code.AllowDBNull = false
            Me.columnf_code.Unique = true
            Me.columnf_code.MaxLength = 50
            Me.columnpaterfamilias.MaxLength = 50
            Me.columnf_type.MaxLength = 50
            Me.columnf_poverty.MaxLength = 50
            Me.columnfather.MaxLength = 50
            Me.columnmother.MaxLength = 50
            Me.columnf_notes.MaxLength = 50
            Me.columnf_telephone.MaxLength = 50
            Me.columnf_supervisor.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newf7Row() As f7Row
            Return CType(Me.NewRow,f7Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New f7Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(f7Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.f7RowChangedEvent) Is Nothing) Then
                RaiseEvent f7RowChanged(Me, New f7RowChangeEvent(CType(e.Row,f7Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.f7RowChangingEvent) Is Nothing) Then
                RaiseEvent f7RowChanging(Me, New f7RowChangeEvent(CType(e.Row,f7Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.f7RowDeletedEvent) Is Nothing) Then
                RaiseEvent f7RowDeleted(Me, New f7RowChangeEvent(CType(e.Row,f7Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.f7RowDeletingEvent) Is Nothing) Then
                RaiseEvent f7RowDeleting(Me, New f7RowChangeEvent(CType(e.Row,f7Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removef7Row(ByVal row As f7Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As genraldatset = New genraldatset()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "f7DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class charityRow
        Inherits Global.System.Data.DataRow
        
        Private tablecharity As charityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecharity = CType(Me.Table,charityDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablecharity.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'charity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecharity.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property serial() As String
            Get
                Try 
                    Return CType(Me(Me.tablecharity.serialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serial' in table 'charity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecharity.serialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tel() As String
            Get
                Try 
                    Return CType(Me(Me.tablecharity.telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tel' in table 'charity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecharity.telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address() As String
            Get
                Try 
                    Return CType(Me(Me.tablecharity.addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'charity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecharity.addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablecharity.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablecharity.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsserialNull() As Boolean
            Return Me.IsNull(Me.tablecharity.serialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetserialNull()
            Me(Me.tablecharity.serialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelNull() As Boolean
            Return Me.IsNull(Me.tablecharity.telColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelNull()
            Me(Me.tablecharity.telColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tablecharity.addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressNull()
            Me(Me.tablecharity.addressColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class classRow
        Inherits Global.System.Data.DataRow
        
        Private tableclass As classDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclass = CType(Me.Table,classDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property classification() As String
            Get
                Return CType(Me(Me.tableclass.classificationColumn),String)
            End Get
            Set
                Me(Me.tableclass.classificationColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class family_infoRow
        Inherits Global.System.Data.DataRow
        
        Private tablefamily_info As family_infoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefamily_info = CType(Me.Table,family_infoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_code() As String
            Get
                Return CType(Me(Me.tablefamily_info.f_codeColumn),String)
            End Get
            Set
                Me(Me.tablefamily_info.f_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property paterfamilias() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_info.paterfamiliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paterfamilias' in table 'family_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_info.paterfamiliasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_type() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_info.f_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'f_type' in table 'family_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_info.f_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property father() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_info.fatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'father' in table 'family_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_info.fatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mother() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_info.motherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mother' in table 'family_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_info.motherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_poverty() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_info.f_povertyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'f_poverty' in table 'family_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_info.f_povertyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_address() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_info.f_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'f_address' in table 'family_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_info.f_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_info.f_telephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'f_telephone' in table 'family_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_info.f_telephoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_supervisor() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_info.f_supervisorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'f_supervisor' in table 'family_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_info.f_supervisorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_info.f_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'f_notes' in table 'family_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_info.f_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspaterfamiliasNull() As Boolean
            Return Me.IsNull(Me.tablefamily_info.paterfamiliasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpaterfamiliasNull()
            Me(Me.tablefamily_info.paterfamiliasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_typeNull() As Boolean
            Return Me.IsNull(Me.tablefamily_info.f_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_typeNull()
            Me(Me.tablefamily_info.f_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfatherNull() As Boolean
            Return Me.IsNull(Me.tablefamily_info.fatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfatherNull()
            Me(Me.tablefamily_info.fatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmotherNull() As Boolean
            Return Me.IsNull(Me.tablefamily_info.motherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmotherNull()
            Me(Me.tablefamily_info.motherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_povertyNull() As Boolean
            Return Me.IsNull(Me.tablefamily_info.f_povertyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_povertyNull()
            Me(Me.tablefamily_info.f_povertyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_addressNull() As Boolean
            Return Me.IsNull(Me.tablefamily_info.f_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_addressNull()
            Me(Me.tablefamily_info.f_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_telephoneNull() As Boolean
            Return Me.IsNull(Me.tablefamily_info.f_telephoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_telephoneNull()
            Me(Me.tablefamily_info.f_telephoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_supervisorNull() As Boolean
            Return Me.IsNull(Me.tablefamily_info.f_supervisorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_supervisorNull()
            Me(Me.tablefamily_info.f_supervisorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isf_notesNull() As Boolean
            Return Me.IsNull(Me.tablefamily_info.f_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setf_notesNull()
            Me(Me.tablefamily_info.f_notesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class family_personsRow
        Inherits Global.System.Data.DataRow
        
        Private tablefamily_persons As family_personsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablefamily_persons = CType(Me.Table,family_personsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p_serial() As String
            Get
                Return CType(Me(Me.tablefamily_persons.p_serialColumn),String)
            End Get
            Set
                Me(Me.tablefamily_persons.p_serialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f_code() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_persons.f_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'f_code' in table 'family_persons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_persons.f_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_persons.p_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_name' in table 'family_persons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_persons.p_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p_kinship() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_persons.p_kinshipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_kinship' in table 'family_persons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_persons.p_kinshipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p_gender() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_persons.p_genderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_gender' in table 'family_persons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_persons.p_genderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p_age() As String
            Get
                Try 
                    Return CType(Me(Me.tablefamily_persons.p_ageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p_age' in table 'family_persons' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablefamily_persons.p_ageColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
