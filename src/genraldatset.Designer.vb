'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("genraldatset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class genraldatset
    Inherits Global.System.Data.DataSet
    
    Private tablecharity As charityDataTable
    
    Private tableclass As classDataTable
    
    Private tablefamily_info As family_infoDataTable
    
    Private tablefamily_persons As family_personsDataTable
    
    Private tablepoverty As povertyDataTable
    
    Private tablesubsidies As subsidiesDataTable
    
    Private tablesupervisor As supervisorDataTable
    
    Private tablef4 As f4DataTable
    
    Private tablef5 As f5DataTable
    
    Private tablef6 As f6DataTable
    
    Private tablef7 As f7DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("charity")) Is Nothing) Then
                MyBase.Tables.Add(New charityDataTable(ds.Tables("charity")))
            End If
            If (Not (ds.Tables("class")) Is Nothing) Then
                MyBase.Tables.Add(New classDataTable(ds.Tables("class")))
            End If
            If (Not (ds.Tables("family_info")) Is Nothing) Then
                MyBase.Tables.Add(New family_infoDataTable(ds.Tables("family_info")))
            End If
            If (Not (ds.Tables("family_persons")) Is Nothing) Then
                MyBase.Tables.Add(New family_personsDataTable(ds.Tables("family_persons")))
            End If
            If (Not (ds.Tables("poverty")) Is Nothing) Then
                MyBase.Tables.Add(New povertyDataTable(ds.Tables("poverty")))
            End If
            If (Not (ds.Tables("subsidies")) Is Nothing) Then
                MyBase.Tables.Add(New subsidiesDataTable(ds.Tables("subsidies")))
            End If
            If (Not (ds.Tables("supervisor")) Is Nothing) Then
                MyBase.Tables.Add(New supervisorDataTable(ds.Tables("supervisor")))
            End If
            If (Not (ds.Tables("f4")) Is Nothing) Then
                MyBase.Tables.Add(New f4DataTable(ds.Tables("f4")))
            End If
            If (Not (ds.Tables("f5")) Is Nothing) Then
                MyBase.Tables.Add(New f5DataTable(ds.Tables("f5")))
            End If
            If (Not (ds.Tables("f6")) Is Nothing) Then
                MyBase.Tables.Add(New f6DataTable(ds.Tables("f6")))
            End If
            If (Not (ds.Tables("f7")) Is Nothing) Then
                MyBase.Tables.Add(New f7DataTable(ds.Tables("f7")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property charity() As charityDataTable
        Get
            Return Me.tablecharity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _class() As classDataTable
        Get
            Return Me.tableclass
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property family_info() As family_infoDataTable
        Get
            Return Me.tablefamily_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property family_persons() As family_personsDataTable
        Get
            Return Me.tablefamily_persons
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property poverty() As povertyDataTable
        Get
            Return Me.tablepoverty
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property subsidies() As subsidiesDataTable
        Get
            Return Me.tablesubsidies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property supervisor() As supervisorDataTable
        Get
            Return Me.tablesupervisor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property f4() As f4DataTable
        Get
            Return Me.tablef4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property f5() As f5DataTable
        Get
            Return Me.tablef5
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property f6() As f6DataTable
        Get
            Return Me.tablef6
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property f7() As f7DataTable
        Get
            Return Me.tablef7
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As genraldatset = CType(MyBase.Clone,genraldatset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("charity")) Is Nothing) Then
                MyBase.Tables.Add(New charityDataTable(ds.Tables("charity")))
            End If
            If (Not (ds.Tables("class")) Is Nothing) Then
                MyBase.Tables.Add(New classDataTable(ds.Tables("class")))
            End If
            If (Not (ds.Tables("family_info")) Is Nothing) Then
                MyBase.Tables.Add(New family_infoDataTable(ds.Tables("family_info")))
            End If
            If (Not (ds.Tables("family_persons")) Is Nothing) Then
                MyBase.Tables.Add(New family_personsDataTable(ds.Tables("family_persons")))
            End If
            If (Not (ds.Tables("poverty")) Is Nothing) Then
                MyBase.Tables.Add(New povertyDataTable(ds.Tables("poverty")))
            End If
            If (Not (ds.Tables("subsidies")) Is Nothing) Then
                MyBase.Tables.Add(New subsidiesDataTable(ds.Tables("subsidies")))
            End If
            If (Not (ds.Tables("supervisor")) Is Nothing) Then
                MyBase.Tables.Add(New supervisorDataTable(ds.Tables("supervisor")))
            End If
            If (Not (ds.Tables("f4")) Is Nothing) Then
                MyBase.Tables.Add(New f4DataTable(ds.Tables("f4")))
            End If
            If (Not (ds.Tables("f5")) Is Nothing) Then
                MyBase.Tables.Add(New f5DataTable(ds.Tables("f5")))
            End If
            If (Not (ds.Tables("f6")) Is Nothing) Then
                MyBase.Tables.Add(New f6DataTable(ds.Tables("f6")))
            End If
            If (Not (ds.Tables("f7")) Is Nothing) Then
                MyBase.Tables.Add(New f7DataTable(ds.Tables("f7")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablecharity = CType(MyBase.Tables("charity"),charityDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecharity) Is Nothing) Then
                Me.tablecharity.InitVars
            End If
        End If
        Me.tableclass = CType(MyBase.Tables("class"),classDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclass) Is Nothing) Then
                Me.tableclass.InitVars
            End If
        End If
        Me.tablefamily_info = CType(MyBase.Tables("family_info"),family_infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefamily_info) Is Nothing) Then
                Me.tablefamily_info.InitVars
            End If
        End If
        Me.tablefamily_persons = CType(MyBase.Tables("family_persons"),family_personsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablefamily_persons) Is Nothing) Then
                Me.tablefamily_persons.InitVars
            End If
        End If
        Me.tablepoverty = CType(MyBase.Tables("poverty"),povertyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepoverty) Is Nothing) Then
                Me.tablepoverty.InitVars
            End If
        End If
        Me.tablesubsidies = CType(MyBase.Tables("subsidies"),subsidiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesubsidies) Is Nothing) Then
                Me.tablesubsidies.InitVars
            End If
        End If
        Me.tablesupervisor = CType(MyBase.Tables("supervisor"),supervisorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesupervisor) Is Nothing) Then
                Me.tablesupervisor.InitVars
            End If
        End If
        Me.tablef4 = CType(MyBase.Tables("f4"),f4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablef4) Is Nothing) Then
                Me.tablef4.InitVars
            End If
        End If
        Me.tablef5 = CType(MyBase.Tables("f5"),f5DataTable)
        If (initTable = true) Then
            If (Not (Me.tablef5) Is Nothing) Then
                Me.tablef5.InitVars
            End If
        End If
        Me.tablef6 = CType(MyBase.Tables("f6"),f6DataTable)
        If (initTable = true) Then
            If (Not (Me.tablef6) Is Nothing) Then
                Me.tablef6.InitVars
            End If
        End If
        Me.tablef7 = CType(MyBase.Tables("f7"),f7DataTable)
        If (initTable = true) Then
            If (Not (Me.tablef7) Is Nothing) Then
                Me.tablef7.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "genraldatset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/genraldatset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablecharity = New charityDataTable()
        MyBase.Tables.Add(Me.tablecharity)
        Me.tableclass = New classDataTable()
        MyBase.Tables.Add(Me.tableclass)
        Me.tablefamily_info = New family_infoDataTable()
        MyBase.Tables.Add(Me.tablefamily_info)
        Me.tablefamily_persons = New family_personsDataTable()
        MyBase.Tables.Add(Me.tablefamily_persons)
        Me.tablepoverty = New povertyDataTable()
        MyBase.Tables.Add(Me.tablepoverty)
        Me.tablesubsidies = New subsidiesDataTable()
        MyBase.Tables.Add(Me.tablesubsidies)
        Me.tablesupervisor = New supervisorDataTable()
        MyBase.Tables.Add(Me.tablesupervisor)
        Me.tablef4 = New f4DataTable()
        MyBase.Tables.Add(Me.tablef4)
        Me.tablef5 = New f5DataTable()
        MyBase.Tables.Add(Me.tablef5)
        Me.tablef6 = New f6DataTable()
        MyBase.Tables.Add(Me.tablef6)
        Me.tablef7 = New f7DataTable()
        MyBase.Tables.Add(Me.tablef7)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecharity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_class() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefamily_info() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializefamily_persons() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepoverty() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesubsidies() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesupervisor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializef4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializef5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializef6() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializef7() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As genraldatset = New genraldatset()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class charityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columnserial As Global.System.Data.DataColumn
        
        Private columntel As Global.System.Data.DataColumn
        
        Private columnaddress As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "charity"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property serialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnserial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property telColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As charityRow
            Get
                Return CType(Me.Rows(index),charityRow)
            End Get
        End Property
        
        Public Event charityRowChanging As charityRowChangeEventHandler
        
        Public Event charityRowChanged As charityRowChangeEventHandler
        
        Public Event charityRowDeleting As charityRowChangeEventHandler
        
        Public Event charityRowDeleted As charityRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcharityRow(ByVal row As charityRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcharityRow(ByVal name As String, ByVal serial As String, ByVal tel As String, ByVal address As String) As charityRow
            Dim rowcharityRow As charityRow = CType(Me.NewRow,charityRow)
            Dim columnValuesArray() As Object = New Object() {name, serial, tel, address}
            rowcharityRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcharityRow)
            Return rowcharityRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As charityDataTable = CType(MyBase.Clone,charityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New charityDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnname = MyBase.Columns("name")
            Me.columnserial = MyBase.Columns("serial")
            Me.columntel = MyBase.Columns("tel")
            Me.columnaddress = MyBase.Columns("address")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnserial = New Global.System.Data.DataColumn("serial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserial)
            Me.columntel = New Global.System.Data.DataColumn("tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntel)
            Me.columnaddress = New Global.System.Data.DataColumn("address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress)
            Me.columnname.MaxLength = 50
            Me.columnserial.MaxLength = 50
            Me.columntel.MaxLength = 50
            Me.columnaddress.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcharityRow() As charityRow
            Return CType(Me.NewRow,charityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New charityRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(charityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent charityRowChanged(Me, New charityRowChangeEvent(CType(e.Row,charityRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent charityRowChanging(Me, New charityRowChangeEvent(CType(e.Row,charityRow), e.Action))
        End Sub
        
    End Class
    
End Class
