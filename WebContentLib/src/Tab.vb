' Wraps a tab row of the content data set, exposing its IDs and its editable description, link
' target, position and status, each written only when changed. From a tab it finds its language-
' and domain-specific content, either as one TabContent or as a read-only DataView. It can also
' mark the row deleted.
Imports WebContentDBLib.ContentDataSet

Public Class Tab
    Private _Row As tblTabRow
    Private _ParentPage As PageTemplate

    Public ReadOnly Property ParentPage() As PageTemplate
        Get
            Return _ParentPage
        End Get
    End Property

    Public ReadOnly Property TabID() As Integer
        Get
            Return _Row.TabID
        End Get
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

    Public Property TabLinkToPageID() As Integer
        Get
            Return _Row.TabLinkToPageID
        End Get
        Set(ByVal Value As Integer)
            If _Row.TabLinkToPageID <> Value Then
                _Row.TabLinkToPageID = Value
            End If
        End Set
    End Property

    <System.ComponentModel.Browsable(True)> _
    Public Property MyIndex() As Integer
        Get
            Return _Row.Idx
        End Get
        Set(ByVal Value As Integer)
            If _Row.Idx <> Value Then
                _Row.Idx = Value
            End If
        End Set
    End Property

    Public Property Status() As Boolean
        Get
            Return _Row.Status
        End Get
        Set(ByVal Value As Boolean)
            If _Row.Status <> Value Then
                _Row.Status = Value
            End If
        End Set
    End Property

    Private ReadOnly Property MyContentDataSet() As WebContentDBLib.ContentDataSet
        Get
            ' Reaches the typed content data set through the table that owns this row, so
            ' GetAllTabContents can query the full tblTabContent table.
            Return CType(_Row.Table.DataSet, WebContentDBLib.ContentDataSet)
        End Get
    End Property

    Friend Sub New(ByVal aRow As tblTabRow)
        _Row = aRow
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is Data.DataRowView AndAlso TypeOf CType(DataBoundItem, Data.DataRowView).Row Is tblTabRow Then
            _Row = CType(CType(DataBoundItem, Data.DataRowView).Row, tblTabRow)
            ' ParentPage is filled only on this path; a Tab made by the Friend constructor returns
            ' Nothing for it.
            _ParentPage = New PageTemplate(_Row.tblPageRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

    Public Function GetMyTabContent(ByVal Lang As LanguageCode, ByVal DomainCode As Integer) As TabContent
        Dim aRow As tblTabContentRow
        ' Walks the content rows related to this tab and returns a wrapper for the first row whose
        ' language and domain both match, or Nothing when none does.
        For Each aRow In _Row.GettblTabContentRows
            If aRow.LanguageCode = Lang And DomainCode = aRow.DomainCode Then
                Return New TabContent(aRow)
            End If
        Next
        Return Nothing
    End Function

    Public Function GetAllTabContents(ByVal Lang As LanguageCode, ByVal DomainCode As integer) As Data.DataView
        Dim aView As New Data.DataView(Me.MyContentDataSet.tblTabContent)
        ' The view is read-only for binding: rows cannot be added, edited or deleted through it.
        aView.AllowNew = False
        aView.AllowEdit = False
        aView.AllowDelete = False
        ' Filters on this tab's PageID, so rows from every tab of that page in the given language
        ' and domain are included. For example, PageID 5, language code 1 and DomainCode 2 give
        ' "PageID=5 AND LanguageCode=1 AND DomainCode=2".
        aView.RowFilter = "PageID=" & PageID & " AND LanguageCode=" & Lang & " AND DomainCode=" & DomainCode
        Return aView
    End Function

    Public Sub Delete()
        If _Row.RowState <> DataRowState.Deleted Then
            _Row.Delete()
        End If
    End Sub
End Class
