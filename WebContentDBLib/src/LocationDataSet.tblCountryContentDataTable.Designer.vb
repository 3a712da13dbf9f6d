Option Strict Off
Option Explicit On

Partial Public Class LocationDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblCityContentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property CityCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LanguageCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLanguageCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaKeywordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaKeywords
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaContent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PageTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FooterDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFooterDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleTagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleTag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityBannerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityBanner
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MainContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMainContent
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCityContentRow
            Get
                Return CType(Me.Rows(index),tblCityContentRow)
            End Get
        End Property
        
        Public Event tblCityContentRowChanging As tblCityContentRowChangeEventHandler
        
        Public Event tblCityContentRowChanged As tblCityContentRowChangeEventHandler
        
        Public Event tblCityContentRowDeleting As tblCityContentRowChangeEventHandler
        
        Public Event tblCityContentRowDeleted As tblCityContentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblCityContentRow(ByVal row As tblCityContentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblCityContentRow(ByVal parenttblCityRowBytblCity_tblCityContent As tblCityRow, ByVal LanguageCode As Short, ByVal CityName As String, ByVal Content As String, ByVal MetaKeywords As String, ByVal MetaContent As String, ByVal PageTitle As String, ByVal FooterDescription As String, ByVal TitleTag As String, ByVal CityBanner As String, ByVal MainContent As String) As tblCityContentRow
            Dim rowtblCityContentRow As tblCityContentRow = CType(Me.NewRow,tblCityContentRow)
            Dim columnValuesArray() As Object = New Object() {parenttblCityRowBytblCity_tblCityContent(0), LanguageCode, CityName, Content, MetaKeywords, MetaContent, PageTitle, FooterDescription, TitleTag, CityBanner, MainContent}
            rowtblCityContentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCityContentRow)
            Return rowtblCityContentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCityCodeLanguageCode(ByVal CityCode As String, ByVal LanguageCode As Short) As tblCityContentRow
            Return CType(Me.Rows.Find(New Object() {CityCode, LanguageCode}),tblCityContentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCityContentDataTable = CType(MyBase.Clone,tblCityContentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCityContentDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCityCode = MyBase.Columns("CityCode")
            Me.columnLanguageCode = MyBase.Columns("LanguageCode")
            Me.columnCityName = MyBase.Columns("CityName")
            Me.columnContent = MyBase.Columns("Content")
            Me.columnMetaKeywords = MyBase.Columns("MetaKeywords")
            Me.columnMetaContent = MyBase.Columns("MetaContent")
            Me.columnPageTitle = MyBase.Columns("PageTitle")
            Me.columnFooterDescription = MyBase.Columns("FooterDescription")
            Me.columnTitleTag = MyBase.Columns("TitleTag")
            Me.columnCityBanner = MyBase.Columns("CityBanner")
            Me.columnMainContent = MyBase.Columns("MainContent")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCityCode = New Global.System.Data.DataColumn("CityCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityCode)
            Me.columnLanguageCode = New Global.System.Data.DataColumn("LanguageCode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLanguageCode)
            Me.columnCityName = New Global.System.Data.DataColumn("CityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityName)
            Me.columnContent = New Global.System.Data.DataColumn("Content", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContent)
            Me.columnMetaKeywords = New Global.System.Data.DataColumn("MetaKeywords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaKeywords)
            Me.columnMetaContent = New Global.System.Data.DataColumn("MetaContent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaContent)
            Me.columnPageTitle = New Global.System.Data.DataColumn("PageTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageTitle)
            Me.columnFooterDescription = New Global.System.Data.DataColumn("FooterDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFooterDescription)
            Me.columnTitleTag = New Global.System.Data.DataColumn("TitleTag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitleTag)
            Me.columnCityBanner = New Global.System.Data.DataColumn("CityBanner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityBanner)
            Me.columnMainContent = New Global.System.Data.DataColumn("MainContent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMainContent)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCityCode, Me.columnLanguageCode}, true))
            Me.columnCityCode.AllowDBNull = false
            Me.columnCityCode.MaxLength = 4
            Me.columnLanguageCode.AllowDBNull = false
            Me.columnCityName.AllowDBNull = false
            Me.columnCityName.MaxLength = 50
            Me.columnContent.AllowDBNull = false
            Me.columnContent.MaxLength = 300
            Me.columnMetaKeywords.AllowDBNull = false
            Me.columnMetaKeywords.MaxLength = 500
            Me.columnMetaContent.AllowDBNull = false
            Me.columnMetaContent.MaxLength = 1000
            Me.columnPageTitle.AllowDBNull = false
            Me.columnPageTitle.MaxLength = 100
            Me.columnFooterDescription.AllowDBNull = false
            Me.columnFooterDescription.MaxLength = 100
            Me.columnTitleTag.AllowDBNull = false
            Me.columnTitleTag.MaxLength = 100
            Me.columnCityBanner.MaxLength = 1000
            Me.columnMainContent.AllowDBNull = false
            Me.columnMainContent.MaxLength = 3000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblCityContentRow() As tblCityContentRow
            Return CType(Me.NewRow,tblCityContentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblCityContentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblCityContentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblCityContentRowChangedEvent) Is Nothing) Then
                RaiseEvent tblCityContentRowChanged(Me, New tblCityContentRowChangeEvent(CType(e.Row,tblCityContentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblCityContentRowChangingEvent) Is Nothing) Then
                RaiseEvent tblCityContentRowChanging(Me, New tblCityContentRowChangeEvent(CType(e.Row,tblCityContentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblCityContentRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblCityContentRowDeleted(Me, New tblCityContentRowChangeEvent(CType(e.Row,tblCityContentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblCityContentRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblCityContentRowDeleting(Me, New tblCityContentRowChangeEvent(CType(e.Row,tblCityContentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblCityContentRow(ByVal row As tblCityContentRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As LocationDataSet = New LocationDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblCityContentDataTable"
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
    Partial Public Class tblCountryContentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCountryCode As Global.System.Data.DataColumn
        
        Private columnLanguageCode As Global.System.Data.DataColumn
        
        Private columnCountryName As Global.System.Data.DataColumn
        
        Private columnMetaKeywords As Global.System.Data.DataColumn
        
        Private columnMetaContent As Global.System.Data.DataColumn
        
        Private columnPageTitle As Global.System.Data.DataColumn
        
        Private columnContent As Global.System.Data.DataColumn
        
        Private columnLinkDescription As Global.System.Data.DataColumn
        
        Private columnAltTag As Global.System.Data.DataColumn
        
        Private columnTitleTag As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblCountryContent"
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
        Public ReadOnly Property CountryCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LanguageCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLanguageCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaKeywordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaKeywords
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaContent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PageTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AltTagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltTag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleTagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitleTag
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblCountryContentRow
            Get
                Return CType(Me.Rows(index),tblCountryContentRow)
            End Get
        End Property
        
        Public Event tblCountryContentRowChanging As tblCountryContentRowChangeEventHandler
        
        Public Event tblCountryContentRowChanged As tblCountryContentRowChangeEventHandler
        
        Public Event tblCountryContentRowDeleting As tblCountryContentRowChangeEventHandler
        
        Public Event tblCountryContentRowDeleted As tblCountryContentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblCountryContentRow(ByVal row As tblCountryContentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblCountryContentRow(ByVal parenttblCountryRowBytblCountry_tblCountryContent As tblCountryRow, ByVal LanguageCode As Short, ByVal CountryName As String, ByVal MetaKeywords As String, ByVal MetaContent As String, ByVal PageTitle As String, ByVal Content As String, ByVal LinkDescription As String, ByVal AltTag As String, ByVal TitleTag As String) As tblCountryContentRow
            Dim rowtblCountryContentRow As tblCountryContentRow = CType(Me.NewRow,tblCountryContentRow)
            Dim columnValuesArray() As Object = New Object() {parenttblCountryRowBytblCountry_tblCountryContent(0), LanguageCode, CountryName, MetaKeywords, MetaContent, PageTitle, Content, LinkDescription, AltTag, TitleTag}
            rowtblCountryContentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblCountryContentRow)
            Return rowtblCountryContentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCountryCodeLanguageCode(ByVal CountryCode As String, ByVal LanguageCode As Short) As tblCountryContentRow
            Return CType(Me.Rows.Find(New Object() {CountryCode, LanguageCode}),tblCountryContentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblCountryContentDataTable = CType(MyBase.Clone,tblCountryContentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblCountryContentDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCountryCode = MyBase.Columns("CountryCode")
            Me.columnLanguageCode = MyBase.Columns("LanguageCode")
            Me.columnCountryName = MyBase.Columns("CountryName")
            Me.columnMetaKeywords = MyBase.Columns("MetaKeywords")
            Me.columnMetaContent = MyBase.Columns("MetaContent")
            Me.columnPageTitle = MyBase.Columns("PageTitle")
            Me.columnContent = MyBase.Columns("Content")
            Me.columnLinkDescription = MyBase.Columns("LinkDescription")
            Me.columnAltTag = MyBase.Columns("AltTag")
            Me.columnTitleTag = MyBase.Columns("TitleTag")
        End Sub
        
    End Class
    
End Class
