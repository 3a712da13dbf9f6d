' Holds one enquiry's data in memory as six typed tables: enquiry types, enquiries, and four child
' tables keyed by the enquiry's RefNo for tour bookings, interests, locations and products.
' Construction runs InitClass, which builds the columns, keys, cascading foreign keys and named
' relations. The deserialization paths rebuild typed tables from a schema and then call InitVars,
' which re-caches the table, column and relation references by name. The typed row classes read
' and write values through those cached column fields, so every path that replaces tables must end
' in InitVars. Removing a table or relation re-runs InitVars through SchemaChanged.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EnquiryDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class EnquiryDataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the typed enquiry-type table, the parent side of the
    ''' tblEnquiryType_tblEnquiry relation. InitClass sets it and InitVars refreshes it; it is
    ''' Nothing whenever no table of that name is present.
    ''' </summary>
    Private tabletblEnquiryType As tblEnquiryTypeDataTable
    
    ''' <summary>
    ''' Cached enquiry table. Its RefNo column is the parent key of all four RefNo foreign keys and
    ''' relations, so every child table depends on it.
    ''' </summary>
    Private tabletblEnquiry As tblEnquiryDataTable
    
    ''' <summary>
    ''' Cached tour-booking table. Its primary key is RefNo alone, so it can hold at most one
    ''' booking row per enquiry.
    ''' </summary>
    Private tabletblBookTour As tblBookTourDataTable
    
    ''' <summary>
    ''' Cached interest table. Like tblBookTour it is keyed on RefNo alone, which allows one
    ''' interest row per enquiry.
    ''' </summary>
    Private tabletblMyInterest As tblMyInterestDataTable
    
    ''' <summary>
    ''' Cached location table, keyed on RefNo plus LocationCode, so one enquiry may list several
    ''' distinct location codes.
    ''' </summary>
    Private tabletblMyLocation As tblMyLocationDataTable
    
    ''' <summary>
    ''' Cached product table, keyed on RefNo plus ProductCode, so one enquiry may list several
    ''' distinct product codes.
    ''' </summary>
    Private tabletblMyProduct As tblMyProductDataTable
    
    ''' <summary>
    ''' The relation fields are looked up by name in InitVars. InitClass creates each relation with
    ''' createConstraints set to False, so the relations carry no rules of their own; the four RefNo
    ''' links are enforced by separately added ForeignKeyConstraints.
    ''' </summary>
    Private relationtblEnquiry_tblBookTour As Global.System.Data.DataRelation
    
    Private relationtblEnquiry_tblMyInterest As Global.System.Data.DataRelation
    
    Private relationtblEnquiry_tblMyLocation As Global.System.Data.DataRelation
    
    Private relationtblEnquiry_tblMyProduct As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Links each enquiry to its type through EnquiryTypeID. Unlike the four RefNo links, no
    ''' ForeignKeyConstraint backs it, so it serves navigation only and an enquiry's type ID is not
    ''' checked against tblEnquiryType.
    ''' </summary>
    Private relationtblEnquiryType_tblEnquiry As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. Starting at IncludeSchema makes
    ''' serialized output carry the schema unless a caller changes the mode, and the value read back
    ''' decides which branch the deserialization constructor and ReadXmlSerializable take.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the empty schema between BeginInit and EndInit, so constraints and relations are
    ''' finalized once initialization ends. SchemaChanged is attached only after InitClass, so the
    ''' tables and relations InitClass adds never reach the handler.
    ''' </summary>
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
    
    ''' <summary>
    ''' Deserialization constructor. The base is called with constructSchema set to False, so this
    ''' class chooses how to rebuild the schema: binary payload, XML with an embedded schema, or XML
    ''' without one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' A binary payload has already restored the tables through the base class. Only the
        ' dataset-level table and relation fields need caching, so passing False skips re-caching
        ' each table's columns; the typed tables' own serialization constructors do that.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            ' The handlers are attached here because this constructor never runs the public
            ' constructor that normally attaches them.
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' The early return skips reading the XmlSchema entry, which only the XML branches
            ' below use.
            Return
        End If
        ' The schema arrives as an XSD string under the XmlSchema key, and both remaining branches
        ' parse it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first read into a plain DataSet. Each known table is
        ' then recreated as its typed class, so rows created later are typed rows.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each table is recreated only if the schema names it. A payload without, for example,
            ' tblMyProduct leaves that field Nothing after InitVars instead of failing here.
            If (Not (ds.Tables("tblEnquiryType")) Is Nothing) Then
                ' The copy constructor takes only table-level settings and creates no columns. The
                ' columns, keys and rows arrive through the Merge below.
                MyBase.Tables.Add(New tblEnquiryTypeDataTable(ds.Tables("tblEnquiryType")))
            End If
            If (Not (ds.Tables("tblEnquiry")) Is Nothing) Then
                MyBase.Tables.Add(New tblEnquiryDataTable(ds.Tables("tblEnquiry")))
            End If
            If (Not (ds.Tables("tblBookTour")) Is Nothing) Then
                MyBase.Tables.Add(New tblBookTourDataTable(ds.Tables("tblBookTour")))
            End If
            If (Not (ds.Tables("tblMyInterest")) Is Nothing) Then
                MyBase.Tables.Add(New tblMyInterestDataTable(ds.Tables("tblMyInterest")))
            End If
            If (Not (ds.Tables("tblMyLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblMyLocationDataTable(ds.Tables("tblMyLocation")))
            End If
            If (Not (ds.Tables("tblMyProduct")) Is Nothing) Then
                MyBase.Tables.Add(New tblMyProductDataTable(ds.Tables("tblMyProduct")))
            End If
            ' Dataset-level settings are copied before Merge, so the merge runs under the incoming
            ' name, namespace, locale, case rule and constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add supplies the columns, constraints and relations
            ' that the typed shells lack. InitVars then caches them; without it every column
            ' property and relation field would stay Nothing.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' With ExcludeSchema the schema text is read straight into this instance rather than
            ' into a staging DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, because each value needs its column in
        ' place.
        Me.GetSerializationData(info, context)
        ' The handlers are attached at the end on both XML branches, so the table additions and
        ' merge above never reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' The typed table accessors return the cached fields, not a fresh lookup, so they are current
    ''' only after InitClass or InitVars. Browsable(False) hides them from property grids, and
    ''' Content visibility tells the designer to persist the table's contents rather than the
    ''' reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblEnquiryType() As tblEnquiryTypeDataTable
        Get
            Return Me.tabletblEnquiryType
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached enquiry table, whose RefNo column feeds the four child relations.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblEnquiry() As tblEnquiryDataTable
        Get
            Return Me.tabletblEnquiry
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached booking table; the value is Nothing if a removal left no table of that
    ''' name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblBookTour() As tblBookTourDataTable
        Get
            Return Me.tabletblBookTour
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached interest table, refreshed by InitVars after any table removal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMyInterest() As tblMyInterestDataTable
        Get
            Return Me.tabletblMyInterest
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached location table, whose composite key allows several locations per enquiry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMyLocation() As tblMyLocationDataTable
        Get
            Return Me.tabletblMyLocation
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the cached product table, whose composite key allows several products per enquiry.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMyProduct() As tblMyProductDataTable
        Get
            Return Me.tabletblMyProduct
        End Get
    End Property
    
    ''' <summary>
    ''' The override stores the mode in _schemaSerializationMode instead of the base class. That is
    ''' why Clone copies the value explicitly. Browsable and Visible expose it to designers.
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
    ''' Shadows the base collection only to mark it Hidden for designer serialization. The
    ''' collection returned is the base one, so removals made through it still reach SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same Hidden treatment for the relations collection. The five relations in it are the ones
    ''' InitVars looks up by name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base DataSet calls this override when it needs this class's schema built. It repeats the
    ''' public constructor's InitClass inside BeginInit and EndInit, but it does not attach
    ''' SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base clone gives an EnquiryDataSet with the schema and no rows. InitVars then points the
    ''' typed fields at the clone's own tables and relations. The mode is copied because it lives in
    ''' a field the base clone does not know about.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As EnquiryDataSet = CType(MyBase.Clone,EnquiryDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from serializing the Tables collection, which InitClass
    ''' rebuilds on every construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from serializing the Relations collection, which InitClass
    ''' also rebuilds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' XML-serialization entry point. It reads either a document that carries its own schema or
    ''' plain data against the existing typed schema, as DetermineSchemaSerializationMode reports
    ''' from the reader.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the current tables and relations, so the incoming schema is not merged
            ' on top of the one InitClass built.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The whole document, schema and data, goes into a plain DataSet first. The typed
            ' tables are then rebuilt from it the same way as in the deserialization constructor.
            ds.ReadXml(reader)
            ' Only tables named in the document are recreated. An absent table leaves its field
            ' Nothing once InitVars runs.
            If (Not (ds.Tables("tblEnquiryType")) Is Nothing) Then
                MyBase.Tables.Add(New tblEnquiryTypeDataTable(ds.Tables("tblEnquiryType")))
            End If
            If (Not (ds.Tables("tblEnquiry")) Is Nothing) Then
                MyBase.Tables.Add(New tblEnquiryDataTable(ds.Tables("tblEnquiry")))
            End If
            If (Not (ds.Tables("tblBookTour")) Is Nothing) Then
                MyBase.Tables.Add(New tblBookTourDataTable(ds.Tables("tblBookTour")))
            End If
            If (Not (ds.Tables("tblMyInterest")) Is Nothing) Then
                MyBase.Tables.Add(New tblMyInterestDataTable(ds.Tables("tblMyInterest")))
            End If
            If (Not (ds.Tables("tblMyLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblMyLocationDataTable(ds.Tables("tblMyLocation")))
            End If
            If (Not (ds.Tables("tblMyProduct")) Is Nothing) Then
                MyBase.Tables.Add(New tblMyProductDataTable(ds.Tables("tblMyProduct")))
            End If
            ' The document's dataset settings are applied before Merge, as in the deserialization
            ' constructor.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here Merge brings rows as well as missing schema, because ds already holds the
            ' document's data.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema, the data is read into the existing typed tables.
            ' InitVars refreshes the cached references afterwards in case reading changed the
            ' schema.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this dataset's schema as an XmlSchema object by writing XSD into memory and parsing
    ''' it back. Both kinds of schema provider below call it on a fresh instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound to position 0 after writing. Reading from the end position would
        ' find nothing to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Parameterless form that re-caches everything, including each table's column fields. It runs
    ''' after Merge, after Clone, after ReadXml and after any table or relation removal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up every table and relation by name and stores it in its field. A name that is absent
    ''' yields Nothing; a table of that name that is not the typed class makes CType raise
    ''' InvalidCastException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblEnquiryType = CType(MyBase.Tables("tblEnquiryType"),tblEnquiryTypeDataTable)
        ' initTable is False only on the binary deserialization path. In every other case each
        ' typed table's InitVars also runs so that its column fields match its current columns.
        If (initTable = true) Then
            If (Not (Me.tabletblEnquiryType) Is Nothing) Then
                Me.tabletblEnquiryType.InitVars
            End If
        End If
        Me.tabletblEnquiry = CType(MyBase.Tables("tblEnquiry"),tblEnquiryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblEnquiry) Is Nothing) Then
                Me.tabletblEnquiry.InitVars
            End If
        End If
        Me.tabletblBookTour = CType(MyBase.Tables("tblBookTour"),tblBookTourDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblBookTour) Is Nothing) Then
                Me.tabletblBookTour.InitVars
            End If
        End If
        Me.tabletblMyInterest = CType(MyBase.Tables("tblMyInterest"),tblMyInterestDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMyInterest) Is Nothing) Then
                Me.tabletblMyInterest.InitVars
            End If
        End If
        Me.tabletblMyLocation = CType(MyBase.Tables("tblMyLocation"),tblMyLocationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMyLocation) Is Nothing) Then
                Me.tabletblMyLocation.InitVars
            End If
        End If
        Me.tabletblMyProduct = CType(MyBase.Tables("tblMyProduct"),tblMyProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMyProduct) Is Nothing) Then
                Me.tabletblMyProduct.InitVars
            End If
        End If
        ' Each relation is fetched by name. A relation that has been removed leaves its field
        ' Nothing rather than raising an error.
        Me.relationtblEnquiry_tblBookTour = Me.Relations("tblEnquiry_tblBookTour")
        Me.relationtblEnquiry_tblMyInterest = Me.Relations("tblEnquiry_tblMyInterest")
        Me.relationtblEnquiry_tblMyLocation = Me.Relations("tblEnquiry_tblMyLocation")
        Me.relationtblEnquiry_tblMyProduct = Me.Relations("tblEnquiry_tblMyProduct")
        Me.relationtblEnquiryType_tblEnquiry = Me.Relations("tblEnquiryType_tblEnquiry")
    End Sub
    
    ''' <summary>
    ''' Defines the fixed schema: dataset identity, six tables, four cascading foreign keys from
    ''' tblEnquiry.RefNo and five named relations. Tables are added first because constraints and
    ''' relations may only join columns of tables that are already in this DataSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "EnquiryDataSet"
        Me.Prefix = ""
        ' The schema providers reuse this namespace string as the fixed namespace attribute and
        ' the xs:any namespace, so changing it changes the published XML shape.
        Me.Namespace = "http://tempuri.org/EnquiryDataSet.xsd"
        ' With EnforceConstraints True, keys, null rules, length limits and foreign keys are
        ' checked on every change instead of being deferred.
        Me.EnforceConstraints = true
        ' This matches the field's initial value, so a freshly built instance always serializes
        ' with its schema.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblEnquiryType = New tblEnquiryTypeDataTable()
        MyBase.Tables.Add(Me.tabletblEnquiryType)
        Me.tabletblEnquiry = New tblEnquiryDataTable()
        MyBase.Tables.Add(Me.tabletblEnquiry)
        Me.tabletblBookTour = New tblBookTourDataTable()
        MyBase.Tables.Add(Me.tabletblBookTour)
        Me.tabletblMyInterest = New tblMyInterestDataTable()
        MyBase.Tables.Add(Me.tabletblMyInterest)
        Me.tabletblMyLocation = New tblMyLocationDataTable()
        MyBase.Tables.Add(Me.tabletblMyLocation)
        Me.tabletblMyProduct = New tblMyProductDataTable()
        MyBase.Tables.Add(Me.tabletblMyProduct)
        ' One variable is reused for all four constraints. Each is added to the child table's
        ' Constraints, because a ForeignKeyConstraint belongs to its child table. Every child
        ' RefNo must therefore match an existing enquiry RefNo.
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("tblEnquiry_tblBookTour", New Global.System.Data.DataColumn() {Me.tabletblEnquiry.RefNoColumn}, New Global.System.Data.DataColumn() {Me.tabletblBookTour.RefNoColumn})
        Me.tabletblBookTour.Constraints.Add(fkc)
        ' With AcceptRejectRule.None, child rows are left alone when a parent's changes are
        ' accepted or rejected. The Cascade rules mean that deleting enquiry RefNo 7 deletes every
        ' booking with RefNo 7, and changing a parent key rewrites the matching child keys.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The same parent key and the same cascade rules apply to interest rows.
        fkc = New Global.System.Data.ForeignKeyConstraint("tblEnquiry_tblMyInterest", New Global.System.Data.DataColumn() {Me.tabletblEnquiry.RefNoColumn}, New Global.System.Data.DataColumn() {Me.tabletblMyInterest.RefNoColumn})
        Me.tabletblMyInterest.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The same parent key and cascade rules apply to location rows; they delete all of an
        ' enquiry's locations together.
        fkc = New Global.System.Data.ForeignKeyConstraint("tblEnquiry_tblMyLocation", New Global.System.Data.DataColumn() {Me.tabletblEnquiry.RefNoColumn}, New Global.System.Data.DataColumn() {Me.tabletblMyLocation.RefNoColumn})
        Me.tabletblMyLocation.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The same parent key and cascade rules apply to product rows, the last of the four RefNo
        ' links.
        fkc = New Global.System.Data.ForeignKeyConstraint("tblEnquiry_tblMyProduct", New Global.System.Data.DataColumn() {Me.tabletblEnquiry.RefNoColumn}, New Global.System.Data.DataColumn() {Me.tabletblMyProduct.RefNoColumn})
        Me.tabletblMyProduct.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' createConstraints is False because the ForeignKeyConstraint above already enforces this
        ' link. The relation exists for GetChildRows and GetParentRow, which the typed rows call
        ' by this relation's name.
        Me.relationtblEnquiry_tblBookTour = New Global.System.Data.DataRelation("tblEnquiry_tblBookTour", New Global.System.Data.DataColumn() {Me.tabletblEnquiry.RefNoColumn}, New Global.System.Data.DataColumn() {Me.tabletblBookTour.RefNoColumn}, false)
        Me.Relations.Add(Me.relationtblEnquiry_tblBookTour)
        Me.relationtblEnquiry_tblMyInterest = New Global.System.Data.DataRelation("tblEnquiry_tblMyInterest", New Global.System.Data.DataColumn() {Me.tabletblEnquiry.RefNoColumn}, New Global.System.Data.DataColumn() {Me.tabletblMyInterest.RefNoColumn}, false)
        Me.Relations.Add(Me.relationtblEnquiry_tblMyInterest)
        Me.relationtblEnquiry_tblMyLocation = New Global.System.Data.DataRelation("tblEnquiry_tblMyLocation", New Global.System.Data.DataColumn() {Me.tabletblEnquiry.RefNoColumn}, New Global.System.Data.DataColumn() {Me.tabletblMyLocation.RefNoColumn}, false)
        Me.Relations.Add(Me.relationtblEnquiry_tblMyLocation)
        Me.relationtblEnquiry_tblMyProduct = New Global.System.Data.DataRelation("tblEnquiry_tblMyProduct", New Global.System.Data.DataColumn() {Me.tabletblEnquiry.RefNoColumn}, New Global.System.Data.DataColumn() {Me.tabletblMyProduct.RefNoColumn}, false)
        Me.Relations.Add(Me.relationtblEnquiry_tblMyProduct)
        ' The type relation joins the two EnquiryTypeID columns. No constraint is created here or
        ' above, so an enquiry may carry a type ID missing from tblEnquiryType, and its
        ' tblEnquiryTypeRow property then returns Nothing.
        Me.relationtblEnquiryType_tblEnquiry = New Global.System.Data.DataRelation("tblEnquiryType_tblEnquiry", New Global.System.Data.DataColumn() {Me.tabletblEnquiryType.EnquiryTypeIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblEnquiry.EnquiryTypeIDColumn}, false)
        Me.Relations.Add(Me.relationtblEnquiryType_tblEnquiry)
    End Sub
    
    ''' <summary>
    ''' The private ShouldSerialize methods are named after each table property, following the
    ''' component-model convention that designers find by reflection. Returning False stops
    ''' designers from persisting that property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblEnquiryType() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from writing out the tblEnquiry property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblEnquiry() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from writing out the tblBookTour property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblBookTour() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from writing out the tblMyInterest property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMyInterest() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from writing out the tblMyLocation property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMyLocation() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from writing out the tblMyProduct property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMyProduct() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals matter here. After a table or relation is removed, InitVars re-reads every
    ''' name, so the removed item's field becomes Nothing instead of pointing at a detached object.
    ''' Additions are ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by the class's XmlSchemaProvider attribute. It adds the full dataset
    ''' schema to xs and returns a complex type whose single xs:any, in the dataset's namespace,
    ''' stands for that content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A new empty instance supplies the schema, so the result depends only on InitClass and
        ' never on live data.
        Dim ds As EnquiryDataSet = New EnquiryDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    ''' <summary>
    ''' Each table raises its four row events through its own delegate type, so handlers receive a
    ''' typed row without casting.
    ''' </summary>
    Public Delegate Sub tblEnquiryTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnquiryTypeRowChangeEvent)
    
    Public Delegate Sub tblEnquiryRowChangeEventHandler(ByVal sender As Object, ByVal e As tblEnquiryRowChangeEvent)
    
    Public Delegate Sub tblBookTourRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBookTourRowChangeEvent)
    
    Public Delegate Sub tblMyInterestRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMyInterestRowChangeEvent)
    
    Public Delegate Sub tblMyLocationRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMyLocationRowChangeEvent)
    
    Public Delegate Sub tblMyProductRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMyProductRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblEnquiryTypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are set by InitClass for a new table or by InitVars when the columns come
        ''' from a merge or deserialization. The typed row properties read through them.
        ''' </summary>
        Private columnEnquiryTypeID As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The name is set before InitClass, so the table is already called tblEnquiryType when the
        ''' dataset adds it and later looks it up by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEnquiryType"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an untyped table. CaseSensitive, Locale and
        ''' Namespace are set only when they differ from the source dataset's, so values inherited
        ''' from the dataset stay inherited. The source table must belong to a DataSet, because
        ''' table.DataSet is read directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two equal cultures held in different
            ' objects count as the same.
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
        ''' Serialization constructor. The base restores columns and rows, and InitVars then finds
        ''' the columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnquiryTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnquiryTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        ''' <summary>
        ''' Reads Rows.Count directly, so rows marked Deleted but not yet accepted are still
        ''' counted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the indexed row to the typed row. An index outside 0 to Count minus 1 fails inside
        ''' Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEnquiryTypeRow
            Get
                Return CType(Me.Rows(index),tblEnquiryTypeRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed events are raised from the On overrides below, after the matching untyped
        ''' DataTable events.
        ''' </summary>
        Public Event tblEnquiryTypeRowChanged As tblEnquiryTypeRowChangeEventHandler
        
        Public Event tblEnquiryTypeRowChanging As tblEnquiryTypeRowChangeEventHandler
        
        Public Event tblEnquiryTypeRowDeleted As tblEnquiryTypeRowChangeEventHandler
        
        Public Event tblEnquiryTypeRowDeleting As tblEnquiryTypeRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewtblEnquiryTypeRow; Rows.Add rejects a row that already belongs to
        ''' a table. The key and null rules are checked at this point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblEnquiryTypeRow(ByVal row As tblEnquiryTypeRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Assigns values through ItemArray in column order, EnquiryTypeID then Description, so the
        ''' array must follow InitClass. For example, (3, "Sales") adds a row with key 3, and a
        ''' second call with 3 breaks the primary key and throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblEnquiryTypeRow(ByVal EnquiryTypeID As Integer, ByVal Description As String) As tblEnquiryTypeRow
            Dim rowtblEnquiryTypeRow As tblEnquiryTypeRow = CType(Me.NewRow,tblEnquiryTypeRow)
            rowtblEnquiryTypeRow.ItemArray = New Object() {EnquiryTypeID, Description}
            Me.Rows.Add(rowtblEnquiryTypeRow)
            Return rowtblEnquiryTypeRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches on the primary key set by Constraint1 and returns Nothing when no row
        ''' has that ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByEnquiryTypeID(ByVal EnquiryTypeID As Integer) As tblEnquiryTypeRow
            Return CType(Me.Rows.Find(New Object() {EnquiryTypeID}),tblEnquiryTypeRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields rows that can be cast to
        ''' tblEnquiryTypeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone copies columns but not the typed fields, so InitVars re-points them at
        ''' the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblEnquiryTypeDataTable = CType(MyBase.Clone,tblEnquiryTypeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it needs a new table of the same kind, so clones and
        ''' copies stay typed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEnquiryTypeDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up the columns by the same names InitClass gives them. A name that does not match
        ''' leaves that field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEnquiryTypeID = MyBase.Columns("EnquiryTypeID")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        
        ''' <summary>
        ''' Constraint1, with isPrimaryKey True, makes EnquiryTypeID the primary key that Find and
        ''' the type relation's parent side rely on. Both columns are required.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEnquiryTypeID = New Global.System.Data.DataColumn("EnquiryTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnquiryTypeID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEnquiryTypeID}, true))
            Me.columnEnquiryTypeID.AllowDBNull = false
            Me.columnEnquiryTypeID.Unique = true
            Me.columnDescription.AllowDBNull = false
            ' Description may be at most 50 characters; a longer value is rejected when assigned.
            Me.columnDescription.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Creates a detached row with this table's schema. It does not appear in the table or in
        ''' Find until it is filled and passed to AddtblEnquiryTypeRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblEnquiryTypeRow() As tblEnquiryTypeRow
            Return CType(Me.NewRow,tblEnquiryTypeRow)
        End Function
        
        ''' <summary>
        ''' Framework hook that makes every row this table creates a tblEnquiryTypeRow, including
        ''' rows loaded by Merge or ReadXml.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEnquiryTypeRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the framework which class to use when it builds row arrays. That is what lets
        ''' GetChildRows results be cast to typed arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEnquiryTypeRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers are called before
        ''' tblEnquiryTypeRowChanged subscribers. The cast needs no check because every row here
        ''' comes from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEnquiryTypeRowChanged(Me, New tblEnquiryTypeRowChangeEvent(CType(e.Row,tblEnquiryTypeRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed; an exception thrown by a subscriber stops the
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEnquiryTypeRowChanging(Me, New tblEnquiryTypeRowChangeEvent(CType(e.Row,tblEnquiryTypeRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a delete, when the row's values may no longer be readable through the
        ''' current version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEnquiryTypeRowDeleted(Me, New tblEnquiryTypeRowChangeEvent(CType(e.Row,tblEnquiryTypeRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a delete; an exception thrown by a subscriber stops it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEnquiryTypeRowDeleting(Me, New tblEnquiryTypeRowChangeEvent(CType(e.Row,tblEnquiryTypeRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove works like deleting the row and accepting that change, so the row leaves the
        ''' table with no Deleted state recorded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblEnquiryTypeRow(ByVal row As tblEnquiryTypeRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes this table for XML serializers. The sequence holds an optional, repeatable lax
        ''' xs:any for an inline schema, then a required lax xs:any for DiffGram content, with fixed
        ''' namespace and tableTypeName attributes. The whole dataset schema is also added to xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EnquiryDataSet = New EnquiryDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is the XmlSchemaParticle value meaning an unbounded maximum.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the DiffGram part mandatory, unlike the optional inline schema
            ' before it.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The fixed tableTypeName names this class, so the schema identifies the typed table
            ' to create.
            attribute2.FixedValue = "tblEnquiryTypeDataTable"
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
    Public Class tblEnquiryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' RefNo is the auto-incrementing, read-only primary key that the four child tables join
        ''' to.
        ''' </summary>
        Private columnRefNo As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnFirstname As Global.System.Data.DataColumn
        
        Private columnLastname As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnPhoneNo As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnCityCode As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ContactMethod, DomainCode and LanguageCode are stored as Short, so values outside -32768
        ''' to 32767 cannot be held.
        ''' </summary>
        Private columnContactMethod As Global.System.Data.DataColumn
        
        Private columnDomainCode As Global.System.Data.DataColumn
        
        Private columnLanguageCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' DateCreated is required, and the column has no default, so callers must supply it.
        ''' </summary>
        Private columnDateCreated As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' EnquiryTypeID is the child side of the type relation and is required, though no
        ''' constraint checks it against tblEnquiryType.
        ''' </summary>
        Private columnEnquiryTypeID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The last four columns are the only nullable ones in this table, which is why the row
        ''' class has Is-Null and Set-Null helpers only for them.
        ''' </summary>
        Private columnClientCountry As Global.System.Data.DataColumn
        
        Private columnClientCity As Global.System.Data.DataColumn
        
        Private columnPostCode As Global.System.Data.DataColumn
        
        Private columnLocationCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblEnquiry"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same settings-only copy as the other typed tables; the 18 columns arrive later through
        ''' Merge.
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
        ''' Serialization constructor; InitVars caches all 18 columns by name once the base has
        ''' restored them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return cached fields, so they are Nothing until InitClass or
        ''' InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DomainCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomainCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LanguageCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLanguageCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnquiryTypeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnquiryTypeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        
        ''' <summary>
        ''' Reads Rows.Count directly, so enquiries deleted but not yet accepted still count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the indexed row to tblEnquiryRow; an index outside the row range fails inside
        ''' Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblEnquiryRow
            Get
                Return CType(Me.Rows(index),tblEnquiryRow)
            End Get
        End Property
        
        Public Event tblEnquiryRowChanged As tblEnquiryRowChangeEventHandler
        
        Public Event tblEnquiryRowChanging As tblEnquiryRowChangeEventHandler
        
        Public Event tblEnquiryRowDeleted As tblEnquiryRowChangeEventHandler
        
        Public Event tblEnquiryRowDeleting As tblEnquiryRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built with NewtblEnquiryRow; AutoIncrement has already given it a RefNo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblEnquiryRow(ByVal row As tblEnquiryRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Leaving the first ItemArray slot as Nothing leaves RefNo unset, so AutoIncrement assigns
        ''' it. The parent type row supplies its column 0, EnquiryTypeID, so that argument must not
        ''' be Nothing. The array holds 18 values in InitClass column order, and a Nothing for a
        ''' required column fails the null rule on Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblEnquiryRow( _
                    ByVal Title As String,  _
                    ByVal Firstname As String,  _
                    ByVal Lastname As String,  _
                    ByVal CompanyName As String,  _
                    ByVal PhoneNo As String,  _
                    ByVal Email As String,  _
                    ByVal CityCode As String,  _
                    ByVal Comments As String,  _
                    ByVal ContactMethod As Short,  _
                    ByVal DomainCode As Short,  _
                    ByVal LanguageCode As Short,  _
                    ByVal DateCreated As Date,  _
                    ByVal parenttblEnquiryTypeRowBytblEnquiryType_tblEnquiry As tblEnquiryTypeRow,  _
                    ByVal ClientCountry As String,  _
                    ByVal ClientCity As String,  _
                    ByVal PostCode As String,  _
                    ByVal LocationCode As String) As tblEnquiryRow
            Dim rowtblEnquiryRow As tblEnquiryRow = CType(Me.NewRow,tblEnquiryRow)
            rowtblEnquiryRow.ItemArray = New Object() {Nothing, Title, Firstname, Lastname, CompanyName, PhoneNo, Email, CityCode, Comments, ContactMethod, DomainCode, LanguageCode, DateCreated, parenttblEnquiryTypeRowBytblEnquiryType_tblEnquiry(0), ClientCountry, ClientCity, PostCode, LocationCode}
            Me.Rows.Add(rowtblEnquiryRow)
            Return rowtblEnquiryRow
        End Function
        
        ''' <summary>
        ''' Finds an enquiry by its primary key; it returns Nothing for an unknown RefNo, for
        ''' example one whose row was removed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRefNo(ByVal RefNo As Integer) As tblEnquiryRow
            Return CType(Me.Rows.Find(New Object() {RefNo}),tblEnquiryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clones the schema only; InitVars re-caches all 18 column fields on the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblEnquiryDataTable = CType(MyBase.Clone,tblEnquiryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblEnquiryDataTable()
        End Function
        
        ''' <summary>
        ''' Every name here must match an InitClass column name exactly, or that column property
        ''' stays Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnFirstname = MyBase.Columns("Firstname")
            Me.columnLastname = MyBase.Columns("Lastname")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnPhoneNo = MyBase.Columns("PhoneNo")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnCityCode = MyBase.Columns("CityCode")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnContactMethod = MyBase.Columns("ContactMethod")
            Me.columnDomainCode = MyBase.Columns("DomainCode")
            Me.columnLanguageCode = MyBase.Columns("LanguageCode")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnEnquiryTypeID = MyBase.Columns("EnquiryTypeID")
            Me.columnClientCountry = MyBase.Columns("ClientCountry")
            Me.columnClientCity = MyBase.Columns("ClientCity")
            Me.columnPostCode = MyBase.Columns("PostCode")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
        End Sub
        
        ''' <summary>
        ''' Builds the 18 columns in the order that AddtblEnquiryRow's ItemArray depends on, then
        ''' the key, the null rules and the length limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNo)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnFirstname = New Global.System.Data.DataColumn("Firstname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstname)
            Me.columnLastname = New Global.System.Data.DataColumn("Lastname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastname)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnPhoneNo = New Global.System.Data.DataColumn("PhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneNo)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnCityCode = New Global.System.Data.DataColumn("CityCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityCode)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnContactMethod = New Global.System.Data.DataColumn("ContactMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactMethod)
            Me.columnDomainCode = New Global.System.Data.DataColumn("DomainCode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomainCode)
            Me.columnLanguageCode = New Global.System.Data.DataColumn("LanguageCode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLanguageCode)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnEnquiryTypeID = New Global.System.Data.DataColumn("EnquiryTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnquiryTypeID)
            Me.columnClientCountry = New Global.System.Data.DataColumn("ClientCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCountry)
            Me.columnClientCity = New Global.System.Data.DataColumn("ClientCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCity)
            Me.columnPostCode = New Global.System.Data.DataColumn("PostCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCode)
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            ' Constraint1 is the primary key on RefNo that FindByRefNo and the four child foreign
            ' keys depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRefNo}, true))
            ' The seed and step are left at their defaults of 0 and 1, so in an empty table the
            ' first new row gets RefNo 0 and the next gets 1. ReadOnly refuses later edits to a
            ' row already in the table.
            Me.columnRefNo.AutoIncrement = true
            Me.columnRefNo.AllowDBNull = false
            Me.columnRefNo.ReadOnly = true
            Me.columnRefNo.Unique = true
            ' Title and the other contact columns down to Comments are required and length-capped;
            ' a value over the limit is rejected when assigned.
            Me.columnTitle.AllowDBNull = false
            Me.columnTitle.MaxLength = 50
            Me.columnFirstname.AllowDBNull = false
            Me.columnFirstname.MaxLength = 100
            Me.columnLastname.AllowDBNull = false
            Me.columnLastname.MaxLength = 100
            Me.columnCompanyName.AllowDBNull = false
            Me.columnCompanyName.MaxLength = 200
            Me.columnPhoneNo.AllowDBNull = false
            Me.columnPhoneNo.MaxLength = 20
            Me.columnEmail.AllowDBNull = false
            Me.columnEmail.MaxLength = 50
            Me.columnCityCode.AllowDBNull = false
            ' CityCode is capped at 4 characters: a 4-character code is accepted and a 5-character
            ' one is rejected.
            Me.columnCityCode.MaxLength = 4
            Me.columnComments.AllowDBNull = false
            ' Comments allows up to 1000 characters, the largest limit in the dataset.
            Me.columnComments.MaxLength = 1000
            ' The three Short codes, DateCreated and EnquiryTypeID are required but have no range
            ' rule in the schema.
            Me.columnContactMethod.AllowDBNull = false
            Me.columnDomainCode.AllowDBNull = false
            Me.columnLanguageCode.AllowDBNull = false
            Me.columnDateCreated.AllowDBNull = false
            Me.columnEnquiryTypeID.AllowDBNull = false
            ' These four columns have no AllowDBNull line, so they keep the default of allowing
            ' DBNull. Their length limits still apply whenever a value is present.
            Me.columnClientCountry.MaxLength = 50
            Me.columnClientCity.MaxLength = 50
            Me.columnPostCode.MaxLength = 20
            ' The 3-character cap matches the LocationCode columns in tblBookTour, tblMyInterest
            ' and tblMyLocation.
            Me.columnLocationCode.MaxLength = 3
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with RefNo already assigned by AutoIncrement and DBNull in the
        ''' other columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblEnquiryRow() As tblEnquiryRow
            Return CType(Me.NewRow,tblEnquiryRow)
        End Function
        
        ''' <summary>
        ''' Ensures that rows from Merge, ReadXml and NewRow all come back as tblEnquiryRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblEnquiryRow(builder)
        End Function
        
        ''' <summary>
        ''' Makes the framework build tblEnquiryRow arrays, which
        ''' tblEnquiryTypeRow.GettblEnquiryRows casts to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblEnquiryRow)
        End Function
        
        ''' <summary>
        ''' Untyped RowChanged subscribers run first, then tblEnquiryRowChanged subscribers with the
        ''' typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblEnquiryRowChanged(Me, New tblEnquiryRowChangeEvent(CType(e.Row,tblEnquiryRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before an enquiry change is committed; a subscriber can stop the change by
        ''' throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblEnquiryRowChanging(Me, New tblEnquiryRowChangeEvent(CType(e.Row,tblEnquiryRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after an enquiry is deleted; the cascade rules act on the child tables as part of
        ''' that delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblEnquiryRowDeleted(Me, New tblEnquiryRowChangeEvent(CType(e.Row,tblEnquiryRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before an enquiry is deleted; throwing here stops both the delete and its
        ''' cascade.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblEnquiryRowDeleting(Me, New tblEnquiryRowChangeEvent(CType(e.Row,tblEnquiryRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row through Rows.Remove, which records no Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblEnquiryRow(ByVal row As tblEnquiryRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema layout as the other tables; only the fixed tableTypeName differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EnquiryDataSet = New EnquiryDataSet()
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
            attribute2.FixedValue = "tblEnquiryDataTable"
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
    Public Class tblBookTourDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' RefNo here is both the primary key and the foreign key to tblEnquiry. A booking can
        ''' exist only for an existing enquiry, and only once per enquiry.
        ''' </summary>
        Private columnRefNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LocationCode is required here, unlike in tblEnquiry, and is capped at 3 characters.
        ''' </summary>
        Private columnLocationCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TourDate is held as a string of at most 8 characters rather than a Date, so its format
        ''' is whatever callers write.
        ''' </summary>
        Private columnTourDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TourHour and TourMin are plain required integers; the schema places no range on them.
        ''' </summary>
        Private columnTourHour As Global.System.Data.DataColumn
        
        Private columnTourMin As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblBookTour"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Same settings-only copy as the other tables; the five columns arrive through Merge.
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
        ''' Serialization constructor; InitVars caches the five columns after the base restores
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TourDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTourDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TourHourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTourHour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TourMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTourMin
            End Get
        End Property
        
        ''' <summary>
        ''' Reads Rows.Count, so deleted rows not yet accepted are still counted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexed access cast to the booking row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblBookTourRow
            Get
                Return CType(Me.Rows(index),tblBookTourRow)
            End Get
        End Property
        
        Public Event tblBookTourRowChanged As tblBookTourRowChangeEventHandler
        
        Public Event tblBookTourRowChanging As tblBookTourRowChangeEventHandler
        
        Public Event tblBookTourRowDeleted As tblBookTourRowChangeEventHandler
        
        Public Event tblBookTourRowDeleting As tblBookTourRowChangeEventHandler
        
        ''' <summary>
        ''' The row's RefNo must already exist in tblEnquiry, or the foreign key rejects the add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblBookTourRow(ByVal row As tblBookTourRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes RefNo from column 0 of the parent enquiry row, so the enquiry must already be in
        ''' tblEnquiry and the parent argument must not be Nothing. A second booking for the same
        ''' enquiry breaks the RefNo primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblBookTourRow( _
                    ByVal parenttblEnquiryRowBytblEnquiry_tblBookTour As tblEnquiryRow,  _
                    ByVal LocationCode As String,  _
                    ByVal TourDate As String,  _
                    ByVal TourHour As Integer,  _
                    ByVal TourMin As Integer) As tblBookTourRow
            Dim rowtblBookTourRow As tblBookTourRow = CType(Me.NewRow,tblBookTourRow)
            rowtblBookTourRow.ItemArray = New Object() {parenttblEnquiryRowBytblEnquiry_tblBookTour(0), LocationCode, TourDate, TourHour, TourMin}
            Me.Rows.Add(rowtblBookTourRow)
            Return rowtblBookTourRow
        End Function
        
        ''' <summary>
        ''' Because RefNo alone is the key, this returns the single booking for an enquiry, or
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRefNo(ByVal RefNo As Integer) As tblBookTourRow
            Return CType(Me.Rows.Find(New Object() {RefNo}),tblBookTourRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clones the schema only and re-caches the five column fields on the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblBookTourDataTable = CType(MyBase.Clone,tblBookTourDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblBookTourDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads the five column references by their InitClass names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnTourDate = MyBase.Columns("TourDate")
            Me.columnTourHour = MyBase.Columns("TourHour")
            Me.columnTourMin = MyBase.Columns("TourMin")
        End Sub
        
        ''' <summary>
        ''' The column order here sets the ItemArray order used by AddtblBookTourRow: RefNo,
        ''' LocationCode, TourDate, TourHour, TourMin.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNo)
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnTourDate = New Global.System.Data.DataColumn("TourDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTourDate)
            Me.columnTourHour = New Global.System.Data.DataColumn("TourHour", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTourHour)
            Me.columnTourMin = New Global.System.Data.DataColumn("TourMin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTourMin)
            ' Constraint1 makes RefNo alone the primary key, which limits this table to one row
            ' per enquiry.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRefNo}, true))
            Me.columnRefNo.AllowDBNull = false
            Me.columnRefNo.Unique = true
            Me.columnLocationCode.AllowDBNull = false
            Me.columnLocationCode.MaxLength = 3
            Me.columnTourDate.AllowDBNull = false
            ' TourDate is capped at 8 characters; a 9-character string is rejected when assigned.
            Me.columnTourDate.MaxLength = 8
            Me.columnTourHour.AllowDBNull = false
            Me.columnTourMin.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblBookTourRow() As tblBookTourRow
            Return CType(Me.NewRow,tblBookTourRow)
        End Function
        
        ''' <summary>
        ''' Rows built here are tblBookTourRow, whose typed properties read through this table's
        ''' column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblBookTourRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets tblEnquiryRow.GettblBookTourRows cast its child array to tblBookTourRow().
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblBookTourRow)
        End Function
        
        ''' <summary>
        ''' The typed event follows the untyped one, and both use the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblBookTourRowChanged(Me, New tblBookTourRowChangeEvent(CType(e.Row,tblBookTourRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblBookTourRowChanging(Me, New tblBookTourRowChangeEvent(CType(e.Row,tblBookTourRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Also raised when a cascade from a deleted enquiry removes the booking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblBookTourRowDeleted(Me, New tblBookTourRowChangeEvent(CType(e.Row,tblBookTourRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblBookTourRowDeleting(Me, New tblBookTourRowChangeEvent(CType(e.Row,tblBookTourRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out with no Deleted state recorded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblBookTourRow(ByVal row As tblBookTourRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema layout as the other tables, with the tableTypeName fixed to this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EnquiryDataSet = New EnquiryDataSet()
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
            attribute2.FixedValue = "tblBookTourDataTable"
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
    Public Class tblMyInterestDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' As in tblBookTour, RefNo is both the primary key and the foreign key, so there is at
        ''' most one interest row per enquiry.
        ''' </summary>
        Private columnRefNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' MyInterestType is a required Short code.
        ''' </summary>
        Private columnMyInterestType As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LocationCode and CountryCode are optional here and may hold DBNull.
        ''' </summary>
        Private columnLocationCode As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CountryCode is capped at 2 characters when present.
        ''' </summary>
        Private columnCountryCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMyInterest"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings only; the four columns come from Merge.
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
        ''' Serialization constructor; InitVars caches the four columns after the base restores
        ''' them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MyInterestTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMyInterestType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryCode
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows deleted but not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMyInterestRow
            Get
                Return CType(Me.Rows(index),tblMyInterestRow)
            End Get
        End Property
        
        Public Event tblMyInterestRowChanged As tblMyInterestRowChangeEventHandler
        
        Public Event tblMyInterestRowChanging As tblMyInterestRowChangeEventHandler
        
        Public Event tblMyInterestRowDeleted As tblMyInterestRowChangeEventHandler
        
        Public Event tblMyInterestRowDeleting As tblMyInterestRowChangeEventHandler
        
        ''' <summary>
        ''' The row's RefNo must match an existing enquiry, and no other interest row may already
        ''' use it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblMyInterestRow(ByVal row As tblMyInterestRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' RefNo comes from the parent enquiry's column 0. LocationCode and CountryCode may be
        ''' passed as Nothing, which leaves them DBNull, because both columns allow it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblMyInterestRow( _
                    ByVal parenttblEnquiryRowBytblEnquiry_tblMyInterest As tblEnquiryRow,  _
                    ByVal MyInterestType As Short,  _
                    ByVal LocationCode As String,  _
                    ByVal CountryCode As String) As tblMyInterestRow
            Dim rowtblMyInterestRow As tblMyInterestRow = CType(Me.NewRow,tblMyInterestRow)
            rowtblMyInterestRow.ItemArray = New Object() {parenttblEnquiryRowBytblEnquiry_tblMyInterest(0), MyInterestType, LocationCode, CountryCode}
            Me.Rows.Add(rowtblMyInterestRow)
            Return rowtblMyInterestRow
        End Function
        
        ''' <summary>
        ''' Returns the single interest row for an enquiry, or Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRefNo(ByVal RefNo As Integer) As tblMyInterestRow
            Return CType(Me.Rows.Find(New Object() {RefNo}),tblMyInterestRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clones the schema and re-caches the four column fields on the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMyInterestDataTable = CType(MyBase.Clone,tblMyInterestDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMyInterestDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads the four column references by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnMyInterestType = MyBase.Columns("MyInterestType")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
            Me.columnCountryCode = MyBase.Columns("CountryCode")
        End Sub
        
        ''' <summary>
        ''' The column order RefNo, MyInterestType, LocationCode, CountryCode is the ItemArray order
        ''' AddtblMyInterestRow uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNo)
            Me.columnMyInterestType = New Global.System.Data.DataColumn("MyInterestType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMyInterestType)
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            Me.columnCountryCode = New Global.System.Data.DataColumn("CountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryCode)
            ' The RefNo-only primary key is what makes FindByRefNo return at most one row.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRefNo}, true))
            Me.columnRefNo.AllowDBNull = false
            Me.columnRefNo.Unique = true
            Me.columnMyInterestType.AllowDBNull = false
            ' Only length caps apply to these two optional columns: 3 for LocationCode and 2 for
            ' CountryCode.
            Me.columnLocationCode.MaxLength = 3
            Me.columnCountryCode.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblMyInterestRow() As tblMyInterestRow
            Return CType(Me.NewRow,tblMyInterestRow)
        End Function
        
        ''' <summary>
        ''' Rows built here are tblMyInterestRow, so the nullable getters can wrap DBNull errors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMyInterestRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMyInterestRow)
        End Function
        
        ''' <summary>
        ''' Untyped subscribers run before tblMyInterestRowChanged subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblMyInterestRowChanged(Me, New tblMyInterestRowChangeEvent(CType(e.Row,tblMyInterestRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblMyInterestRowChanging(Me, New tblMyInterestRowChangeEvent(CType(e.Row,tblMyInterestRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Also raised when a cascade from an enquiry delete removes this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblMyInterestRowDeleted(Me, New tblMyInterestRowChangeEvent(CType(e.Row,tblMyInterestRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblMyInterestRowDeleting(Me, New tblMyInterestRowChangeEvent(CType(e.Row,tblMyInterestRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row without recording a Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblMyInterestRow(ByVal row As tblMyInterestRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema layout, with the tableTypeName fixed to tblMyInterestDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EnquiryDataSet = New EnquiryDataSet()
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
            attribute2.FixedValue = "tblMyInterestDataTable"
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
    Public Class tblMyLocationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' RefNo is the foreign key to tblEnquiry and the first part of the composite primary key.
        ''' </summary>
        Private columnRefNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LocationCode is the second key part; it is required and at most 3 characters.
        ''' </summary>
        Private columnLocationCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMyLocation"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Settings-only copy; both columns arrive through Merge.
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
        ''' Serialization constructor; InitVars re-caches both column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationCode
            End Get
        End Property
        
        ''' <summary>
        ''' Counts all rows, deleted-but-unaccepted ones included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMyLocationRow
            Get
                Return CType(Me.Rows(index),tblMyLocationRow)
            End Get
        End Property
        
        Public Event tblMyLocationRowChanged As tblMyLocationRowChangeEventHandler
        
        Public Event tblMyLocationRowChanging As tblMyLocationRowChangeEventHandler
        
        Public Event tblMyLocationRowDeleted As tblMyLocationRowChangeEventHandler
        
        Public Event tblMyLocationRowDeleting As tblMyLocationRowChangeEventHandler
        
        ''' <summary>
        ''' The row's RefNo must exist in tblEnquiry, and its RefNo and LocationCode pair must be
        ''' new.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblMyLocationRow(ByVal row As tblMyLocationRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' An enquiry may have many rows here; the composite key rejects only a repeat of the same
        ''' pair. For example, (7, "ABC") and (7, "XYZ") can coexist, but a second (7, "ABC")
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblMyLocationRow(ByVal parenttblEnquiryRowBytblEnquiry_tblMyLocation As tblEnquiryRow, ByVal LocationCode As String) As tblMyLocationRow
            Dim rowtblMyLocationRow As tblMyLocationRow = CType(Me.NewRow,tblMyLocationRow)
            rowtblMyLocationRow.ItemArray = New Object() {parenttblEnquiryRowBytblEnquiry_tblMyLocation(0), LocationCode}
            Me.Rows.Add(rowtblMyLocationRow)
            Return rowtblMyLocationRow
        End Function
        
        ''' <summary>
        ''' The values go to Find in Constraint1's column order, RefNo first, then LocationCode. The
        ''' lookup returns Nothing when no row holds that pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRefNoLocationCode(ByVal RefNo As Integer, ByVal LocationCode As String) As tblMyLocationRow
            Return CType(Me.Rows.Find(New Object() {RefNo, LocationCode}),tblMyLocationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clones the schema and re-caches both column fields on the copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMyLocationDataTable = CType(MyBase.Clone,tblMyLocationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMyLocationDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads the two column references by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnLocationCode = MyBase.Columns("LocationCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNo)
            Me.columnLocationCode = New Global.System.Data.DataColumn("LocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationCode)
            ' The composite primary key covers RefNo and LocationCode together. RefNo is not
            ' marked Unique on its own here, which is what allows several rows per enquiry.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRefNo, Me.columnLocationCode}, true))
            Me.columnRefNo.AllowDBNull = false
            Me.columnLocationCode.AllowDBNull = false
            ' A LocationCode longer than 3 characters is rejected, matching the other LocationCode
            ' columns.
            Me.columnLocationCode.MaxLength = 3
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblMyLocationRow() As tblMyLocationRow
            Return CType(Me.NewRow,tblMyLocationRow)
        End Function
        
        ''' <summary>
        ''' Rows built here are tblMyLocationRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMyLocationRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets tblEnquiryRow.GettblMyLocationRows cast its child array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMyLocationRow)
        End Function
        
        ''' <summary>
        ''' The typed event follows the untyped RowChanged for the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblMyLocationRowChanged(Me, New tblMyLocationRowChangeEvent(CType(e.Row,tblMyLocationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblMyLocationRowChanging(Me, New tblMyLocationRowChangeEvent(CType(e.Row,tblMyLocationRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Also raised for rows removed by the cascade from a deleted enquiry.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblMyLocationRowDeleted(Me, New tblMyLocationRowChangeEvent(CType(e.Row,tblMyLocationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblMyLocationRowDeleting(Me, New tblMyLocationRowChangeEvent(CType(e.Row,tblMyLocationRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row without recording a Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblMyLocationRow(ByVal row As tblMyLocationRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema layout, with the tableTypeName fixed to tblMyLocationDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EnquiryDataSet = New EnquiryDataSet()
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
            attribute2.FixedValue = "tblMyLocationDataTable"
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
    Public Class tblMyProductDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' RefNo is the foreign key to tblEnquiry and the first part of the composite primary key.
        ''' </summary>
        Private columnRefNo As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ProductCode is a required integer and the second part of the key.
        ''' </summary>
        Private columnProductCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMyProduct"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Settings-only copy; the two columns come from Merge.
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
        ''' Serialization constructor; InitVars re-caches both column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductCode
            End Get
        End Property
        
        ''' <summary>
        ''' Counts all rows in Rows, including deleted ones not yet accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMyProductRow
            Get
                Return CType(Me.Rows(index),tblMyProductRow)
            End Get
        End Property
        
        Public Event tblMyProductRowChanged As tblMyProductRowChangeEventHandler
        
        Public Event tblMyProductRowChanging As tblMyProductRowChangeEventHandler
        
        Public Event tblMyProductRowDeleted As tblMyProductRowChangeEventHandler
        
        Public Event tblMyProductRowDeleting As tblMyProductRowChangeEventHandler
        
        ''' <summary>
        ''' The row's RefNo must exist in tblEnquiry, and its RefNo and ProductCode pair must not
        ''' already be present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblMyProductRow(ByVal row As tblMyProductRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' RefNo comes from the parent enquiry's column 0. Adding products 10 and 11 to the same
        ''' enquiry succeeds; adding 10 again breaks the composite key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblMyProductRow(ByVal parenttblEnquiryRowBytblEnquiry_tblMyProduct As tblEnquiryRow, ByVal ProductCode As Integer) As tblMyProductRow
            Dim rowtblMyProductRow As tblMyProductRow = CType(Me.NewRow,tblMyProductRow)
            rowtblMyProductRow.ItemArray = New Object() {parenttblEnquiryRowBytblEnquiry_tblMyProduct(0), ProductCode}
            Me.Rows.Add(rowtblMyProductRow)
            Return rowtblMyProductRow
        End Function
        
        ''' <summary>
        ''' Both values form the key in Constraint1's order, RefNo first. The lookup returns Nothing
        ''' when no row holds that pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRefNoProductCode(ByVal RefNo As Integer, ByVal ProductCode As Integer) As tblMyProductRow
            Return CType(Me.Rows.Find(New Object() {RefNo, ProductCode}),tblMyProductRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Clones the schema and re-caches both column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMyProductDataTable = CType(MyBase.Clone,tblMyProductDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMyProductDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads the two column references by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnProductCode = MyBase.Columns("ProductCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNo)
            Me.columnProductCode = New Global.System.Data.DataColumn("ProductCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductCode)
            ' The composite primary key over RefNo and ProductCode allows several products per
            ' enquiry but each product only once.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRefNo, Me.columnProductCode}, true))
            Me.columnRefNo.AllowDBNull = false
            Me.columnProductCode.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblMyProductRow() As tblMyProductRow
            Return CType(Me.NewRow,tblMyProductRow)
        End Function
        
        ''' <summary>
        ''' Rows built here are tblMyProductRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMyProductRow(builder)
        End Function
        
        ''' <summary>
        ''' Lets tblEnquiryRow.GettblMyProductRows cast its child array.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMyProductRow)
        End Function
        
        ''' <summary>
        ''' Untyped subscribers run before tblMyProductRowChanged subscribers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblMyProductRowChanged(Me, New tblMyProductRowChangeEvent(CType(e.Row,tblMyProductRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblMyProductRowChanging(Me, New tblMyProductRowChangeEvent(CType(e.Row,tblMyProductRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Also raised for product rows removed by the cascade from an enquiry delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblMyProductRowDeleted(Me, New tblMyProductRowChangeEvent(CType(e.Row,tblMyProductRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblMyProductRowDeleting(Me, New tblMyProductRowChangeEvent(CType(e.Row,tblMyProductRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row without recording a Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblMyProductRow(ByVal row As tblMyProductRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema layout, with the tableTypeName fixed to tblMyProductDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EnquiryDataSet = New EnquiryDataSet()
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
            attribute2.FixedValue = "tblMyProductDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Row class for tblEnquiryType
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblEnquiryTypeRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table is cast once in the constructor. Each property then reads its column
        ''' object from the typed table instead of looking up the column by name.
        ''' </summary>
        Private tabletblEnquiryType As tblEnquiryTypeDataTable
        
        ''' <summary>
        ''' Called only through the table's NewRowFromBuilder, so the cast to
        ''' tblEnquiryTypeDataTable always matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEnquiryType = CType(Me.Table,tblEnquiryTypeDataTable)
        End Sub
        
        ''' <summary>
        ''' Required columns are read with a plain CType. On a detached row still holding DBNull
        ''' this raises an InvalidCastException, not wrapped in StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnquiryTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblEnquiryType.EnquiryTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblEnquiryType.EnquiryTypeIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Description is required and capped at 50 characters, and the setter is checked against
        ''' both rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblEnquiryType.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblEnquiryType.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Finds the relation by name on this row's table and returns the enquiries carrying this
        ''' type ID. The array is empty when none do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblEnquiryRows() As tblEnquiryRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblEnquiryType_tblEnquiry")),tblEnquiryRow())
        End Function
    End Class
    
    '''<summary>
    '''Row class for tblEnquiry
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblEnquiryRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning enquiry table, set once when the row is built.
        ''' </summary>
        Private tabletblEnquiry As tblEnquiryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblEnquiry = CType(Me.Table,tblEnquiryDataTable)
        End Sub
        
        ''' <summary>
        ''' The setter exists, but RefNoColumn is ReadOnly, so assigning it on a row already in the
        ''' table is refused by the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblEnquiry.RefNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblEnquiry.RefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Return CType(Me(Me.tabletblEnquiry.TitleColumn),String)
            End Get
            Set
                Me(Me.tabletblEnquiry.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Firstname() As String
            Get
                Return CType(Me(Me.tabletblEnquiry.FirstnameColumn),String)
            End Get
            Set
                Me(Me.tabletblEnquiry.FirstnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lastname() As String
            Get
                Return CType(Me(Me.tabletblEnquiry.LastnameColumn),String)
            End Get
            Set
                Me(Me.tabletblEnquiry.LastnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Return CType(Me(Me.tabletblEnquiry.CompanyNameColumn),String)
            End Get
            Set
                Me(Me.tabletblEnquiry.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhoneNo() As String
            Get
                Return CType(Me(Me.tabletblEnquiry.PhoneNoColumn),String)
            End Get
            Set
                Me(Me.tabletblEnquiry.PhoneNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tabletblEnquiry.EmailColumn),String)
            End Get
            Set
                Me(Me.tabletblEnquiry.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityCode() As String
            Get
                Return CType(Me(Me.tabletblEnquiry.CityCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblEnquiry.CityCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Return CType(Me(Me.tabletblEnquiry.CommentsColumn),String)
            End Get
            Set
                Me(Me.tabletblEnquiry.CommentsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The three Short codes have setters that accept any Short value; the schema adds no range
        ''' rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactMethod() As Short
            Get
                Return CType(Me(Me.tabletblEnquiry.ContactMethodColumn),Short)
            End Get
            Set
                Me(Me.tabletblEnquiry.ContactMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomainCode() As Short
            Get
                Return CType(Me(Me.tabletblEnquiry.DomainCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblEnquiry.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageCode() As Short
            Get
                Return CType(Me(Me.tabletblEnquiry.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblEnquiry.LanguageCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DateCreated is required; reading it from a new row before it is set raises
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tabletblEnquiry.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tabletblEnquiry.DateCreatedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Changing EnquiryTypeID moves the enquiry to another type in the relation; no constraint
        ''' checks that the type exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnquiryTypeID() As Integer
            Get
                Return CType(Me(Me.tabletblEnquiry.EnquiryTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblEnquiry.EnquiryTypeIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column: CType on DBNull throws InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column. Call IsClientCountryNull first to avoid it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCountry() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEnquiry.ClientCountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCountry' in table 'tblEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEnquiry.ClientCountryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same null handling as ClientCountry; use IsClientCityNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientCity() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEnquiry.ClientCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCity' in table 'tblEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEnquiry.ClientCityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same null handling; PostCode is capped at 20 characters when set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEnquiry.PostCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostCode' in table 'tblEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEnquiry.PostCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same null handling; LocationCode is capped at 3 characters when set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblEnquiry.LocationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationCode' in table 'tblEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblEnquiry.LocationCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Navigates the type relation by name. The getter returns Nothing when no type row has
        ''' this enquiry's EnquiryTypeID, and the setter copies the parent's key into EnquiryTypeID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblEnquiryTypeRow() As tblEnquiryTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblEnquiryType_tblEnquiry")),tblEnquiryTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblEnquiryType_tblEnquiry"))
            End Set
        End Property
        
        ''' <summary>
        ''' The Is-Null helpers exist only for the four columns that allow DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCountryNull() As Boolean
            Return Me.IsNull(Me.tabletblEnquiry.ClientCountryColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, which is allowed only because this column keeps AllowDBNull at its
        ''' default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCountryNull()
            Me(Me.tabletblEnquiry.ClientCountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientCityNull() As Boolean
            Return Me.IsNull(Me.tabletblEnquiry.ClientCityColumn)
        End Function
        
        ''' <summary>
        ''' Clears ClientCity to DBNull; reading ClientCity afterwards throws until a value is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientCityNull()
            Me(Me.tabletblEnquiry.ClientCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblEnquiry.PostCodeColumn)
        End Function
        
        ''' <summary>
        ''' Clears PostCode to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostCodeNull()
            Me(Me.tabletblEnquiry.PostCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblEnquiry.LocationCodeColumn)
        End Function
        
        ''' <summary>
        ''' Clears LocationCode to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationCodeNull()
            Me(Me.tabletblEnquiry.LocationCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Child rows are found through the named relation, so the result is empty, not Nothing,
        ''' when the enquiry has no products.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblMyProductRows() As tblMyProductRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblEnquiry_tblMyProduct")),tblMyProductRow())
        End Function
        
        ''' <summary>
        ''' Returns this enquiry's location rows; there may be several, one per distinct
        ''' LocationCode.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblMyLocationRows() As tblMyLocationRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblEnquiry_tblMyLocation")),tblMyLocationRow())
        End Function
        
        ''' <summary>
        ''' Returns this enquiry's interest rows; the RefNo key allows at most one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblMyInterestRows() As tblMyInterestRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblEnquiry_tblMyInterest")),tblMyInterestRow())
        End Function
        
        ''' <summary>
        ''' Returns this enquiry's booking rows; the RefNo key allows at most one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblBookTourRows() As tblBookTourRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblEnquiry_tblBookTour")),tblBookTourRow())
        End Function
    End Class
    
    '''<summary>
    '''Row class for tblBookTour
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblBookTourRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning booking table, cast once when the row is built.
        ''' </summary>
        Private tabletblBookTour As tblBookTourDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblBookTour = CType(Me.Table,tblBookTourDataTable)
        End Sub
        
        ''' <summary>
        ''' Changing RefNo re-points the booking to another enquiry. The new value must exist in
        ''' tblEnquiry and must not already have a booking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblBookTour.RefNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblBookTour.RefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblBookTour.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblBookTour.LocationCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TourDate is a string of at most 8 characters with no format check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TourDate() As String
            Get
                Return CType(Me(Me.tabletblBookTour.TourDateColumn),String)
            End Get
            Set
                Me(Me.tabletblBookTour.TourDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TourHour and TourMin accept any Integer; the schema does not limit them to clock ranges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TourHour() As Integer
            Get
                Return CType(Me(Me.tabletblBookTour.TourHourColumn),Integer)
            End Get
            Set
                Me(Me.tabletblBookTour.TourHourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TourMin() As Integer
            Get
                Return CType(Me(Me.tabletblBookTour.TourMinColumn),Integer)
            End Get
            Set
                Me(Me.tabletblBookTour.TourMinColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Navigates to the parent enquiry through the named relation; the setter copies that
        ''' enquiry's RefNo into this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblEnquiryRow() As tblEnquiryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblEnquiry_tblBookTour")),tblEnquiryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblEnquiry_tblBookTour"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row class for tblMyInterest
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMyInterestRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning interest table, cast once when the row is built.
        ''' </summary>
        Private tabletblMyInterest As tblMyInterestDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMyInterest = CType(Me.Table,tblMyInterestDataTable)
        End Sub
        
        ''' <summary>
        ''' RefNo is both the key and the link to the enquiry; a new value must match an enquiry
        ''' that has no interest row yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblMyInterest.RefNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMyInterest.RefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MyInterestType() As Short
            Get
                Return CType(Me(Me.tabletblMyInterest.MyInterestTypeColumn),Short)
            End Get
            Set
                Me(Me.tabletblMyInterest.MyInterestTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column: reading DBNull is rethrown as StrongTypingException, so check
        ''' IsLocationCodeNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMyInterest.LocationCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationCode' in table 'tblMyInterest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyInterest.LocationCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column with the same wrapping; CountryCode holds at most 2 characters when set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblMyInterest.CountryCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryCode' in table 'tblMyInterest' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyInterest.CountryCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Navigates to the parent enquiry by relation name; the setter copies the parent's RefNo
        ''' into this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblEnquiryRow() As tblEnquiryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblEnquiry_tblMyInterest")),tblEnquiryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblEnquiry_tblMyInterest"))
            End Set
        End Property
        
        ''' <summary>
        ''' The Is-Null and Set-Null helpers cover the two optional columns of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblMyInterest.LocationCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationCodeNull()
            ' Storing DBNull is allowed because LocationCode keeps the default AllowDBNull here.
            Me(Me.tabletblMyInterest.LocationCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblMyInterest.CountryCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryCodeNull()
            ' Storing DBNull is allowed because CountryCode keeps the default AllowDBNull.
            Me(Me.tabletblMyInterest.CountryCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row class for tblMyLocation
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMyLocationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning location table, cast once when the row is built.
        ''' </summary>
        Private tabletblMyLocation As tblMyLocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMyLocation = CType(Me.Table,tblMyLocationDataTable)
        End Sub
        
        ''' <summary>
        ''' RefNo is part of the composite key and the link to tblEnquiry, so a new value must match
        ''' an enquiry and keep the pair unique.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblMyLocation.RefNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMyLocation.RefNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LocationCode is the second key part, so changing it must not duplicate another row's
        ''' pair for the same enquiry.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblMyLocation.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblMyLocation.LocationCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Navigates to the parent enquiry; setting it rewrites RefNo and can therefore collide
        ''' with the composite key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblEnquiryRow() As tblEnquiryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblEnquiry_tblMyLocation")),tblEnquiryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblEnquiry_tblMyLocation"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row class for tblMyProduct
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMyProductRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning product table, cast once when the row is built.
        ''' </summary>
        Private tabletblMyProduct As tblMyProductDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMyProduct = CType(Me.Table,tblMyProductDataTable)
        End Sub
        
        ''' <summary>
        ''' RefNo is part of the composite key and the foreign key, so a new value must match an
        ''' existing enquiry.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tabletblMyProduct.RefNoColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMyProduct.RefNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ProductCode is the second key part; changing it must keep the RefNo and ProductCode pair
        ''' unique.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProductCode() As Integer
            Get
                Return CType(Me(Me.tabletblMyProduct.ProductCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblMyProduct.ProductCodeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Navigates to the parent enquiry through the named relation; the setter copies its RefNo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblEnquiryRow() As tblEnquiryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblEnquiry_tblMyProduct")),tblEnquiryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblEnquiry_tblMyProduct"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblEnquiryTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the row and action captured when the table raises a typed event; both are
        ''' read-only afterwards.
        ''' </summary>
        Private eventRow As tblEnquiryTypeRow
        
        ''' <summary>
        ''' The action says which change happened, such as Add, Change, Delete or Commit, as
        ''' reported by the base event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblEnquiryTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblEnquiryTypeRow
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
    Public Class tblEnquiryRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the enquiry row the event concerns; after a delete, its current values may not be
        ''' readable.
        ''' </summary>
        Private eventRow As tblEnquiryRow
        
        ''' <summary>
        ''' Same action value as the underlying DataRowChangeEventArgs.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblEnquiryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblEnquiryRow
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
    Public Class tblBookTourRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the booking row for typed booking events.
        ''' </summary>
        Private eventRow As tblBookTourRow
        
        ''' <summary>
        ''' Action copied from the base event args unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblBookTourRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblBookTourRow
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
    Public Class tblMyInterestRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the interest row for typed interest events.
        ''' </summary>
        Private eventRow As tblMyInterestRow
        
        ''' <summary>
        ''' Action copied from the base event args unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblMyInterestRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblMyInterestRow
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
    Public Class tblMyLocationRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the location row for typed location events.
        ''' </summary>
        Private eventRow As tblMyLocationRow
        
        ''' <summary>
        ''' Action copied from the base event args unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblMyLocationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblMyLocationRow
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
    Public Class tblMyProductRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the product row for typed product events.
        ''' </summary>
        Private eventRow As tblMyProductRow
        
        ''' <summary>
        ''' Action copied from the base event args unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblMyProductRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblMyProductRow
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
