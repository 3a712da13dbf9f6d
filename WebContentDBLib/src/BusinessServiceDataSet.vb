' Holds two related in-memory tables: a list of services keyed by an automatically numbered
' integer, and text entries per language and domain that point back to a service through that same
' key. The outer dataset builds both tables and the relation between them, and keeps typed field
' references to each. It refreshes those references when a table or relation is removed, or when
' the schema is rebuilt from XML or serialized data. Each table class defines its columns and
' constraints, creates its own typed rows, and re-raises the base row events with typed arguments.
' Row classes read and write values through column references cached on their owning table. Every
' path that replaces tables (cloning, XML reading, deserialization) must end with InitVars, or the
' typed fields point at tables that are no longer in the collection.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("BusinessServiceDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class BusinessServiceDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed reference to the service table inside MyBase.Tables. It is set by InitClass and
    ''' re-bound by InitVars, and is Nothing when the table is missing from the collection.
    ''' </summary>
    Private tabletblBusinessService As tblBusinessServiceDataTable
    
    ''' <summary>
    ''' Typed reference to the content table. It follows the same lifecycle as the service table
    ''' field: it is assigned in InitClass and re-resolved by name in InitVars.
    ''' </summary>
    Private tabletblBusinessServiceContent As tblBusinessServiceContentDataTable
    
    ''' <summary>
    ''' Cached reference to the relation that joins the two tables on BSProductID. InitVars looks it
    ''' up again by name, so after the relation is removed this field becomes Nothing.
    ''' </summary>
    Private relationtblBusinessService_tblBusinessServiceContent As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, which makes the serialization constructor and ReadXmlSerializable take the
    ''' path that rebuilds the schema from the incoming data.
    ''' </summary>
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
            ' Passing false re-binds only the dataset-level fields. The tables restored by the
            ' base class are not asked to re-resolve their own column fields here.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a string entry in the SerializationInfo. Both branches below parse
        ' it with an XmlTextReader over a StringReader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A plain DataSet reads the schema first. Each table found by name is then wrapped in
            ' a new typed table, which at this point copies only table-level settings and not
            ' columns.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblBusinessService")) Is Nothing) Then
                MyBase.Tables.Add(New tblBusinessServiceDataTable(ds.Tables("tblBusinessService")))
            End If
            If (Not (ds.Tables("tblBusinessServiceContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblBusinessServiceContentDataTable(ds.Tables("tblBusinessServiceContent")))
            End If
            ' Dataset-level settings are copied before the merge, so that locale, case sensitivity
            ' and constraint enforcement apply while rows and columns arrive.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the merge adds the columns and relation that the empty
            ' typed tables lack. After the merge, InitVars binds the typed fields to those new
            ' columns and to the relation.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an included schema, the schema string is read straight into this instance
            ' and no typed wrapping happens here.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded after the schema exists. Handlers are attached last so that the
        ' tables added above do not trigger SchemaChanged.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBusinessService() As tblBusinessServiceDataTable
        Get
            Return Me.tabletblBusinessService
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBusinessServiceContent() As tblBusinessServiceContentDataTable
        Get
            Return Me.tabletblBusinessServiceContent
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
        Dim cln As BusinessServiceDataSet = CType(MyBase.Clone,BusinessServiceDataSet)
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
            ' Reset discards the tables and relation built by the constructor. The tables rebuilt
            ' from the XML then replace them rather than clashing with them by name.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' ReadXml on the plain dataset loads both the inline schema and the rows. Wrapping and
            ' merging then follow the same steps as the XML branch of the serialization
            ' constructor.
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblBusinessService")) Is Nothing) Then
                MyBase.Tables.Add(New tblBusinessServiceDataTable(ds.Tables("tblBusinessService")))
            End If
            If (Not (ds.Tables("tblBusinessServiceContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblBusinessServiceContentDataTable(ds.Tables("tblBusinessServiceContent")))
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
            ' With no inline schema, the data is read into the existing typed tables. InitVars
            ' then refreshes the fields in case ReadXml changed the collections.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing. Otherwise the reader starts at the end and
        ' finds no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblBusinessService = CType(MyBase.Tables("tblBusinessService"),tblBusinessServiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBusinessService) Is Nothing) Then
                Me.tabletblBusinessService.InitVars
            End If
        End If
        Me.tabletblBusinessServiceContent = CType(MyBase.Tables("tblBusinessServiceContent"),tblBusinessServiceContentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBusinessServiceContent) Is Nothing) Then
                Me.tabletblBusinessServiceContent.InitVars
            End If
        End If
        ' The relation is looked up whether or not initTable is set, so it always tracks the
        ' current Relations collection.
        Me.relationtblBusinessService_tblBusinessServiceContent = Me.Relations("tblBusinessService_tblBusinessServiceContent")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "BusinessServiceDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BusinessServiceDataSet.xsd"
        ' With EnforceConstraints on, the unique constraints on both tables are checked as rows
        ' are added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblBusinessService = New tblBusinessServiceDataTable
        MyBase.Tables.Add(Me.tabletblBusinessService)
        Me.tabletblBusinessServiceContent = New tblBusinessServiceContentDataTable
        MyBase.Tables.Add(Me.tabletblBusinessServiceContent)
        ' The final false means no foreign-key or unique constraint is created for this relation.
        ' A content row may carry a BSProductID with no matching service, and removing a service
        ' does not cascade to its content rows. GetChildRows and GetParentRow still match rows by
        ' equal key values.
        Me.relationtblBusinessService_tblBusinessServiceContent = New Global.System.Data.DataRelation("tblBusinessService_tblBusinessServiceContent", New Global.System.Data.DataColumn() {Me.tabletblBusinessService.BSProductIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblBusinessServiceContent.BSProductIDColumn}, false)
        Me.Relations.Add(Me.relationtblBusinessService_tblBusinessServiceContent)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblBusinessService() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblBusinessServiceContent() As Boolean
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
        Dim ds As BusinessServiceDataSet = New BusinessServiceDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already holds schemas for the same target namespace, each one is serialized and
        ' compared byte by byte with this dataset's schema. A match returns early, so no duplicate
        ' is added.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different byte length cannot match, so the byte loop is skipped
                    ' for them.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step. It stops when the first stream reaches its
                        ' end or when a pair of bytes differs. Only reaching the end is treated as
                        ' a match.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The memory streams are closed on every exit path, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no equal schema was found, or when no schema for the namespace existed at
        ' all.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature for the service table's four typed row events. The argument carries the
    ''' typed row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub tblBusinessServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBusinessServiceRowChangeEvent)
    
    ''' <summary>
    ''' Handler signature for the content table's typed row events.
    ''' </summary>
    Public Delegate Sub tblBusinessServiceContentRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBusinessServiceContentRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblBusinessServiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column references cached by InitClass and refreshed by InitVars. The typed rows read and
        ''' write their values through these.
        ''' </summary>
        Private columnBSProductID As Global.System.Data.DataColumn
        
        Private columnServiceName As Global.System.Data.DataColumn
        
        Private columnImageFileName As Global.System.Data.DataColumn
        
        Private columnIdx As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBusinessService"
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
            ' The base class restores columns and rows from serialized data, and InitVars then
            ' binds the typed column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BSProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSProductID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ServiceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageFileNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageFileName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdx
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBusinessServiceRow
            Get
                Return CType(Me.Rows(index),tblBusinessServiceRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events. The matching On... overrides raise them right
        ''' after the base handlers have run.
        ''' </summary>
        Public Event tblBusinessServiceRowChanging As tblBusinessServiceRowChangeEventHandler
        
        Public Event tblBusinessServiceRowChanged As tblBusinessServiceRowChangeEventHandler
        
        Public Event tblBusinessServiceRowDeleting As tblBusinessServiceRowChangeEventHandler
        
        Public Event tblBusinessServiceRowDeleted As tblBusinessServiceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblBusinessServiceRow(ByVal row As tblBusinessServiceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblBusinessServiceRow(ByVal ServiceName As String, ByVal ImageFileName As String, ByVal Idx As Integer) As tblBusinessServiceRow
            Dim rowtblBusinessServiceRow As tblBusinessServiceRow = CType(Me.NewRow,tblBusinessServiceRow)
            ' A Nothing element in ItemArray leaves that column unchanged, so the auto-increment
            ' value stays. With the default seed 0 and step 1, the first row added to an empty
            ' table gets BSProductID 0 and the next gets 1.
            Dim columnValuesArray() As Object = New Object() {Nothing, ServiceName, ImageFileName, Idx}
            rowtblBusinessServiceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblBusinessServiceRow)
            Return rowtblBusinessServiceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBSProductID(ByVal BSProductID As Integer) As tblBusinessServiceRow
            Return CType(Me.Rows.Find(New Object() {BSProductID}),tblBusinessServiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBusinessServiceDataTable = CType(MyBase.Clone,tblBusinessServiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBusinessServiceDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBSProductID = MyBase.Columns("BSProductID")
            Me.columnServiceName = MyBase.Columns("ServiceName")
            Me.columnImageFileName = MyBase.Columns("ImageFileName")
            Me.columnIdx = MyBase.Columns("Idx")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Order matters: the columns are added before the constraint that refers to
            ' BSProductID.
            Me.columnBSProductID = New Global.System.Data.DataColumn("BSProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSProductID)
            Me.columnServiceName = New Global.System.Data.DataColumn("ServiceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceName)
            Me.columnImageFileName = New Global.System.Data.DataColumn("ImageFileName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageFileName)
            Me.columnIdx = New Global.System.Data.DataColumn("Idx", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdx)
            ' The final true makes this unique constraint the primary key. That is what allows
            ' Rows.Find in FindByBSProductID.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBSProductID}, true))
            Me.columnBSProductID.AutoIncrement = true
            Me.columnBSProductID.AllowDBNull = false
            ' ReadOnly stops a row's BSProductID from being changed once the row is in the table.
            ' The auto-numbered value therefore stays fixed.
            Me.columnBSProductID.ReadOnly = true
            Me.columnBSProductID.Unique = true
            Me.columnServiceName.AllowDBNull = false
            ' Setting ServiceName or ImageFileName longer than 50 characters throws. Neither
            ' column accepts null.
            Me.columnServiceName.MaxLength = 50
            Me.columnImageFileName.AllowDBNull = false
            Me.columnImageFileName.MaxLength = 50
            Me.columnIdx.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblBusinessServiceRow() As tblBusinessServiceRow
            Return CType(Me.NewRow,tblBusinessServiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBusinessServiceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBusinessServiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblBusinessServiceRowChanged(Me, New tblBusinessServiceRowChangeEvent(CType(e.Row,tblBusinessServiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblBusinessServiceRowChanging(Me, New tblBusinessServiceRowChangeEvent(CType(e.Row,tblBusinessServiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblBusinessServiceRowDeleted(Me, New tblBusinessServiceRowChangeEvent(CType(e.Row,tblBusinessServiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblBusinessServiceRowDeleting(Me, New tblBusinessServiceRowChangeEvent(CType(e.Row,tblBusinessServiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblBusinessServiceRow(ByVal row As tblBusinessServiceRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As BusinessServiceDataSet = New BusinessServiceDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs means there is no upper limit on the inline schema
            ' elements.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblBusinessServiceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' A throwaway dataset supplies the full schema. The same check-and-add logic as
            ' GetTypedDataSetSchema keeps xs free of an identical duplicate.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
                            
                            ' Stops at the end of the first stream or at the first differing byte.
                            ' The schemas count as equal only when the end was reached.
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
            ' Reached when no identical schema is already registered for the namespace, or none
            ' exists at all.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblBusinessServiceContentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' BSProductID here refers to a service row through the relation. It is not auto-numbered
        ''' and has no constraint of its own.
        ''' </summary>
        Private columnBSProductID As Global.System.Data.DataColumn
        
        Private columnLanguageCode As Global.System.Data.DataColumn
        
        Private columnContent As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnImageAltTag As Global.System.Data.DataColumn
        
        Private columnDomainCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBusinessServiceContent"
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
            ' The base class restores schema and rows, and InitVars then binds the six column
            ' fields.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BSProductIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSProductID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LanguageCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLanguageCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageAltTagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageAltTag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DomainCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomainCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBusinessServiceContentRow
            Get
                Return CType(Me.Rows(index),tblBusinessServiceContentRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events, raised after the base handlers in the On... overrides below.
        ''' </summary>
        Public Event tblBusinessServiceContentRowChanging As tblBusinessServiceContentRowChangeEventHandler
        
        Public Event tblBusinessServiceContentRowChanged As tblBusinessServiceContentRowChangeEventHandler
        
        Public Event tblBusinessServiceContentRowDeleting As tblBusinessServiceContentRowChangeEventHandler
        
        Public Event tblBusinessServiceContentRowDeleted As tblBusinessServiceContentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblBusinessServiceContentRow(ByVal row As tblBusinessServiceContentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblBusinessServiceContentRow(ByVal parenttblBusinessServiceRowBytblBusinessService_tblBusinessServiceContent As tblBusinessServiceRow, ByVal LanguageCode As Integer, ByVal Content As String, ByVal Title As String, ByVal ImageAltTag As String, ByVal DomainCode As Integer) As tblBusinessServiceContentRow
            Dim rowtblBusinessServiceContentRow As tblBusinessServiceContentRow = CType(Me.NewRow,tblBusinessServiceContentRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LanguageCode, Content, Title, ImageAltTag, DomainCode}
            If (Not (parenttblBusinessServiceRowBytblBusinessService_tblBusinessServiceContent) Is Nothing) Then
                ' Element 0 of the parent row is its BSProductID, which becomes this row's key.
                ' With a Nothing parent the element stays Nothing, BSProductID is left unset, and
                ' because that column refuses nulls the add fails.
                columnValuesArray(0) = parenttblBusinessServiceRowBytblBusinessService_tblBusinessServiceContent(0)
            End If
            rowtblBusinessServiceContentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblBusinessServiceContentRow)
            Return rowtblBusinessServiceContentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBusinessServiceContentDataTable = CType(MyBase.Clone,tblBusinessServiceContentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBusinessServiceContentDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBSProductID = MyBase.Columns("BSProductID")
            Me.columnLanguageCode = MyBase.Columns("LanguageCode")
            Me.columnContent = MyBase.Columns("Content")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnImageAltTag = MyBase.Columns("ImageAltTag")
            Me.columnDomainCode = MyBase.Columns("DomainCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBSProductID = New Global.System.Data.DataColumn("BSProductID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSProductID)
            Me.columnLanguageCode = New Global.System.Data.DataColumn("LanguageCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLanguageCode)
            Me.columnContent = New Global.System.Data.DataColumn("Content", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContent)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnImageAltTag = New Global.System.Data.DataColumn("ImageAltTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageAltTag)
            Me.columnDomainCode = New Global.System.Data.DataColumn("DomainCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomainCode)
            ' The composite key (BSProductID, LanguageCode, DomainCode) must be unique but is not
            ' the primary key, so there is no Find method. For example, two rows with (5, 1, 2)
            ' are rejected, while (5, 1, 3) may sit beside (5, 1, 2).
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBSProductID, Me.columnLanguageCode, Me.columnDomainCode}, false))
            Me.columnBSProductID.AllowDBNull = false
            Me.columnLanguageCode.AllowDBNull = false
            Me.columnContent.AllowDBNull = false
            ' Limits per column: Content 1000 characters, Title 100, ImageAltTag 500. Longer
            ' values throw on assignment, and none of these columns accepts null.
            Me.columnContent.MaxLength = 1000
            Me.columnTitle.AllowDBNull = false
            Me.columnTitle.MaxLength = 100
            Me.columnImageAltTag.AllowDBNull = false
            Me.columnImageAltTag.MaxLength = 500
            Me.columnDomainCode.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblBusinessServiceContentRow() As tblBusinessServiceContentRow
            Return CType(Me.NewRow,tblBusinessServiceContentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBusinessServiceContentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBusinessServiceContentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base notification first, then the typed event.
            MyBase.OnRowChanged(e)
            RaiseEvent tblBusinessServiceContentRowChanged(Me, New tblBusinessServiceContentRowChangeEvent(CType(e.Row,tblBusinessServiceContentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Fired before the change is committed. The base handler runs first.
            MyBase.OnRowChanging(e)
            RaiseEvent tblBusinessServiceContentRowChanging(Me, New tblBusinessServiceContentRowChangeEvent(CType(e.Row,tblBusinessServiceContentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handler first. The row passed on may be in a deleted state.
            MyBase.OnRowDeleted(e)
            RaiseEvent tblBusinessServiceContentRowDeleted(Me, New tblBusinessServiceContentRowChangeEvent(CType(e.Row,tblBusinessServiceContentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handler first, then the typed deleting event.
            MyBase.OnRowDeleting(e)
            RaiseEvent tblBusinessServiceContentRowDeleting(Me, New tblBusinessServiceContentRowChangeEvent(CType(e.Row,tblBusinessServiceContentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblBusinessServiceContentRow(ByVal row As tblBusinessServiceContentRow)
            ' Removes the row from the collection at once, not just marking it deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As BusinessServiceDataSet = New BusinessServiceDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblBusinessServiceContentDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Builds a temporary dataset to get the schema. It is added to xs only when no
            ' byte-identical schema is registered under the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
                            
                            ' Compares byte pairs until the first stream ends or a pair differs.
                            ' Only the end being reached returns early.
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
            ' No identical schema was found, so the dataset schema is registered in the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblBusinessServiceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cached once in the constructor. Every property uses its column
        ''' references instead of looking columns up by name.
        ''' </summary>
        Private tabletblBusinessService As tblBusinessServiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBusinessService = CType(Me.Table,tblBusinessServiceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSProductID() As Integer
            Get
                ' CType to Integer throws when the cell holds DBNull, as it can on a new row that
                ' has not been filled yet.
                Return CType(Me(Me.tabletblBusinessService.BSProductIDColumn),Integer)
            End Get
            Set
                ' Once the row is in the table, the column is read-only, so this setter throws
                ' there. On a detached row it can set the value.
                Me(Me.tabletblBusinessService.BSProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServiceName() As String
            Get
                Return CType(Me(Me.tabletblBusinessService.ServiceNameColumn),String)
            End Get
            Set
                ' Writes go through the DataRow indexer, so a value longer than 50 characters or
                ' Nothing is rejected by the column rules.
                Me(Me.tabletblBusinessService.ServiceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageFileName() As String
            Get
                ' Throws InvalidCastException if the cell is still DBNull.
                Return CType(Me(Me.tabletblBusinessService.ImageFileNameColumn),String)
            End Get
            Set
                Me(Me.tabletblBusinessService.ImageFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idx() As Integer
            Get
                ' Converts the stored value to Integer. A DBNull cell throws.
                Return CType(Me(Me.tabletblBusinessService.IdxColumn),Integer)
            End Get
            Set
                Me(Me.tabletblBusinessService.IdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblBusinessServiceContentRows() As tblBusinessServiceContentRow()
            If (Me.Table.ChildRelations("tblBusinessService_tblBusinessServiceContent") Is Nothing) Then
                Return New tblBusinessServiceContentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblBusinessService_tblBusinessServiceContent")),tblBusinessServiceContentRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblBusinessServiceContentRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning content table, cached so each property can use its column references.
        ''' </summary>
        Private tabletblBusinessServiceContent As tblBusinessServiceContentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBusinessServiceContent = CType(Me.Table,tblBusinessServiceContentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BSProductID() As Integer
            Get
                ' Throws if BSProductID is still DBNull, for example on a fresh detached row.
                Return CType(Me(Me.tabletblBusinessServiceContent.BSProductIDColumn),Integer)
            End Get
            Set
                ' Changing the key moves the row to another parent. It may also collide with the
                ' composite unique constraint.
                Me(Me.tabletblBusinessServiceContent.BSProductIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageCode() As Integer
            Get
                Return CType(Me(Me.tabletblBusinessServiceContent.LanguageCodeColumn),Integer)
            End Get
            Set
                ' Part of the composite key. A change that duplicates another row's three-part key
                ' throws when constraints are enforced.
                Me(Me.tabletblBusinessServiceContent.LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Content() As String
            Get
                Return CType(Me(Me.tabletblBusinessServiceContent.ContentColumn),String)
            End Get
            Set
                ' Limited to 1000 characters, and may not be null.
                Me(Me.tabletblBusinessServiceContent.ContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Return CType(Me(Me.tabletblBusinessServiceContent.TitleColumn),String)
            End Get
            Set
                ' Limited to 100 characters, and may not be null.
                Me(Me.tabletblBusinessServiceContent.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageAltTag() As String
            Get
                Return CType(Me(Me.tabletblBusinessServiceContent.ImageAltTagColumn),String)
            End Get
            Set
                ' Limited to 500 characters, and may not be null.
                Me(Me.tabletblBusinessServiceContent.ImageAltTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomainCode() As Integer
            Get
                Return CType(Me(Me.tabletblBusinessServiceContent.DomainCodeColumn),Integer)
            End Get
            Set
                ' Third key column. Its value together with BSProductID and LanguageCode must stay
                ' unique.
                Me(Me.tabletblBusinessServiceContent.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblBusinessServiceRow() As tblBusinessServiceRow
            Get
                ' Returns the service row whose BSProductID matches this row's. It returns Nothing
                ' when no such service exists, which the constraint-free relation allows.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblBusinessService_tblBusinessServiceContent")),tblBusinessServiceRow)
            End Get
            Set
                ' SetParentRow copies the given service row's BSProductID into this row, which
                ' changes this row's key.
                Me.SetParentRow(value, Me.Table.ParentRelations("tblBusinessService_tblBusinessServiceContent"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblBusinessServiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are set once in the constructor and only exposed through read-only
        ''' properties.
        ''' </summary>
        Private eventRow As tblBusinessServiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblBusinessServiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The affected row, already cast to the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblBusinessServiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Says what happened to the row, for example Add, Change or Delete, as reported by the
        ''' base event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblBusinessServiceContentRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the typed content row and the action passed in by the content table's event
        ''' overrides.
        ''' </summary>
        Private eventRow As tblBusinessServiceContentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblBusinessServiceContentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The affected content row, already typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblBusinessServiceContentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction reported by the base row event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
