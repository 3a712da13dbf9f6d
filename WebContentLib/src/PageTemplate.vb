' Wraps one tblPageRow, a page definition, and hands out read-only views of its related content
' and tab rows from the same ContentDataSet. Templates sort by page name.
Imports WebContentDBLib

Public Class PageTemplate
    Implements IComparable

    Private _Row As ContentDataSet.tblPageRow

    Public Property PageName() As String
        Get
            Return _Row.PageName
        End Get
        Set(ByVal Value As String)
            If _Row.PageName <> Value Then
                _Row.PageName = Value
            End If
        End Set
    End Property

    Public ReadOnly Property PageID() As Integer
        Get
            Return _Row.PageID
        End Get
    End Property

    Public Property Description() As String
        Get
            Return _Row.Description
        End Get
        Set(ByVal Value As String)
            If _Row.Description <> Value Then
                _Row.Description = Value
            End If

        End Set
    End Property

    ''' <summary>
    ''' The row must belong to a ContentDataSet, since both view builders query sibling tables
    ''' through it.
    ''' </summary>
    Private ReadOnly Property MyContentDataSet() As ContentDataSet
        Get
            Return _Row.Table.DataSet
        End Get
    End Property

    Friend Sub New(ByVal aRow As ContentDataSet.tblPageRow)
        _Row = aRow
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf (CType(DataBoundItem, DataRowView)).Row Is ContentDataSet.tblPageRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, ContentDataSet.tblPageRow)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub

    ''' <summary>
    ''' Filters the page content table by this page, language and domain, writing the language enum
    ''' as its integer. For PageID 5, language 2 and domain 3, the filter is "PageID=5 AND
    ''' LanguageCode=2 AND DomainCode=3". The view stays live, so matching rows added later appear
    ''' in it, but callers cannot add, edit or delete through it.
    ''' </summary>
    Public Function GetAllPageContents(ByVal Language As Language, ByVal MyDomain As WebDomain) As DataView
        Dim dv As New DataView(MyContentDataSet.tblPageContent)
        dv.AllowNew = False
        dv.AllowEdit = False
        dv.AllowDelete = False
        dv.RowFilter = "PageID=" & PageID & " AND LanguageCode=" & CType(Language.LanguageCode, Integer) & " AND DomainCode=" & MyDomain.DomainCode
        Return dv
    End Function

    ''' <summary>
    ''' Same kind of read-only, live view over the tab table, filtered by page alone.
    ''' </summary>
    Public Function GetAllTab() As DataView
        Dim dv As New DataView(MyContentDataSet.tblTab)
        dv.AllowNew = False
        dv.AllowEdit = False
        dv.AllowDelete = False
        dv.RowFilter = "PageID=" & PageID
        Return dv
    End Function

    ''' <summary>
    ''' Plain string comparison of page names; anything not a PageTemplate compares as equal.
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        If TypeOf obj Is PageTemplate Then
            Dim Page As PageTemplate = CType(obj, PageTemplate)
            Return String.Compare(Me.PageName, Page.PageName)
        Else
            Return 0
        End If
    End Function

End Class
