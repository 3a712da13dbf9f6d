Partial Public Class CMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSecurityMatrix2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSecurityMatrix2"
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
        Public ReadOnly Property SecurityGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MenuList1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuList1ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MenuList2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuList2ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagOnToolbarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagOnToolbar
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSecurityMatrix2Row
            Get
                Return CType(Me.Rows(index),tblSecurityMatrix2Row)
            End Get
        End Property
        
        Public Event tblSecurityMatrix2RowChanging As tblSecurityMatrix2RowChangeEventHandler
        
        Public Event tblSecurityMatrix2RowChanged As tblSecurityMatrix2RowChangeEventHandler
        
        Public Event tblSecurityMatrix2RowDeleting As tblSecurityMatrix2RowChangeEventHandler
        
        Public Event tblSecurityMatrix2RowDeleted As tblSecurityMatrix2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSecurityMatrix2Row(ByVal row As tblSecurityMatrix2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSecurityMatrix2Row(ByVal SecurityGroupID As Integer, ByVal MenuList1ID As Integer, ByVal MenuList2ID As Integer, ByVal TagOnToolbar As String) As tblSecurityMatrix2Row
            Dim rowtblSecurityMatrix2Row As tblSecurityMatrix2Row = CType(Me.NewRow,tblSecurityMatrix2Row)
            Dim columnValuesArray() As Object = New Object() {SecurityGroupID, MenuList1ID, MenuList2ID, TagOnToolbar}
            rowtblSecurityMatrix2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSecurityMatrix2Row)
            Return rowtblSecurityMatrix2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySecurityGroupIDMenuList1IDMenuList2ID(ByVal SecurityGroupID As Integer, ByVal MenuList1ID As Integer, ByVal MenuList2ID As Integer) As tblSecurityMatrix2Row
            Return CType(Me.Rows.Find(New Object() {SecurityGroupID, MenuList1ID, MenuList2ID}),tblSecurityMatrix2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSecurityMatrix2DataTable = CType(MyBase.Clone,tblSecurityMatrix2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSecurityMatrix2DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSecurityGroupID = MyBase.Columns("SecurityGroupID")
            Me.columnMenuList1ID = MyBase.Columns("MenuList1ID")
            Me.columnMenuList2ID = MyBase.Columns("MenuList2ID")
            Me.columnTagOnToolbar = MyBase.Columns("TagOnToolbar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSecurityGroupID = New Global.System.Data.DataColumn("SecurityGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityGroupID)
            Me.columnMenuList1ID = New Global.System.Data.DataColumn("MenuList1ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuList1ID)
            Me.columnMenuList2ID = New Global.System.Data.DataColumn("MenuList2ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuList2ID)
            Me.columnTagOnToolbar = New Global.System.Data.DataColumn("TagOnToolbar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagOnToolbar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSecurityGroupID, Me.columnMenuList1ID, Me.columnMenuList2ID}, true))
            Me.columnSecurityGroupID.AllowDBNull = false
            Me.columnMenuList1ID.AllowDBNull = false
            Me.columnMenuList2ID.AllowDBNull = false
            Me.columnTagOnToolbar.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblSecurityMatrix2Row() As tblSecurityMatrix2Row
            Return CType(Me.NewRow,tblSecurityMatrix2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSecurityMatrix2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSecurityMatrix2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSecurityMatrix2RowChangedEvent) Is Nothing) Then
                RaiseEvent tblSecurityMatrix2RowChanged(Me, New tblSecurityMatrix2RowChangeEvent(CType(e.Row,tblSecurityMatrix2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSecurityMatrix2RowChangingEvent) Is Nothing) Then
                RaiseEvent tblSecurityMatrix2RowChanging(Me, New tblSecurityMatrix2RowChangeEvent(CType(e.Row,tblSecurityMatrix2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSecurityMatrix2RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSecurityMatrix2RowDeleted(Me, New tblSecurityMatrix2RowChangeEvent(CType(e.Row,tblSecurityMatrix2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSecurityMatrix2RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSecurityMatrix2RowDeleting(Me, New tblSecurityMatrix2RowChangeEvent(CType(e.Row,tblSecurityMatrix2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblSecurityMatrix2Row(ByVal row As tblSecurityMatrix2Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CMSDataSet = New CMSDataSet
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
            attribute2.FixedValue = "tblSecurityMatrix2DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblSecurityMatrix3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSecurityGroupID As Global.System.Data.DataColumn
        
        Private columnMenuList1ID As Global.System.Data.DataColumn
        
        Private columnMenuList2ID As Global.System.Data.DataColumn
        
        Private columnMenuList3ID As Global.System.Data.DataColumn
        
        Private columnTagOnToolbar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSecurityMatrix3"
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
        Public ReadOnly Property SecurityGroupIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecurityGroupID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MenuList1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuList1ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MenuList2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuList2ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MenuList3IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuList3ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagOnToolbarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagOnToolbar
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSecurityMatrix3Row
            Get
                Return CType(Me.Rows(index),tblSecurityMatrix3Row)
            End Get
        End Property
        
        Public Event tblSecurityMatrix3RowChanging As tblSecurityMatrix3RowChangeEventHandler
        
        Public Event tblSecurityMatrix3RowChanged As tblSecurityMatrix3RowChangeEventHandler
        
        Public Event tblSecurityMatrix3RowDeleting As tblSecurityMatrix3RowChangeEventHandler
        
        Public Event tblSecurityMatrix3RowDeleted As tblSecurityMatrix3RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSecurityMatrix3Row(ByVal row As tblSecurityMatrix3Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSecurityMatrix3Row(ByVal SecurityGroupID As Integer, ByVal MenuList1ID As Integer, ByVal MenuList2ID As Integer, ByVal MenuList3ID As Integer, ByVal TagOnToolbar As String) As tblSecurityMatrix3Row
            Dim rowtblSecurityMatrix3Row As tblSecurityMatrix3Row = CType(Me.NewRow,tblSecurityMatrix3Row)
            Dim columnValuesArray() As Object = New Object() {SecurityGroupID, MenuList1ID, MenuList2ID, MenuList3ID, TagOnToolbar}
            rowtblSecurityMatrix3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSecurityMatrix3Row)
            Return rowtblSecurityMatrix3Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySecurityGroupIDMenuList1IDMenuList2IDMenuList3ID(ByVal SecurityGroupID As Integer, ByVal MenuList1ID As Integer, ByVal MenuList2ID As Integer, ByVal MenuList3ID As Integer) As tblSecurityMatrix3Row
            Return CType(Me.Rows.Find(New Object() {SecurityGroupID, MenuList1ID, MenuList2ID, MenuList3ID}),tblSecurityMatrix3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSecurityMatrix3DataTable = CType(MyBase.Clone,tblSecurityMatrix3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSecurityMatrix3DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSecurityGroupID = MyBase.Columns("SecurityGroupID")
            Me.columnMenuList1ID = MyBase.Columns("MenuList1ID")
            Me.columnMenuList2ID = MyBase.Columns("MenuList2ID")
            Me.columnMenuList3ID = MyBase.Columns("MenuList3ID")
            Me.columnTagOnToolbar = MyBase.Columns("TagOnToolbar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSecurityGroupID = New Global.System.Data.DataColumn("SecurityGroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurityGroupID)
            Me.columnMenuList1ID = New Global.System.Data.DataColumn("MenuList1ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuList1ID)
            Me.columnMenuList2ID = New Global.System.Data.DataColumn("MenuList2ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuList2ID)
            Me.columnMenuList3ID = New Global.System.Data.DataColumn("MenuList3ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuList3ID)
            Me.columnTagOnToolbar = New Global.System.Data.DataColumn("TagOnToolbar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagOnToolbar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSecurityGroupID, Me.columnMenuList1ID, Me.columnMenuList2ID, Me.columnMenuList3ID}, true))
            Me.columnSecurityGroupID.AllowDBNull = false
            Me.columnMenuList1ID.AllowDBNull = false
            Me.columnMenuList2ID.AllowDBNull = false
            Me.columnMenuList3ID.AllowDBNull = false
            Me.columnTagOnToolbar.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblSecurityMatrix3Row() As tblSecurityMatrix3Row
            Return CType(Me.NewRow,tblSecurityMatrix3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSecurityMatrix3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSecurityMatrix3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSecurityMatrix3RowChangedEvent) Is Nothing) Then
                RaiseEvent tblSecurityMatrix3RowChanged(Me, New tblSecurityMatrix3RowChangeEvent(CType(e.Row,tblSecurityMatrix3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSecurityMatrix3RowChangingEvent) Is Nothing) Then
                RaiseEvent tblSecurityMatrix3RowChanging(Me, New tblSecurityMatrix3RowChangeEvent(CType(e.Row,tblSecurityMatrix3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSecurityMatrix3RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSecurityMatrix3RowDeleted(Me, New tblSecurityMatrix3RowChangeEvent(CType(e.Row,tblSecurityMatrix3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSecurityMatrix3RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSecurityMatrix3RowDeleting(Me, New tblSecurityMatrix3RowChangeEvent(CType(e.Row,tblSecurityMatrix3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblSecurityMatrix3Row(ByVal row As tblSecurityMatrix3Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
