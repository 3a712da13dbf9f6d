' Keeps price and deposit data in memory as a strongly typed DataSet of four tables: one keyed by
' SiteID, one keyed by SiteID plus ItemID, a price table with tax, discount and exchange-rate
' columns, and one keyed by LocationCode. Each table class builds its columns and constraints once
' in InitClass and caches the DataColumn objects. InitVars rebinds that cache by name after
' cloning, deserialization, XML loading or table removal. Row classes read and write through the
' cache, so it must be bound before typed properties are used. Base row notifications are
' re-raised as typed events, and shared schema methods describe the shapes to XmlSerializer.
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
 Global.System.Xml.Serialization.XmlRootAttribute("ProductPriceDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ProductPriceDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the tblSiteDefaultDepositRule entry of the base Tables collection.
    ''' InitClass sets it when the schema is built, and InitVars re-reads it by name. After that
    ''' table is removed from Tables, the SchemaChanged handler leaves this field, and the property
    ''' that returns it, as Nothing. The three fields below follow the same rule for their tables.
    ''' </summary>
    Private tabletblSiteDefaultDepositRule As tblSiteDefaultDepositRuleDataTable
    
    ''' <summary>
    ''' Holds the table keyed by the SiteID and ItemID pair. It has to be the same object as the
    ''' Tables entry of that name, because typed access goes through this field while XML loading
    ''' and merging go through the base collection.
    ''' </summary>
    Private tabletblSiteCustomDepositRule As tblSiteCustomDepositRuleDataTable
    
    ''' <summary>
    ''' Price table reference. Unlike the other three tables, its rows can hold DBNull in every
    ''' column, so code reading through it checks the IsXxxNull methods on tblProductPriceRow first.
    ''' </summary>
    Private tabletblProductPrice As tblProductPriceDataTable
    
    ''' <summary>
    ''' Table keyed by LocationCode, rebound by name like the others. A reference kept outside the
    ''' DataSet still points at the old object after ReadXmlSerializable resets and rebuilds the
    ''' tables.
    ''' </summary>
    Private tabletblSuitePrice As tblSuitePriceDataTable
    
    ''' <summary>
    ''' Stores the schema serialization mode in a field of this class, because the property below
    ''' overrides the base one and never calls MyBase. It starts as IncludeSchema and InitClass sets
    ''' IncludeSchema again. Clone copies it explicitly, since the field is private to this class.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty DataSet holding all four tables and their constraints. BeginInit and EndInit
    ''' bracket InitClass so the schema work counts as one initialization. The collection-change
    ''' handlers are attached only after the tables exist, so adding the four tables does not reach
    ''' SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections. SchemaChanged reacts only to removals, so
        ' tables or relations added later leave the cached fields untouched until something calls
        ' InitVars.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the set from serialization data. The base constructor is told not to build a
    ''' schema, and this code then takes one of two paths, binary or XML, attaching the
    ''' SchemaChanged handlers on each path.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary payloads take this path, binding the DataSet fields to whatever tables the base
        ' already holds. InitVars(false) skips each table's column rebinding, which the tables'
        ' own serialization constructors perform through their InitVars calls. The early Return
        ' skips the XmlSchema lookup below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path keeps the schema as a string under the "XmlSchema" key.
        ' SerializationInfo.GetValue throws SerializationException when the key is absent, so a
        ' payload without it fails here.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first parsed into a plain DataSet, so its tables can
        ' be inspected by name before typed tables are created for them.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each of the four tables is optional in the incoming schema. A missing one is not
            ' added, and after InitVars its property returns Nothing. Tables with other names are
            ' not wrapped here but still arrive as plain DataTables through the Merge below,
            ' because MissingSchemaAction.Add lets Merge create them.
            If (Not (ds.Tables("tblSiteDefaultDepositRule")) Is Nothing) Then
                ' The Friend constructor copies only table-level settings such as name, prefix and
                ' capacity, so the typed table starts with no columns. Its columns come from the
                ' Merge call below.
                MyBase.Tables.Add(New tblSiteDefaultDepositRuleDataTable(ds.Tables("tblSiteDefaultDepositRule")))
            End If
            If (Not (ds.Tables("tblSiteCustomDepositRule")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteCustomDepositRuleDataTable(ds.Tables("tblSiteCustomDepositRule")))
            End If
            If (Not (ds.Tables("tblProductPrice")) Is Nothing) Then
                MyBase.Tables.Add(New tblProductPriceDataTable(ds.Tables("tblProductPrice")))
            End If
            If (Not (ds.Tables("tblSuitePrice")) Is Nothing) Then
                MyBase.Tables.Add(New tblSuitePriceDataTable(ds.Tables("tblSuitePrice")))
            End If
            ' InitClass does not run on this path, so these six settings would otherwise keep the
            ' base DataSet defaults. They are taken from the parsed schema before the merge.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges false and MissingSchemaAction.Add copies the columns and
            ' constraints of the parsed schema into the empty typed tables of the same name. It
            ' also adds any table this class does not know. The parsed set holds no rows at this
            ' point, so only schema moves.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Binds the table fields and, through InitVars(True), each table's column fields.
            ' Before this call, the column properties of the typed tables return Nothing.
            Me.InitVars
        Else
            ' With ExcludeSchema, the schema string is read straight into this instance, without
            ' typed table wrappers being created first.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is read only now, after the schema is in place on either path, since the base
        ' method loads values into the existing tables and columns.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking up Tables by name, so it is as current as the
    ''' last InitClass or InitVars run. It is Nothing when the table was removed or the loaded
    ''' schema lacked it. Browsable(false) hides it from property grids, and Content visibility
    ''' makes designer serialization persist the table's contents rather than the reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSiteDefaultDepositRule() As tblSiteDefaultDepositRuleDataTable
        Get
            Return Me.tabletblSiteDefaultDepositRule
        End Get
    End Property
    
    ''' <summary>
    ''' Same pattern for the table keyed by SiteID and ItemID, with the same Nothing cases.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSiteCustomDepositRule() As tblSiteCustomDepositRuleDataTable
        Get
            Return Me.tabletblSiteCustomDepositRule
        End Get
    End Property
    
    ''' <summary>
    ''' Same pattern for the price table, whose rows may hold DBNull in any column.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblProductPrice() As tblProductPriceDataTable
        Get
            Return Me.tabletblProductPrice
        End Get
    End Property
    
    ''' <summary>
    ''' Same pattern for the table keyed by LocationCode.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSuitePrice() As tblSuitePriceDataTable
        Get
            Return Me.tabletblSuitePrice
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property with a plain field, so reads through the base type also see the
    ''' mode set by InitClass or copied by Clone. Browsable(true) and Visible let it appear and
    ''' persist in designers, unlike the table properties.
    ''' </summary>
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
    
    ''' <summary>
    ''' Shadows the base Tables only to hide it from designer serialization. It returns the same
    ''' collection, so removing tables through it still fires the CollectionChanged handler attached
    ''' in the constructors.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same for Relations. InitClass defines no relations, so the collection stays empty unless a
    ''' loaded schema or a caller adds some.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Override the base DataSet calls to build the fixed schema on an instance that exists without
    ''' it. It runs the same InitClass as the public constructor, inside BeginInit and EndInit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this same type, so the cast holds.
    ''' InitVars then points the new instance's fields and column caches at its own tables. The mode
    ''' is copied by hand because it lives in a private field. Rows are not part of the clone.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ProductPriceDataSet = CType(MyBase.Clone,ProductPriceDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer code serialization from writing the Tables collection. The
    ''' schema comes back through InitClass instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same for Relations, which this class never fills itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Loads XML through the IXmlSerializable path. With IncludeSchema, current content is
    ''' discarded and rebuilt from a plain DataSet holding both schema and data of the document.
    ''' Otherwise the XML is read straight into the existing typed tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode is detected from the reader's content, not taken from this instance's
        ' SchemaSerializationMode field.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties Tables and Relations, so all four cached fields are stale until
            ' InitVars at the end of this branch.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the plain set reads both the inline schema and the rows. Unlike in the
            ' deserialization constructor, the Merge below therefore moves data as well as
            ' columns.
            ds.ReadXml(reader)
            ' Known tables get typed wrappers before the merge, so merged rows are created through
            ' NewRowFromBuilder as typed rows. Unknown tables are still added by Merge as plain
            ' DataTables.
            If (Not (ds.Tables("tblSiteDefaultDepositRule")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteDefaultDepositRuleDataTable(ds.Tables("tblSiteDefaultDepositRule")))
            End If
            If (Not (ds.Tables("tblSiteCustomDepositRule")) Is Nothing) Then
                MyBase.Tables.Add(New tblSiteCustomDepositRuleDataTable(ds.Tables("tblSiteCustomDepositRule")))
            End If
            If (Not (ds.Tables("tblProductPrice")) Is Nothing) Then
                MyBase.Tables.Add(New tblProductPriceDataTable(ds.Tables("tblProductPrice")))
            End If
            If (Not (ds.Tables("tblSuitePrice")) Is Nothing) Then
                MyBase.Tables.Add(New tblSuitePriceDataTable(ds.Tables("tblSuitePrice")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge moves the columns, constraints and rows of the parsed set into the typed
            ' tables of the same name. The preserveChanges value of false lets incoming values win
            ' over existing ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' This branch does no Reset, so rows already present are not cleared first. InitVars
            ' then rebinds the fields in case ReadXml added tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces an XmlSchema object for this instance by writing its schema into a memory buffer
    ''' and parsing it back. The shared schema provider methods call this on a fresh instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the buffer after writing. Without this, the reader would start at the end of the
        ' stream and find no schema to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Parameterless form, which rebinds both the DataSet fields and every table's column cache. It
    ''' is the form used by Clone, XML loading and SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks each table up by name and casts it to its typed class. An absent name yields Nothing
    ''' and that table's column step is skipped. A plain DataTable carrying the name makes the cast
    ''' throw InvalidCastException. False is passed only on the binary deserialization path, where
    ''' the tables have already bound their own columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblSiteDefaultDepositRule = CType(MyBase.Tables("tblSiteDefaultDepositRule"),tblSiteDefaultDepositRuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSiteDefaultDepositRule) Is Nothing) Then
                Me.tabletblSiteDefaultDepositRule.InitVars
            End If
        End If
        Me.tabletblSiteCustomDepositRule = CType(MyBase.Tables("tblSiteCustomDepositRule"),tblSiteCustomDepositRuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSiteCustomDepositRule) Is Nothing) Then
                Me.tabletblSiteCustomDepositRule.InitVars
            End If
        End If
        Me.tabletblProductPrice = CType(MyBase.Tables("tblProductPrice"),tblProductPriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblProductPrice) Is Nothing) Then
                Me.tabletblProductPrice.InitVars
            End If
        End If
        Me.tabletblSuitePrice = CType(MyBase.Tables("tblSuitePrice"),tblSuitePriceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSuitePrice) Is Nothing) Then
                Me.tabletblSuitePrice.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the fixed schema: DataSet name, namespace, constraint enforcement and mode, then one
    ''' new typed table of each kind added to Tables in this order. Each table constructor has
    ''' already created its columns and constraints through its own InitClass.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ProductPriceDataSet"
        Me.Prefix = ""
        ' The namespace set here is reused by GetTypedDataSetSchema and by each table's
        ' GetTypedTableSchema as a fixed value, so changing it changes the schema all five types
        ' publish.
        Me.Namespace = "http://tempuri.org/ProductPriceDataSet.xsd"
        ' With enforcement on, each Rows.Add and each value change is checked at once against the
        ' unique and not-null rules defined in the table InitClass methods. Turning it off defers
        ' those checks until it is turned back on, at which point any violation raises
        ' ConstraintException.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblSiteDefaultDepositRule = New tblSiteDefaultDepositRuleDataTable()
        MyBase.Tables.Add(Me.tabletblSiteDefaultDepositRule)
        Me.tabletblSiteCustomDepositRule = New tblSiteCustomDepositRuleDataTable()
        MyBase.Tables.Add(Me.tabletblSiteCustomDepositRule)
        Me.tabletblProductPrice = New tblProductPriceDataTable()
        MyBase.Tables.Add(Me.tabletblProductPrice)
        Me.tabletblSuitePrice = New tblSuitePriceDataTable()
        MyBase.Tables.Add(Me.tabletblSuitePrice)
    End Sub
    
    ''' <summary>
    ''' These four return False so designer serialization does not emit the typed table properties.
    ''' A new instance recreates the tables itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSiteDefaultDepositRule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSiteCustomDepositRule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblProductPrice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSuitePrice() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles changes to Tables and Relations. Only a Remove triggers a full InitVars, so after a
    ''' removal the table's property becomes Nothing rather than pointing at a detached table.
    ''' Example: after Tables.Remove("tblSuitePrice"), tblSuitePrice returns Nothing while the other
    ''' three keep their tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by the XmlSchemaProviderAttribute on this class. It adds the full
    ''' schema of a newly built instance to the caller's set. It returns a complex type whose only
    ''' particle is a wildcard for elements in this DataSet's namespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A new DataSet is built on every call just to produce its schema, so each call runs
        ' InitClass for all four tables.
        Dim ds As ProductPriceDataSet = New ProductPriceDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        ' The wildcard is restricted only by namespace. MinOccurs and MaxOccurs keep their
        ' defaults of one, so exactly one element of that namespace is described.
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature shared by the four row events of one table. The argument class carries the
    ''' typed row and its DataRowAction, so handlers need no cast from DataRow. The three delegates
    ''' below follow the same pattern for the other tables.
    ''' </summary>
    Public Delegate Sub tblSiteDefaultDepositRuleRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSiteDefaultDepositRuleRowChangeEvent)
    
    Public Delegate Sub tblSiteCustomDepositRuleRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSiteCustomDepositRuleRowChangeEvent)
    
    Public Delegate Sub tblProductPriceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblProductPriceRowChangeEvent)
    
    Public Delegate Sub tblSuitePriceRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSuitePriceRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblSiteDefaultDepositRuleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached DataColumn objects for the six columns of this table, created in InitClass and
        ''' rebound by name in InitVars. Row properties index through them, so a column renamed in
        ''' InitClass has to be renamed in InitVars too, or its field becomes Nothing after a
        ''' rebind.
        ''' </summary>
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnDeposit As Global.System.Data.DataColumn
        
        Private columnDateCreated As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnDateUpdate As Global.System.Data.DataColumn
        
        Private columnUpdateBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the table with its fixed name and runs InitClass inside BeginInit and EndInit.
        ''' This produces the six columns, the primary key and the column limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSiteDefaultDepositRule"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Used by the DataSet when it rebuilds from an XML schema. It copies table settings from a
        ''' plain table but creates no columns, leaving them to the DataSet's Merge call. The source
        ''' table must belong to a DataSet, because table.DataSet is read without a Nothing check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Matching values are left unset, so the typed table keeps
            ' inheriting them from the DataSet it joins. Locales are compared by their string
            ' names.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, since they do not inherit
            ' from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Runs when a table is deserialized on its own or inside a binary DataSet. The base
        ''' constructor restores columns and rows, and InitVars then binds the column fields that
        ''' InitClass would otherwise have set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Exposes the cached column for Select filters, views and indexers without naming it by
        ''' string. Like the five column properties below, it returns Nothing until InitClass or
        ''' InitVars has bound it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeposit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UpdateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateBy
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, so it includes rows marked Deleted that are not yet accepted.
        ''' Browsable(false) hides it from property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed positional indexer over Rows. An index outside zero to Count minus one throws from
        ''' the base collection. The cast holds because NewRowFromBuilder makes each row this table
        ''' creates a tblSiteDefaultDepositRuleRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSiteDefaultDepositRuleRow
            Get
                Return CType(Me.Rows(index),tblSiteDefaultDepositRuleRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events. The overrides below raise them after the base events, with the same
        ''' DataRowAction.
        ''' </summary>
        Public Event tblSiteDefaultDepositRuleRowChanging As tblSiteDefaultDepositRuleRowChangeEventHandler
        
        Public Event tblSiteDefaultDepositRuleRowChanged As tblSiteDefaultDepositRuleRowChangeEventHandler
        
        Public Event tblSiteDefaultDepositRuleRowDeleting As tblSiteDefaultDepositRuleRowChangeEventHandler
        
        Public Event tblSiteDefaultDepositRuleRowDeleted As tblSiteDefaultDepositRuleRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row built by NewtblSiteDefaultDepositRuleRow. A row already attached, or one
        ''' created by another table, throws. The key and not-null rules are checked as the row is
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSiteDefaultDepositRuleRow(ByVal row As tblSiteDefaultDepositRuleRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call. Every parameter is needed because all six
        ''' columns disallow DBNull. SiteID must be unique and at most five characters: "ABCDE" is
        ''' accepted, while "ABCDEF" is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSiteDefaultDepositRuleRow(ByVal SiteID As String, ByVal Deposit As Decimal, ByVal DateCreated As Date, ByVal CreateBy As String, ByVal DateUpdate As Date, ByVal UpdateBy As String) As tblSiteDefaultDepositRuleRow
            Dim rowtblSiteDefaultDepositRuleRow As tblSiteDefaultDepositRuleRow = CType(Me.NewRow,tblSiteDefaultDepositRuleRow)
            ' ItemArray assigns by position, so this order must follow the column order created in
            ' InitClass. Element 0 goes to SiteID, 1 to Deposit, and so on through 5 for UpdateBy.
            Dim columnValuesArray() As Object = New Object() {SiteID, Deposit, DateCreated, CreateBy, DateUpdate, UpdateBy}
            rowtblSiteDefaultDepositRuleRow.ItemArray = columnValuesArray
            ' Rows.Add runs the constraint checks. A SiteID already present raises
            ' ConstraintException, and the method then returns no row.
            Me.Rows.Add(rowtblSiteDefaultDepositRuleRow)
            Return rowtblSiteDefaultDepositRuleRow
        End Function
        
        ''' <summary>
        ''' Looks up a row through the primary key that Constraint1 sets in InitClass. It returns
        ''' Nothing when no row has that SiteID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySiteID(ByVal SiteID As String) As tblSiteDefaultDepositRuleRow
            Return CType(Me.Rows.Find(New Object() {SiteID}),tblSiteDefaultDepositRuleRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying Rows collection, so For Each over this table yields rows that
        ''' can be cast to the typed row. Adding or removing rows during the loop invalidates the
        ''' enumerator.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into an instance made by CreateInstance, so the cast
        ''' holds. InitVars then rebinds the clone's column fields to the columns the base placed in
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSiteDefaultDepositRuleDataTable = CType(MyBase.Clone,tblSiteDefaultDepositRuleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class create an empty instance of this exact type when it clones or copies
        ''' the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSiteDefaultDepositRuleDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name. A column absent from the current schema leaves its
        ''' field Nothing, and row properties that use that field then fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnDeposit = MyBase.Columns("Deposit")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnDateUpdate = MyBase.Columns("DateUpdate")
            Me.columnUpdateBy = MyBase.Columns("UpdateBy")
        End Sub
        
        ''' <summary>
        ''' Creates the six columns in the order that ItemArray and the value-taking Add method
        ''' depend on. It then adds the key constraint and the per-column rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnDeposit = New Global.System.Data.DataColumn("Deposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposit)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnDateUpdate = New Global.System.Data.DataColumn("DateUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateUpdate)
            Me.columnUpdateBy = New Global.System.Data.DataColumn("UpdateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateBy)
            ' The third argument marks Constraint1 as the primary key, which is what makes
            ' Rows.Find in FindBySiteID work. SiteID alone identifies a row in this table.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSiteID}, true))
            Me.columnSiteID.AllowDBNull = false
            Me.columnSiteID.Unique = true
            ' String values longer than MaxLength are rejected when assigned. SiteID takes up to
            ' five characters, while CreateBy and UpdateBy take up to fifty.
            Me.columnSiteID.MaxLength = 5
            ' Every column of this table disallows DBNull, so a row cannot be added until all six
            ' values are set. This is why the row class reads them without null checks.
            Me.columnDeposit.AllowDBNull = false
            Me.columnDateCreated.AllowDBNull = false
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 50
            Me.columnDateUpdate.AllowDBNull = false
            Me.columnUpdateBy.AllowDBNull = false
            Me.columnUpdateBy.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with this table's schema. It becomes part of Rows only when
        ''' passed to AddtblSiteDefaultDepositRuleRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblSiteDefaultDepositRuleRow() As tblSiteDefaultDepositRuleRow
            Return CType(Me.NewRow,tblSiteDefaultDepositRuleRow)
        End Function
        
        ''' <summary>
        ''' Makes the base NewRow, and rows created while merging or loading, produce the typed row
        ''' class. The casts elsewhere in this table depend on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSiteDefaultDepositRuleRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use when it builds arrays of rows, for example
        ''' the result of Select.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSiteDefaultDepositRuleRow)
        End Function
        
        ''' <summary>
        ''' Runs the base notification first, then raises the typed event only when a handler is
        ''' attached. The event wraps the row and its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSiteDefaultDepositRuleRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSiteDefaultDepositRuleRowChanged(Me, New tblSiteDefaultDepositRuleRowChangeEvent(CType(e.Row,tblSiteDefaultDepositRuleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, after the base RowChanging. An exception thrown by
        ''' a handler propagates out of the edit or add that triggered it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSiteDefaultDepositRuleRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSiteDefaultDepositRuleRowChanging(Me, New tblSiteDefaultDepositRuleRowChangeEvent(CType(e.Row,tblSiteDefaultDepositRuleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is deleted. The row is then in the Deleted state, so reading its
        ''' current values through typed properties throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSiteDefaultDepositRuleRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSiteDefaultDepositRuleRowDeleted(Me, New tblSiteDefaultDepositRuleRowChangeEvent(CType(e.Row,tblSiteDefaultDepositRuleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSiteDefaultDepositRuleRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSiteDefaultDepositRuleRowDeleting(Me, New tblSiteDefaultDepositRuleRowChangeEvent(CType(e.Row,tblSiteDefaultDepositRuleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row entirely rather than marking it Deleted, so no pending
        ''' deletion remains for a later update of the data source.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblSiteDefaultDepositRuleRow(ByVal row As tblSiteDefaultDepositRuleRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for this table alone, named by the class's XmlSchemaProviderAttribute.
        ''' It adds the full DataSet schema to the set. It returns a complex type shaped for an
        ''' inline schema followed by a diffgram, with fixed attributes naming the DataSet namespace
        ''' and this table's class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ProductPriceDataSet = New ProductPriceDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' First wildcard: from zero up to unbounded elements of the XML Schema namespace, with
            ' Decimal.MaxValue meaning unbounded in System.Xml.Schema. Lax processing validates
            ' them only where a declaration is available.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Second wildcard: exactly one element from the diffgram namespace, since MinOccurs is
            ' one and MaxOccurs keeps its default of one.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the DataSet namespace set in InitClass, and
            ' tableTypeName below is fixed to this class's name. Together they tie the described
            ' element to this type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblSiteDefaultDepositRuleDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblSiteCustomDepositRuleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Seven cached columns, one more than the site default table, because rows here are
        ''' identified by SiteID together with ItemID. InitClass creates them and InitVars rebinds
        ''' them by name.
        ''' </summary>
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnDeposit As Global.System.Data.DataColumn
        
        Private columnDateCreated As Global.System.Data.DataColumn
        
        Private columnCreateBy As Global.System.Data.DataColumn
        
        Private columnDateUpdate As Global.System.Data.DataColumn
        
        Private columnUpdateBy As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the table with its fixed name and builds its seven columns and composite primary
        ''' key through InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSiteCustomDepositRule"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same settings copy as the other typed tables: no columns are created, and the source
        ''' must belong to a DataSet, because its DataSet settings are compared.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base restores columns and rows, and InitVars then binds the seven column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors for Select filters, views and indexers. Each returns Nothing until
        ''' InitClass or InitVars has bound it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepositColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeposit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreateBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateUpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateUpdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UpdateByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateBy
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Positional typed indexer. The cast relies on NewRowFromBuilder creating
        ''' tblSiteCustomDepositRuleRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSiteCustomDepositRuleRow
            Get
                Return CType(Me.Rows(index),tblSiteCustomDepositRuleRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events, raised by the overrides below after the matching base events.
        ''' </summary>
        Public Event tblSiteCustomDepositRuleRowChanging As tblSiteCustomDepositRuleRowChangeEventHandler
        
        Public Event tblSiteCustomDepositRuleRowChanged As tblSiteCustomDepositRuleRowChangeEventHandler
        
        Public Event tblSiteCustomDepositRuleRowDeleting As tblSiteCustomDepositRuleRowChangeEventHandler
        
        Public Event tblSiteCustomDepositRuleRowDeleted As tblSiteCustomDepositRuleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSiteCustomDepositRuleRow(ByVal row As tblSiteCustomDepositRuleRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' All seven values are needed because every column disallows DBNull. The SiteID and ItemID
        ''' pair must be new. With ("S1", "A") present, adding ("S1", "B") or ("S2", "A") succeeds,
        ''' while a second ("S1", "A") raises ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSiteCustomDepositRuleRow(ByVal SiteID As String, ByVal ItemID As String, ByVal Deposit As Decimal, ByVal DateCreated As Date, ByVal CreateBy As String, ByVal DateUpdate As Date, ByVal UpdateBy As String) As tblSiteCustomDepositRuleRow
            Dim rowtblSiteCustomDepositRuleRow As tblSiteCustomDepositRuleRow = CType(Me.NewRow,tblSiteCustomDepositRuleRow)
            ' Positions match the InitClass order: 0 SiteID, 1 ItemID, 2 Deposit, then
            ' DateCreated, CreateBy, DateUpdate and UpdateBy.
            Dim columnValuesArray() As Object = New Object() {SiteID, ItemID, Deposit, DateCreated, CreateBy, DateUpdate, UpdateBy}
            rowtblSiteCustomDepositRuleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSiteCustomDepositRuleRow)
            Return rowtblSiteCustomDepositRuleRow
        End Function
        
        ''' <summary>
        ''' Finds by the two-column primary key, with values given in key order, SiteID first.
        ''' Swapped arguments search for a different key, and the method returns Nothing when no row
        ''' matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySiteIDItemID(ByVal SiteID As String, ByVal ItemID As String) As tblSiteCustomDepositRuleRow
            Return CType(Me.Rows.Find(New Object() {SiteID, ItemID}),tblSiteCustomDepositRuleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' As for the other tables, the clone's column fields are rebound to the columns the base
        ''' copied into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSiteCustomDepositRuleDataTable = CType(MyBase.Clone,tblSiteCustomDepositRuleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base create empty instances of this type when cloning or copying.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSiteCustomDepositRuleDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds all seven column fields by name. Any name not found leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnDeposit = MyBase.Columns("Deposit")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnCreateBy = MyBase.Columns("CreateBy")
            Me.columnDateUpdate = MyBase.Columns("DateUpdate")
            Me.columnUpdateBy = MyBase.Columns("UpdateBy")
        End Sub
        
        ''' <summary>
        ''' Columns are created in the positional order that the value-taking Add method depends on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnDeposit = New Global.System.Data.DataColumn("Deposit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposit)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnCreateBy = New Global.System.Data.DataColumn("CreateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreateBy)
            Me.columnDateUpdate = New Global.System.Data.DataColumn("DateUpdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateUpdate)
            Me.columnUpdateBy = New Global.System.Data.DataColumn("UpdateBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateBy)
            ' Constraint1 here spans SiteID and ItemID and is the primary key. Neither column is
            ' unique on its own, so one SiteID can appear with many ItemIDs and one ItemID with
            ' many SiteIDs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSiteID, Me.columnItemID}, true))
            Me.columnSiteID.AllowDBNull = false
            ' SiteID keeps the five-character limit of the default table, while ItemID, CreateBy
            ' and UpdateBy take up to fifty characters.
            Me.columnSiteID.MaxLength = 5
            Me.columnItemID.AllowDBNull = false
            Me.columnItemID.MaxLength = 50
            Me.columnDeposit.AllowDBNull = false
            Me.columnDateCreated.AllowDBNull = false
            Me.columnCreateBy.AllowDBNull = false
            Me.columnCreateBy.MaxLength = 50
            Me.columnDateUpdate.AllowDBNull = false
            Me.columnUpdateBy.AllowDBNull = false
            Me.columnUpdateBy.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row to be filled and then added with
        ''' AddtblSiteCustomDepositRuleRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblSiteCustomDepositRuleRow() As tblSiteCustomDepositRuleRow
            Return CType(Me.NewRow,tblSiteCustomDepositRuleRow)
        End Function
        
        ''' <summary>
        ''' Makes rows created by NewRow, loading or merging instances of the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSiteCustomDepositRuleRow(builder)
        End Function
        
        ''' <summary>
        ''' Row type the base uses for arrays of rows, such as Select results.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSiteCustomDepositRuleRow)
        End Function
        
        ''' <summary>
        ''' Typed events are raised after the base ones, and only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSiteCustomDepositRuleRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSiteCustomDepositRuleRowChanged(Me, New tblSiteCustomDepositRuleRowChangeEvent(CType(e.Row,tblSiteCustomDepositRuleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSiteCustomDepositRuleRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSiteCustomDepositRuleRowChanging(Me, New tblSiteCustomDepositRuleRowChangeEvent(CType(e.Row,tblSiteCustomDepositRuleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSiteCustomDepositRuleRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSiteCustomDepositRuleRowDeleted(Me, New tblSiteCustomDepositRuleRowChangeEvent(CType(e.Row,tblSiteCustomDepositRuleRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSiteCustomDepositRuleRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSiteCustomDepositRuleRowDeleting(Me, New tblSiteCustomDepositRuleRowChangeEvent(CType(e.Row,tblSiteCustomDepositRuleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row outright, so no pending deletion is left for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblSiteCustomDepositRuleRow(ByVal row As tblSiteCustomDepositRuleRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema shape as the other tables, differing only in the fixed tableTypeName value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ProductPriceDataSet = New ProductPriceDataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "tblSiteCustomDepositRuleDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblProductPriceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Twelve cached columns. InitClass sets no AllowDBNull, MaxLength or Unique rules on this
        ''' table, so each column accepts DBNull and strings of any length. For this reason the row
        ''' class guards every getter.
        ''' </summary>
        Private columnSiteID As Global.System.Data.DataColumn
        
        Private columnItemID As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnUSDPrice As Global.System.Data.DataColumn
        
        Private columnLocationCode As Global.System.Data.DataColumn
        
        Private columnDiscountRate As Global.System.Data.DataColumn
        
        Private columnTaskTimerOffset As Global.System.Data.DataColumn
        
        Private columnTaxRate As Global.System.Data.DataColumn
        
        Private columnTaxName As Global.System.Data.DataColumn
        
        Private columnServiceTaxRate As Global.System.Data.DataColumn
        
        Private columnServiceTaxName As Global.System.Data.DataColumn
        
        Private columnExchangeRate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the table with its fixed name, its twelve columns and its uniqueness constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblProductPrice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table settings only; the columns come from the DataSet's Merge. The source table
        ''' must belong to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base restores columns and rows, and InitVars binds the twelve column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors for filters, views and indexers. Each returns Nothing until bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ItemIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property USDPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSDPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscountRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaskTimerOffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaskTimerOffset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ServiceTaxRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceTaxRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ServiceTaxNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiceTaxName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExchangeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExchangeRate
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, including rows marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed positional indexer. The cast relies on NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblProductPriceRow
            Get
                Return CType(Me.Rows(index),tblProductPriceRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events, raised after the base ones.
        ''' </summary>
        Public Event tblProductPriceRowChanging As tblProductPriceRowChangeEventHandler
        
        Public Event tblProductPriceRowChanged As tblProductPriceRowChangeEventHandler
        
        Public Event tblProductPriceRowDeleting As tblProductPriceRowChangeEventHandler
        
        Public Event tblProductPriceRowDeleted As tblProductPriceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblProductPriceRow(ByVal row As tblProductPriceRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes all twelve values positionally. The numeric parameters are Decimal, so this
        ''' overload always stores a number. A row that leaves a column empty is built with
        ''' NewtblProductPriceRow, filled selectively or with the SetXxxNull methods, and added with
        ''' the row-taking overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblProductPriceRow(ByVal SiteID As String, ByVal ItemID As String, ByVal Price As Decimal, ByVal USDPrice As Decimal, ByVal LocationCode As String, ByVal DiscountRate As Decimal, ByVal TaskTimerOffset As Decimal, ByVal TaxRate As Decimal, ByVal TaxName As String, ByVal ServiceTaxRate As Decimal, ByVal ServiceTaxName As String, ByVal ExchangeRate As Decimal) As tblProductPriceRow
            Dim rowtblProductPriceRow As tblProductPriceRow = CType(Me.NewRow,tblProductPriceRow)
            ' Positions follow InitClass: 0 SiteID, 1 ItemID, 2 Price, 3 USDPrice, 4 LocationCode,
            ' and on through 11 for ExchangeRate.
            Dim columnValuesArray() As Object = New Object() {SiteID, ItemID, Price, USDPrice, LocationCode, DiscountRate, TaskTimerOffset, TaxRate, TaxName, ServiceTaxRate, ServiceTaxName, ExchangeRate}
            rowtblProductPriceRow.ItemArray = columnValuesArray
            ' The only rule checked on add is the uniqueness of the SiteID and ItemID pair from
            ' tblProductPriceKey1.
            Me.Rows.Add(rowtblProductPriceRow)
            Return rowtblProductPriceRow
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly. Each item can be cast to tblProductPriceRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rebinds the clone's twelve column fields after the base copies the schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblProductPriceDataTable = CType(MyBase.Clone,tblProductPriceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base create empty instances of this type when cloning or copying.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblProductPriceDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds all twelve column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSiteID = MyBase.Columns("SiteID")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnUSDPrice = MyBase.Columns("USDPrice")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnDiscountRate = MyBase.Columns("DiscountRate")
            Me.columnTaskTimerOffset = MyBase.Columns("TaskTimerOffset")
            Me.columnTaxRate = MyBase.Columns("TaxRate")
            Me.columnTaxName = MyBase.Columns("TaxName")
            Me.columnServiceTaxRate = MyBase.Columns("ServiceTaxRate")
            Me.columnServiceTaxName = MyBase.Columns("ServiceTaxName")
            Me.columnExchangeRate = MyBase.Columns("ExchangeRate")
        End Sub
        
        ''' <summary>
        ''' Creates the twelve columns in the positional order the value-taking Add method depends
        ''' on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSiteID = New Global.System.Data.DataColumn("SiteID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiteID)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnUSDPrice = New Global.System.Data.DataColumn("USDPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSDPrice)
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnDiscountRate = New Global.System.Data.DataColumn("DiscountRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountRate)
            Me.columnTaskTimerOffset = New Global.System.Data.DataColumn("TaskTimerOffset", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskTimerOffset)
            Me.columnTaxRate = New Global.System.Data.DataColumn("TaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxRate)
            Me.columnTaxName = New Global.System.Data.DataColumn("TaxName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxName)
            Me.columnServiceTaxRate = New Global.System.Data.DataColumn("ServiceTaxRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceTaxRate)
            Me.columnServiceTaxName = New Global.System.Data.DataColumn("ServiceTaxName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiceTaxName)
            Me.columnExchangeRate = New Global.System.Data.DataColumn("ExchangeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchangeRate)
            ' tblProductPriceKey1 makes the SiteID and ItemID pair unique but is not the primary
            ' key, because the third argument is False. The table has no PrimaryKey, so Rows.Find
            ' cannot be used here. Example: ("S1", "A") and ("S1", "B") may coexist, while a
            ' second ("S1", "A") raises ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("tblProductPriceKey1", New Global.System.Data.DataColumn() {Me.columnSiteID, Me.columnItemID}, false))
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row whose columns all start empty until set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblProductPriceRow() As tblProductPriceRow
            Return CType(Me.NewRow,tblProductPriceRow)
        End Function
        
        ''' <summary>
        ''' Makes rows created by NewRow, loading or merging instances of tblProductPriceRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblProductPriceRow(builder)
        End Function
        
        ''' <summary>
        ''' Row type the base uses for arrays of rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblProductPriceRow)
        End Function
        
        ''' <summary>
        ''' Typed events are raised after the base ones, only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblProductPriceRowChangedEvent) Is Nothing) Then
                RaiseEvent tblProductPriceRowChanged(Me, New tblProductPriceRowChangeEvent(CType(e.Row,tblProductPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblProductPriceRowChangingEvent) Is Nothing) Then
                RaiseEvent tblProductPriceRowChanging(Me, New tblProductPriceRowChangeEvent(CType(e.Row,tblProductPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblProductPriceRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblProductPriceRowDeleted(Me, New tblProductPriceRowChangeEvent(CType(e.Row,tblProductPriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblProductPriceRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblProductPriceRowDeleting(Me, New tblProductPriceRowChangeEvent(CType(e.Row,tblProductPriceRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Detaches the row outright instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblProductPriceRow(ByVal row As tblProductPriceRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema shape as the other tables, with this class's name as the fixed
        ''' tableTypeName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ProductPriceDataSet = New ProductPriceDataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "tblProductPriceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblSuitePriceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Four cached columns. Only LocationCode carries rules, being required and unique, so the
        ''' three others accept DBNull.
        ''' </summary>
        Private columnLocationCode As Global.System.Data.DataColumn
        
        Private columnMaxPrice As Global.System.Data.DataColumn
        
        Private columnMinPrice As Global.System.Data.DataColumn
        
        Private columnCurrencyCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the table with its fixed name, its four columns and its LocationCode primary
        ''' key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSuitePrice"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table settings only; the columns come from the DataSet's Merge. The source table
        ''' must belong to a DataSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base restores columns and rows, and InitVars binds the four column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors for filters, views and indexers. Each returns Nothing until bound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurrencyCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyCode
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, including rows marked Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed positional indexer relying on NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSuitePriceRow
            Get
                Return CType(Me.Rows(index),tblSuitePriceRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed row events, raised after the base ones.
        ''' </summary>
        Public Event tblSuitePriceRowChanging As tblSuitePriceRowChangeEventHandler
        
        Public Event tblSuitePriceRowChanged As tblSuitePriceRowChangeEventHandler
        
        Public Event tblSuitePriceRowDeleting As tblSuitePriceRowChangeEventHandler
        
        Public Event tblSuitePriceRowDeleted As tblSuitePriceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSuitePriceRow(ByVal row As tblSuitePriceRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' LocationCode must be non-null and unique. MaxPrice, MinPrice and CurrencyCode allow
        ''' DBNull, but this overload always supplies values for them. No code here relates MaxPrice
        ''' to MinPrice, so either may be the larger.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSuitePriceRow(ByVal LocationCode As String, ByVal MaxPrice As Decimal, ByVal MinPrice As Decimal, ByVal CurrencyCode As String) As tblSuitePriceRow
            Dim rowtblSuitePriceRow As tblSuitePriceRow = CType(Me.NewRow,tblSuitePriceRow)
            ' Positions follow InitClass: 0 LocationCode, 1 MaxPrice, 2 MinPrice, 3 CurrencyCode.
            Dim columnValuesArray() As Object = New Object() {LocationCode, MaxPrice, MinPrice, CurrencyCode}
            rowtblSuitePriceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSuitePriceRow)
            Return rowtblSuitePriceRow
        End Function
        
        ''' <summary>
        ''' Looks up by the LocationCode primary key set by tblSuitePriceKey1. It returns Nothing
        ''' when no row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLocationCode(ByVal LocationCode As String) As tblSuitePriceRow
            Return CType(Me.Rows.Find(New Object() {LocationCode}),tblSuitePriceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows directly. Each item can be cast to tblSuitePriceRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Rebinds the clone's four column fields after the base copies the schema.
            Dim cln As tblSuitePriceDataTable = CType(MyBase.Clone,tblSuitePriceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base create empty instances of this type when cloning or copying.
            Return New tblSuitePriceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Rebinds the four column fields by name.
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnMaxPrice = MyBase.Columns("MaxPrice")
            Me.columnMinPrice = MyBase.Columns("MinPrice")
            Me.columnCurrencyCode = MyBase.Columns("CurrencyCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnMaxPrice = New Global.System.Data.DataColumn("MaxPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxPrice)
            Me.columnMinPrice = New Global.System.Data.DataColumn("MinPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinPrice)
            Me.columnCurrencyCode = New Global.System.Data.DataColumn("CurrencyCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyCode)
            ' tblSuitePriceKey1 is the primary key on LocationCode, which is what
            ' FindByLocationCode uses. The lines below also make LocationCode required and unique.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("tblSuitePriceKey1", New Global.System.Data.DataColumn() {Me.columnLocationCode}, true))
            Me.columnLocationCode.AllowDBNull = false
            Me.columnLocationCode.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblSuitePriceRow() As tblSuitePriceRow
            Return CType(Me.NewRow,tblSuitePriceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSuitePriceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSuitePriceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSuitePriceRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSuitePriceRowChanged(Me, New tblSuitePriceRowChangeEvent(CType(e.Row,tblSuitePriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSuitePriceRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSuitePriceRowChanging(Me, New tblSuitePriceRowChangeEvent(CType(e.Row,tblSuitePriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSuitePriceRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSuitePriceRowDeleted(Me, New tblSuitePriceRowChangeEvent(CType(e.Row,tblSuitePriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSuitePriceRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSuitePriceRowDeleting(Me, New tblSuitePriceRowChangeEvent(CType(e.Row,tblSuitePriceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblSuitePriceRow(ByVal row As tblSuitePriceRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ProductPriceDataSet = New ProductPriceDataSet()
            xs.Add(ds.GetSchemaSerializable)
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
            attribute2.FixedValue = "tblSuitePriceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSiteDefaultDepositRuleRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed parent table, set once in the constructor. Properties reach their columns
        ''' through its column properties instead of looking columns up by name.
        ''' </summary>
        Private tabletblSiteDefaultDepositRule As tblSiteDefaultDepositRuleDataTable
        
        ''' <summary>
        ''' Reached through NewRowFromBuilder of the owning table. Me.Table is that table once the
        ''' base constructor returns, so the cast holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSiteDefaultDepositRule = CType(Me.Table,tblSiteDefaultDepositRuleDataTable)
        End Sub
        
        ''' <summary>
        ''' The getter casts the stored value directly. Rows in the table always hold a value
        ''' because the column disallows DBNull, but a detached row whose value was never set holds
        ''' DBNull, and the cast then throws InvalidCastException. The setter applies the column's
        ''' length and key rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblSiteDefaultDepositRule.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblSiteDefaultDepositRule.SiteIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal read from the Deposit column, with the same InvalidCastException for an unset
        ''' detached row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deposit() As Decimal
            Get
                Return CType(Me(Me.tabletblSiteDefaultDepositRule.DepositColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblSiteDefaultDepositRule.DepositColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date values stored and read without conversion. An unset detached row throws on read, as
        ''' above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblSiteDefaultDepositRule.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblSiteDefaultDepositRule.DateCreatedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to fifty characters by the column. The three properties below follow the same
        ''' pattern.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tabletblSiteDefaultDepositRule.CreateByColumn),String)
            End Get
            Set
                Me(Me.tabletblSiteDefaultDepositRule.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateUpdate() As Date
            Get
                Return CType(Me(Me.tabletblSiteDefaultDepositRule.DateUpdateColumn),Date)
            End Get
            Set
                Me(Me.tabletblSiteDefaultDepositRule.DateUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateBy() As String
            Get
                Return CType(Me(Me.tabletblSiteDefaultDepositRule.UpdateByColumn),String)
            End Get
            Set
                Me(Me.tabletblSiteDefaultDepositRule.UpdateByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSiteCustomDepositRuleRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed parent table, set once in the constructor.
        ''' </summary>
        Private tabletblSiteCustomDepositRule As tblSiteCustomDepositRuleDataTable
        
        ''' <summary>
        ''' Reached through NewRowFromBuilder, so Me.Table is already the owning table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSiteCustomDepositRule = CType(Me.Table,tblSiteCustomDepositRuleDataTable)
        End Sub
        
        ''' <summary>
        ''' SiteID is half of the primary key. Changing it on an attached row is checked against the
        ''' composite key at once, so moving to a pair that already exists raises
        ''' ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tabletblSiteCustomDepositRule.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tabletblSiteCustomDepositRule.SiteIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ItemID is the other half of the key and takes up to fifty characters. The same key check
        ''' applies when it changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As String
            Get
                Return CType(Me(Me.tabletblSiteCustomDepositRule.ItemIDColumn),String)
            End Get
            Set
                Me(Me.tabletblSiteCustomDepositRule.ItemIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Deposit and the audit columns below read without null guards, because every column
        ''' disallows DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deposit() As Decimal
            Get
                Return CType(Me(Me.tabletblSiteCustomDepositRule.DepositColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblSiteCustomDepositRule.DepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblSiteCustomDepositRule.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblSiteCustomDepositRule.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreateBy() As String
            Get
                Return CType(Me(Me.tabletblSiteCustomDepositRule.CreateByColumn),String)
            End Get
            Set
                Me(Me.tabletblSiteCustomDepositRule.CreateByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateUpdate() As Date
            Get
                Return CType(Me(Me.tabletblSiteCustomDepositRule.DateUpdateColumn),Date)
            End Get
            Set
                Me(Me.tabletblSiteCustomDepositRule.DateUpdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateBy() As String
            Get
                Return CType(Me(Me.tabletblSiteCustomDepositRule.UpdateByColumn),String)
            End Get
            Set
                Me(Me.tabletblSiteCustomDepositRule.UpdateByColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblProductPriceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed parent table, set once in the constructor.
        ''' </summary>
        Private tabletblProductPrice As tblProductPriceDataTable
        
        ''' <summary>
        ''' Reached through NewRowFromBuilder, so Me.Table is already the owning table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblProductPrice = CType(Me.Table,tblProductPriceDataTable)
        End Sub
        
        ''' <summary>
        ''' Each getter in this class wraps its cast the same way. A DBNull value makes the cast
        ''' throw InvalidCastException, which is rethrown as StrongTypingException with the original
        ''' as inner exception. Calling IsSiteIDNull first avoids it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProductPrice.SiteIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiteID' in table 'tblProductPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProductPrice.SiteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ItemID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProductPrice.ItemIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemID' in table 'tblProductPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProductPrice.ItemIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: after SetPriceNull, IsPriceNull returns True and reading Price throws
        ''' StrongTypingException. After Price is set to 10, reading returns 10.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblProductPrice.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'tblProductPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProductPrice.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property USDPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblProductPrice.USDPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USDPrice' in table 'tblProductPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProductPrice.USDPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProductPrice.LocationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationCode' in table 'tblProductPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProductPrice.LocationCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The rate and offset columns below are plain Decimals with no range checks, so any value,
        ''' negative or zero included, is stored as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscountRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblProductPrice.DiscountRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountRate' in table 'tblProductPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProductPrice.DiscountRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaskTimerOffset() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblProductPrice.TaskTimerOffsetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskTimerOffset' in table 'tblProductPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProductPrice.TaskTimerOffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblProductPrice.TaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'tblProductPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProductPrice.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProductPrice.TaxNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxName' in table 'tblProductPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProductPrice.TaxNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServiceTaxRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblProductPrice.ServiceTaxRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceTaxRate' in table 'tblProductPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProductPrice.ServiceTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServiceTaxName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblProductPrice.ServiceTaxNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceTaxName' in table 'tblProductPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProductPrice.ServiceTaxNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExchangeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblProductPrice.ExchangeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExchangeRate' in table 'tblProductPrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblProductPrice.ExchangeRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the cached column with DataRow.IsNull, which is True only for DBNull. Each
        ''' IsXxxNull and SetXxxNull pair below works the same way for its column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiteIDNull() As Boolean
            Return Me.IsNull(Me.tabletblProductPrice.SiteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiteIDNull()
            ' Writes DBNull into SiteID, which this table allows. The uniqueness of the SiteID and
            ' ItemID pair is still checked on the new value.
            Me(Me.tabletblProductPrice.SiteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsItemIDNull() As Boolean
            Return Me.IsNull(Me.tabletblProductPrice.ItemIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetItemIDNull()
            Me(Me.tabletblProductPrice.ItemIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tabletblProductPrice.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tabletblProductPrice.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUSDPriceNull() As Boolean
            Return Me.IsNull(Me.tabletblProductPrice.USDPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUSDPriceNull()
            Me(Me.tabletblProductPrice.USDPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblProductPrice.LocationCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationCodeNull()
            Me(Me.tabletblProductPrice.LocationCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountRateNull() As Boolean
            Return Me.IsNull(Me.tabletblProductPrice.DiscountRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountRateNull()
            Me(Me.tabletblProductPrice.DiscountRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaskTimerOffsetNull() As Boolean
            Return Me.IsNull(Me.tabletblProductPrice.TaskTimerOffsetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaskTimerOffsetNull()
            Me(Me.tabletblProductPrice.TaskTimerOffsetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxRateNull() As Boolean
            Return Me.IsNull(Me.tabletblProductPrice.TaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxRateNull()
            Me(Me.tabletblProductPrice.TaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxNameNull() As Boolean
            Return Me.IsNull(Me.tabletblProductPrice.TaxNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxNameNull()
            Me(Me.tabletblProductPrice.TaxNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServiceTaxRateNull() As Boolean
            Return Me.IsNull(Me.tabletblProductPrice.ServiceTaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServiceTaxRateNull()
            Me(Me.tabletblProductPrice.ServiceTaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServiceTaxNameNull() As Boolean
            Return Me.IsNull(Me.tabletblProductPrice.ServiceTaxNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServiceTaxNameNull()
            Me(Me.tabletblProductPrice.ServiceTaxNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExchangeRateNull() As Boolean
            Return Me.IsNull(Me.tabletblProductPrice.ExchangeRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExchangeRateNull()
            Me(Me.tabletblProductPrice.ExchangeRateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSuitePriceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed parent table, set once in the constructor.
        ''' </summary>
        Private tabletblSuitePrice As tblSuitePriceDataTable
        
        ''' <summary>
        ''' Reached through NewRowFromBuilder, so Me.Table is already the owning table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSuitePrice = CType(Me.Table,tblSuitePriceDataTable)
        End Sub
        
        ''' <summary>
        ''' The LocationCode getter has no DBNull guard, because the column disallows DBNull for
        ''' rows in the table. An unset detached row still throws InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblSuitePrice.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblSuitePrice.LocationCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The three properties from here on guard their casts and rethrow a DBNull read as
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSuitePrice.MaxPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxPrice' in table 'tblSuitePrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSuitePrice.MaxPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletblSuitePrice.MinPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinPrice' in table 'tblSuitePrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSuitePrice.MinPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSuitePrice.CurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyCode' in table 'tblSuitePrice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSuitePrice.CurrencyCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The null test and setter pairs exist only for the three nullable columns. LocationCode
        ''' has none.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxPriceNull() As Boolean
            Return Me.IsNull(Me.tabletblSuitePrice.MaxPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxPriceNull()
            Me(Me.tabletblSuitePrice.MaxPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinPriceNull() As Boolean
            Return Me.IsNull(Me.tabletblSuitePrice.MinPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinPriceNull()
            Me(Me.tabletblSuitePrice.MinPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblSuitePrice.CurrencyCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyCodeNull()
            Me(Me.tabletblSuitePrice.CurrencyCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblSiteDefaultDepositRuleRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row the event concerns, stored as passed by the table override that raises the
        ''' event.
        ''' </summary>
        Private eventRow As tblSiteDefaultDepositRuleRow
        
        ''' <summary>
        ''' The action the base DataRowChangeEventArgs reported, passed through unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's On... overrides, which cast the base event row to this typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblSiteDefaultDepositRuleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblSiteDefaultDepositRuleRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Public Class tblSiteCustomDepositRuleRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the row and action the same way as the other argument classes.
        ''' </summary>
        Private eventRow As tblSiteCustomDepositRuleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the overrides of tblSiteCustomDepositRuleDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblSiteCustomDepositRuleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblSiteCustomDepositRuleRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Public Class tblProductPriceRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the price row and action. Reading the row's properties may throw for DBNull
        ''' columns.
        ''' </summary>
        Private eventRow As tblProductPriceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the overrides of tblProductPriceDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblProductPriceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblProductPriceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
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
    Public Class tblSuitePriceRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the suite price row and action.
        ''' </summary>
        Private eventRow As tblSuitePriceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the overrides of tblSuitePriceDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblSuitePriceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblSuitePriceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
