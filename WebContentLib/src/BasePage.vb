''' <summary>
''' Wraps one page row of the content dataset and serves its title, meta data and descriptions for a
''' chosen language and domain. Each of these values is found by scanning the page's content rows
''' for the first one whose page ID, language and domain all match. Nothing is cached, so each
''' property read repeats the scan. Changing LanguageCode therefore affects the next read. When no
''' content row matches, the string properties return a marker naming the page and item instead of
''' Nothing, so callers always receive text.
''' </summary>
Public Class BasePage
    Implements IComparable
#Region " Private Variables "
    Private _Row As WebContentDBLib.ContentDataSet.tblPageRow
    Private _Lang As LanguageCode
    Private _DomainCode As Integer
#End Region

#Region " Properties "
    Public ReadOnly Property PageName() As String
        Get
            Return _Row.PageName
        End Get
    End Property

    Friend ReadOnly Property PageID() As Integer
        Get
            Return _Row.PageID
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return _Row.Description
        End Get
    End Property

    Public ReadOnly Property PageTitle() As String
        Get
            Return GetPageTitle()
        End Get
    End Property

    Public ReadOnly Property MetaKeywords() As String
        Get
            Return GetMetaKeywords()
        End Get
    End Property

    Public ReadOnly Property MetaContent() As String
        Get
            Return GetMetaContent()
        End Get
    End Property

    Public ReadOnly Property HeaderDescription() As String
        Get
            ' GetMyContent runs once for the test and again on the next line, so the content rows
            ' are scanned twice per read; with no match and PageID 5 the result is
            ' "=Page:5|Item:HeaderDescription =".
            If GetMyContent Is Nothing Then Return "=Page:" & PageID & "|Item:HeaderDescription ="

            Return GetMyContent.HeaderDescription
        End Get
    End Property

    Public ReadOnly Property LinkDescription() As String
        Get
            If GetMyContent Is Nothing Then Return "=Page:" & PageID & "|Item:LinkDescription ="

            Return GetMyContent.LinkDescription
        End Get
    End Property

    Public ReadOnly Property PostbackURL() As String
        Get
            If GetMyContent Is Nothing Then Return "=Page:" & PageID & "|Item:PostbackURL ="

            Return GetMyContent.PostbackURL
        End Get
    End Property

    ''' <summary>
    ''' No content row is kept between reads, so a new language applies to the very next property
    ''' access.
    ''' </summary>
    Public Property LanguageCode() As LanguageCode
        Get
            Return _Lang
        End Get
        Set(ByVal Value As LanguageCode)
            _Lang = Value
        End Set
    End Property

    Private ReadOnly Property DomainCode() As Integer
        Get
            Return _DomainCode
        End Get
    End Property

#End Region

#Region " Constructors "
    Friend Sub New(ByVal aRow As WebContentDBLib.ContentDataSet.tblPageRow, _
                   ByVal Lang As LanguageCode, ByVal DomainCode As Integer)
        _Row = aRow
        _Lang = Lang
        _DomainCode = DomainCode
    End Sub
#End Region

#Region " Private Functions "
    ''' <summary>
    ''' Scans only the content rows linked to this page row and returns the title of the first one
    ''' matching page ID, language and domain; for PageID 5 with no match the result is
    ''' "=Page:5|Item:PageTitle =".
    ''' </summary>
    Private Function GetPageTitle() As String
        Dim aRow As WebContentDBLib.ContentDataSet.tblPageContentRow
        For Each aRow In _Row.GettblPageContentRows
            If aRow.PageID = PageID And _
                aRow.LanguageCode = CInt(LanguageCode) And _
                DomainCode = aRow.DomainCode Then
                Return aRow.PageTitle
            End If
        Next
        Return "=Page:" & PageID & "|Item:PageTitle" & " ="
    End Function
    ''' <summary>
    ''' Uses the same filter as the other lookups but returns the row itself, or Nothing when no row
    ''' matches, which the description properties test before reading its fields.
    ''' </summary>
    Private Function GetMyContent() As WebContentDBLib.ContentDataSet.tblPageContentRow
        Dim aRow As WebContentDBLib.ContentDataSet.tblPageContentRow
        For Each aRow In _Row.GettblPageContentRows
            If aRow.PageID = PageID And _
                aRow.LanguageCode = CInt(LanguageCode) And _
                DomainCode = aRow.DomainCode Then
                Return aRow
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Same scan as GetPageTitle, returning the keywords column or a "MetaKeywords" marker when no
    ''' row matches.
    ''' </summary>
    Private Function GetMetaKeywords() As String
        Dim aRow As WebContentDBLib.ContentDataSet.tblPageContentRow
        For Each aRow In _Row.GettblPageContentRows
            If aRow.PageID = PageID And _
                aRow.LanguageCode = CInt(LanguageCode) And _
                DomainCode = aRow.DomainCode Then
                Return aRow.MetaKeywords
            End If
        Next
        Return "=Page:" & PageID & "|Item:MetaKeywords" & " ="
    End Function

    Private Function GetMetaContent() As String
        Dim aRow As WebContentDBLib.ContentDataSet.tblPageContentRow
        For Each aRow In _Row.GettblPageContentRows
            If aRow.PageID = PageID And _
                aRow.LanguageCode = CInt(LanguageCode) And _
                DomainCode = aRow.DomainCode Then
                Return aRow.MetaContent
            End If
        Next
        Return "=Page:" & PageID & "|Item:MetaContent" & " ="
    End Function
#End Region

#Region " IComparable "
    ''' <summary>
    ''' Anything that is not a BasePage, including Nothing, compares as equal (0); pages otherwise
    ''' sort by PageName.
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        If TypeOf obj Is BasePage Then
            Dim b As BasePage = obj
            Return String.Compare(Me.PageName, b.PageName)
        Else
            Return 0
        End If
    End Function
#End Region

End Class
