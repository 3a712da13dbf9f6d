'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("LocationDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class LocationDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblLocation As tblLocationDataTable
    
    Private tabletblCity As tblCityDataTable
    
    Private tabletblCityContent As tblCityContentDataTable
    
    Private tabletblCountryContent As tblCountryContentDataTable
    
    Private tabletblCountryContact As tblCountryContactDataTable
    
    Private tabletblCountry As tblCountryDataTable
    
    Private tabletblLocationAreaInfo As tblLocationAreaInfoDataTable
    
    Private tabletblLocationContent As tblLocationContentDataTable
    
    Private tabletblLocationAreaInfoContent As tblLocationAreaInfoContentDataTable
    
    Private tabletblLocationFacility As tblLocationFacilityDataTable
    
    Private tabletblLocationFacilityContent As tblLocationFacilityContentDataTable
    
    Private tabletblLocationTransport As tblLocationTransportDataTable
    
    Private tabletblTransport As tblTransportDataTable
    
    Private tabletblLocationTransportContent As tblLocationTransportContentDataTable
    
    Private tabletblCountryOrder As tblCountryOrderDataTable
    
    Private tableview_VirtualPrimarySite As view_VirtualPrimarySiteDataTable
    
    Private tableview_Currency As view_CurrencyDataTable
    
    Private tabletblLocationOnDomain As tblLocationOnDomainDataTable
    
    Private tabletblCountryOnDomain As tblCountryOnDomainDataTable
    
    Private tabletblCityOnDomain As tblCityOnDomainDataTable
    
    Private tabletblCountryOrderByDomain As tblCountryOrderByDomainDataTable
    
    Private relationtblCity_tblLocation As Global.System.Data.DataRelation
    
    Private relationtblCity_tblCityContent As Global.System.Data.DataRelation
    
    Private relationtblCountry_tblCity As Global.System.Data.DataRelation
    
    Private relationtblCountry_tblCountryContent As Global.System.Data.DataRelation
    
    Private relationtblCountry_tblCountryContact As Global.System.Data.DataRelation
    
    Private relationtblLocation_tblLocationContent As Global.System.Data.DataRelation
    
    Private relationtblLocationAreaInfo_tblLocationAreaInfoContent As Global.System.Data.DataRelation
    
    Private relationtblLocation_tblLocationAreaInfoContent As Global.System.Data.DataRelation
    
    Private relationtblLocation_tblLocationFacilityContent As Global.System.Data.DataRelation
    
    Private relationtblTransport_tblLocationTransport As Global.System.Data.DataRelation
    
    Private relationtblLocationTransport_tblLocationTransportContent As Global.System.Data.DataRelation
    
    Private relationtblLocationFacility_tblLocationFacilityContent As Global.System.Data.DataRelation
    
    Private relationtblLocation_tblLocationTransportContent As Global.System.Data.DataRelation
    
    Private relationtblCountry_tblCountryOrder As Global.System.Data.DataRelation
    
    Private relationtblLocation_tblLocationOnDomain As Global.System.Data.DataRelation
    
    Private relationtblCountry_tblCountryOnDomain As Global.System.Data.DataRelation
    
    Private relationtblCity_tblCityOnDomain As Global.System.Data.DataRelation
    
    Private relationtblCountry_tblCountryOrderByDomain As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("tblLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationDataTable(ds.Tables("tblLocation")))
            End If
            If (Not (ds.Tables("tblCity")) Is Nothing) Then
                MyBase.Tables.Add(New tblCityDataTable(ds.Tables("tblCity")))
            End If
            If (Not (ds.Tables("tblCityContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblCityContentDataTable(ds.Tables("tblCityContent")))
            End If
            If (Not (ds.Tables("tblCountryContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryContentDataTable(ds.Tables("tblCountryContent")))
            End If
            If (Not (ds.Tables("tblCountryContact")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryContactDataTable(ds.Tables("tblCountryContact")))
            End If
            If (Not (ds.Tables("tblCountry")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryDataTable(ds.Tables("tblCountry")))
            End If
            If (Not (ds.Tables("tblLocationAreaInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationAreaInfoDataTable(ds.Tables("tblLocationAreaInfo")))
            End If
            If (Not (ds.Tables("tblLocationContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationContentDataTable(ds.Tables("tblLocationContent")))
            End If
            If (Not (ds.Tables("tblLocationAreaInfoContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationAreaInfoContentDataTable(ds.Tables("tblLocationAreaInfoContent")))
            End If
            If (Not (ds.Tables("tblLocationFacility")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationFacilityDataTable(ds.Tables("tblLocationFacility")))
            End If
            If (Not (ds.Tables("tblLocationFacilityContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationFacilityContentDataTable(ds.Tables("tblLocationFacilityContent")))
            End If
            If (Not (ds.Tables("tblLocationTransport")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationTransportDataTable(ds.Tables("tblLocationTransport")))
            End If
            If (Not (ds.Tables("tblTransport")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransportDataTable(ds.Tables("tblTransport")))
            End If
            If (Not (ds.Tables("tblLocationTransportContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationTransportContentDataTable(ds.Tables("tblLocationTransportContent")))
            End If
            If (Not (ds.Tables("tblCountryOrder")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryOrderDataTable(ds.Tables("tblCountryOrder")))
            End If
            If (Not (ds.Tables("view_VirtualPrimarySite")) Is Nothing) Then
                MyBase.Tables.Add(New view_VirtualPrimarySiteDataTable(ds.Tables("view_VirtualPrimarySite")))
            End If
            If (Not (ds.Tables("view_Currency")) Is Nothing) Then
                MyBase.Tables.Add(New view_CurrencyDataTable(ds.Tables("view_Currency")))
            End If
            If (Not (ds.Tables("tblLocationOnDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationOnDomainDataTable(ds.Tables("tblLocationOnDomain")))
            End If
            If (Not (ds.Tables("tblCountryOnDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryOnDomainDataTable(ds.Tables("tblCountryOnDomain")))
            End If
            If (Not (ds.Tables("tblCityOnDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblCityOnDomainDataTable(ds.Tables("tblCityOnDomain")))
            End If
            If (Not (ds.Tables("tblCountryOrderByDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryOrderByDomainDataTable(ds.Tables("tblCountryOrderByDomain")))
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
    Public ReadOnly Property tblLocation() As tblLocationDataTable
        Get
            Return Me.tabletblLocation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCity() As tblCityDataTable
        Get
            Return Me.tabletblCity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCityContent() As tblCityContentDataTable
        Get
            Return Me.tabletblCityContent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCountryContent() As tblCountryContentDataTable
        Get
            Return Me.tabletblCountryContent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCountryContact() As tblCountryContactDataTable
        Get
            Return Me.tabletblCountryContact
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCountry() As tblCountryDataTable
        Get
            Return Me.tabletblCountry
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLocationAreaInfo() As tblLocationAreaInfoDataTable
        Get
            Return Me.tabletblLocationAreaInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLocationContent() As tblLocationContentDataTable
        Get
            Return Me.tabletblLocationContent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLocationAreaInfoContent() As tblLocationAreaInfoContentDataTable
        Get
            Return Me.tabletblLocationAreaInfoContent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLocationFacility() As tblLocationFacilityDataTable
        Get
            Return Me.tabletblLocationFacility
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLocationFacilityContent() As tblLocationFacilityContentDataTable
        Get
            Return Me.tabletblLocationFacilityContent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLocationTransport() As tblLocationTransportDataTable
        Get
            Return Me.tabletblLocationTransport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTransport() As tblTransportDataTable
        Get
            Return Me.tabletblTransport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLocationTransportContent() As tblLocationTransportContentDataTable
        Get
            Return Me.tabletblLocationTransportContent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCountryOrder() As tblCountryOrderDataTable
        Get
            Return Me.tabletblCountryOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_VirtualPrimarySite() As view_VirtualPrimarySiteDataTable
        Get
            Return Me.tableview_VirtualPrimarySite
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_Currency() As view_CurrencyDataTable
        Get
            Return Me.tableview_Currency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLocationOnDomain() As tblLocationOnDomainDataTable
        Get
            Return Me.tabletblLocationOnDomain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCountryOnDomain() As tblCountryOnDomainDataTable
        Get
            Return Me.tabletblCountryOnDomain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCityOnDomain() As tblCityOnDomainDataTable
        Get
            Return Me.tabletblCityOnDomain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblCountryOrderByDomain() As tblCountryOrderByDomainDataTable
        Get
            Return Me.tabletblCountryOrderByDomain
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
        Dim cln As LocationDataSet = CType(MyBase.Clone,LocationDataSet)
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
            If (Not (ds.Tables("tblLocation")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationDataTable(ds.Tables("tblLocation")))
            End If
            If (Not (ds.Tables("tblCity")) Is Nothing) Then
                MyBase.Tables.Add(New tblCityDataTable(ds.Tables("tblCity")))
            End If
            If (Not (ds.Tables("tblCityContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblCityContentDataTable(ds.Tables("tblCityContent")))
            End If
            If (Not (ds.Tables("tblCountryContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryContentDataTable(ds.Tables("tblCountryContent")))
            End If
            If (Not (ds.Tables("tblCountryContact")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryContactDataTable(ds.Tables("tblCountryContact")))
            End If
            If (Not (ds.Tables("tblCountry")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryDataTable(ds.Tables("tblCountry")))
            End If
            If (Not (ds.Tables("tblLocationAreaInfo")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationAreaInfoDataTable(ds.Tables("tblLocationAreaInfo")))
            End If
            If (Not (ds.Tables("tblLocationContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationContentDataTable(ds.Tables("tblLocationContent")))
            End If
            If (Not (ds.Tables("tblLocationAreaInfoContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationAreaInfoContentDataTable(ds.Tables("tblLocationAreaInfoContent")))
            End If
            If (Not (ds.Tables("tblLocationFacility")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationFacilityDataTable(ds.Tables("tblLocationFacility")))
            End If
            If (Not (ds.Tables("tblLocationFacilityContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationFacilityContentDataTable(ds.Tables("tblLocationFacilityContent")))
            End If
            If (Not (ds.Tables("tblLocationTransport")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationTransportDataTable(ds.Tables("tblLocationTransport")))
            End If
            If (Not (ds.Tables("tblTransport")) Is Nothing) Then
                MyBase.Tables.Add(New tblTransportDataTable(ds.Tables("tblTransport")))
            End If
            If (Not (ds.Tables("tblLocationTransportContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationTransportContentDataTable(ds.Tables("tblLocationTransportContent")))
            End If
            If (Not (ds.Tables("tblCountryOrder")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryOrderDataTable(ds.Tables("tblCountryOrder")))
            End If
            If (Not (ds.Tables("view_VirtualPrimarySite")) Is Nothing) Then
                MyBase.Tables.Add(New view_VirtualPrimarySiteDataTable(ds.Tables("view_VirtualPrimarySite")))
            End If
            If (Not (ds.Tables("view_Currency")) Is Nothing) Then
                MyBase.Tables.Add(New view_CurrencyDataTable(ds.Tables("view_Currency")))
            End If
            If (Not (ds.Tables("tblLocationOnDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblLocationOnDomainDataTable(ds.Tables("tblLocationOnDomain")))
            End If
            If (Not (ds.Tables("tblCountryOnDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryOnDomainDataTable(ds.Tables("tblCountryOnDomain")))
            End If
            If (Not (ds.Tables("tblCityOnDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblCityOnDomainDataTable(ds.Tables("tblCityOnDomain")))
            End If
            If (Not (ds.Tables("tblCountryOrderByDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblCountryOrderByDomainDataTable(ds.Tables("tblCountryOrderByDomain")))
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
    
End Class
