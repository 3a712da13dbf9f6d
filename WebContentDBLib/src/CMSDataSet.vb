' Defines typed in-memory tables for a two-level menu: tblMenuList1 rows are keyed by an
' auto-incremented MenuList1ID, and tblMenuList2 rows are keyed by MenuList2ID together with the
' MenuList1ID of a tblMenuList1 row. Each table builds its columns and key constraint in InitClass
' during construction, caches the DataColumn objects in fields, and rebinds those fields by column
' name through InitVars whenever its columns come from elsewhere, as after deserialization or
' Clone. Rows are created through NewRowFromBuilder, so Rows holds typed rows, and the indexer,
' Find helpers and typed row events rely on that when they cast. The shared GetTypedTableSchema
' methods describe a table to XML serialization by adding the whole CMSDataSet schema to the
' caller's schema set and returning a diffgram-shaped complex type.
Option Strict Off
Option Explicit On

Partial Public Class CMSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblSecurityMatrix3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Builds the XML schema type for tblSecurityMatrix3DataTable: a sequence of zero or more
        ''' lax XSD-namespace elements followed by one required diffgram element, plus two fixed
        ''' attributes that tie the type to CMSDataSet's namespace and to this table type's name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CMSDataSet = New CMSDataSet()
            ' Registers the full schema of a fresh CMSDataSet in the caller's set so that the
            ' fixed namespace attribute below resolves against it; every call adds it again to
            ' whatever set is passed.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how the XmlSchema object model expresses an unbounded maxOccurs,
            ' so any number of XSD-namespace elements may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard takes the diffgram element that carries the row data, and its
            ' MinOccurs of 1 makes that element required.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the namespace to the dataset's own value means the type only matches XML
            ' produced for a CMSDataSet with this namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblSecurityMatrix3DataTable"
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
    Public Class tblMenuList1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached references to this table's columns; InitClass creates them, and InitVars re-reads
        ''' them by name, so they must stay in step with the column names used there.
        ''' </summary>
        Private columnMenuList1ID As Global.System.Data.DataColumn
        
        Private columnMenuName As Global.System.Data.DataColumn
        
        Private columnIdx As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name first and builds the schema between BeginInit and EndInit, so the
        ''' column and constraint setup in InitClass is applied as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMenuList1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, and reads table.DataSet, so the
        ''' source table must already belong to a DataSet. It creates no columns and does not bind
        ''' the column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source overrides its
            ' DataSet's value; otherwise the new table keeps following whatever DataSet it is
            ' added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names, so two CultureInfo objects with the
            ' same name count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they are not
            ' inherited from a DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Serialization constructor: the base class restores columns and rows from the stream, and
        ''' InitVars then binds the cached column fields to those restored columns by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MenuList1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuList1ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MenuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdx
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps this count of Rows, which includes rows marked deleted, out of
        ''' designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast relies on NewRowFromBuilder having made every row a tblMenuList1Row; an index
        ''' outside 0 to Count-1 raises the usual Rows indexer error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMenuList1Row
            Get
                Return CType(Me.Rows(index),tblMenuList1Row)
            End Get
        End Property
        
        Public Event tblMenuList1RowChanging As tblMenuList1RowChangeEventHandler
        
        Public Event tblMenuList1RowChanged As tblMenuList1RowChangeEventHandler
        
        Public Event tblMenuList1RowDeleting As tblMenuList1RowChangeEventHandler
        
        Public Event tblMenuList1RowDeleted As tblMenuList1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblMenuList1Row(ByVal row As tblMenuList1Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and appends a row in one call and returns it. The MenuList1ID value is
        ''' not taken from the caller, because the column auto-increments and is read-only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblMenuList1Row(ByVal MenuName As String, ByVal Idx As Short) As tblMenuList1Row
            Dim rowtblMenuList1Row As tblMenuList1Row = CType(Me.NewRow,tblMenuList1Row)
            ' The null first entry leaves the auto-incremented ID that NewRow already assigned in
            ' place. With default seed and step, a first row added as ("File", 0) gets MenuList1ID
            ' 0, the next one gets 1.
            rowtblMenuList1Row.ItemArray = New Object() {Nothing, MenuName, Idx}
            Me.Rows.Add(rowtblMenuList1Row)
            Return rowtblMenuList1Row
        End Function
        
        ''' <summary>
        ''' Works because the unique constraint in InitClass is flagged as the primary key on
        ''' MenuList1ID; when no row has the given ID, Find returns Nothing and so does this method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMenuList1ID(ByVal MenuList1ID As Integer) As tblMenuList1Row
            Return CType(Me.Rows.Find(New Object() {MenuList1ID}),tblMenuList1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' After the base class copies the schema into a new instance from CreateInstance, InitVars
        ''' points the copy's cached column fields at the copy's own columns by name, so its Column
        ''' properties refer to columns it actually holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMenuList1DataTable = CType(MyBase.Clone,tblMenuList1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class uses this factory in Clone and similar copies, so copies are
        ''' tblMenuList1DataTable instances and the cast in Clone holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMenuList1DataTable()
        End Function
        
        ''' <summary>
        ''' Looks columns up by exact name and yields Nothing for a name that is absent, so renaming
        ''' a column in InitClass requires the same change here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMenuList1ID = MyBase.Columns("MenuList1ID")
            Me.columnMenuName = MyBase.Columns("MenuName")
            Me.columnIdx = MyBase.Columns("Idx")
        End Sub
        
        ''' <summary>
        ''' Defines the table's schema: an Integer ID, a String MenuName and a Short Idx, the last
        ''' accepting -32768 to 32767.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMenuList1ID = New Global.System.Data.DataColumn("MenuList1ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuList1ID)
            Me.columnMenuName = New Global.System.Data.DataColumn("MenuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuName)
            Me.columnIdx = New Global.System.Data.DataColumn("Idx", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdx)
            ' The final true makes this constraint the table's primary key, which
            ' FindByMenuList1ID and Rows.Find depend on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMenuList1ID}, true))
            ' The ID is assigned from the column's counter when a row is created, so callers never
            ' supply it; once a row is in the table, assigning to the read-only ID raises an
            ' error.
            Me.columnMenuList1ID.AutoIncrement = true
            Me.columnMenuList1ID.AllowDBNull = false
            Me.columnMenuList1ID.ReadOnly = true
            Me.columnMenuList1ID.Unique = true
            ' A MenuName longer than 50 characters is rejected with an exception when it is
            ' assigned.
            Me.columnMenuName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblMenuList1Row() As tblMenuList1Row
            Return CType(Me.NewRow,tblMenuList1Row)
        End Function
        
        ''' <summary>
        ''' Makes the DataTable produce typed tblMenuList1Row objects for every new or loaded row;
        ''' each cast to tblMenuList1Row in this class depends on it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMenuList1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMenuList1Row)
        End Function
        
        ''' <summary>
        ''' The base handler runs first so untyped DataTable listeners see the change before the
        ''' typed event. The typed event is raised only when at least one handler is attached, which
        ''' avoids building the event argument for nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' tblMenuList1RowChangedEvent is the backing delegate field that Visual Basic creates
            ' for the tblMenuList1RowChanged event, and it is Nothing while no handler is
            ' attached.
            If (Not (Me.tblMenuList1RowChangedEvent) Is Nothing) Then
                RaiseEvent tblMenuList1RowChanged(Me, New tblMenuList1RowChangeEvent(CType(e.Row,tblMenuList1Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, so a handler on the typed event can still throw to
        ''' stop the change, as with the base RowChanging event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblMenuList1RowChangingEvent) Is Nothing) Then
                RaiseEvent tblMenuList1RowChanging(Me, New tblMenuList1RowChangeEvent(CType(e.Row,tblMenuList1Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' The deleting and deleted overrides follow the same order: the base notification first,
        ''' then the typed event, with e.Action passed through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblMenuList1RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblMenuList1RowDeleted(Me, New tblMenuList1RowChangeEvent(CType(e.Row,tblMenuList1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblMenuList1RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblMenuList1RowDeleting(Me, New tblMenuList1RowChangeEvent(CType(e.Row,tblMenuList1Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row from the table outright instead of marking it deleted, so
        ''' no deleted-state row remains for a later change-tracking update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblMenuList1Row(ByVal row As tblMenuList1Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema shape as the other GetTypedTableSchema method; only the fixed tableTypeName
        ''' differs, which lets a reader tell the table types apart.
        ''' </summary>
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
            attribute2.FixedValue = "tblMenuList1DataTable"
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
    Partial Public Class tblMenuList2DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column fields for tblMenuList2, bound in InitClass and rebound by name in
        ''' InitVars, the same arrangement as in tblMenuList1DataTable.
        ''' </summary>
        Private columnMenuList2ID As Global.System.Data.DataColumn
        
        Private columnMenuList1ID As Global.System.Data.DataColumn
        
        Private columnMenuName As Global.System.Data.DataColumn
        
        Private columnIdx As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TagOnToolbar is a String column of up to 50 characters that may be null.
        ''' </summary>
        Private columnTagOnToolbar As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Same construction sequence as tblMenuList1DataTable, with the tblMenuList2 table name
        ''' and schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblMenuList2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings and requires the source table to belong to a DataSet;
        ''' columns and cached fields are left untouched here.
        ''' </summary>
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
        
        ''' <summary>
        ''' The base class restores schema and data from the stream, and InitVars binds the five
        ''' column fields by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MenuList2IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuList2ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MenuList1IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuList1ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MenuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenuName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdx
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMenuList2Row
            Get
                Return CType(Me.Rows(index),tblMenuList2Row)
            End Get
        End Property
        
        Public Event tblMenuList2RowChanging As tblMenuList2RowChangeEventHandler
        
        Public Event tblMenuList2RowChanged As tblMenuList2RowChangeEventHandler
        
        Public Event tblMenuList2RowDeleting As tblMenuList2RowChangeEventHandler
        
        Public Event tblMenuList2RowDeleted As tblMenuList2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblMenuList2Row(ByVal row As tblMenuList2Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes the parent tblMenuList1 row and uses its first column, MenuList1ID, as this row's
        ''' MenuList1ID, so the parent must have that column first and a non-null value in it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblMenuList2Row(ByVal parenttblMenuList1RowBytblMenuList1_tblMenuList2 As tblMenuList1Row, ByVal MenuName As String, ByVal Idx As Short, ByVal TagOnToolbar As String) As tblMenuList2Row
            Dim rowtblMenuList2Row As tblMenuList2Row = CType(Me.NewRow,tblMenuList2Row)
            ' Worked example: a parent with MenuList1ID 7 and the call ("Open", 2, "tb") yield
            ' {Nothing, 7, "Open", 2, "tb"}. The Nothing keeps the auto-assigned MenuList2ID, and
            ' a null parent value is rejected because MenuList1ID disallows nulls.
            rowtblMenuList2Row.ItemArray = New Object() {Nothing, parenttblMenuList1RowBytblMenuList1_tblMenuList2(0), MenuName, Idx, TagOnToolbar}
            Me.Rows.Add(rowtblMenuList2Row)
            Return rowtblMenuList2Row
        End Function
        
        ''' <summary>
        ''' Both key parts are required because the primary key spans MenuList2ID and MenuList1ID;
        ''' Nothing is returned when no row has that pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMenuList2IDMenuList1ID(ByVal MenuList2ID As Integer, ByVal MenuList1ID As Integer) As tblMenuList2Row
            ' The key values must be given in the constraint's column order, MenuList2ID first, or
            ' Find compares each value against the wrong column.
            Return CType(Me.Rows.Find(New Object() {MenuList2ID, MenuList1ID}),tblMenuList2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rebinding through InitVars after the base copy keeps the five Column properties pointing
        ''' at the copy's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblMenuList2DataTable = CType(MyBase.Clone,tblMenuList2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblMenuList2DataTable()
        End Function
        
        ''' <summary>
        ''' Column names here must match those created in InitClass exactly, or the matching field
        ''' ends up as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMenuList2ID = MyBase.Columns("MenuList2ID")
            Me.columnMenuList1ID = MyBase.Columns("MenuList1ID")
            Me.columnMenuName = MyBase.Columns("MenuName")
            Me.columnIdx = MyBase.Columns("Idx")
            Me.columnTagOnToolbar = MyBase.Columns("TagOnToolbar")
        End Sub
        
        ''' <summary>
        ''' Builds five columns: two Integer IDs, MenuName, a Short Idx and TagOnToolbar.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMenuList2ID = New Global.System.Data.DataColumn("MenuList2ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuList2ID)
            Me.columnMenuList1ID = New Global.System.Data.DataColumn("MenuList1ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuList1ID)
            Me.columnMenuName = New Global.System.Data.DataColumn("MenuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenuName)
            Me.columnIdx = New Global.System.Data.DataColumn("Idx", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdx)
            Me.columnTagOnToolbar = New Global.System.Data.DataColumn("TagOnToolbar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagOnToolbar)
            ' Uniqueness and the primary key cover the pair, so two rows may share a MenuList2ID
            ' as long as their MenuList1ID differs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMenuList2ID, Me.columnMenuList1ID}, true))
            Me.columnMenuList2ID.AutoIncrement = true
            Me.columnMenuList2ID.AllowDBNull = false
            Me.columnMenuList2ID.ReadOnly = true
            ' MenuList1ID must be set on every row, and key lookups need it; only MenuList2ID
            ' auto-increments, so the parent ID always comes from the caller.
            Me.columnMenuList1ID.AllowDBNull = false
            ' Both text columns accept at most 50 characters, and longer values are rejected when
            ' assigned.
            Me.columnMenuName.MaxLength = 50
            Me.columnTagOnToolbar.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblMenuList2Row() As tblMenuList2Row
            Return CType(Me.NewRow,tblMenuList2Row)
        End Function
        
        ''' <summary>
        ''' Every row this table creates or loads is a tblMenuList2Row, which the indexer,
        ''' FindByMenuList2IDMenuList1ID and the typed events cast to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblMenuList2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblMenuList2Row)
        End Function
        
        ''' <summary>
        ''' Each row-event override calls the base handler first and then raises the typed event
        ''' only while a handler is attached, wrapping the row cast to tblMenuList2Row along with
        ''' the original action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblMenuList2RowChangedEvent) Is Nothing) Then
                RaiseEvent tblMenuList2RowChanged(Me, New tblMenuList2RowChangeEvent(CType(e.Row,tblMenuList2Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before the change takes effect, so an exception thrown by a typed handler stops
        ''' the change just as a base RowChanging handler would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblMenuList2RowChangingEvent) Is Nothing) Then
                RaiseEvent tblMenuList2RowChanging(Me, New tblMenuList2RowChangeEvent(CType(e.Row,tblMenuList2Row), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletion notifications follow the same base-first order; handlers of the deleted event
        ''' receive a row already marked deleted, whose current values can no longer be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblMenuList2RowDeletedEvent) Is Nothing) Then
                RaiseEvent tblMenuList2RowDeleted(Me, New tblMenuList2RowChangeEvent(CType(e.Row,tblMenuList2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblMenuList2RowDeletingEvent) Is Nothing) Then
                RaiseEvent tblMenuList2RowDeleting(Me, New tblMenuList2RowChangeEvent(CType(e.Row,tblMenuList2Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
