Option Strict Off
Option Explicit On

Partial Public Class CMSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CMSDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CMSDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblCMSUser = New tblCMSUserDataTable()
        MyBase.Tables.Add(Me.tabletblCMSUser)
        Me.tabletblUserOnDomain = New tblUserOnDomainDataTable()
        MyBase.Tables.Add(Me.tabletblUserOnDomain)
        Me.tabletblWebDomain = New tblWebDomainDataTable()
        MyBase.Tables.Add(Me.tabletblWebDomain)
        Me.tabletblSecurityGroup = New tblSecurityGroupDataTable()
        MyBase.Tables.Add(Me.tabletblSecurityGroup)
        Me.tabletblSecurityMatrix1 = New tblSecurityMatrix1DataTable()
        MyBase.Tables.Add(Me.tabletblSecurityMatrix1)
        Me.tabletblSecurityMatrix2 = New tblSecurityMatrix2DataTable()
        MyBase.Tables.Add(Me.tabletblSecurityMatrix2)
        Me.tabletblSecurityMatrix3 = New tblSecurityMatrix3DataTable()
        MyBase.Tables.Add(Me.tabletblSecurityMatrix3)
        Me.tabletblMenuList1 = New tblMenuList1DataTable()
        MyBase.Tables.Add(Me.tabletblMenuList1)
        Me.tabletblMenuList2 = New tblMenuList2DataTable()
        MyBase.Tables.Add(Me.tabletblMenuList2)
        Me.tabletblMenuList3 = New tblMenuList3DataTable()
        MyBase.Tables.Add(Me.tabletblMenuList3)
        Me.tableview_OTIISCMSUser = New view_OTIISCMSUserDataTable()
        MyBase.Tables.Add(Me.tableview_OTIISCMSUser)
        Me.relationtblWebDomain_tblUserOnDomain = New Global.System.Data.DataRelation("tblWebDomain_tblUserOnDomain", New Global.System.Data.DataColumn() {Me.tabletblWebDomain.DomainCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblUserOnDomain.DomainCodeColumn}, false)
        Me.Relations.Add(Me.relationtblWebDomain_tblUserOnDomain)
        Me.relationtblCMSUser_tblUserOnDomain = New Global.System.Data.DataRelation("tblCMSUser_tblUserOnDomain", New Global.System.Data.DataColumn() {Me.tabletblCMSUser.UserNameColumn}, New Global.System.Data.DataColumn() {Me.tabletblUserOnDomain.UserNameColumn}, false)
        Me.Relations.Add(Me.relationtblCMSUser_tblUserOnDomain)
        Me.relationtblSecurityGroup_tblCMSUser = New Global.System.Data.DataRelation("tblSecurityGroup_tblCMSUser", New Global.System.Data.DataColumn() {Me.tabletblSecurityGroup.SecurityGroupIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblCMSUser.SecurityGroupIDColumn}, false)
        Me.Relations.Add(Me.relationtblSecurityGroup_tblCMSUser)
        Me.relationtblSecurityGroup_tblSecurityMatrix1 = New Global.System.Data.DataRelation("tblSecurityGroup_tblSecurityMatrix1", New Global.System.Data.DataColumn() {Me.tabletblSecurityGroup.SecurityGroupIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblSecurityMatrix1.SecurityGroupIDColumn}, false)
        Me.Relations.Add(Me.relationtblSecurityGroup_tblSecurityMatrix1)
        Me.relationtblMenuList1_tblSecurityMatrix1 = New Global.System.Data.DataRelation("tblMenuList1_tblSecurityMatrix1", New Global.System.Data.DataColumn() {Me.tabletblMenuList1.MenuList1IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblSecurityMatrix1.MenuList1IDColumn}, false)
        Me.Relations.Add(Me.relationtblMenuList1_tblSecurityMatrix1)
        Me.relationtblSecurityMatrix1_tblSecurityMatrix2 = New Global.System.Data.DataRelation("tblSecurityMatrix1_tblSecurityMatrix2", New Global.System.Data.DataColumn() {Me.tabletblSecurityMatrix1.SecurityGroupIDColumn, Me.tabletblSecurityMatrix1.MenuList1IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblSecurityMatrix2.SecurityGroupIDColumn, Me.tabletblSecurityMatrix2.MenuList1IDColumn}, false)
        Me.Relations.Add(Me.relationtblSecurityMatrix1_tblSecurityMatrix2)
        Me.relationtblSecurityMatrix2_tblSecurityMatrix3 = New Global.System.Data.DataRelation("tblSecurityMatrix2_tblSecurityMatrix3", New Global.System.Data.DataColumn() {Me.tabletblSecurityMatrix2.SecurityGroupIDColumn, Me.tabletblSecurityMatrix2.MenuList1IDColumn, Me.tabletblSecurityMatrix2.MenuList2IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblSecurityMatrix3.SecurityGroupIDColumn, Me.tabletblSecurityMatrix3.MenuList1IDColumn, Me.tabletblSecurityMatrix3.MenuList2IDColumn}, false)
        Me.Relations.Add(Me.relationtblSecurityMatrix2_tblSecurityMatrix3)
        Me.relationtblMenuList2_tblSecurityMatrix2 = New Global.System.Data.DataRelation("tblMenuList2_tblSecurityMatrix2", New Global.System.Data.DataColumn() {Me.tabletblMenuList2.MenuList2IDColumn, Me.tabletblMenuList2.MenuList1IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblSecurityMatrix2.MenuList2IDColumn, Me.tabletblSecurityMatrix2.MenuList1IDColumn}, false)
        Me.Relations.Add(Me.relationtblMenuList2_tblSecurityMatrix2)
        Me.relationtblMenuList3_tblSecurityMatrix3 = New Global.System.Data.DataRelation("tblMenuList3_tblSecurityMatrix3", New Global.System.Data.DataColumn() {Me.tabletblMenuList3.MenuList3IDColumn, Me.tabletblMenuList3.MenuList1IDColumn, Me.tabletblMenuList3.MenuList2IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblSecurityMatrix3.MenuList3IDColumn, Me.tabletblSecurityMatrix3.MenuList1IDColumn, Me.tabletblSecurityMatrix3.MenuList2IDColumn}, false)
        Me.Relations.Add(Me.relationtblMenuList3_tblSecurityMatrix3)
        Me.relationtblMenuList1_tblMenuList2 = New Global.System.Data.DataRelation("tblMenuList1_tblMenuList2", New Global.System.Data.DataColumn() {Me.tabletblMenuList1.MenuList1IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMenuList2.MenuList1IDColumn}, false)
        Me.Relations.Add(Me.relationtblMenuList1_tblMenuList2)
        Me.relationtblMenuList2_tblMenuList3 = New Global.System.Data.DataRelation("tblMenuList2_tblMenuList3", New Global.System.Data.DataColumn() {Me.tabletblMenuList2.MenuList2IDColumn, Me.tabletblMenuList2.MenuList1IDColumn}, New Global.System.Data.DataColumn() {Me.tabletblMenuList3.MenuList2IDColumn, Me.tabletblMenuList3.MenuList1IDColumn}, false)
        Me.Relations.Add(Me.relationtblMenuList2_tblMenuList3)
        Me.relationview_OTIISCMSUser_tblCMSUser = New Global.System.Data.DataRelation("view_OTIISCMSUser_tblCMSUser", New Global.System.Data.DataColumn() {Me.tableview_OTIISCMSUser.UsernameColumn}, New Global.System.Data.DataColumn() {Me.tabletblCMSUser.UserNameColumn}, false)
        Me.Relations.Add(Me.relationview_OTIISCMSUser_tblCMSUser)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblCMSUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblUserOnDomain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblWebDomain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSecurityGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSecurityMatrix1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSecurityMatrix2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSecurityMatrix3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMenuList1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMenuList2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMenuList3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeview_OTIISCMSUser() As Boolean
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
        Dim ds As CMSDataSet = New CMSDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblCMSUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnSecurityGroupID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCMSUser"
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
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SecurityGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityGroupID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCMSUserRow
            Get
                Return CType(Me.Rows(index),tblCMSUserRow)
            End Get
        End Property
        
        Public Event tblCMSUserRowChanging As tblCMSUserRowChangeEventHandler
        
        Public Event tblCMSUserRowChanged As tblCMSUserRowChangeEventHandler
        
        Public Event tblCMSUserRowDeleting As tblCMSUserRowChangeEventHandler
        
        Public Event tblCMSUserRowDeleted As tblCMSUserRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblCMSUserRow(ByVal row As tblCMSUserRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblCMSUserRow(ByVal parentview_OTIISCMSUserRowByview_OTIISCMSUser_tblCMSUser As view_OTIISCMSUserRow, ByVal parenttblSecurityGroupRowBytblSecurityGroup_tblCMSUser As tblSecurityGroupRow) As tblCMSUserRow
            Dim rowtblCMSUserRow As tblCMSUserRow = CType(Me.NewRow,tblCMSUserRow)
            rowtblCMSUserRow.ItemArray = New Object() {parentview_OTIISCMSUserRowByview_OTIISCMSUser_tblCMSUser(1), parenttblSecurityGroupRowBytblSecurityGroup_tblCMSUser(0)}
            Me.Rows.Add(rowtblCMSUserRow)
            Return rowtblCMSUserRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUserName(ByVal UserName As String) As tblCMSUserRow
            Return CType(Me.Rows.Find(New Object() {UserName}),tblCMSUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCMSUserDataTable = CType(MyBase.Clone,tblCMSUserDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCMSUserDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnSecurityGroupID = MyBase.Columns("SecurityGroupID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnSecurityGroupID = New Global.System.Data.DataColumn("SecurityGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityGroupID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUserName}, true))
            Me.columnUserName.AllowDBNull = false
            Me.columnUserName.Unique = true
            Me.columnUserName.MaxLength = 50
            Me.columnSecurityGroupID.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblCMSUserRow() As tblCMSUserRow
            Return CType(Me.NewRow,tblCMSUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCMSUserRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCMSUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblCMSUserRowChanged(Me, New tblCMSUserRowChangeEvent(CType(e.Row,tblCMSUserRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblCMSUserRowChanging(Me, New tblCMSUserRowChangeEvent(CType(e.Row,tblCMSUserRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblCMSUserRowDeleted(Me, New tblCMSUserRowChangeEvent(CType(e.Row,tblCMSUserRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblCMSUserRowDeleting(Me, New tblCMSUserRowChangeEvent(CType(e.Row,tblCMSUserRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblCMSUserRow(ByVal row As tblCMSUserRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CMSDataSet = New CMSDataSet()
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
            attribute2.FixedValue = "tblCMSUserDataTable"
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
    Partial Public Class tblUserOnDomainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnDomainCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblUserOnDomain"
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
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblUserOnDomainRow
            Get
                Return CType(Me.Rows(index),tblUserOnDomainRow)
            End Get
        End Property
        
        Public Event tblUserOnDomainRowChanging As tblUserOnDomainRowChangeEventHandler
        
        Public Event tblUserOnDomainRowChanged As tblUserOnDomainRowChangeEventHandler
        
        Public Event tblUserOnDomainRowDeleting As tblUserOnDomainRowChangeEventHandler
        
        Public Event tblUserOnDomainRowDeleted As tblUserOnDomainRowChangeEventHandler
        
    End Class
    
End Class
