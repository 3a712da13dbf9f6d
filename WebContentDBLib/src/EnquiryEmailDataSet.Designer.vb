'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("EnquiryEmailDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class EnquiryEmailDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableview_WebEnquiry As view_WebEnquiryDataTable
    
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
            If (Not (ds.Tables("view_WebEnquiry")) Is Nothing) Then
                MyBase.Tables.Add(New view_WebEnquiryDataTable(ds.Tables("view_WebEnquiry")))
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
    Public ReadOnly Property view_WebEnquiry() As view_WebEnquiryDataTable
        Get
            Return Me.tableview_WebEnquiry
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
        Dim cln As EnquiryEmailDataSet = CType(MyBase.Clone,EnquiryEmailDataSet)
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
            If (Not (ds.Tables("view_WebEnquiry")) Is Nothing) Then
                MyBase.Tables.Add(New view_WebEnquiryDataTable(ds.Tables("view_WebEnquiry")))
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
        Me.tableview_WebEnquiry = CType(MyBase.Tables("view_WebEnquiry"),view_WebEnquiryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_WebEnquiry) Is Nothing) Then
                Me.tableview_WebEnquiry.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "EnquiryEmailDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/EnquiryEmailDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableview_WebEnquiry = New view_WebEnquiryDataTable()
        MyBase.Tables.Add(Me.tableview_WebEnquiry)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_WebEnquiry() As Boolean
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
        Dim ds As EnquiryEmailDataSet = New EnquiryEmailDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub view_WebEnquiryRowChangeEventHandler(ByVal sender As Object, ByVal e As view_WebEnquiryRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_WebEnquiryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRefNo As Global.System.Data.DataColumn
        
        Private columnFirstname As Global.System.Data.DataColumn
        
        Private columnLastname As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnPhoneNo As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnCityCode As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnEnquiryTypeID As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnContactMethod As Global.System.Data.DataColumn
        
        Private columnContactMethodDesc As Global.System.Data.DataColumn
        
        Private columnDomainCode As Global.System.Data.DataColumn
        
        Private columnDateCreated As Global.System.Data.DataColumn
        
        Private columnMyInterestType As Global.System.Data.DataColumn
        
        Private columnMyInterestTypeDesc As Global.System.Data.DataColumn
        
        Private columnTourDate As Global.System.Data.DataColumn
        
        Private columnTourHour As Global.System.Data.DataColumn
        
        Private columnTourMin As Global.System.Data.DataColumn
        
        Private columnTourDateDesc As Global.System.Data.DataColumn
        
        Private columnTourTimeDesc As Global.System.Data.DataColumn
        
        Private columnLocationToTour As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnURL As Global.System.Data.DataColumn
        
        Private columnLocationName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "view_WebEnquiry"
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
        Public ReadOnly Property RefNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefNo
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
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactMethodDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactMethodDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DomainCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomainCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateCreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MyInterestTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMyInterestType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MyInterestTypeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMyInterestTypeDesc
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TourDateDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTourDateDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TourTimeDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTourTimeDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationToTourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationToTour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocationName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As view_WebEnquiryRow
            Get
                Return CType(Me.Rows(index),view_WebEnquiryRow)
            End Get
        End Property
        
        Public Event view_WebEnquiryRowChanging As view_WebEnquiryRowChangeEventHandler
        
        Public Event view_WebEnquiryRowChanged As view_WebEnquiryRowChangeEventHandler
        
        Public Event view_WebEnquiryRowDeleting As view_WebEnquiryRowChangeEventHandler
        
        Public Event view_WebEnquiryRowDeleted As view_WebEnquiryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addview_WebEnquiryRow(ByVal row As view_WebEnquiryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addview_WebEnquiryRow( _
                    ByVal Firstname As String,  _
                    ByVal Lastname As String,  _
                    ByVal CompanyName As String,  _
                    ByVal PhoneNo As String,  _
                    ByVal Email As String,  _
                    ByVal CityCode As String,  _
                    ByVal Title As String,  _
                    ByVal EnquiryTypeID As Integer,  _
                    ByVal Description As String,  _
                    ByVal ContactMethod As Short,  _
                    ByVal ContactMethodDesc As String,  _
                    ByVal DomainCode As Short,  _
                    ByVal DateCreated As Date,  _
                    ByVal MyInterestType As Short,  _
                    ByVal MyInterestTypeDesc As String,  _
                    ByVal TourDate As String,  _
                    ByVal TourHour As Integer,  _
                    ByVal TourMin As Integer,  _
                    ByVal TourDateDesc As String,  _
                    ByVal TourTimeDesc As String,  _
                    ByVal LocationToTour As String,  _
                    ByVal Comments As String,  _
                    ByVal URL As String,  _
                    ByVal LocationName As String) As view_WebEnquiryRow
            Dim rowview_WebEnquiryRow As view_WebEnquiryRow = CType(Me.NewRow,view_WebEnquiryRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Firstname, Lastname, CompanyName, PhoneNo, Email, CityCode, Title, EnquiryTypeID, Description, ContactMethod, ContactMethodDesc, DomainCode, DateCreated, MyInterestType, MyInterestTypeDesc, TourDate, TourHour, TourMin, TourDateDesc, TourTimeDesc, LocationToTour, Comments, URL, LocationName}
            rowview_WebEnquiryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowview_WebEnquiryRow)
            Return rowview_WebEnquiryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRefNo(ByVal RefNo As Integer) As view_WebEnquiryRow
            Return CType(Me.Rows.Find(New Object() {RefNo}),view_WebEnquiryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As view_WebEnquiryDataTable = CType(MyBase.Clone,view_WebEnquiryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New view_WebEnquiryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRefNo = MyBase.Columns("RefNo")
            Me.columnFirstname = MyBase.Columns("Firstname")
            Me.columnLastname = MyBase.Columns("Lastname")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
            Me.columnPhoneNo = MyBase.Columns("PhoneNo")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnCityCode = MyBase.Columns("CityCode")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnEnquiryTypeID = MyBase.Columns("EnquiryTypeID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnContactMethod = MyBase.Columns("ContactMethod")
            Me.columnContactMethodDesc = MyBase.Columns("ContactMethodDesc")
            Me.columnDomainCode = MyBase.Columns("DomainCode")
            Me.columnDateCreated = MyBase.Columns("DateCreated")
            Me.columnMyInterestType = MyBase.Columns("MyInterestType")
            Me.columnMyInterestTypeDesc = MyBase.Columns("MyInterestTypeDesc")
            Me.columnTourDate = MyBase.Columns("TourDate")
            Me.columnTourHour = MyBase.Columns("TourHour")
            Me.columnTourMin = MyBase.Columns("TourMin")
            Me.columnTourDateDesc = MyBase.Columns("TourDateDesc")
            Me.columnTourTimeDesc = MyBase.Columns("TourTimeDesc")
            Me.columnLocationToTour = MyBase.Columns("LocationToTour")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnURL = MyBase.Columns("URL")
            Me.columnLocationName = MyBase.Columns("LocationName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRefNo = New Global.System.Data.DataColumn("RefNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNo)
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
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnEnquiryTypeID = New Global.System.Data.DataColumn("EnquiryTypeID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnquiryTypeID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnContactMethod = New Global.System.Data.DataColumn("ContactMethod", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactMethod)
            Me.columnContactMethodDesc = New Global.System.Data.DataColumn("ContactMethodDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactMethodDesc)
            Me.columnDomainCode = New Global.System.Data.DataColumn("DomainCode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomainCode)
            Me.columnDateCreated = New Global.System.Data.DataColumn("DateCreated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCreated)
            Me.columnMyInterestType = New Global.System.Data.DataColumn("MyInterestType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMyInterestType)
            Me.columnMyInterestTypeDesc = New Global.System.Data.DataColumn("MyInterestTypeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMyInterestTypeDesc)
            Me.columnTourDate = New Global.System.Data.DataColumn("TourDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTourDate)
            Me.columnTourHour = New Global.System.Data.DataColumn("TourHour", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTourHour)
            Me.columnTourMin = New Global.System.Data.DataColumn("TourMin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTourMin)
            Me.columnTourDateDesc = New Global.System.Data.DataColumn("TourDateDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTourDateDesc)
            Me.columnTourTimeDesc = New Global.System.Data.DataColumn("TourTimeDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTourTimeDesc)
            Me.columnLocationToTour = New Global.System.Data.DataColumn("LocationToTour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationToTour)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnURL = New Global.System.Data.DataColumn("URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL)
            Me.columnLocationName = New Global.System.Data.DataColumn("LocationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("view_WebEnquiryKey1", New Global.System.Data.DataColumn() {Me.columnRefNo}, true))
            Me.columnRefNo.AutoIncrement = true
            Me.columnRefNo.AllowDBNull = false
            Me.columnRefNo.ReadOnly = true
            Me.columnRefNo.Unique = true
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
            Me.columnCityCode.MaxLength = 4
            Me.columnTitle.AllowDBNull = false
            Me.columnTitle.MaxLength = 50
            Me.columnEnquiryTypeID.AllowDBNull = false
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 50
            Me.columnContactMethod.AllowDBNull = false
            Me.columnContactMethodDesc.ReadOnly = true
            Me.columnContactMethodDesc.MaxLength = 5
            Me.columnDomainCode.AllowDBNull = false
            Me.columnDateCreated.AllowDBNull = false
            Me.columnMyInterestTypeDesc.ReadOnly = true
            Me.columnMyInterestTypeDesc.MaxLength = 14
            Me.columnTourDate.MaxLength = 8
            Me.columnTourDateDesc.ReadOnly = true
            Me.columnTourDateDesc.MaxLength = 10
            Me.columnTourTimeDesc.ReadOnly = true
            Me.columnTourTimeDesc.MaxLength = 5
            Me.columnLocationToTour.MaxLength = 3
            Me.columnComments.AllowDBNull = false
            Me.columnComments.MaxLength = 1000
            Me.columnURL.MaxLength = 50
            Me.columnLocationName.ReadOnly = true
            Me.columnLocationName.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newview_WebEnquiryRow() As view_WebEnquiryRow
            Return CType(Me.NewRow,view_WebEnquiryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New view_WebEnquiryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_WebEnquiryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent view_WebEnquiryRowChanged(Me, New view_WebEnquiryRowChangeEvent(CType(e.Row,view_WebEnquiryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent view_WebEnquiryRowChanging(Me, New view_WebEnquiryRowChangeEvent(CType(e.Row,view_WebEnquiryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent view_WebEnquiryRowDeleted(Me, New view_WebEnquiryRowChangeEvent(CType(e.Row,view_WebEnquiryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent view_WebEnquiryRowDeleting(Me, New view_WebEnquiryRowChangeEvent(CType(e.Row,view_WebEnquiryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeview_WebEnquiryRow(ByVal row As view_WebEnquiryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EnquiryEmailDataSet = New EnquiryEmailDataSet()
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
            attribute2.FixedValue = "view_WebEnquiryDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_WebEnquiryRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_WebEnquiry As view_WebEnquiryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_WebEnquiry = CType(Me.Table,view_WebEnquiryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefNo() As Integer
            Get
                Return CType(Me(Me.tableview_WebEnquiry.RefNoColumn),Integer)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.RefNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Firstname() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.FirstnameColumn),String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.FirstnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lastname() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.LastnameColumn),String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.LastnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompanyName() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.CompanyNameColumn),String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.CompanyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhoneNo() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.PhoneNoColumn),String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.PhoneNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.EmailColumn),String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityCode() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.CityCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.CityCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.TitleColumn),String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnquiryTypeID() As Integer
            Get
                Return CType(Me(Me.tableview_WebEnquiry.EnquiryTypeIDColumn),Integer)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.EnquiryTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactMethod() As Short
            Get
                Return CType(Me(Me.tableview_WebEnquiry.ContactMethodColumn),Short)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.ContactMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactMethodDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_WebEnquiry.ContactMethodDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactMethodDesc' in table 'view_WebEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_WebEnquiry.ContactMethodDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomainCode() As Short
            Get
                Return CType(Me(Me.tableview_WebEnquiry.DomainCodeColumn),Short)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCreated() As Date
            Get
                Return CType(Me(Me.tableview_WebEnquiry.DateCreatedColumn),Date)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.DateCreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MyInterestType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableview_WebEnquiry.MyInterestTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MyInterestType' in table 'view_WebEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_WebEnquiry.MyInterestTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MyInterestTypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_WebEnquiry.MyInterestTypeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MyInterestTypeDesc' in table 'view_WebEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_WebEnquiry.MyInterestTypeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TourDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_WebEnquiry.TourDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TourDate' in table 'view_WebEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_WebEnquiry.TourDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TourHour() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableview_WebEnquiry.TourHourColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TourHour' in table 'view_WebEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_WebEnquiry.TourHourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TourMin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableview_WebEnquiry.TourMinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TourMin' in table 'view_WebEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_WebEnquiry.TourMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TourDateDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_WebEnquiry.TourDateDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TourDateDesc' in table 'view_WebEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_WebEnquiry.TourDateDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TourTimeDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_WebEnquiry.TourTimeDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TourTimeDesc' in table 'view_WebEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_WebEnquiry.TourTimeDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationToTour() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_WebEnquiry.LocationToTourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationToTour' in table 'view_WebEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_WebEnquiry.LocationToTourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Return CType(Me(Me.tableview_WebEnquiry.CommentsColumn),String)
            End Get
            Set
                Me(Me.tableview_WebEnquiry.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_WebEnquiry.URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'URL' in table 'view_WebEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_WebEnquiry.URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationName() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_WebEnquiry.LocationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationName' in table 'view_WebEnquiry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_WebEnquiry.LocationNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactMethodDescNull() As Boolean
            Return Me.IsNull(Me.tableview_WebEnquiry.ContactMethodDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactMethodDescNull()
            Me(Me.tableview_WebEnquiry.ContactMethodDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMyInterestTypeNull() As Boolean
            Return Me.IsNull(Me.tableview_WebEnquiry.MyInterestTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMyInterestTypeNull()
            Me(Me.tableview_WebEnquiry.MyInterestTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMyInterestTypeDescNull() As Boolean
            Return Me.IsNull(Me.tableview_WebEnquiry.MyInterestTypeDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMyInterestTypeDescNull()
            Me(Me.tableview_WebEnquiry.MyInterestTypeDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTourDateNull() As Boolean
            Return Me.IsNull(Me.tableview_WebEnquiry.TourDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTourDateNull()
            Me(Me.tableview_WebEnquiry.TourDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTourHourNull() As Boolean
            Return Me.IsNull(Me.tableview_WebEnquiry.TourHourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTourHourNull()
            Me(Me.tableview_WebEnquiry.TourHourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTourMinNull() As Boolean
            Return Me.IsNull(Me.tableview_WebEnquiry.TourMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTourMinNull()
            Me(Me.tableview_WebEnquiry.TourMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTourDateDescNull() As Boolean
            Return Me.IsNull(Me.tableview_WebEnquiry.TourDateDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTourDateDescNull()
            Me(Me.tableview_WebEnquiry.TourDateDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTourTimeDescNull() As Boolean
            Return Me.IsNull(Me.tableview_WebEnquiry.TourTimeDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTourTimeDescNull()
            Me(Me.tableview_WebEnquiry.TourTimeDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationToTourNull() As Boolean
            Return Me.IsNull(Me.tableview_WebEnquiry.LocationToTourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationToTourNull()
            Me(Me.tableview_WebEnquiry.LocationToTourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsURLNull() As Boolean
            Return Me.IsNull(Me.tableview_WebEnquiry.URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetURLNull()
            Me(Me.tableview_WebEnquiry.URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocationNameNull() As Boolean
            Return Me.IsNull(Me.tableview_WebEnquiry.LocationNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocationNameNull()
            Me(Me.tableview_WebEnquiry.LocationNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_WebEnquiryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As view_WebEnquiryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As view_WebEnquiryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As view_WebEnquiryRow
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
