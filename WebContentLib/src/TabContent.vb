' Wraps a per-language, per-domain tab content row and links it to its tab and to the matching
' content of the page that tab belongs to. Both constructors resolve the language from the shared
' language table, wrap the parent tab row, then search the page's content rows for the same
' language and domain. Page name, postback URL and SEO name are read from that page content.
' Editable fields write to the row only when changed, and CompareTo orders items by the parent
' tab's index.
Imports WebContentDBLib.ContentDataSet
Public Class TabContent
    Implements IComparable

    Private _Row As tblTabContentRow
    Private _Tab As Tab
    Private _PageContent As PageContent
    Private _Lang As Language

    Public ReadOnly Property Tab() As Tab
        Get
            Return _Tab
        End Get
    End Property

    Public ReadOnly Property PageContent() As PageContent
        Get
            Return _PageContent
        End Get
    End Property

    Public ReadOnly Property ParentPageName() As String
        Get
            ' Depends on LoadLinkPageContent having found a page content row for this language and
            ' domain; if it found none, PageContent is Nothing. The same holds for TabPostbackUrl
            ' and TabSEOName.
            Return me.PageContent.PageName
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

    Public ReadOnly Property Language() As Language
        Get
            Return _Lang
        End Get
    End Property

    Friend ReadOnly Property DomainCode() As Integer
        Get
            Return _Row.DomainCode
        End Get
    End Property

    Public Property TabName() As String
        Get
            Return _Row.TabName
        End Get
        Set(ByVal Value As String)
            If _Row.TabName <> Value Then
                _Row.TabName = Value
            End If
        End Set
    End Property

    Public Property Content() As String
        Get
            Return _Row.Content
        End Get
        Set(ByVal Value As String)
            If _Row.Content <> Value Then
                _Row.Content = Value
            End If
        End Set
    End Property

    Public Property TabImageFilePath() As String
        Get
            Return _Row.TabImageFilePath
        End Get
        Set(ByVal Value As String)
            If _Row.TabImageFilePath <> Value Then
                _Row.TabImageFilePath = Value
            End If
        End Set
    End Property

    Public Property TabImageAltTag() As String
        Get
            Return _Row.TabImageAltTag
        End Get
        Set(ByVal Value As String)
            If _Row.TabImageAltTag <> Value Then
                _Row.TabImageAltTag = Value
            End If
        End Set
    End Property

    Public ReadOnly Property TabLinkToPageID() As Integer
        Get
            ' Read from the parent tab row, so it follows that tab rather than this content row.
            Return _Row.tblTabRowParent.TabLinkToPageID
        End Get
    End Property

    Public Property ContentIncluded() As Boolean
        Get
            Return _Row.ContentIncluded
        End Get
        Set(ByVal Value As Boolean)
            If _Row.ContentIncluded <> Value Then
                _Row.ContentIncluded = Value
            End If
        End Set
    End Property

    Public ReadOnly Property TabPostbackUrl() As String
        Get
            Return Me.PageContent.PostbackURL
        End Get
    End Property

    Public ReadOnly Property TabSEOName() As String
        Get
            Return Me.PageContent.SEOName
        End Get
    End Property

    Public Property ShowTab() As Boolean
        Get
            Return _Row.ShowTab
        End Get
        Set(ByVal Value As Boolean)
            If _Row.ShowTab <> Value Then
                _Row.ShowTab = Value
            End If
        End Set
    End Property

    Public ReadOnly Property MyIndex() As String
        Get
            ' Four-digit padding makes string comparison follow tab order: Idx 3 gives "0003",
            ' which sorts before "0010".
            Return Format(_Row.tblTabRowParent.Idx, "0000")
        End Get
    End Property

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is Data.DataRowView AndAlso TypeOf CType(DataBoundItem, Data.DataRowView).Row Is tblTabContentRow Then
            _Row = CType(CType(DataBoundItem, Data.DataRowView).Row, tblTabContentRow)
            ' Order matters here. _Row must be set before DomainCode can be read, and _Lang must
            ' be set before LoadLinkPageContent, which compares against its language code.
            _Lang = GetLanguage(_Row.LanguageCode)
            _Tab = New Tab(_Row.tblTabRowParent)
            LoadLinkPageContent()
        Else
            Throw New InvalidCastException
        End If
    End Sub

    Friend Sub New(ByVal aRow As tblTabContentRow)
        _Row = aRow
        _Lang = GetLanguage(_Row.LanguageCode)
        _Tab = New Tab(_Row.tblTabRowParent)
        LoadLinkPageContent()
    End Sub

    ''' <summary>
    ''' Select with an empty filter returns every row of the shared language table. The loop wraps
    ''' the first row whose code matches, or returns Nothing when none does.
    ''' </summary>
    Private Function GetLanguage(ByVal LanguageCode As LanguageCode) As Language
        Dim Rows() As Data.DataRow = Globals.MyLanguage.tblLanguage.Select("")
        Dim aRow As WebContentDBLib.ContentDataSet.tblLanguageRow
        Dim i As Integer
        For i = 0 To Rows.Length - 1
            aRow = CType(Rows(i), WebContentDBLib.ContentDataSet.tblLanguageRow)
            If aRow.LanguageCode = LanguageCode Then
                Return New Language(aRow)
            End If
        Next
        Return Nothing
    End Function

    Private Sub LoadLinkPageContent()
        Dim aRow As tblPageContentRow
        ' Goes from this row to its tab row, then to that tab's page row and the page's content
        ' rows. Every match overwrites _PageContent, so the last matching row wins.
        For Each aRow In _Row.tblTabRowParent.tblPageRow.GettblPageContentRows
            If aRow.LanguageCode = _Lang.LanguageCode And DomainCode = aRow.DomainCode Then
                _PageContent = New PageContent(aRow)
            End If
        Next
    End Sub


    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        If TypeOf obj Is TabContent Then
            Dim other As TabContent = CType(obj, TabContent)
            Return String.Compare(Me.MyIndex, other.MyIndex)
        Else
            ' Objects of another type, Nothing included, compare as equal.
            Return 0
        End If
    End Function
End Class
