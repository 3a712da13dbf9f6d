Partial Public Class ContentDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblModuleContentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblModuleContent = CType(Me.Table,tblModuleContentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModuleID As Short
            Get
                Return CType(Me(Me.tabletblModuleContent.ModuleIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblModuleContent.ModuleIDColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModuleItemID As Short
            Get
                Return CType(Me(Me.tabletblModuleContent.ModuleItemIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblModuleContent.ModuleItemIDColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageCode As Short
            Get
                Return CType(Me(Me.tabletblModuleContent.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblModuleContent.LanguageCodeColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomainCode As Short
            Get
                Return CType(Me(Me.tabletblModuleContent.DomainCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblModuleContent.DomainCodeColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Content As String
            Get
                Return CType(Me(Me.tabletblModuleContent.ContentColumn),String)
            End Get
            Set
                Me(Me.tabletblModuleContent.ContentColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblModuleItemRowParent As tblModuleItemRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblModuleItem_tblModuleContent")),tblModuleItemRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblModuleItem_tblModuleContent"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblLanguageRow As tblLanguageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblLanguage_tblModuleContent")),tblLanguageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblLanguage_tblModuleContent"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblPageRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPage As tblPageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPage = CType(Me.Table,tblPageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PageID As Short
            Get
                Return CType(Me(Me.tabletblPage.PageIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblPage.PageIDColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PageName As String
            Get
                Return CType(Me(Me.tabletblPage.PageNameColumn),String)
            End Get
            Set
                Me(Me.tabletblPage.PageNameColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description As String
            Get
                Return CType(Me(Me.tabletblPage.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblPage.DescriptionColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPageContentRows() As tblPageContentRow()
            If (Me.Table.ChildRelations("tblPage_tblPageContent") Is Nothing) Then
                Return New tblPageContentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPage_tblPageContent")),tblPageContentRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblTabRows() As tblTabRow()
            If (Me.Table.ChildRelations("tblPage_tblTab") Is Nothing) Then
                Return New tblTabRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblPage_tblTab")),tblTabRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblModuleImageItemRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblModuleImageItem As tblModuleImageItemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblModuleImageItem = CType(Me.Table,tblModuleImageItemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModuleID As Short
            Get
                Return CType(Me(Me.tabletblModuleImageItem.ModuleIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblModuleImageItem.ModuleIDColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModuleImageID As Short
            Get
                Return CType(Me(Me.tabletblModuleImageItem.ModuleImageIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblModuleImageItem.ModuleImageIDColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description As String
            Get
                Return CType(Me(Me.tabletblModuleImageItem.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblModuleImageItem.DescriptionColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblModuleRow As tblModuleRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblModule_tblModuleImageItem")),tblModuleRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblModule_tblModuleImageItem"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblModuleImageRows() As tblModuleImageRow()
            If (Me.Table.ChildRelations("tblModuleImageItem_tblModuleImage") Is Nothing) Then
                Return New tblModuleImageRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblModuleImageItem_tblModuleImage")),tblModuleImageRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblModuleImageRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblModuleImage As tblModuleImageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblModuleImage = CType(Me.Table,tblModuleImageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModuleID As Short
            Get
                Return CType(Me(Me.tabletblModuleImage.ModuleIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblModuleImage.ModuleIDColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModuleImageID As Short
            Get
                Return CType(Me(Me.tabletblModuleImage.ModuleImageIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblModuleImage.ModuleImageIDColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageCode As Short
            Get
                Return CType(Me(Me.tabletblModuleImage.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblModuleImage.LanguageCodeColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FilePath As String
            Get
                Return CType(Me(Me.tabletblModuleImage.FilePathColumn),String)
            End Get
            Set
                Me(Me.tabletblModuleImage.FilePathColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblModuleImageItemRowParent As tblModuleImageItemRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblModuleImageItem_tblModuleImage")),tblModuleImageItemRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblModuleImageItem_tblModuleImage"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblLanguageRow As tblLanguageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblLanguage_tblModuleImage")),tblLanguageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblLanguage_tblModuleImage"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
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
        Public Property URL As String
            Get
                Return CType(Me(Me.tabletblWebDomain.URLColumn),String)
            End Get
            Set
                Me(Me.tabletblWebDomain.URLColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode As String
            Get
                Return CType(Me(Me.tabletblWebDomain.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblWebDomain.CountryCodeColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RentanixURL As String
            Get
                Return CType(Me(Me.tabletblWebDomain.RentanixURLColumn),String)
            End Get
            Set
                Me(Me.tabletblWebDomain.RentanixURLColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomainCode As Integer
            Get
                Return CType(Me(Me.tabletblWebDomain.DomainCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblWebDomain.DomainCodeColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IncEnquiry As Boolean
            Get
                Return CType(Me(Me.tabletblWebDomain.IncEnquiryColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWebDomain.IncEnquiryColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoogleAcct As String
            Get
                Return CType(Me(Me.tabletblWebDomain.GoogleAcctColumn),String)
            End Get
            Set
                Me(Me.tabletblWebDomain.GoogleAcctColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FooterLinkText As String
            Get
                Try 
                    Return CType(Me(Me.tabletblWebDomain.FooterLinkTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FooterLinkText' in table 'tblWebDomain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWebDomain.FooterLinkTextColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description As String
            Get
                Try 
                    Return CType(Me(Me.tabletblWebDomain.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblWebDomain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWebDomain.DescriptionColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active As Boolean
            Get
                Return CType(Me(Me.tabletblWebDomain.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblWebDomain.ActiveColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TitleTag As String
            Get
                Try 
                    Return CType(Me(Me.tabletblWebDomain.TitleTagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TitleTag' in table 'tblWebDomain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblWebDomain.TitleTagColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WebSiteType As Integer
            Get
                Return CType(Me(Me.tabletblWebDomain.WebSiteTypeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblWebDomain.WebSiteTypeColumn) = Value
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
        Public Function GettblModuleOnDomainRows() As tblModuleOnDomainRow()
            If (Me.Table.ChildRelations("tblWebDomain_tblModuleOnDomain") Is Nothing) Then
                Return New tblModuleOnDomainRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblWebDomain_tblModuleOnDomain")),tblModuleOnDomainRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblWebDomainLinkRows() As tblWebDomainLinkRow()
            If (Me.Table.ChildRelations("tblWebDomain_tblWebDomainLink") Is Nothing) Then
                Return New tblWebDomainLinkRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblWebDomain_tblWebDomainLink")),tblWebDomainLinkRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNewsRows() As tblNewsRow()
            If (Me.Table.ChildRelations("tblWebDomain_tblNews") Is Nothing) Then
                Return New tblNewsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblWebDomain_tblNews")),tblNewsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLanguageRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLanguage As tblLanguageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLanguage = CType(Me.Table,tblLanguageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageCode As Short
            Get
                Return CType(Me(Me.tabletblLanguage.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblLanguage.LanguageCodeColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageISOCode As String
            Get
                Return CType(Me(Me.tabletblLanguage.LanguageISOCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLanguage.LanguageISOCodeColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayCaption As String
            Get
                Return CType(Me(Me.tabletblLanguage.DisplayCaptionColumn),String)
            End Get
            Set
                Me(Me.tabletblLanguage.DisplayCaptionColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DisplayURL As String
            Get
                Return CType(Me(Me.tabletblLanguage.DisplayURLColumn),String)
            End Get
            Set
                Me(Me.tabletblLanguage.DisplayURLColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active As Boolean
            Get
                Return CType(Me(Me.tabletblLanguage.ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLanguage.ActiveColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description As String
            Get
                Return CType(Me(Me.tabletblLanguage.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblLanguage.DescriptionColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentCode As String
            Get
                Return CType(Me(Me.tabletblLanguage.ContentCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLanguage.ContentCodeColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblModuleImageRows() As tblModuleImageRow()
            If (Me.Table.ChildRelations("tblLanguage_tblModuleImage") Is Nothing) Then
                Return New tblModuleImageRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblLanguage_tblModuleImage")),tblModuleImageRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblModuleContentRows() As tblModuleContentRow()
            If (Me.Table.ChildRelations("tblLanguage_tblModuleContent") Is Nothing) Then
                Return New tblModuleContentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblLanguage_tblModuleContent")),tblModuleContentRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblPageContentRows() As tblPageContentRow()
            If (Me.Table.ChildRelations("tblLanguage_tblPageContent") Is Nothing) Then
                Return New tblPageContentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblLanguage_tblPageContent")),tblPageContentRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblNewsRows() As tblNewsRow()
            If (Me.Table.ChildRelations("tblLanguage_tblNews") Is Nothing) Then
                Return New tblNewsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblLanguage_tblNews")),tblNewsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblModuleOnDomainRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblModuleOnDomain As tblModuleOnDomainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblModuleOnDomain = CType(Me.Table,tblModuleOnDomainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomainCode As Integer
            Get
                Return CType(Me(Me.tabletblModuleOnDomain.DomainCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblModuleOnDomain.DomainCodeColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModuleID As Short
            Get
                Return CType(Me(Me.tabletblModuleOnDomain.ModuleIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblModuleOnDomain.ModuleIDColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblModuleRow As tblModuleRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblModule_tblModuleOnDomain")),tblModuleRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblModule_tblModuleOnDomain"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblWebDomainRow As tblWebDomainRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblWebDomain_tblModuleOnDomain")),tblWebDomainRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblWebDomain_tblModuleOnDomain"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMetaFixKeywordRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblMetaFixKeyword As tblMetaFixKeywordDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblMetaFixKeyword = CType(Me.Table,tblMetaFixKeywordDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaKeyID As Short
            Get
                Return CType(Me(Me.tabletblMetaFixKeyword.MetaKeyIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblMetaFixKeyword.MetaKeyIDColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomainCode As Short
            Get
                Return CType(Me(Me.tabletblMetaFixKeyword.DomainCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblMetaFixKeyword.DomainCodeColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name As String
            Get
                Return CType(Me(Me.tabletblMetaFixKeyword.NameColumn),String)
            End Get
            Set
                Me(Me.tabletblMetaFixKeyword.NameColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Content As String
            Get
                Return CType(Me(Me.tabletblMetaFixKeyword.ContentColumn),String)
            End Get
            Set
                Me(Me.tabletblMetaFixKeyword.ContentColumn) = Value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblTabRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTab As tblTabDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTab = CType(Me.Table,tblTabDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TabID As Short
            Get
                Return CType(Me(Me.tabletblTab.TabIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblTab.TabIDColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PageID As Short
            Get
                Return CType(Me(Me.tabletblTab.PageIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblTab.PageIDColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idx As Short
            Get
                Return CType(Me(Me.tabletblTab.IdxColumn),Short)
            End Get
            Set
                Me(Me.tabletblTab.IdxColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTab.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'tblTab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTab.DescriptionColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TabLinkToPageID As Short
            Get
                Return CType(Me(Me.tabletblTab.TabLinkToPageIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblTab.TabLinkToPageIDColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status As Boolean
            Get
                Return CType(Me(Me.tabletblTab.StatusColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblTab.StatusColumn) = Value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblPageRow As tblPageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPage_tblTab")),tblPageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPage_tblTab"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblTab.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tabletblTab.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblTabContentRows() As tblTabContentRow()
            If (Me.Table.ChildRelations("tblTab_tblTabContent") Is Nothing) Then
                Return New tblTabContentRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblTab_tblTabContent")),tblTabContentRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblTabContentRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTabContent As tblTabContentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTabContent = CType(Me.Table,tblTabContentDataTable)
        End Sub
        
    End Class
    
End Class
