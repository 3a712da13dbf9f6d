Imports System.ComponentModel
Imports WebContentDBLib


''' <summary>
''' A ModuleContentView retrieves a collection of tblModuleContent formulated as a DataView
''' of the ModuleView. They include the following columns of ModuleID, ModuleDesc,ModuleItemID,
''' ModuleItemDesc, DomainCode, LanguageCode and content. Content contents html designs per
''' moduleitem and is wrapped up for ModuleItemsview, which represents columns for toolbar
''' for a page such as contents.aspx
''' In short order of table triangle, Module which stands for part of webdesign for a page
''' is mainly categorized and wrapped by ResxRow in current table. multiple of moduleitems
''' is included in tblmodule. tblModuleitem includes one column  and tblModuleContent
''' portrayed by Module is used for the content contents for each moduleitem and each
''' moduleItem is used for each contentcontent (Page_content).
''' Now in order to compensate that the moduleitemview is used for columns in toolbar, the
''' Moduleview doubles up its capacity it fully used for the all modulitems including columns
''' plus contents content rows of collectionview of modulecontent
''' </summary>
Public Class ModuleContentView
    Inherits DataView

    '#################################################################
    '# Column names
    '#################################################################
    ' Table name
    Public Const tblModuleView As String = "tblModuleView"

    ' Columns
    Public Const colModuleID As String = "ModuleID"
    Public Const colModuleDesc As String = "ModuleDesc"
    Public Const colModuleItemID As String = "ModuleItemID"
    Public Const colModuleItemDesc As String = "ModuleItemDesc"
    ''' <summary>
    ''' The names LanguageCode, DomainCode and ModuleID are also written literally in the
    ''' UpdateFilter strings. Renaming one of these constants means changing those strings too.
    ''' </summary>
    Public Const colLanguageCode As String = "LanguageCode"
    Public Const colDomainCode As String = "DomainCode"
    Public Const colContent As String = "Content"

    ''' <summary>
    ''' WithEvents lets edits made to the copied table be pushed back into tblModuleContent through
    ''' RowChanged.
    ''' </summary>
    Private WithEvents _SourceTable As DataTable

    '#################################################################
    '# Language: When this object is null, the filter is disabled.
    '# MutableLanguageKeeperID] int NOT NULL ,
    '#	[LanguageCode] int NULL
    '#################################################################
    Private _Language As Language

    ''' <summary>
    ''' Setting the language rebuilds the filter at once. Nothing removes the language condition.
    ''' </summary>
    Public Property Language() As Language
        Get
            Return _Language
        End Get
        Set(ByVal Value As Language)
            _Language = Value
            UpdateFilter()
        End Set
    End Property

    '
    '#################################################################
    '# Locale: When this object is null, this filter is disabled
    '# tblLocale
    '# 	[DomainCode] int NOT NULL ,
    '#################################################################
    Private _WebDomain As WebDomain
    Public Property WebDomain() As WebDomain
        Get
            Return _WebDomain
        End Get
        Set(ByVal Value As WebDomain)
            ' Nothing removes the domain condition from the filter.
            If Value Is Nothing Then
                _WebDomain = Nothing
                UpdateFilter()
                Return
            ElseIf TypeOf Value Is WebDomain Then
                _WebDomain = Value
                UpdateFilter()
                Return
            End If
        End Set
    End Property

    Private _ModuleTemplate As ModuleTemplate
    Public Property ModuleTemplate() As ModuleTemplate
        Get
            Return _ModuleTemplate
        End Get
        Set(ByVal Value As ModuleTemplate)
            If Value Is Nothing Then
                _ModuleTemplate = Nothing
                UpdateFilter()
                Return
            ElseIf TypeOf Value Is ModuleTemplate Then
                _ModuleTemplate = Value
                UpdateFilter()
                Return
            End If
        End Set
    End Property

    ''' <summary>
    ''' Counts only the rows that pass the current RowFilter.
    ''' </summary>
    Public ReadOnly Property DataCount() As Integer
        Get
            Return Count
        End Get
    End Property

    Private ReadOnly Property MyContent() As ContentDataSet
        Get
            Return _Content
        End Get
    End Property

    Private _Content As ContentDataSet

    ''' <summary>
    ''' The view runs on a separate table copied from tblModuleContent. Rows added to the dataset
    ''' afterwards do not appear here. AllowEdit keeps its DataView default of True unless the
    ''' caller changes it.
    ''' </summary>
    Friend Sub New(ByVal Content As ContentDataSet)
        _Content = Content
        ' _SourceTable is assigned only after the copy is filled, so filling the copy raises no
        ' RowChanged and writes nothing back.
        _SourceTable = GetModuleContentViewTable()
        Table = _SourceTable
        AllowDelete = False
        AllowNew = False
    End Sub

    ''' <summary>
    ''' ModuleID, ModuleDesc, ModuleItemDesc and Content have no DataType and so hold strings.
    ''' Sorting on ModuleID is therefore textual, with "10" placed before "9". ModuleItemID is
    ''' Int64, while DomainCode and LanguageCode are Int32.
    ''' </summary>
    Private Function GetModuleContentViewTable() As DataTable
        Dim col As DataColumn
        Dim NewTable As DataTable = New DataTable(tblModuleView)

        col = New DataColumn(colModuleID)
        NewTable.Columns.Add(col)

        col = New DataColumn(colModuleDesc)
        NewTable.Columns.Add(col)

        col = New DataColumn(colModuleItemID)
        col.DataType = Type.GetType("System.Int64")
        NewTable.Columns.Add(col)

        col = New DataColumn(colModuleItemDesc)
        NewTable.Columns.Add(col)

        col = New DataColumn(colDomainCode)
        col.DataType = Type.GetType("System.Int32")
        NewTable.Columns.Add(col)

        col = New DataColumn(colLanguageCode)
        col.DataType = Type.GetType("System.Int32")
        NewTable.Columns.Add(col)


        col = New DataColumn(colContent)
        NewTable.Columns.Add(col)

        Dim aRow As System.Data.DataRow
        Dim aContent As ContentDataSet.tblModuleContentRow
        For Each aContent In MyContent.tblModuleContent.Rows
            aRow = NewTable.NewRow
            aRow(colModuleID) = aContent.ModuleID
            ' The module name is taken through the content's parent item and its module. A content
            ' row with no parent item throws NullReferenceException.
            aRow(colModuleDesc) = aContent.tblModuleItemRowParent.tblModuleRow.ModuleName
            aRow(colModuleItemID) = aContent.tblModuleItemRowParent.ModuleItemID
            aRow(colModuleItemDesc) = aContent.tblModuleItemRowParent.Description
            aRow(colDomainCode) = aContent.DomainCode
            aRow(colLanguageCode) = aContent.LanguageCode
            aRow(colContent) = aContent.Content
            NewTable.Rows.Add(aRow)
        Next
        Return NewTable
    End Function

    '#################################################################
    '# Create a new ModuleContent from a DataRowView
    '#################################################################
    Public Function GetModuleContent(ByVal DataBoundItem As Object) As ModuleContent
        If TypeOf DataBoundItem Is DataRowView Then
            Dim aRow As System.Data.DataRow = CType(DataBoundItem, System.Data.DataRowView).Row
            ' Keys read back from the copy are narrowed with CShort. A ModuleItemID of 40000
            ' throws OverflowException. The method returns Nothing for a non-DataRowView or when
            ' no source row matches.
            Dim aModuleContent As ModuleContent = GetModuleContent(CType(aRow(colLanguageCode), LanguageCode), CShort(aRow(colDomainCode)), CShort(aRow(colModuleID)), CShort(aRow(colModuleItemID)))
            Return aModuleContent
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Linear scan over every content row for the full four-part key. The first match wins, and
    ''' Nothing is returned when none matches.
    ''' </summary>
    Private Function GetModuleContent(ByVal LanguageCode As LanguageCode, ByVal DomainCode As Short, ByVal ModuleID As Short, ByVal ModuleItemID As Short) As ModuleContent
        Dim aRes As ContentDataSet.tblModuleContentRow
        For Each aRes In MyContent.tblModuleContent
            If aRes.LanguageCode = LanguageCode And aRes.DomainCode = DomainCode And aRes.ModuleID = ModuleID And aRes.ModuleItemID = ModuleItemID Then
                Return New ModuleContent(aRes)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Each non-Nothing criterion adds one AND condition, and with all three Nothing every row is
    ''' shown. For example, module 3, domain 2 and language code 1 give "ModuleID=3 AND DomainCode
    ''' =2 AND LanguageCode =1". The language is written as its integer value.
    ''' </summary>
    Public Sub UpdateFilter()
        If ModuleTemplate Is Nothing Then
            If WebDomain Is Nothing Then
                If Language Is Nothing Then
                    RowFilter = String.Empty
                Else
                    RowFilter = "LanguageCode =" & CInt(Language.LanguageCode)
                End If
            Else
                If Language Is Nothing Then
                    RowFilter = "DomainCode =" & WebDomain.DomainCode
                Else
                    RowFilter = "DomainCode =" & WebDomain.DomainCode & " AND LanguageCode =" & CInt(Language.LanguageCode)
                End If
            End If
        Else
            If WebDomain Is Nothing Then
                If Language Is Nothing Then
                    RowFilter = "ModuleID=" & ModuleTemplate.ModuleID
                Else
                    RowFilter = "ModuleID=" & ModuleTemplate.ModuleID & " AND LanguageCode =" & CInt(Language.LanguageCode)
                End If
            Else
                If Language Is Nothing Then
                    RowFilter = "ModuleID=" & ModuleTemplate.ModuleID & " AND DomainCode =" & WebDomain.DomainCode
                Else
                    RowFilter = "ModuleID=" & ModuleTemplate.ModuleID & " AND DomainCode =" & WebDomain.DomainCode & " AND LanguageCode =" & CInt(Language.LanguageCode)
                End If
            End If
        End If
    End Sub

    '#################################################################
    '# Change notification.
    '#################################################################
    Public Event ContentRowChanged()

    ''' <summary>
    ''' Every row change in the copied table, including edits made through this view, is written
    ''' back to tblModuleContent. Only after that write is ContentRowChanged raised. ModuleID is
    ''' converted from its string form to Short, so values above 32767 overflow.
    ''' </summary>
    Private Sub _SourceTable_RowChanged(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles _SourceTable.RowChanged
        Dim ModuleContent As ContentDataSet.tblModuleContentRow = SetModuleContent(CType(e.Row(colModuleID), Short), CType(e.Row(colModuleItemID), Short), CType(e.Row(colLanguageCode), Short), CType(e.Row(colDomainCode), Short), CType(e.Row(colContent), String))
        RaiseEvent ContentRowChanged()
    End Sub

    ' Modify our set of descriptions to reflect a change in table data
    Friend Function SetModuleContent(ByVal ModuleID As Short, ByVal ModuleItemID As Short, ByVal LanguageCode As Integer, ByVal DomainCode As Integer, ByVal Content As String) As ContentDataSet.tblModuleContentRow
        'If there is no record for this Module or Moduleitem in DB.
        ' Then make the new one and register. So it needs to be checked. 
        ' query at the beginning at calling method and it can be checked with 
        '  if else then instantiate or instantiate right away
        'Language and domain are used as foreign keys
        Dim aDomainLang As DataRow() = MyContent.tblModuleContent.Select("LanguageCode=" & LanguageCode & " AND DomainCode=" & DomainCode)
        ' Select first narrows to the language and domain, and the loop then matches module and
        ' item. Only the first match is overwritten and returned.
        Dim aModuleContent As ContentDataSet.tblModuleContentRow
        Dim i As Integer
        For i = 0 To aDomainLang.Length - 1
            aModuleContent = aDomainLang(i)
            If aModuleContent.LanguageCode = LanguageCode And aModuleContent.DomainCode = DomainCode And aModuleContent.ModuleID = ModuleID And aModuleContent.ModuleItemID = ModuleItemID Then
                aModuleContent.Content = Content
                Return aModuleContent
            End If
        Next
        ' With no existing row, a new one is added to tblModuleContent. It does not enter this
        ' view's copied table, so it only shows in a view created later.
        aModuleContent = MyContent.tblModuleContent.NewtblModuleContentRow
        aModuleContent.ModuleID = ModuleID
        aModuleContent.ModuleItemID = ModuleItemID
        ' The codes arrive as Integer. Values outside -32768 to 32767 throw OverflowException
        ' here.
        aModuleContent.DomainCode = CShort(DomainCode)
        aModuleContent.LanguageCode = CShort(LanguageCode)
        aModuleContent.Content = Content

        MyContent.tblModuleContent.Rows.Add(aModuleContent)
        Return aModuleContent
    End Function
End Class
