Option Strict Off
Option Explicit On

Partial Public Class ContentDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPageContentDataTable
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
        Public ReadOnly Property PageIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LanguageCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLanguageCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DomainCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomainCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PageTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageTitle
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
        Public ReadOnly Property HeaderDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeaderDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LinkDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEONameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEOName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostbackURLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostbackURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FooterDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFooterDescription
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPageContentRow
            Get
                Return CType(Me.Rows(index),tblPageContentRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblPageContentRow(ByVal row As tblPageContentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblPageContentRow(ByVal parenttblPageRowBytblPage_tblPageContent As tblPageRow, ByVal parenttblLanguageRowBytblLanguage_tblPageContent As tblLanguageRow, ByVal DomainCode As Short, ByVal Description As String, ByVal PageTitle As String, ByVal MetaKeywords As String, ByVal MetaContent As String, ByVal HeaderDescription As String, ByVal LinkDescription As String, ByVal SEOName As String, ByVal PostbackURL As String, ByVal FooterDescription As String) As tblPageContentRow
            Dim rowtblPageContentRow As tblPageContentRow = CType(Me.NewRow,tblPageContentRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, DomainCode, Description, PageTitle, MetaKeywords, MetaContent, HeaderDescription, LinkDescription, SEOName, PostbackURL, FooterDescription}
            If (Not (parenttblPageRowBytblPage_tblPageContent) Is Nothing) Then
                columnValuesArray(0) = parenttblPageRowBytblPage_tblPageContent(0)
            End If
            If (Not (parenttblLanguageRowBytblLanguage_tblPageContent) Is Nothing) Then
                columnValuesArray(1) = parenttblLanguageRowBytblLanguage_tblPageContent(0)
            End If
            rowtblPageContentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblPageContentRow)
            Return rowtblPageContentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPageIDLanguageCodeDomainCode(ByVal PageID As Short, ByVal LanguageCode As Short, ByVal DomainCode As Short) As tblPageContentRow
            Return CType(Me.Rows.Find(New Object() {PageID, LanguageCode, DomainCode}),tblPageContentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblPageContentDataTable = CType(MyBase.Clone,tblPageContentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblPageContentDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPageID = MyBase.Columns("PageID")
            Me.columnLanguageCode = MyBase.Columns("LanguageCode")
            Me.columnDomainCode = MyBase.Columns("DomainCode")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnPageTitle = MyBase.Columns("PageTitle")
            Me.columnMetaKeywords = MyBase.Columns("MetaKeywords")
            Me.columnMetaContent = MyBase.Columns("MetaContent")
            Me.columnHeaderDescription = MyBase.Columns("HeaderDescription")
            Me.columnLinkDescription = MyBase.Columns("LinkDescription")
            Me.columnSEOName = MyBase.Columns("SEOName")
            Me.columnPostbackURL = MyBase.Columns("PostbackURL")
            Me.columnFooterDescription = MyBase.Columns("FooterDescription")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPageID = New Global.System.Data.DataColumn("PageID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageID)
            Me.columnLanguageCode = New Global.System.Data.DataColumn("LanguageCode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLanguageCode)
            Me.columnDomainCode = New Global.System.Data.DataColumn("DomainCode", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomainCode)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnPageTitle = New Global.System.Data.DataColumn("PageTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageTitle)
            Me.columnMetaKeywords = New Global.System.Data.DataColumn("MetaKeywords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaKeywords)
            Me.columnMetaContent = New Global.System.Data.DataColumn("MetaContent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaContent)
            Me.columnHeaderDescription = New Global.System.Data.DataColumn("HeaderDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeaderDescription)
            Me.columnLinkDescription = New Global.System.Data.DataColumn("LinkDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkDescription)
            Me.columnSEOName = New Global.System.Data.DataColumn("SEOName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEOName)
            Me.columnPostbackURL = New Global.System.Data.DataColumn("PostbackURL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostbackURL)
            Me.columnFooterDescription = New Global.System.Data.DataColumn("FooterDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFooterDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPageID, Me.columnLanguageCode, Me.columnDomainCode}, true))
            Me.columnPageID.AllowDBNull = false
            Me.columnLanguageCode.AllowDBNull = false
            Me.columnDomainCode.AllowDBNull = false
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 100
            Me.columnPageTitle.AllowDBNull = false
            Me.columnPageTitle.MaxLength = 500
            Me.columnMetaKeywords.AllowDBNull = false
            Me.columnMetaKeywords.MaxLength = 500
            Me.columnMetaContent.AllowDBNull = false
            Me.columnMetaContent.MaxLength = 1000
            Me.columnHeaderDescription.AllowDBNull = false
            Me.columnHeaderDescription.MaxLength = 500
            Me.columnLinkDescription.AllowDBNull = false
            Me.columnLinkDescription.MaxLength = 100
            Me.columnSEOName.MaxLength = 100
            Me.columnPostbackURL.MaxLength = 100
            Me.columnFooterDescription.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblPageContentRow() As tblPageContentRow
            Return CType(Me.NewRow,tblPageContentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblPageContentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblPageContentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblPageContentRowChanged(Me, New tblPageContentRowChangeEvent(CType(e.Row,tblPageContentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblPageContentRowChanging(Me, New tblPageContentRowChangeEvent(CType(e.Row,tblPageContentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblPageContentRowDeleted(Me, New tblPageContentRowChangeEvent(CType(e.Row,tblPageContentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblPageContentRowDeleting(Me, New tblPageContentRowChangeEvent(CType(e.Row,tblPageContentRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblPageContentRow(ByVal row As tblPageContentRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As ContentDataSet = New ContentDataSet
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
            attribute2.FixedValue = "tblPageContentDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblWebDomainLinkDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDomainCode As Global.System.Data.DataColumn
        
        Private columnLanguageCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblWebDomainLink"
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
        Public ReadOnly Property DomainCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomainCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LanguageCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLanguageCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblWebDomainLinkRow
            Get
                Return CType(Me.Rows(index),tblWebDomainLinkRow)
            End Get
        End Property
        
        Public Event tblWebDomainLinkRowChanging As tblWebDomainLinkRowChangeEventHandler
        
        Public Event tblWebDomainLinkRowChanged As tblWebDomainLinkRowChangeEventHandler
        
        Public Event tblWebDomainLinkRowDeleting As tblWebDomainLinkRowChangeEventHandler
        
        Public Event tblWebDomainLinkRowDeleted As tblWebDomainLinkRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblWebDomainLinkRow(ByVal row As tblWebDomainLinkRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblWebDomainLinkRow(ByVal parenttblWebDomainRowBytblWebDomain_tblWebDomainLink As tblWebDomainRow, ByVal LanguageCode As Integer) As tblWebDomainLinkRow
            Dim rowtblWebDomainLinkRow As tblWebDomainLinkRow = CType(Me.NewRow,tblWebDomainLinkRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LanguageCode}
            If (Not (parenttblWebDomainRowBytblWebDomain_tblWebDomainLink) Is Nothing) Then
                columnValuesArray(0) = parenttblWebDomainRowBytblWebDomain_tblWebDomainLink(3)
            End If
            rowtblWebDomainLinkRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblWebDomainLinkRow)
            Return rowtblWebDomainLinkRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDomainCodeLanguageCode(ByVal DomainCode As Integer, ByVal LanguageCode As Integer) As tblWebDomainLinkRow
            Return CType(Me.Rows.Find(New Object() {DomainCode, LanguageCode}),tblWebDomainLinkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblWebDomainLinkDataTable = CType(MyBase.Clone,tblWebDomainLinkDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblWebDomainLinkDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDomainCode = MyBase.Columns("DomainCode")
            Me.columnLanguageCode = MyBase.Columns("LanguageCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDomainCode = New Global.System.Data.DataColumn("DomainCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomainCode)
            Me.columnLanguageCode = New Global.System.Data.DataColumn("LanguageCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLanguageCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDomainCode, Me.columnLanguageCode}, true))
            Me.columnDomainCode.AllowDBNull = false
            Me.columnLanguageCode.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblWebDomainLinkRow() As tblWebDomainLinkRow
            Return CType(Me.NewRow,tblWebDomainLinkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblWebDomainLinkRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblWebDomainLinkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblWebDomainLinkRowChanged(Me, New tblWebDomainLinkRowChangeEvent(CType(e.Row,tblWebDomainLinkRow), e.Action))
        End Sub
        
    End Class
    
End Class
