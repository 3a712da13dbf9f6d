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
 Global.System.Xml.Serialization.XmlRootAttribute("CMSDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CMSDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblCMSUser As tblCMSUserDataTable
    
    Private tabletblUserOnDomain As tblUserOnDomainDataTable
    
    Private tabletblWebDomain As tblWebDomainDataTable
    
    Private tabletblSecurityGroup As tblSecurityGroupDataTable
    
    Private tabletblSecurityMatrix1 As tblSecurityMatrix1DataTable
    
    Private tabletblSecurityMatrix2 As tblSecurityMatrix2DataTable
    
    Private tabletblSecurityMatrix3 As tblSecurityMatrix3DataTable
    
    Private tabletblMenuList1 As tblMenuList1DataTable
    
    Private tabletblMenuList2 As tblMenuList2DataTable
    
    Private tabletblMenuList3 As tblMenuList3DataTable
    
    Private tableview_OTIISCMSUser As view_OTIISCMSUserDataTable
    
    Private relationtblWebDomain_tblUserOnDomain As Global.System.Data.DataRelation
    
    Private relationtblCMSUser_tblUserOnDomain As Global.System.Data.DataRelation
    
    Private relationtblSecurityGroup_tblCMSUser As Global.System.Data.DataRelation
    
    Private relationtblSecurityGroup_tblSecurityMatrix1 As Global.System.Data.DataRelation
    
    Private relationtblMenuList1_tblSecurityMatrix1 As Global.System.Data.DataRelation
    
    Private relationtblSecurityMatrix1_tblSecurityMatrix2 As Global.System.Data.DataRelation
    
    Private relationtblSecurityMatrix2_tblSecurityMatrix3 As Global.System.Data.DataRelation
    
    Private relationtblMenuList2_tblSecurityMatrix2 As Global.System.Data.DataRelation
    
    Private relationtblMenuList3_tblSecurityMatrix3 As Global.System.Data.DataRelation
    
    Private relationtblMenuList1_tblMenuList2 As Global.System.Data.DataRelation
    
    Private relationtblMenuList2_tblMenuList3 As Global.System.Data.DataRelation
    
    Private relationview_OTIISCMSUser_tblCMSUser As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("tblCMSUser")) Is Nothing) Then
                MyBase.Tables.Add(New tblCMSUserDataTable(ds.Tables("tblCMSUser")))
            End If
            If (Not (ds.Tables("tblUserOnDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblUserOnDomainDataTable(ds.Tables("tblUserOnDomain")))
            End If
            If (Not (ds.Tables("tblWebDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblWebDomainDataTable(ds.Tables("tblWebDomain")))
            End If
            If (Not (ds.Tables("tblSecurityGroup")) Is Nothing) Then
                MyBase.Tables.Add(New tblSecurityGroupDataTable(ds.Tables("tblSecurityGroup")))
            End If
            If (Not (ds.Tables("tblSecurityMatrix1")) Is Nothing) Then
                MyBase.Tables.Add(New tblSecurityMatrix1DataTable(ds.Tables("tblSecurityMatrix1")))
            End If
            If (Not (ds.Tables("tblSecurityMatrix2")) Is Nothing) Then
                MyBase.Tables.Add(New tblSecurityMatrix2DataTable(ds.Tables("tblSecurityMatrix2")))
            End If
            If (Not (ds.Tables("tblSecurityMatrix3")) Is Nothing) Then
                MyBase.Tables.Add(New tblSecurityMatrix3DataTable(ds.Tables("tblSecurityMatrix3")))
            End If
            If (Not (ds.Tables("tblMenuList1")) Is Nothing) Then
                MyBase.Tables.Add(New tblMenuList1DataTable(ds.Tables("tblMenuList1")))
            End If
            If (Not (ds.Tables("tblMenuList2")) Is Nothing) Then
                MyBase.Tables.Add(New tblMenuList2DataTable(ds.Tables("tblMenuList2")))
            End If
            If (Not (ds.Tables("tblMenuList3")) Is Nothing) Then
                MyBase.Tables.Add(New tblMenuList3DataTable(ds.Tables("tblMenuList3")))
            End If
            If (Not (ds.Tables("view_OTIISCMSUser")) Is Nothing) Then
                MyBase.Tables.Add(New view_OTIISCMSUserDataTable(ds.Tables("view_OTIISCMSUser")))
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
    Public ReadOnly Property tblCMSUser() As tblCMSUserDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me.tabletblCMSUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblUserOnDomain() As tblUserOnDomainDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me.tabletblUserOnDomain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblWebDomain() As tblWebDomainDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me.tabletblWebDomain
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSecurityGroup() As tblSecurityGroupDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me.tabletblSecurityGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSecurityMatrix1() As tblSecurityMatrix1DataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me.tabletblSecurityMatrix1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSecurityMatrix2() As tblSecurityMatrix2DataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me.tabletblSecurityMatrix2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSecurityMatrix3() As tblSecurityMatrix3DataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me.tabletblSecurityMatrix3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMenuList1() As tblMenuList1DataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me.tabletblMenuList1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMenuList2() As tblMenuList2DataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me.tabletblMenuList2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMenuList3() As tblMenuList3DataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me.tabletblMenuList3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property view_OTIISCMSUser() As view_OTIISCMSUserDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me.tableview_OTIISCMSUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return Me._schemaSerializationMode
        End Get
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        Dim cln As CMSDataSet = CType(MyBase.Clone,CMSDataSet)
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
            If (Not (ds.Tables("tblCMSUser")) Is Nothing) Then
                MyBase.Tables.Add(New tblCMSUserDataTable(ds.Tables("tblCMSUser")))
            End If
            If (Not (ds.Tables("tblUserOnDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblUserOnDomainDataTable(ds.Tables("tblUserOnDomain")))
            End If
            If (Not (ds.Tables("tblWebDomain")) Is Nothing) Then
                MyBase.Tables.Add(New tblWebDomainDataTable(ds.Tables("tblWebDomain")))
            End If
            If (Not (ds.Tables("tblSecurityGroup")) Is Nothing) Then
                MyBase.Tables.Add(New tblSecurityGroupDataTable(ds.Tables("tblSecurityGroup")))
            End If
            If (Not (ds.Tables("tblSecurityMatrix1")) Is Nothing) Then
                MyBase.Tables.Add(New tblSecurityMatrix1DataTable(ds.Tables("tblSecurityMatrix1")))
            End If
            If (Not (ds.Tables("tblSecurityMatrix2")) Is Nothing) Then
                MyBase.Tables.Add(New tblSecurityMatrix2DataTable(ds.Tables("tblSecurityMatrix2")))
            End If
            If (Not (ds.Tables("tblSecurityMatrix3")) Is Nothing) Then
                MyBase.Tables.Add(New tblSecurityMatrix3DataTable(ds.Tables("tblSecurityMatrix3")))
            End If
            If (Not (ds.Tables("tblMenuList1")) Is Nothing) Then
                MyBase.Tables.Add(New tblMenuList1DataTable(ds.Tables("tblMenuList1")))
            End If
            If (Not (ds.Tables("tblMenuList2")) Is Nothing) Then
                MyBase.Tables.Add(New tblMenuList2DataTable(ds.Tables("tblMenuList2")))
            End If
            If (Not (ds.Tables("tblMenuList3")) Is Nothing) Then
                MyBase.Tables.Add(New tblMenuList3DataTable(ds.Tables("tblMenuList3")))
            End If
            If (Not (ds.Tables("view_OTIISCMSUser")) Is Nothing) Then
                MyBase.Tables.Add(New view_OTIISCMSUserDataTable(ds.Tables("view_OTIISCMSUser")))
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
        Me.tabletblCMSUser = CType(MyBase.Tables("tblCMSUser"),tblCMSUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblCMSUser) Is Nothing) Then
                Me.tabletblCMSUser.InitVars
            End If
        End If
        Me.tabletblUserOnDomain = CType(MyBase.Tables("tblUserOnDomain"),tblUserOnDomainDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblUserOnDomain) Is Nothing) Then
                Me.tabletblUserOnDomain.InitVars
            End If
        End If
        Me.tabletblWebDomain = CType(MyBase.Tables("tblWebDomain"),tblWebDomainDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblWebDomain) Is Nothing) Then
                Me.tabletblWebDomain.InitVars
            End If
        End If
        Me.tabletblSecurityGroup = CType(MyBase.Tables("tblSecurityGroup"),tblSecurityGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSecurityGroup) Is Nothing) Then
                Me.tabletblSecurityGroup.InitVars
            End If
        End If
        Me.tabletblSecurityMatrix1 = CType(MyBase.Tables("tblSecurityMatrix1"),tblSecurityMatrix1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSecurityMatrix1) Is Nothing) Then
                Me.tabletblSecurityMatrix1.InitVars
            End If
        End If
        Me.tabletblSecurityMatrix2 = CType(MyBase.Tables("tblSecurityMatrix2"),tblSecurityMatrix2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSecurityMatrix2) Is Nothing) Then
                Me.tabletblSecurityMatrix2.InitVars
            End If
        End If
        Me.tabletblSecurityMatrix3 = CType(MyBase.Tables("tblSecurityMatrix3"),tblSecurityMatrix3DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSecurityMatrix3) Is Nothing) Then
                Me.tabletblSecurityMatrix3.InitVars
            End If
        End If
        Me.tabletblMenuList1 = CType(MyBase.Tables("tblMenuList1"),tblMenuList1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMenuList1) Is Nothing) Then
                Me.tabletblMenuList1.InitVars
            End If
        End If
        Me.tabletblMenuList2 = CType(MyBase.Tables("tblMenuList2"),tblMenuList2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMenuList2) Is Nothing) Then
                Me.tabletblMenuList2.InitVars
            End If
        End If
        Me.tabletblMenuList3 = CType(MyBase.Tables("tblMenuList3"),tblMenuList3DataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblMenuList3) Is Nothing) Then
                Me.tabletblMenuList3.InitVars
            End If
        End If
        Me.tableview_OTIISCMSUser = CType(MyBase.Tables("view_OTIISCMSUser"),view_OTIISCMSUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableview_OTIISCMSUser) Is Nothing) Then
                Me.tableview_OTIISCMSUser.InitVars
            End If
        End If
        Me.relationtblWebDomain_tblUserOnDomain = Me.Relations("tblWebDomain_tblUserOnDomain")
        Me.relationtblCMSUser_tblUserOnDomain = Me.Relations("tblCMSUser_tblUserOnDomain")
        Me.relationtblSecurityGroup_tblCMSUser = Me.Relations("tblSecurityGroup_tblCMSUser")
        Me.relationtblSecurityGroup_tblSecurityMatrix1 = Me.Relations("tblSecurityGroup_tblSecurityMatrix1")
        Me.relationtblMenuList1_tblSecurityMatrix1 = Me.Relations("tblMenuList1_tblSecurityMatrix1")
        Me.relationtblSecurityMatrix1_tblSecurityMatrix2 = Me.Relations("tblSecurityMatrix1_tblSecurityMatrix2")
        Me.relationtblSecurityMatrix2_tblSecurityMatrix3 = Me.Relations("tblSecurityMatrix2_tblSecurityMatrix3")
        Me.relationtblMenuList2_tblSecurityMatrix2 = Me.Relations("tblMenuList2_tblSecurityMatrix2")
        Me.relationtblMenuList3_tblSecurityMatrix3 = Me.Relations("tblMenuList3_tblSecurityMatrix3")
        Me.relationtblMenuList1_tblMenuList2 = Me.Relations("tblMenuList1_tblMenuList2")
        Me.relationtblMenuList2_tblMenuList3 = Me.Relations("tblMenuList2_tblMenuList3")
        Me.relationview_OTIISCMSUser_tblCMSUser = Me.Relations("view_OTIISCMSUser_tblCMSUser")
    End Sub
    
End Class
