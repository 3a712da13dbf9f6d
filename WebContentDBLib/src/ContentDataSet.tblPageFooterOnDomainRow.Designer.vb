Option Strict Off
Option Explicit On

Partial Public Class ContentDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblTabContentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TabID() As Short
            Get
                Return CType(Me(Me.tabletblTabContent.TabIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblTabContent.TabIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PageID() As Short
            Get
                Return CType(Me(Me.tabletblTabContent.PageIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblTabContent.PageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LanguageCode() As Short
            Get
                Return CType(Me(Me.tabletblTabContent.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblTabContent.LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DomainCode() As Short
            Get
                Return CType(Me(Me.tabletblTabContent.DomainCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblTabContent.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TabName() As String
            Get
                Return CType(Me(Me.tabletblTabContent.TabNameColumn),String)
            End Get
            Set
                Me(Me.tabletblTabContent.TabNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Content() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTabContent.ContentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Content' in table 'tblTabContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTabContent.ContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TabImageFilePath() As String
            Get
                Return CType(Me(Me.tabletblTabContent.TabImageFilePathColumn),String)
            End Get
            Set
                Me(Me.tabletblTabContent.TabImageFilePathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TabImageAltTag() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblTabContent.TabImageAltTagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TabImageAltTag' in table 'tblTabContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblTabContent.TabImageAltTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ContentIncluded() As Boolean
            Get
                Return CType(Me(Me.tabletblTabContent.ContentIncludedColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblTabContent.ContentIncludedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TabLinkToPageID() As Short
            Get
                Return CType(Me(Me.tabletblTabContent.TabLinkToPageIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblTabContent.TabLinkToPageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ShowTab() As Boolean
            Get
                Return CType(Me(Me.tabletblTabContent.ShowTabColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblTabContent.ShowTabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tblTabRowParent() As tblTabRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblTab_tblTabContent")),tblTabRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblTab_tblTabContent"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsContentNull() As Boolean
            Return Me.IsNull(Me.tabletblTabContent.ContentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetContentNull()
            Me(Me.tabletblTabContent.ContentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTabImageAltTagNull() As Boolean
            Return Me.IsNull(Me.tabletblTabContent.TabImageAltTagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTabImageAltTagNull()
            Me(Me.tabletblTabContent.TabImageAltTagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblPageFooterOnDomainRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPageFooterOnDomain As tblPageFooterOnDomainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPageFooterOnDomain = CType(Me.Table,tblPageFooterOnDomainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PageID() As Integer
            Get
                Return CType(Me(Me.tabletblPageFooterOnDomain.PageIDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPageFooterOnDomain.PageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DomainCode() As Integer
            Get
                Return CType(Me(Me.tabletblPageFooterOnDomain.DomainCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPageFooterOnDomain.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LinkDescription() As String
            Get
                Return CType(Me(Me.tabletblPageFooterOnDomain.LinkDescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblPageFooterOnDomain.LinkDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LinkURL() As String
            Get
                Return CType(Me(Me.tabletblPageFooterOnDomain.LinkURLColumn),String)
            End Get
            Set
                Me(Me.tabletblPageFooterOnDomain.LinkURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LinkTag() As String
            Get
                Return CType(Me(Me.tabletblPageFooterOnDomain.LinkTagColumn),String)
            End Get
            Set
                Me(Me.tabletblPageFooterOnDomain.LinkTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Idx() As Short
            Get
                Return CType(Me(Me.tabletblPageFooterOnDomain.IdxColumn),Short)
            End Get
            Set
                Me(Me.tabletblPageFooterOnDomain.IdxColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblPageContentRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPageContent As tblPageContentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPageContent = CType(Me.Table,tblPageContentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PageID() As Short
            Get
                Return CType(Me(Me.tabletblPageContent.PageIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblPageContent.PageIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LanguageCode() As Short
            Get
                Return CType(Me(Me.tabletblPageContent.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblPageContent.LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DomainCode() As Short
            Get
                Return CType(Me(Me.tabletblPageContent.DomainCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblPageContent.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblPageContent.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblPageContent.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PageTitle() As String
            Get
                Return CType(Me(Me.tabletblPageContent.PageTitleColumn),String)
            End Get
            Set
                Me(Me.tabletblPageContent.PageTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MetaKeywords() As String
            Get
                Return CType(Me(Me.tabletblPageContent.MetaKeywordsColumn),String)
            End Get
            Set
                Me(Me.tabletblPageContent.MetaKeywordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MetaContent() As String
            Get
                Return CType(Me(Me.tabletblPageContent.MetaContentColumn),String)
            End Get
            Set
                Me(Me.tabletblPageContent.MetaContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HeaderDescription() As String
            Get
                Return CType(Me(Me.tabletblPageContent.HeaderDescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblPageContent.HeaderDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LinkDescription() As String
            Get
                Return CType(Me(Me.tabletblPageContent.LinkDescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblPageContent.LinkDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SEOName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPageContent.SEONameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEOName' in table 'tblPageContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPageContent.SEONameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PostbackURL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPageContent.PostbackURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostbackURL' in table 'tblPageContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPageContent.PostbackURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FooterDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPageContent.FooterDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FooterDescription' in table 'tblPageContent' is DBNu"& _
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPageContent.FooterDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tblPageRow() As tblPageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblPage_tblPageContent")),tblPageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblPage_tblPageContent"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tblLanguageRow() As tblLanguageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblLanguage_tblPageContent")),tblLanguageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblLanguage_tblPageContent"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSEONameNull() As Boolean
            Return Me.IsNull(Me.tabletblPageContent.SEONameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSEONameNull()
            Me(Me.tabletblPageContent.SEONameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPostbackURLNull() As Boolean
            Return Me.IsNull(Me.tabletblPageContent.PostbackURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPostbackURLNull()
            Me(Me.tabletblPageContent.PostbackURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFooterDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblPageContent.FooterDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFooterDescriptionNull()
            Me(Me.tabletblPageContent.FooterDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblWebDomainLinkRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblWebDomainLink As tblWebDomainLinkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblWebDomainLink = CType(Me.Table,tblWebDomainLinkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DomainCode() As Integer
            Get
                Return CType(Me(Me.tabletblWebDomainLink.DomainCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblWebDomainLink.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LanguageCode() As Integer
            Get
                Return CType(Me(Me.tabletblWebDomainLink.LanguageCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblWebDomainLink.LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tblWebDomainRow() As tblWebDomainRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblWebDomain_tblWebDomainLink")),tblWebDomainRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblWebDomain_tblWebDomainLink"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblNewsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblNews As tblNewsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblNews = CType(Me.Table,tblNewsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NewsID() As Short
            Get
                Return CType(Me(Me.tabletblNews.NewsIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblNews.NewsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LanguageCode() As Short
            Get
                Return CType(Me(Me.tabletblNews.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblNews.LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DomainCode() As Integer
            Get
                Return CType(Me(Me.tabletblNews.DomainCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblNews.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NewsName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNews.NewsNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NewsName' in table 'tblNews' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNews.NewsNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NewsTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNews.NewsTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NewsTitle' in table 'tblNews' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNews.NewsTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NewsDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNews.NewsDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NewsDescription' in table 'tblNews' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNews.NewsDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GreyBoxDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblNews.GreyBoxDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GreyBoxDescription' in table 'tblNews' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblNews.GreyBoxDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Idx() As Short
            Get
                Return CType(Me(Me.tabletblNews.IdxColumn),Short)
            End Get
            Set
                Me(Me.tabletblNews.IdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Status() As Boolean
            Get
                Return CType(Me(Me.tabletblNews.StatusColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblNews.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tblWebDomainRow() As tblWebDomainRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblWebDomain_tblNews")),tblWebDomainRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblWebDomain_tblNews"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property tblLanguageRow() As tblLanguageRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblLanguage_tblNews")),tblLanguageRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblLanguage_tblNews"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNewsNameNull() As Boolean
            Return Me.IsNull(Me.tabletblNews.NewsNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNewsNameNull()
            Me(Me.tabletblNews.NewsNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNewsTitleNull() As Boolean
            Return Me.IsNull(Me.tabletblNews.NewsTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNewsTitleNull()
            Me(Me.tabletblNews.NewsTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNewsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblNews.NewsDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNewsDescriptionNull()
            Me(Me.tabletblNews.NewsDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsGreyBoxDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblNews.GreyBoxDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetGreyBoxDescriptionNull()
            Me(Me.tabletblNews.GreyBoxDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblModuleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblModuleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblModuleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblModuleRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblModuleItemRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblModuleItemRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblModuleItemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblModuleItemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblModuleContentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblModuleContentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblModuleContentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblModuleContentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblPageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblPageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblPageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblPageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblModuleImageItemRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblModuleImageItemRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblModuleImageItemRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblModuleImageItemRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblModuleImageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblModuleImageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblModuleImageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblModuleImageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblWebDomainRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblWebDomainRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblWebDomainRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblWebDomainRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class tblLanguageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblLanguageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
    End Class
    
End Class
