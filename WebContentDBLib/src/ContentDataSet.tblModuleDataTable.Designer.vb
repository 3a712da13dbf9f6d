Partial Public Class ContentDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ContentDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ContentDataSet.xsd"
        Me.Locale = New Global.System.Globalization.CultureInfo("en-US")
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblModule = New tblModuleDataTable()
        MyBase.Tables.Add(Me.tabletblModule)
        Me.tabletblModuleItem = New tblModuleItemDataTable()
        MyBase.Tables.Add(Me.tabletblModuleItem)
        Me.tabletblModuleContent = New tblModuleContentDataTable()
        MyBase.Tables.Add(Me.tabletblModuleContent)
        Me.tabletblPage = New tblPageDataTable()
        MyBase.Tables.Add(Me.tabletblPage)
        Me.tabletblModuleImageItem = New tblModuleImageItemDataTable()
        MyBase.Tables.Add(Me.tabletblModuleImageItem)
        Me.tabletblModuleImage = New tblModuleImageDataTable()
        MyBase.Tables.Add(Me.tabletblModuleImage)
        Me.tabletblWebDomain = New tblWebDomainDataTable()
        MyBase.Tables.Add(Me.tabletblWebDomain)
        Me.tabletblLanguage = New tblLanguageDataTable()
        MyBase.Tables.Add(Me.tabletblLanguage)
        Me.tabletblModuleOnDomain = New tblModuleOnDomainDataTable()
        MyBase.Tables.Add(Me.tabletblModuleOnDomain)
        Me.tabletblMetaFixKeyword = New tblMetaFixKeywordDataTable()
        MyBase.Tables.Add(Me.tabletblMetaFixKeyword)
        Me.tabletblTab = New tblTabDataTable()
        MyBase.Tables.Add(Me.tabletblTab)
        Me.tabletblTabContent = New tblTabContentDataTable()
        MyBase.Tables.Add(Me.tabletblTabContent)
        Me.tabletblPageFooterOnDomain = New tblPageFooterOnDomainDataTable()
        MyBase.Tables.Add(Me.tabletblPageFooterOnDomain)
        Me.tabletblPageContent = New tblPageContentDataTable()
        MyBase.Tables.Add(Me.tabletblPageContent)
        Me.tabletblWebDomainLink = New tblWebDomainLinkDataTable()
        MyBase.Tables.Add(Me.tabletblWebDomainLink)
        Me.tabletblNews = New tblNewsDataTable()
        MyBase.Tables.Add(Me.tabletblNews)
        Me.tabletblDomainCode = New tblDomainCodeDataTable()
        MyBase.Tables.Add(Me.tabletblDomainCode)
        Me.relationtblModule_tblModuleItem = New Global.System.Data.DataRelation("tblModule_tblModuleItem", New Global.System.Data.DataColumn() {Me.tabletblModule.ModuleIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblModuleItem.ModuleIDColumn}, false)
        Me.Relations.Add(Me.relationtblModule_tblModuleItem)
        Me.relationtblModuleItem_tblModuleContent = New Global.System.Data.DataRelation("tblModuleItem_tblModuleContent", New Global.System.Data.DataColumn() {Me.tabletblModuleItem.ModuleIDColumn, Me.tabletblModuleItem.ModuleItemIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblModuleContent.ModuleIDColumn, Me.tabletblModuleContent.ModuleItemIDColumn}, false)
        Me.Relations.Add(Me.relationtblModuleItem_tblModuleContent)
        Me.relationtblModule_tblModuleImageItem = New Global.System.Data.DataRelation("tblModule_tblModuleImageItem", New Global.System.Data.DataColumn() {Me.tabletblModule.ModuleIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblModuleImageItem.ModuleIDColumn}, false)
        Me.Relations.Add(Me.relationtblModule_tblModuleImageItem)
        Me.relationtblModuleImageItem_tblModuleImage = New Global.System.Data.DataRelation("tblModuleImageItem_tblModuleImage", New Global.System.Data.DataColumn() {Me.tabletblModuleImageItem.ModuleIDColumn, Me.tabletblModuleImageItem.ModuleImageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblModuleImage.ModuleIDColumn, Me.tabletblModuleImage.ModuleImageIDColumn}, false)
        Me.Relations.Add(Me.relationtblModuleImageItem_tblModuleImage)
        Me.relationtblLanguage_tblModuleImage = New Global.System.Data.DataRelation("tblLanguage_tblModuleImage", New Global.System.Data.DataColumn() {Me.tabletblLanguage.LanguageCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblModuleImage.LanguageCodeColumn}, false)
        Me.Relations.Add(Me.relationtblLanguage_tblModuleImage)
        Me.relationtblLanguage_tblModuleContent = New Global.System.Data.DataRelation("tblLanguage_tblModuleContent", New Global.System.Data.DataColumn() {Me.tabletblLanguage.LanguageCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblModuleContent.LanguageCodeColumn}, false)
        Me.Relations.Add(Me.relationtblLanguage_tblModuleContent)
        Me.relationtblModule_tblModuleOnDomain = New Global.System.Data.DataRelation("tblModule_tblModuleOnDomain", New Global.System.Data.DataColumn() {Me.tabletblModule.ModuleIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblModuleOnDomain.ModuleIDColumn}, false)
        Me.Relations.Add(Me.relationtblModule_tblModuleOnDomain)
        Me.relationtblWebDomain_tblModuleOnDomain = New Global.System.Data.DataRelation("tblWebDomain_tblModuleOnDomain", New Global.System.Data.DataColumn() {Me.tabletblWebDomain.DomainCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblModuleOnDomain.DomainCodeColumn}, false)
        Me.Relations.Add(Me.relationtblWebDomain_tblModuleOnDomain)
        Me.relationtblTab_tblTabContent = New Global.System.Data.DataRelation("tblTab_tblTabContent", New Global.System.Data.DataColumn() {Me.tabletblTab.TabIDColumn, Me.tabletblTab.PageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblTabContent.TabIDColumn, Me.tabletblTabContent.PageIDColumn}, false)
        Me.Relations.Add(Me.relationtblTab_tblTabContent)
        Me.relationtblPage_tblPageContent = New Global.System.Data.DataRelation("tblPage_tblPageContent", New Global.System.Data.DataColumn() {Me.tabletblPage.PageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblPageContent.PageIDColumn}, false)
        Me.Relations.Add(Me.relationtblPage_tblPageContent)
        Me.relationtblLanguage_tblPageContent = New Global.System.Data.DataRelation("tblLanguage_tblPageContent", New Global.System.Data.DataColumn() {Me.tabletblLanguage.LanguageCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblPageContent.LanguageCodeColumn}, false)
        Me.Relations.Add(Me.relationtblLanguage_tblPageContent)
        Me.relationtblWebDomain_tblWebDomainLink = New Global.System.Data.DataRelation("tblWebDomain_tblWebDomainLink", New Global.System.Data.DataColumn() {Me.tabletblWebDomain.DomainCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblWebDomainLink.DomainCodeColumn}, false)
        Me.Relations.Add(Me.relationtblWebDomain_tblWebDomainLink)
        Me.relationtblWebDomain_tblNews = New Global.System.Data.DataRelation("tblWebDomain_tblNews", New Global.System.Data.DataColumn() {Me.tabletblWebDomain.DomainCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblNews.DomainCodeColumn}, false)
        Me.Relations.Add(Me.relationtblWebDomain_tblNews)
        Me.relationtblLanguage_tblNews = New Global.System.Data.DataRelation("tblLanguage_tblNews", New Global.System.Data.DataColumn() {Me.tabletblLanguage.LanguageCodeColumn}, New Global.System.Data.DataColumn() {Me.tabletblNews.LanguageCodeColumn}, false)
        Me.Relations.Add(Me.relationtblLanguage_tblNews)
        Me.relationtblPage_tblTab = New Global.System.Data.DataRelation("tblPage_tblTab", New Global.System.Data.DataColumn() {Me.tabletblPage.PageIDColumn}, New Global.System.Data.DataColumn() {Me.tabletblTab.TabLinkToPageIDColumn}, false)
        Me.Relations.Add(Me.relationtblPage_tblTab)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblModule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblModuleItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblModuleContent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblModuleImageItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblModuleImage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblWebDomain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblLanguage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblModuleOnDomain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMetaFixKeyword() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTab() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTabContent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPageFooterOnDomain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblPageContent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblWebDomainLink() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblNews() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblDomainCode() As Boolean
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
        Dim ds As ContentDataSet = New ContentDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblModuleDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnModuleID As Global.System.Data.DataColumn
        
        Private columnModuleName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblModule"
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
        Public ReadOnly Property ModuleIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModuleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModuleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblModuleRow
            Get
                Return CType(Me.Rows(index),tblModuleRow)
            End Get
        End Property
        
        Public Event tblModuleRowChanging As tblModuleRowChangeEventHandler
        
        Public Event tblModuleRowChanged As tblModuleRowChangeEventHandler
        
        Public Event tblModuleRowDeleting As tblModuleRowChangeEventHandler
        
        Public Event tblModuleRowDeleted As tblModuleRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblModuleRow(ByVal row As tblModuleRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblModuleRow(ByVal ModuleName As String, ByVal Description As String) As tblModuleRow
            Dim rowtblModuleRow As tblModuleRow = CType(Me.NewRow,tblModuleRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ModuleName, Description}
            rowtblModuleRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblModuleRow)
            Return rowtblModuleRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByModuleID(ByVal ModuleID As Short) As tblModuleRow
            Return CType(Me.Rows.Find(New Object() {ModuleID}),tblModuleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblModuleDataTable = CType(MyBase.Clone,tblModuleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblModuleDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnModuleID = MyBase.Columns("ModuleID")
            Me.columnModuleName = MyBase.Columns("ModuleName")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnModuleID = New Global.System.Data.DataColumn("ModuleID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleID)
            Me.columnModuleName = New Global.System.Data.DataColumn("ModuleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModuleName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnModuleID}, true))
            Me.columnModuleID.AutoIncrement = true
            Me.columnModuleID.AllowDBNull = false
            Me.columnModuleID.Unique = true
            Me.columnModuleName.AllowDBNull = false
            Me.columnModuleName.MaxLength = 50
            Me.columnDescription.AllowDBNull = false
            Me.columnDescription.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblModuleRow() As tblModuleRow
            Return CType(Me.NewRow,tblModuleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblModuleRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblModuleRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblModuleRowChanged(Me, New tblModuleRowChangeEvent(CType(e.Row,tblModuleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblModuleRowChanging(Me, New tblModuleRowChangeEvent(CType(e.Row,tblModuleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblModuleRowDeleted(Me, New tblModuleRowChangeEvent(CType(e.Row,tblModuleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblModuleRowDeleting(Me, New tblModuleRowChangeEvent(CType(e.Row,tblModuleRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblModuleRow(ByVal row As tblModuleRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ContentDataSet = New ContentDataSet()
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
            attribute2.FixedValue = "tblModuleDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
End Class
