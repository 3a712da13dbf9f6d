Partial Public Class LocationDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCountryOrderByDomainDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event tblCountryOrderByDomainRowDeleting As tblCountryOrderByDomainRowChangeEventHandler
        
        Public Event tblCountryOrderByDomainRowDeleted As tblCountryOrderByDomainRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblCountryOrderByDomainRow(ByVal row As tblCountryOrderByDomainRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblCountryOrderByDomainRow(ByVal parenttblCountryRowBytblCountry_tblCountryOrderByDomain As tblCountryRow, ByVal DomainCode As Integer, ByVal Idx As Short) As tblCountryOrderByDomainRow
            Dim rowtblCountryOrderByDomainRow As tblCountryOrderByDomainRow = CType(Me.NewRow,tblCountryOrderByDomainRow)
            Dim columnValuesArray() As Object = New Object() {parenttblCountryRowBytblCountry_tblCountryOrderByDomain(0), DomainCode, Idx}
            rowtblCountryOrderByDomainRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCountryOrderByDomainRow)
            Return rowtblCountryOrderByDomainRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCountryCodeDomainCode(ByVal CountryCode As String, ByVal DomainCode As Integer) As tblCountryOrderByDomainRow
            Return CType(Me.Rows.Find(New Object() {CountryCode, DomainCode}),tblCountryOrderByDomainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCountryOrderByDomainDataTable = CType(MyBase.Clone,tblCountryOrderByDomainDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCountryOrderByDomainDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCountryCode = MyBase.Columns("CountryCode")
            Me.columnDomainCode = MyBase.Columns("DomainCode")
            Me.columnIdx = MyBase.Columns("Idx")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCountryCode = New Global.System.Data.DataColumn("CountryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryCode)
            Me.columnDomainCode = New Global.System.Data.DataColumn("DomainCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomainCode)
            Me.columnIdx = New Global.System.Data.DataColumn("Idx", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdx)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCountryCode, Me.columnDomainCode}, true))
            Me.columnCountryCode.AllowDBNull = false
            Me.columnCountryCode.MaxLength = 2
            Me.columnDomainCode.AllowDBNull = false
            Me.columnIdx.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblCountryOrderByDomainRow() As tblCountryOrderByDomainRow
            Return CType(Me.NewRow,tblCountryOrderByDomainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCountryOrderByDomainRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCountryOrderByDomainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblCountryOrderByDomainRowChangedEvent) Is Nothing) Then
                RaiseEvent tblCountryOrderByDomainRowChanged(Me, New tblCountryOrderByDomainRowChangeEvent(CType(e.Row,tblCountryOrderByDomainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblCountryOrderByDomainRowChangingEvent) Is Nothing) Then
                RaiseEvent tblCountryOrderByDomainRowChanging(Me, New tblCountryOrderByDomainRowChangeEvent(CType(e.Row,tblCountryOrderByDomainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblCountryOrderByDomainRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblCountryOrderByDomainRowDeleted(Me, New tblCountryOrderByDomainRowChangeEvent(CType(e.Row,tblCountryOrderByDomainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblCountryOrderByDomainRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblCountryOrderByDomainRowDeleting(Me, New tblCountryOrderByDomainRowChangeEvent(CType(e.Row,tblCountryOrderByDomainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblCountryOrderByDomainRow(ByVal row As tblCountryOrderByDomainRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LocationDataSet = New LocationDataSet()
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
            attribute2.FixedValue = "tblCountryOrderByDomainDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblLocationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocation As tblLocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocation = CType(Me.Table,tblLocationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocationCode() As String
            Get
                Return CType(Me(Me.tabletblLocation.LocationCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocation.LocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEOName() As String
            Get
                Return CType(Me(Me.tabletblLocation.SEONameColumn),String)
            End Get
            Set
                Me(Me.tabletblLocation.SEONameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityCode() As String
            Get
                Return CType(Me(Me.tabletblLocation.CityCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblLocation.CityCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLocation.ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'tblLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLocation.ContactPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactFax() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLocation.ContactFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactFax' in table 'tblLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLocation.ContactFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryPrefix() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLocation.CountryPrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountryPrefix' in table 'tblLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLocation.CountryPrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerticalPosition() As Decimal
            Get
                Return CType(Me(Me.tabletblLocation.VerticalPositionColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblLocation.VerticalPositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HorizontalPosition() As Decimal
            Get
                Return CType(Me(Me.tabletblLocation.HorizontalPositionColumn),Decimal)
            End Get
            Set
                Me(Me.tabletblLocation.HorizontalPositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EnlargementSize() As Integer
            Get
                Return CType(Me(Me.tabletblLocation.EnlargementSizeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLocation.EnlargementSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MappingType() As Integer
            Get
                Return CType(Me(Me.tabletblLocation.MappingTypeColumn),Integer)
            End Get
            Set
                Me(Me.tabletblLocation.MappingTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActive() As Boolean
            Get
                Return CType(Me(Me.tabletblLocation.IsActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblLocation.IsActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactVOPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblLocation.ContactVOPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactVOPhone' in table 'tblLocation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblLocation.ContactVOPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCityRow() As tblCityRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblCity_tblLocation")),tblCityRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblCity_tblLocation"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblLocation.ContactPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPhoneNull()
            Me(Me.tabletblLocation.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactFaxNull() As Boolean
            Return Me.IsNull(Me.tabletblLocation.ContactFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactFaxNull()
            Me(Me.tabletblLocation.ContactFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryPrefixNull() As Boolean
            Return Me.IsNull(Me.tabletblLocation.CountryPrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryPrefixNull()
            Me(Me.tabletblLocation.CountryPrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactVOPhoneNull() As Boolean
            Return Me.IsNull(Me.tabletblLocation.ContactVOPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactVOPhoneNull()
            Me(Me.tabletblLocation.ContactVOPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationContentRows() As tblLocationContentRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblLocation_tblLocationContent")),tblLocationContentRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationAreaInfoContentRows() As tblLocationAreaInfoContentRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblLocation_tblLocationAreaInfoContent")),tblLocationAreaInfoContentRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationFacilityContentRows() As tblLocationFacilityContentRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblLocation_tblLocationFacilityContent")),tblLocationFacilityContentRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationTransportRows() As tblLocationTransportRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblLocation_tblLocationTransportContent")),tblLocationTransportRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationOnDomainRows() As tblLocationOnDomainRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblLocation_tblLocationOnDomain")),tblLocationOnDomainRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCityRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCity As tblCityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCity = CType(Me.Table,tblCityDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityCode() As String
            Get
                Return CType(Me(Me.tabletblCity.CityCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCity.CityCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEOName() As String
            Get
                Return CType(Me(Me.tabletblCity.SEONameColumn),String)
            End Get
            Set
                Me(Me.tabletblCity.SEONameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblCity.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCity.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsDefault() As Boolean
            Get
                Return CType(Me(Me.tabletblCity.IsDefaultColumn),Boolean)
            End Get
            Set
                Me(Me.tabletblCity.IsDefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCountryRow() As tblCountryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblCountry_tblCity")),tblCountryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblCountry_tblCity"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblLocationRows() As tblLocationRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblCity_tblLocation")),tblLocationRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCityContentRows() As tblCityContentRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblCity_tblCityContent")),tblCityContentRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblCityOnDomainRows() As tblCityOnDomainRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("tblCity_tblCityOnDomain")),tblCityOnDomainRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblCityContentRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCityContent As tblCityContentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCityContent = CType(Me.Table,tblCityContentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityCode() As String
            Get
                Return CType(Me(Me.tabletblCityContent.CityCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCityContent.CityCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageCode() As Short
            Get
                Return CType(Me(Me.tabletblCityContent.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblCityContent.LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityName() As String
            Get
                Return CType(Me(Me.tabletblCityContent.CityNameColumn),String)
            End Get
            Set
                Me(Me.tabletblCityContent.CityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Content() As String
            Get
                Return CType(Me(Me.tabletblCityContent.ContentColumn),String)
            End Get
            Set
                Me(Me.tabletblCityContent.ContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaKeywords() As String
            Get
                Return CType(Me(Me.tabletblCityContent.MetaKeywordsColumn),String)
            End Get
            Set
                Me(Me.tabletblCityContent.MetaKeywordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaContent() As String
            Get
                Return CType(Me(Me.tabletblCityContent.MetaContentColumn),String)
            End Get
            Set
                Me(Me.tabletblCityContent.MetaContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PageTitle() As String
            Get
                Return CType(Me(Me.tabletblCityContent.PageTitleColumn),String)
            End Get
            Set
                Me(Me.tabletblCityContent.PageTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FooterDescription() As String
            Get
                Return CType(Me(Me.tabletblCityContent.FooterDescriptionColumn),String)
            End Get
            Set
                Me(Me.tabletblCityContent.FooterDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TitleTag() As String
            Get
                Return CType(Me(Me.tabletblCityContent.TitleTagColumn),String)
            End Get
            Set
                Me(Me.tabletblCityContent.TitleTagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CityBanner() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblCityContent.CityBannerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CityBanner' in table 'tblCityContent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblCityContent.CityBannerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MainContent() As String
            Get
                Return CType(Me(Me.tabletblCityContent.MainContentColumn),String)
            End Get
            Set
                Me(Me.tabletblCityContent.MainContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tblCityRow() As tblCityRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("tblCity_tblCityContent")),tblCityRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("tblCity_tblCityContent"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityBannerNull() As Boolean
            Return Me.IsNull(Me.tabletblCityContent.CityBannerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityBannerNull()
            Me(Me.tabletblCityContent.CityBannerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblCountryContentRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblCountryContent As tblCountryContentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblCountryContent = CType(Me.Table,tblCountryContentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryCode() As String
            Get
                Return CType(Me(Me.tabletblCountryContent.CountryCodeColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryContent.CountryCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LanguageCode() As Short
            Get
                Return CType(Me(Me.tabletblCountryContent.LanguageCodeColumn),Short)
            End Get
            Set
                Me(Me.tabletblCountryContent.LanguageCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountryName() As String
            Get
                Return CType(Me(Me.tabletblCountryContent.CountryNameColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryContent.CountryNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaKeywords() As String
            Get
                Return CType(Me(Me.tabletblCountryContent.MetaKeywordsColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryContent.MetaKeywordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaContent() As String
            Get
                Return CType(Me(Me.tabletblCountryContent.MetaContentColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryContent.MetaContentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PageTitle() As String
            Get
                Return CType(Me(Me.tabletblCountryContent.PageTitleColumn),String)
            End Get
            Set
                Me(Me.tabletblCountryContent.PageTitleColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
