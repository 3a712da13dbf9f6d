Option Strict Off
Option Explicit On

Partial Public Class LocationDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblLocationTransportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransportID() As Short
            Get
                Return CType(Me(Me.tabletblLocationTransport.TransportIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblLocationTransport.TransportIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblTransportRow() As tblTransportRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblTransport_tblLocationTransport")),tblTransportRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblTransport_tblLocationTransport"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblLocationRow() As tblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblLocation_tblLocationTransportContent")),tblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblLocation_tblLocationTransportContent"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationTransportContentRows() As tblLocationTransportContentRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblLocationTransport_tblLocationTransportContent")),tblLocationTransportContentRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblTransportRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblTransport As tblTransportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblTransport = CType(Me.Table,tblTransportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransportID() As Short
            Get
                Return CType(Me(Me.tabletblTransport.TransportIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblTransport.TransportIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblTransport.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblTransport.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationTransportRows() As tblLocationTransportRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblTransport_tblLocationTransport")),tblLocationTransportRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLocationTransportContentRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocationTransportContent As tblLocationTransportContentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationTransportContent = CType(Me.Table,tblLocationTransportContentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblLocationTransportContent.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationTransportContent.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransportID() As Short
            Get
                Return CType(Me(Me.tabletblLocationTransportContent.TransportIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblLocationTransportContent.TransportIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Return CType(Me(Me.tabletblLocationTransportContent.TitleColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationTransportContent.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Content() As String
            Get
                Return CType(Me(Me.tabletblLocationTransportContent.ContentColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationTransportContent.ContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageCode() As Short
            Get
                Return CType(Me(Me.tabletblLocationTransportContent.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblLocationTransportContent.LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblLocationTransportRowParent() As tblLocationTransportRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblLocationTransport_tblLocationTransportContent")),tblLocationTransportRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblLocationTransport_tblLocationTransportContent"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCountryOrderRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCountryOrder As tblCountryOrderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCountryOrder = CType(Me.Table,tblCountryOrderDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblCountryOrder.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryOrder.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageCode() As Short
            Get
                Return CType(Me(Me.tabletblCountryOrder.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblCountryOrder.LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idx() As Short
            Get
                Return CType(Me(Me.tabletblCountryOrder.idxColumn),Short)
            End Get
            Set
                Me(Me.tabletblCountryOrder.idxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCountryRow() As tblCountryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblCountry_tblCountryOrder")),tblCountryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblCountry_tblCountryOrder"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_VirtualPrimarySiteRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_VirtualPrimarySite As view_VirtualPrimarySiteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_VirtualPrimarySite = CType(Me.Table,view_VirtualPrimarySiteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tableview_VirtualPrimarySite.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_VirtualPrimarySite.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiteID() As String
            Get
                Return CType(Me(Me.tableview_VirtualPrimarySite.SiteIDColumn),String)
            End Get
            Set
                Me(Me.tableview_VirtualPrimarySite.SiteIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class view_CurrencyRow
        Inherits Global.System.Data.DataRow
        
        Private tableview_Currency As view_CurrencyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableview_Currency = CType(Me.Table,view_CurrencyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tableview_Currency.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tableview_Currency.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_Currency.CurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyCode' in table 'view_Currency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_Currency.CurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Symbol() As String
            Get
                Try 
                    Return CType(Me(Me.tableview_Currency.SymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Symbol' in table 'view_Currency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableview_Currency.SymbolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tableview_Currency.CurrencyCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyCodeNull()
            Me(Me.tableview_Currency.CurrencyCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSymbolNull() As Boolean
            Return Me.IsNull(Me.tableview_Currency.SymbolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSymbolNull()
            Me(Me.tableview_Currency.SymbolColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLocationOnDomainRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocationOnDomain As tblLocationOnDomainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationOnDomain = CType(Me.Table,tblLocationOnDomainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomainCode() As Integer
            Get
                Return CType(Me(Me.tabletblLocationOnDomain.DomainCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLocationOnDomain.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblLocationOnDomain.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationOnDomain.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEOName() As String
            Get
                Return CType(Me(Me.tabletblLocationOnDomain.SEONameColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationOnDomain.SEONameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowLocation() As Boolean
            Get
                Return CType(Me(Me.tabletblLocationOnDomain.ShowLocationColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLocationOnDomain.ShowLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblLocationRow() As tblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblLocation_tblLocationOnDomain")),tblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblLocation_tblLocationOnDomain"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCountryOnDomainRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCountryOnDomain As tblCountryOnDomainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCountryOnDomain = CType(Me.Table,tblCountryOnDomainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomainCode() As Integer
            Get
                Return CType(Me(Me.tabletblCountryOnDomain.DomainCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCountryOnDomain.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblCountryOnDomain.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryOnDomain.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkDescription() As String
            Get
                Return CType(Me(Me.tabletblCountryOnDomain.LinkDescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryOnDomain.LinkDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageCode() As Short
            Get
                Return CType(Me(Me.tabletblCountryOnDomain.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblCountryOnDomain.LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoogleURL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCountryOnDomain.GoogleURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoogleURL' in table 'tblCountryOnDomain' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountryOnDomain.GoogleURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCountryRow() As tblCountryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblCountry_tblCountryOnDomain")),tblCountryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblCountry_tblCountryOnDomain"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoogleURLNull() As Boolean
            Return Me.IsNull(Me.tabletblCountryOnDomain.GoogleURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoogleURLNull()
            Me(Me.tabletblCountryOnDomain.GoogleURLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCityOnDomainRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCityOnDomain As tblCityOnDomainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCityOnDomain = CType(Me.Table,tblCityOnDomainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityCode() As String
            Get
                Return CType(Me(Me.tabletblCityOnDomain.CityCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCityOnDomain.CityCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomainCode() As Integer
            Get
                Return CType(Me(Me.tabletblCityOnDomain.DomainCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCityOnDomain.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkDescription() As String
            Get
                Return CType(Me(Me.tabletblCityOnDomain.LinkDescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblCityOnDomain.LinkDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OfficeType() As Integer
            Get
                Return CType(Me(Me.tabletblCityOnDomain.OfficeTypeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCityOnDomain.OfficeTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageCode() As Short
            Get
                Return CType(Me(Me.tabletblCityOnDomain.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblCityOnDomain.LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCityRow() As tblCityRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblCity_tblCityOnDomain")),tblCityRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblCity_tblCityOnDomain"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCountryOrderByDomainRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCountryOrderByDomain As tblCountryOrderByDomainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCountryOrderByDomain = CType(Me.Table,tblCountryOrderByDomainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblCountryOrderByDomain.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryOrderByDomain.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomainCode() As Integer
            Get
                Return CType(Me(Me.tabletblCountryOrderByDomain.DomainCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblCountryOrderByDomain.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Idx() As Short
            Get
                Return CType(Me(Me.tabletblCountryOrderByDomain.IdxColumn),Short)
            End Get
            Set
                Me(Me.tabletblCountryOrderByDomain.IdxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCountryRow() As tblCountryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblCountry_tblCountryOrderByDomain")),tblCountryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblCountry_tblCountryOrderByDomain"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLocationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblLocationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblLocationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblLocationRow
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
    Public Class tblCityRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblCityRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblCityRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblCityRow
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
    Public Class tblCityContentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblCityContentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblCityContentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblCityContentRow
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
    Public Class tblCountryContentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblCountryContentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblCountryContentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblCountryContentRow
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
    Public Class tblCountryContactRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblCountryContactRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblCountryContactRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblCountryContactRow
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
    Public Class tblCountryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblCountryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblCountryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblCountryRow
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
    Public Class tblLocationAreaInfoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblLocationAreaInfoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblLocationAreaInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblLocationAreaInfoRow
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
    Public Class tblLocationContentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblLocationContentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblLocationContentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblLocationContentRow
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
    Public Class tblLocationAreaInfoContentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblLocationAreaInfoContentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblLocationAreaInfoContentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblLocationAreaInfoContentRow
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
    Public Class tblLocationFacilityRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblLocationFacilityRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblLocationFacilityRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblLocationFacilityRow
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
