'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ContentDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ContentDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblModule As tblModuleDataTable
    
    Private tabletblModuleItem As tblModuleItemDataTable
    
    Private tabletblModuleContent As tblModuleContentDataTable
    
    Private tabletblPage As tblPageDataTable
    
    Private tabletblModuleImageItem As tblModuleImageItemDataTable
    
    Private tabletblModuleImage As tblModuleImageDataTable
    
    Private tabletblWebDomain As tblWebDomainDataTable
    
    Private tabletblLanguage As tblLanguageDataTable
    
    Private tabletblModuleOnDomain As tblModuleOnDomainDataTable
    
    Private tabletblMetaFixKeyword As tblMetaFixKeywordDataTable
    
    Private tabletblTab As tblTabDataTable
    
    Private tabletblTabContent As tblTabContentDataTable
    
    Private tabletblPageFooterOnDomain As tblPageFooterOnDomainDataTable
    
    Private tabletblPageContent As tblPageContentDataTable
    
    Private tabletblWebDomainLink As tblWebDomainLinkDataTable
    
    Private tabletblNews As tblNewsDataTable
    
    Private tabletblDomainCode As tblDomainCodeDataTable
    
    Private relationtblModule_tblModuleItem As Global.System.Data.DataRelation
    
    Private relationtblModuleItem_tblModuleContent As Global.System.Data.DataRelation
    
    Private relationtblModule_tblModuleImageItem As Global.System.Data.DataRelation
    
    Private relationtblModuleImageItem_tblModuleImage As Global.System.Data.DataRelation
    
    Private relationtblLanguage_tblModuleImage As Global.System.Data.DataRelation
    
    Private relationtblLanguage_tblModuleContent As Global.System.Data.DataRelation
    
    Private relationtblModule_tblModuleOnDomain As Global.System.Data.DataRelation
    
    Private relationtblWebDomain_tblModuleOnDomain As Global.System.Data.DataRelation
    
    Private relationtblTab_tblTabContent As Global.System.Data.DataRelation
    
    Private relationtblPage_tblPageContent As Global.System.Data.DataRelation
    
    Private relationtblLanguage_tblPageContent As Global.System.Data.DataRelation
    
    Private relationtblWebDomain_tblWebDomainLink As Global.System.Data.DataRelation
    
    Private relationtblWebDomain_tblNews As Global.System.Data.DataRelation
    
    Private relationtblLanguage_tblNews As Global.System.Data.DataRelation
    
    Private relationtblPage_tblTab As Global.System.Data.DataRelation
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblModule")) Is Nothing) Then
                MyBase.Tables.Add(New tblModuleDataTable(ds.Tables("tblModule")))
            End If
            If (Not (ds.Tables("tblModuleItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblModuleItemDataTable(ds.Tables("tblModuleItem")))
            End If
            If (Not (ds.Tables("tblModuleContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblModuleContentDataTable(ds.Tables("tblModuleContent")))
            End If
            If (Not (ds.Tables("tblPage")) Is Nothing) Then
                MyBase.Tables.Add(New tblPageDataTable(ds.Tables("tblPage")))
            End If
            If (Not (ds.Tables("tblModuleImageItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblModuleImageItemDataTable(ds.Tables("tblModuleImageItem")))
            End If
            If (Not (ds.Tables("tblModuleImage")) Is Nothing) Then
                MyBase.Tables.Add(New tblModuleImageDataTable(ds.Tables("tblModuleImage")))
            End If
            If (Not (ds.Tables("tblWebDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblWebDomainDataTable(ds.Tables("tblWebDomain")))
            End If
            If (Not (ds.Tables("tblLanguage")) Is Nothing) Then
                MyBase.Tables.Add(New tblLanguageDataTable(ds.Tables("tblLanguage")))
            End If
            If (Not (ds.Tables("tblModuleOnDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblModuleOnDomainDataTable(ds.Tables("tblModuleOnDomain")))
            End If
            If (Not (ds.Tables("tblMetaFixKeyword")) Is Nothing) Then
                MyBase.Tables.Add(New tblMetaFixKeywordDataTable(ds.Tables("tblMetaFixKeyword")))
            End If
            If (Not (ds.Tables("tblTab")) Is Nothing) Then
                MyBase.Tables.Add(New tblTabDataTable(ds.Tables("tblTab")))
            End If
            If (Not (ds.Tables("tblTabContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblTabContentDataTable(ds.Tables("tblTabContent")))
            End If
            If (Not (ds.Tables("tblPageFooterOnDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblPageFooterOnDomainDataTable(ds.Tables("tblPageFooterOnDomain")))
            End If
            If (Not (ds.Tables("tblPageContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblPageContentDataTable(ds.Tables("tblPageContent")))
            End If
            If (Not (ds.Tables("tblWebDomainLink")) Is Nothing) Then
                MyBase.Tables.Add(New tblWebDomainLinkDataTable(ds.Tables("tblWebDomainLink")))
            End If
            If (Not (ds.Tables("tblNews")) Is Nothing) Then
                MyBase.Tables.Add(New tblNewsDataTable(ds.Tables("tblNews")))
            End If
            If (Not (ds.Tables("tblDomainCode")) Is Nothing) Then
                MyBase.Tables.Add(New tblDomainCodeDataTable(ds.Tables("tblDomainCode")))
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
    Public ReadOnly Property tblModule() As tblModuleDataTable
        Get
            Return Me.tabletblModule
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblModuleItem() As tblModuleItemDataTable
        Get
            Return Me.tabletblModuleItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblModuleContent() As tblModuleContentDataTable
        Get
            Return Me.tabletblModuleContent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPage() As tblPageDataTable
        Get
            Return Me.tabletblPage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblModuleImageItem() As tblModuleImageItemDataTable
        Get
            Return Me.tabletblModuleImageItem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblModuleImage() As tblModuleImageDataTable
        Get
            Return Me.tabletblModuleImage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWebDomain() As tblWebDomainDataTable
        Get
            Return Me.tabletblWebDomain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblLanguage() As tblLanguageDataTable
        Get
            Return Me.tabletblLanguage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblModuleOnDomain() As tblModuleOnDomainDataTable
        Get
            Return Me.tabletblModuleOnDomain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMetaFixKeyword() As tblMetaFixKeywordDataTable
        Get
            Return Me.tabletblMetaFixKeyword
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTab() As tblTabDataTable
        Get
            Return Me.tabletblTab
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTabContent() As tblTabContentDataTable
        Get
            Return Me.tabletblTabContent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPageFooterOnDomain() As tblPageFooterOnDomainDataTable
        Get
            Return Me.tabletblPageFooterOnDomain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblPageContent() As tblPageContentDataTable
        Get
            Return Me.tabletblPageContent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWebDomainLink() As tblWebDomainLinkDataTable
        Get
            Return Me.tabletblWebDomainLink
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblNews() As tblNewsDataTable
        Get
            Return Me.tabletblNews
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblDomainCode() As tblDomainCodeDataTable
        Get
            Return Me.tabletblDomainCode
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
        Dim cln As ContentDataSet = CType(MyBase.Clone,ContentDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblModule")) Is Nothing) Then
                MyBase.Tables.Add(New tblModuleDataTable(ds.Tables("tblModule")))
            End If
            If (Not (ds.Tables("tblModuleItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblModuleItemDataTable(ds.Tables("tblModuleItem")))
            End If
            If (Not (ds.Tables("tblModuleContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblModuleContentDataTable(ds.Tables("tblModuleContent")))
            End If
            If (Not (ds.Tables("tblPage")) Is Nothing) Then
                MyBase.Tables.Add(New tblPageDataTable(ds.Tables("tblPage")))
            End If
            If (Not (ds.Tables("tblModuleImageItem")) Is Nothing) Then
                MyBase.Tables.Add(New tblModuleImageItemDataTable(ds.Tables("tblModuleImageItem")))
            End If
            If (Not (ds.Tables("tblModuleImage")) Is Nothing) Then
                MyBase.Tables.Add(New tblModuleImageDataTable(ds.Tables("tblModuleImage")))
            End If
            If (Not (ds.Tables("tblWebDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblWebDomainDataTable(ds.Tables("tblWebDomain")))
            End If
            If (Not (ds.Tables("tblLanguage")) Is Nothing) Then
                MyBase.Tables.Add(New tblLanguageDataTable(ds.Tables("tblLanguage")))
            End If
            If (Not (ds.Tables("tblModuleOnDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblModuleOnDomainDataTable(ds.Tables("tblModuleOnDomain")))
            End If
            If (Not (ds.Tables("tblMetaFixKeyword")) Is Nothing) Then
                MyBase.Tables.Add(New tblMetaFixKeywordDataTable(ds.Tables("tblMetaFixKeyword")))
            End If
            If (Not (ds.Tables("tblTab")) Is Nothing) Then
                MyBase.Tables.Add(New tblTabDataTable(ds.Tables("tblTab")))
            End If
            If (Not (ds.Tables("tblTabContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblTabContentDataTable(ds.Tables("tblTabContent")))
            End If
            If (Not (ds.Tables("tblPageFooterOnDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblPageFooterOnDomainDataTable(ds.Tables("tblPageFooterOnDomain")))
            End If
            If (Not (ds.Tables("tblPageContent")) Is Nothing) Then
                MyBase.Tables.Add(New tblPageContentDataTable(ds.Tables("tblPageContent")))
            End If
            If (Not (ds.Tables("tblWebDomainLink")) Is Nothing) Then
                MyBase.Tables.Add(New tblWebDomainLinkDataTable(ds.Tables("tblWebDomainLink")))
            End If
            If (Not (ds.Tables("tblNews")) Is Nothing) Then
                MyBase.Tables.Add(New tblNewsDataTable(ds.Tables("tblNews")))
            End If
            If (Not (ds.Tables("tblDomainCode")) Is Nothing) Then
                MyBase.Tables.Add(New tblDomainCodeDataTable(ds.Tables("tblDomainCode")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tabletblModule = CType(MyBase.Tables("tblModule"),tblModuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblModule) Is Nothing) Then
                Me.tabletblModule.InitVars
            End If
        End If
        Me.tabletblModuleItem = CType(MyBase.Tables("tblModuleItem"),tblModuleItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblModuleItem) Is Nothing) Then
                Me.tabletblModuleItem.InitVars
            End If
        End If
        Me.tabletblModuleContent = CType(MyBase.Tables("tblModuleContent"),tblModuleContentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblModuleContent) Is Nothing) Then
                Me.tabletblModuleContent.InitVars
            End If
        End If
        Me.tabletblPage = CType(MyBase.Tables("tblPage"),tblPageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPage) Is Nothing) Then
                Me.tabletblPage.InitVars
            End If
        End If
        Me.tabletblModuleImageItem = CType(MyBase.Tables("tblModuleImageItem"),tblModuleImageItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblModuleImageItem) Is Nothing) Then
                Me.tabletblModuleImageItem.InitVars
            End If
        End If
        Me.tabletblModuleImage = CType(MyBase.Tables("tblModuleImage"),tblModuleImageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblModuleImage) Is Nothing) Then
                Me.tabletblModuleImage.InitVars
            End If
        End If
        Me.tabletblWebDomain = CType(MyBase.Tables("tblWebDomain"),tblWebDomainDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWebDomain) Is Nothing) Then
                Me.tabletblWebDomain.InitVars
            End If
        End If
        Me.tabletblLanguage = CType(MyBase.Tables("tblLanguage"),tblLanguageDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblLanguage) Is Nothing) Then
                Me.tabletblLanguage.InitVars
            End If
        End If
        Me.tabletblModuleOnDomain = CType(MyBase.Tables("tblModuleOnDomain"),tblModuleOnDomainDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblModuleOnDomain) Is Nothing) Then
                Me.tabletblModuleOnDomain.InitVars
            End If
        End If
        Me.tabletblMetaFixKeyword = CType(MyBase.Tables("tblMetaFixKeyword"),tblMetaFixKeywordDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMetaFixKeyword) Is Nothing) Then
                Me.tabletblMetaFixKeyword.InitVars
            End If
        End If
        Me.tabletblTab = CType(MyBase.Tables("tblTab"),tblTabDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTab) Is Nothing) Then
                Me.tabletblTab.InitVars
            End If
        End If
        Me.tabletblTabContent = CType(MyBase.Tables("tblTabContent"),tblTabContentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblTabContent) Is Nothing) Then
                Me.tabletblTabContent.InitVars
            End If
        End If
        Me.tabletblPageFooterOnDomain = CType(MyBase.Tables("tblPageFooterOnDomain"),tblPageFooterOnDomainDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPageFooterOnDomain) Is Nothing) Then
                Me.tabletblPageFooterOnDomain.InitVars
            End If
        End If
        Me.tabletblPageContent = CType(MyBase.Tables("tblPageContent"),tblPageContentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPageContent) Is Nothing) Then
                Me.tabletblPageContent.InitVars
            End If
        End If
        Me.tabletblWebDomainLink = CType(MyBase.Tables("tblWebDomainLink"),tblWebDomainLinkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWebDomainLink) Is Nothing) Then
                Me.tabletblWebDomainLink.InitVars
            End If
        End If
        Me.tabletblNews = CType(MyBase.Tables("tblNews"),tblNewsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblNews) Is Nothing) Then
                Me.tabletblNews.InitVars
            End If
        End If
        Me.tabletblDomainCode = CType(MyBase.Tables("tblDomainCode"),tblDomainCodeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblDomainCode) Is Nothing) Then
                Me.tabletblDomainCode.InitVars
            End If
        End If
        Me.relationtblModule_tblModuleItem = Me.Relations("tblModule_tblModuleItem")
        Me.relationtblModuleItem_tblModuleContent = Me.Relations("tblModuleItem_tblModuleContent")
        Me.relationtblModule_tblModuleImageItem = Me.Relations("tblModule_tblModuleImageItem")
        Me.relationtblModuleImageItem_tblModuleImage = Me.Relations("tblModuleImageItem_tblModuleImage")
        Me.relationtblLanguage_tblModuleImage = Me.Relations("tblLanguage_tblModuleImage")
        Me.relationtblLanguage_tblModuleContent = Me.Relations("tblLanguage_tblModuleContent")
        Me.relationtblModule_tblModuleOnDomain = Me.Relations("tblModule_tblModuleOnDomain")
        Me.relationtblWebDomain_tblModuleOnDomain = Me.Relations("tblWebDomain_tblModuleOnDomain")
        Me.relationtblTab_tblTabContent = Me.Relations("tblTab_tblTabContent")
        Me.relationtblPage_tblPageContent = Me.Relations("tblPage_tblPageContent")
        Me.relationtblLanguage_tblPageContent = Me.Relations("tblLanguage_tblPageContent")
        Me.relationtblWebDomain_tblWebDomainLink = Me.Relations("tblWebDomain_tblWebDomainLink")
        Me.relationtblWebDomain_tblNews = Me.Relations("tblWebDomain_tblNews")
        Me.relationtblLanguage_tblNews = Me.Relations("tblLanguage_tblNews")
        Me.relationtblPage_tblTab = Me.Relations("tblPage_tblTab")
    End Sub
    
End Class
