Partial Public Class LocationDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCountryContentRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Content() As String
            Get
                Return CType(Me(Me.tabletblCountryContent.ContentColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryContent.ContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LinkDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCountryContent.LinkDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinkDescription' in table 'tblCountryContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountryContent.LinkDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltTag() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCountryContent.AltTagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AltTag' in table 'tblCountryContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountryContent.AltTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TitleTag() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCountryContent.TitleTagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TitleTag' in table 'tblCountryContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountryContent.TitleTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCountryRow() As tblCountryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblCountry_tblCountryContent")),tblCountryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblCountry_tblCountryContent"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLinkDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabletblCountryContent.LinkDescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLinkDescriptionNull()
            Me(Me.tabletblCountryContent.LinkDescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAltTagNull() As Boolean
            Return Me.IsNull(Me.tabletblCountryContent.AltTagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAltTagNull()
            Me(Me.tabletblCountryContent.AltTagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleTagNull() As Boolean
            Return Me.IsNull(Me.tabletblCountryContent.TitleTagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleTagNull()
            Me(Me.tabletblCountryContent.TitleTagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCountryContactRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCountryContact As tblCountryContactDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCountryContact = CType(Me.Table,tblCountryContactDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblCountryContact.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryContact.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OfficeContact() As String
            Get
                Return CType(Me(Me.tabletblCountryContact.OfficeContactColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryContact.OfficeContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VirtualContact() As String
            Get
                Return CType(Me(Me.tabletblCountryContact.VirtualContactColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryContact.VirtualContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCountryRow() As tblCountryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblCountry_tblCountryContact")),tblCountryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblCountry_tblCountryContact"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCountryRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCountry As tblCountryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCountry = CType(Me.Table,tblCountryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblCountry.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCountry.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEOName() As String
            Get
                Return CType(Me(Me.tabletblCountry.SEONameColumn),String)
            End Get
            Set
                Me(Me.tabletblCountry.SEONameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrencyCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCountry.CurrencyCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyCode' in table 'tblCountry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountry.CurrencyCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idx() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblCountry.idxColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idx' in table 'tblCountry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountry.idxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoogleURL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCountry.GoogleURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoogleURL' in table 'tblCountry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCountry.GoogleURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrencyCodeNull() As Boolean
            Return Me.IsNull(Me.tabletblCountry.CurrencyCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrencyCodeNull()
            Me(Me.tabletblCountry.CurrencyCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidxNull() As Boolean
            Return Me.IsNull(Me.tabletblCountry.idxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidxNull()
            Me(Me.tabletblCountry.idxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoogleURLNull() As Boolean
            Return Me.IsNull(Me.tabletblCountry.GoogleURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoogleURLNull()
            Me(Me.tabletblCountry.GoogleURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCityRows() As tblCityRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblCountry_tblCity")),tblCityRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCountryContentRows() As tblCountryContentRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblCountry_tblCountryContent")),tblCountryContentRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCountryContactRows() As tblCountryContactRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblCountry_tblCountryContact")),tblCountryContactRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCountryOrderRows() As tblCountryOrderRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblCountry_tblCountryOrder")),tblCountryOrderRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCountryOnDomainRows() As tblCountryOnDomainRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblCountry_tblCountryOnDomain")),tblCountryOnDomainRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCountryOrderByDomainRows() As tblCountryOrderByDomainRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblCountry_tblCountryOrderByDomain")),tblCountryOrderByDomainRow())
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLocationAreaInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocationAreaInfo As tblLocationAreaInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationAreaInfo = CType(Me.Table,tblLocationAreaInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaInfoTypeID() As Short
            Get
                Return CType(Me(Me.tabletblLocationAreaInfo.AreaInfoTypeIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfo.AreaInfoTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblLocationAreaInfo.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfo.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationAreaInfoContentRows() As tblLocationAreaInfoContentRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblLocationAreaInfo_tblLocationAreaInfoContent")),tblLocationAreaInfoContentRow())
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLocationContentRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocationContent As tblLocationContentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationContent = CType(Me.Table,tblLocationContentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblLocationContent.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationContent.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageCode() As Short
            Get
                Return CType(Me(Me.tabletblLocationContent.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblLocationContent.LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationName() As String
            Get
                Return CType(Me(Me.tabletblLocationContent.LocationNameColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationContent.LocationNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AboutLocation() As String
            Get
                Return CType(Me(Me.tabletblLocationContent.AboutLocationColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationContent.AboutLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaKeywords() As String
            Get
                Return CType(Me(Me.tabletblLocationContent.MetaKeywordsColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationContent.MetaKeywordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaContents() As String
            Get
                Return CType(Me(Me.tabletblLocationContent.MetaContentsColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationContent.MetaContentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PageTitle() As String
            Get
                Return CType(Me(Me.tabletblLocationContent.PageTitleColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationContent.PageTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Addr1() As String
            Get
                Return CType(Me(Me.tabletblLocationContent.Addr1Column),String)
            End Get
            Set
                Me(Me.tabletblLocationContent.Addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Addr2() As String
            Get
                Return CType(Me(Me.tabletblLocationContent.Addr2Column),String)
            End Get
            Set
                Me(Me.tabletblLocationContent.Addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Addr3() As String
            Get
                Return CType(Me(Me.tabletblLocationContent.Addr3Column),String)
            End Get
            Set
                Me(Me.tabletblLocationContent.Addr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HeaderDescription() As String
            Get
                Return CType(Me(Me.tabletblLocationContent.HeaderDescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationContent.HeaderDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AltTag() As String
            Get
                Return CType(Me(Me.tabletblLocationContent.AltTagColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationContent.AltTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Header() As String
            Get
                Return CType(Me(Me.tabletblLocationContent.HeaderColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationContent.HeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DomainCode() As Integer
            Get
                Return CType(Me(Me.tabletblLocationContent.DomainCodeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLocationContent.DomainCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblLocationRow() As tblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblLocation_tblLocationContent")),tblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblLocation_tblLocationContent"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLocationAreaInfoContentRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocationAreaInfoContent As tblLocationAreaInfoContentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationAreaInfoContent = CType(Me.Table,tblLocationAreaInfoContentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblLocationAreaInfoContent.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfoContent.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AreaInfoTypeID() As Short
            Get
                Return CType(Me(Me.tabletblLocationAreaInfoContent.AreaInfoTypeIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfoContent.AreaInfoTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageCode() As Short
            Get
                Return CType(Me(Me.tabletblLocationAreaInfoContent.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfoContent.LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServiceName() As String
            Get
                Return CType(Me(Me.tabletblLocationAreaInfoContent.ServiceNameColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfoContent.ServiceNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblLocationAreaInfoContent.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfoContent.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Addr1() As String
            Get
                Return CType(Me(Me.tabletblLocationAreaInfoContent.Addr1Column),String)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfoContent.Addr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Addr2() As String
            Get
                Return CType(Me(Me.tabletblLocationAreaInfoContent.Addr2Column),String)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfoContent.Addr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Addr3() As String
            Get
                Return CType(Me(Me.tabletblLocationAreaInfoContent.Addr3Column),String)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfoContent.Addr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel() As String
            Get
                Return CType(Me(Me.tabletblLocationAreaInfoContent.TelColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfoContent.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Return CType(Me(Me.tabletblLocationAreaInfoContent.FaxColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfoContent.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Web() As String
            Get
                Return CType(Me(Me.tabletblLocationAreaInfoContent.WebColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfoContent.WebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageFile() As String
            Get
                Return CType(Me(Me.tabletblLocationAreaInfoContent.ImageFileColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfoContent.ImageFileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idx() As Integer
            Get
                Return CType(Me(Me.tabletblLocationAreaInfoContent.idxColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLocationAreaInfoContent.idxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblLocationAreaInfoRow() As tblLocationAreaInfoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblLocationAreaInfo_tblLocationAreaInfoContent")),tblLocationAreaInfoRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblLocationAreaInfo_tblLocationAreaInfoContent"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblLocationRow() As tblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblLocation_tblLocationAreaInfoContent")),tblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblLocation_tblLocationAreaInfoContent"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLocationFacilityRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocationFacility As tblLocationFacilityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationFacility = CType(Me.Table,tblLocationFacilityDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FacilityTypeID() As Short
            Get
                Return CType(Me(Me.tabletblLocationFacility.FacilityTypeIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblLocationFacility.FacilityTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Return CType(Me(Me.tabletblLocationFacility.DescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationFacility.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationFacilityContentRows() As tblLocationFacilityContentRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblLocationFacility_tblLocationFacilityContent")),tblLocationFacilityContentRow())
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLocationFacilityContentRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocationFacilityContent As tblLocationFacilityContentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationFacilityContent = CType(Me.Table,tblLocationFacilityContentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblLocationFacilityContent.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationFacilityContent.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FacilityTypeID() As Short
            Get
                Return CType(Me(Me.tabletblLocationFacilityContent.FacilityTypeIDColumn),Short)
            End Get
            Set
                Me(Me.tabletblLocationFacilityContent.FacilityTypeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageCode() As Short
            Get
                Return CType(Me(Me.tabletblLocationFacilityContent.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblLocationFacilityContent.LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Content() As String
            Get
                Return CType(Me(Me.tabletblLocationFacilityContent.ContentColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationFacilityContent.ContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idx() As Short
            Get
                Return CType(Me(Me.tabletblLocationFacilityContent.idxColumn),Short)
            End Get
            Set
                Me(Me.tabletblLocationFacilityContent.idxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblLocationRow() As tblLocationRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblLocation_tblLocationFacilityContent")),tblLocationRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblLocation_tblLocationFacilityContent"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblLocationFacilityRow() As tblLocationFacilityRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblLocationFacility_tblLocationFacilityContent")),tblLocationFacilityRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblLocationFacility_tblLocationFacilityContent"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblLocationTransportRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocationTransport As tblLocationTransportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocationTransport = CType(Me.Table,tblLocationTransportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblLocationTransport.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocationTransport.LocationCodeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
