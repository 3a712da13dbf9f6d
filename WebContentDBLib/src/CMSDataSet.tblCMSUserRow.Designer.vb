Option Strict Off
Option Explicit On

Partial Public Class CMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class view_OTIISCMSUserDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New view_OTIISCMSUserRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(view_OTIISCMSUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.view_OTIISCMSUserRowChangedEvent) Is Nothing) Then
                RaiseEvent view_OTIISCMSUserRowChanged(Me, New view_OTIISCMSUserRowChangeEvent(CType(e.Row,view_OTIISCMSUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.view_OTIISCMSUserRowChangingEvent) Is Nothing) Then
                RaiseEvent view_OTIISCMSUserRowChanging(Me, New view_OTIISCMSUserRowChangeEvent(CType(e.Row,view_OTIISCMSUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.view_OTIISCMSUserRowDeletedEvent) Is Nothing) Then
                RaiseEvent view_OTIISCMSUserRowDeleted(Me, New view_OTIISCMSUserRowChangeEvent(CType(e.Row,view_OTIISCMSUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.view_OTIISCMSUserRowDeletingEvent) Is Nothing) Then
                RaiseEvent view_OTIISCMSUserRowDeleting(Me, New view_OTIISCMSUserRowChangeEvent(CType(e.Row,view_OTIISCMSUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeview_OTIISCMSUserRow(ByVal row As view_OTIISCMSUserRow)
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
            attribute2.FixedValue = "view_OTIISCMSUserDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCMSUserRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCMSUser As tblCMSUserDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCMSUser = CType(Me.Table,tblCMSUserDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Return CType(Me(Me.tabletblCMSUser.UserNameColumn),String)
            End Get
            Set
                Me(Me.tabletblCMSUser.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecurityGroupID() As Integer
            Get
                Return CType(Me(Me.tabletblCMSUser.SecurityGroupIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCMSUser.SecurityGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSecurityGroupRow() As tblSecurityGroupRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblSecurityGroup_tblCMSUser")),tblSecurityGroupRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblSecurityGroup_tblCMSUser"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property view_OTIISCMSUserRow() As view_OTIISCMSUserRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("view_OTIISCMSUser_tblCMSUser")),view_OTIISCMSUserRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("view_OTIISCMSUser_tblCMSUser"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblUserOnDomainRows() As tblUserOnDomainRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblCMSUser_tblUserOnDomain")),tblUserOnDomainRow())
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblUserOnDomainRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblUserOnDomain As tblUserOnDomainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblUserOnDomain = CType(Me.Table,tblUserOnDomainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Return CType(Me(Me.tabletblUserOnDomain.UserNameColumn),String)
            End Get
            Set
                Me(Me.tabletblUserOnDomain.UserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomainCode() As Integer
            Get
                Return CType(Me(Me.tabletblUserOnDomain.DomainCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblUserOnDomain.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblWebDomainRow() As tblWebDomainRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblWebDomain_tblUserOnDomain")),tblWebDomainRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblWebDomain_tblUserOnDomain"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCMSUserRow() As tblCMSUserRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblCMSUser_tblUserOnDomain")),tblCMSUserRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblCMSUser_tblUserOnDomain"))
            End Set
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblWebDomainRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblWebDomain As tblWebDomainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblWebDomain = CType(Me.Table,tblWebDomainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomainCode() As Integer
            Get
                Return CType(Me(Me.tabletblWebDomain.DomainCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblWebDomain.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property URL() As String
            Get
                Return CType(Me(Me.tabletblWebDomain.URLColumn),String)
            End Get
            Set
                Me(Me.tabletblWebDomain.URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblWebDomain.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblWebDomain.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RentanixURL() As String
            Get
                Return CType(Me(Me.tabletblWebDomain.RentanixURLColumn),String)
            End Get
            Set
                Me(Me.tabletblWebDomain.RentanixURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncEnquiry() As Boolean
            Get
                Return CType(Me(Me.tabletblWebDomain.IncEnquiryColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWebDomain.IncEnquiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoogleAcct() As String
            Get
                Return CType(Me(Me.tabletblWebDomain.GoogleAcctColumn),String)
            End Get
            Set
                Me(Me.tabletblWebDomain.GoogleAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FooterLinkText() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblWebDomain.FooterLinkTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FooterLinkText' in table 'tblWebDomain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWebDomain.FooterLinkTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblWebDomain.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblWebDomain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWebDomain.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active() As Boolean
            Get
                Return CType(Me(Me.tabletblWebDomain.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWebDomain.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TitleTag() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblWebDomain.TitleTagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TitleTag' in table 'tblWebDomain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWebDomain.TitleTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WebSiteType() As Integer
            Get
                Return CType(Me(Me.tabletblWebDomain.WebSiteTypeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblWebDomain.WebSiteTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFooterLinkTextNull() As Boolean
            Return Me.IsNull(Me.tabletblWebDomain.FooterLinkTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFooterLinkTextNull()
            Me(Me.tabletblWebDomain.FooterLinkTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblWebDomain.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblWebDomain.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleTagNull() As Boolean
            Return Me.IsNull(Me.tabletblWebDomain.TitleTagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleTagNull()
            Me(Me.tabletblWebDomain.TitleTagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblUserOnDomainRows() As tblUserOnDomainRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblWebDomain_tblUserOnDomain")),tblUserOnDomainRow())
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblSecurityGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSecurityGroup As tblSecurityGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSecurityGroup = CType(Me.Table,tblSecurityGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecurityGroupID() As Integer
            Get
                Return CType(Me(Me.tabletblSecurityGroup.SecurityGroupIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSecurityGroup.SecurityGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecurityGroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSecurityGroup.SecurityGroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecurityGroupName' in table 'tblSecurityGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSecurityGroup.SecurityGroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSecurityGroup.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblSecurityGroup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSecurityGroup.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSecurityGroupNameNull() As Boolean
            Return Me.IsNull(Me.tabletblSecurityGroup.SecurityGroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSecurityGroupNameNull()
            Me(Me.tabletblSecurityGroup.SecurityGroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblSecurityGroup.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblSecurityGroup.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCMSUserRows() As tblCMSUserRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblSecurityGroup_tblCMSUser")),tblCMSUserRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblSecurityMatrix1Rows() As tblSecurityMatrix1Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblSecurityGroup_tblSecurityMatrix1")),tblSecurityMatrix1Row())
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblSecurityMatrix1Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblSecurityMatrix1 As tblSecurityMatrix1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSecurityMatrix1 = CType(Me.Table,tblSecurityMatrix1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecurityGroupID() As Integer
            Get
                Return CType(Me(Me.tabletblSecurityMatrix1.SecurityGroupIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSecurityMatrix1.SecurityGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MenuList1ID() As Integer
            Get
                Return CType(Me(Me.tabletblSecurityMatrix1.MenuList1IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSecurityMatrix1.MenuList1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSecurityGroupRow() As tblSecurityGroupRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblSecurityGroup_tblSecurityMatrix1")),tblSecurityGroupRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblSecurityGroup_tblSecurityMatrix1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMenuList1Row() As tblMenuList1Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMenuList1_tblSecurityMatrix1")),tblMenuList1Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMenuList1_tblSecurityMatrix1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblSecurityMatrix2Rows() As tblSecurityMatrix2Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblSecurityMatrix1_tblSecurityMatrix2")),tblSecurityMatrix2Row())
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblSecurityMatrix2Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblSecurityMatrix2 As tblSecurityMatrix2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSecurityMatrix2 = CType(Me.Table,tblSecurityMatrix2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecurityGroupID() As Integer
            Get
                Return CType(Me(Me.tabletblSecurityMatrix2.SecurityGroupIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSecurityMatrix2.SecurityGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MenuList1ID() As Integer
            Get
                Return CType(Me(Me.tabletblSecurityMatrix2.MenuList1IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSecurityMatrix2.MenuList1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MenuList2ID() As Integer
            Get
                Return CType(Me(Me.tabletblSecurityMatrix2.MenuList2IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSecurityMatrix2.MenuList2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagOnToolbar() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSecurityMatrix2.TagOnToolbarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TagOnToolbar' in table 'tblSecurityMatrix2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSecurityMatrix2.TagOnToolbarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSecurityMatrix1RowParent() As tblSecurityMatrix1Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblSecurityMatrix1_tblSecurityMatrix2")),tblSecurityMatrix1Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblSecurityMatrix1_tblSecurityMatrix2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblMenuList2RowParent() As tblMenuList2Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblMenuList2_tblSecurityMatrix2")),tblMenuList2Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblMenuList2_tblSecurityMatrix2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagOnToolbarNull() As Boolean
            Return Me.IsNull(Me.tabletblSecurityMatrix2.TagOnToolbarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagOnToolbarNull()
            Me(Me.tabletblSecurityMatrix2.TagOnToolbarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblSecurityMatrix3Rows() As tblSecurityMatrix3Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblSecurityMatrix2_tblSecurityMatrix3")),tblSecurityMatrix3Row())
        End Function
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSecurityMatrix3Row
        Inherits Global.System.Data.DataRow
        
        Private tabletblSecurityMatrix3 As tblSecurityMatrix3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSecurityMatrix3 = CType(Me.Table,tblSecurityMatrix3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecurityGroupID() As Integer
            Get
                Return CType(Me(Me.tabletblSecurityMatrix3.SecurityGroupIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSecurityMatrix3.SecurityGroupIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MenuList1ID() As Integer
            Get
                Return CType(Me(Me.tabletblSecurityMatrix3.MenuList1IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSecurityMatrix3.MenuList1IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MenuList2ID() As Integer
            Get
                Return CType(Me(Me.tabletblSecurityMatrix3.MenuList2IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSecurityMatrix3.MenuList2IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MenuList3ID() As Integer
            Get
                Return CType(Me(Me.tabletblSecurityMatrix3.MenuList3IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblSecurityMatrix3.MenuList3IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagOnToolbar() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSecurityMatrix3.TagOnToolbarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TagOnToolbar' in table 'tblSecurityMatrix3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSecurityMatrix3.TagOnToolbarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblSecurityMatrix2RowParent() As tblSecurityMatrix2Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblSecurityMatrix2_tblSecurityMatrix3")),tblSecurityMatrix2Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblSecurityMatrix2_tblSecurityMatrix3"))
            End Set
        End Property
        
    End Class
    
End Class
