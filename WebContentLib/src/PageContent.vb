' Wraps one tblPageContentRow, the text of a page for one language and domain, for editing. Page
' identity, name and description are read through the parent tblPageRow relation and cannot be set
' here. Both constructors wrap the language from the parent tblLanguageRow. Setters write only
' when the value differs, and columns that allow null read as an empty string.
Imports WebContentDBLib

Public Class PageContent

    Private _Row As ContentDataSet.tblPageContentRow
    Private _Lang As Language


    ''' <summary>
    ''' Needs the content row to have a parent page row; the same holds for PageName and
    ''' Description.
    ''' </summary>
    Public ReadOnly Property PageID() As Integer
        Get
            Return _Row.tblPageRow.PageID
        End Get
    End Property

    Public ReadOnly Property PageName() As String
        Get
            Return _Row.tblPageRow.PageName
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return _Row.tblPageRow.Description
        End Get
    End Property

    Public ReadOnly Property Language() As Language
        Get
            Return _Lang
        End Get
    End Property

    Public ReadOnly Property DomainCode() As Integer
        Get
            Return _Row.DomainCode
        End Get
    End Property

    ''' <summary>
    ''' Not the same as Description above: this is the content row's own description column, while
    ''' Description comes from the page row.
    ''' </summary>
    Public Property PageContentDescription() As String
        Get
            Return _Row.Description
        End Get
        Set(ByVal Value As String)
            If _Row.Description <> Value Then
                _Row.Description = Value
            End If
        End Set
    End Property

    Public Property PageTitle() As String
        Get
            Return _Row.PageTitle
        End Get
        Set(ByVal Value As String)
            If _Row.PageTitle <> Value Then
                _Row.PageTitle = Value
            End If
        End Set
    End Property
    Public Property MetaKeywords() As String
        Get
            Return _Row.MetaKeywords
        End Get
        Set(ByVal Value As String)
            If _Row.MetaKeywords <> Value Then
                _Row.MetaKeywords = Value
            End If
        End Set
    End Property
    Public Property HeaderDescription() As String
        Get
            Return _Row.HeaderDescription
        End Get
        Set(ByVal Value As String)
            If _Row.HeaderDescription <> Value Then
                _Row.HeaderDescription = Value
            End If
        End Set
    End Property
    Public Property LinkDescription() As String
        Get
            Return _Row.LinkDescription
        End Get
        Set(ByVal Value As String)
            If _Row.LinkDescription <> Value Then
                _Row.LinkDescription = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' SEOName, PostbackURL and FooterDescription are nullable. A null reads as an empty string,
    ''' and a setter writes when the column is null or different. Assigning an empty string to a
    ''' null column therefore stores an empty string rather than keeping the null.
    ''' </summary>
    Public Property SEOName() As String
        Get
            If _Row.IsSEONameNull Then
                Return String.Empty
            Else
                Return _Row.SEOName
            End If
        End Get
        Set(ByVal Value As String)
            If _Row.IsSEONameNull OrElse _Row.SEOName <> Value Then
                _Row.SEOName = Value
            End If
        End Set
    End Property
    Public Property PostbackURL() As String
        Get
            If _Row.IsPostbackURLNull Then
                Return String.Empty
            Else : Return _Row.PostbackURL
            End If
        End Get
        Set(ByVal Value As String)
            If _Row.IsPostbackURLNull OrElse _Row.PostbackURL <> Value Then
                _Row.PostbackURL = Value
            End If
        End Set
    End Property
    Public Property FooterDescription() As String
        Get
            If _Row.IsFooterDescriptionNull Then Return String.Empty Else Return _Row.FooterDescription
        End Get
        Set(ByVal Value As String)
            If _Row.IsFooterDescriptionNull OrElse _Row.FooterDescription <> Value Then
                _Row.FooterDescription = Value
            End If
        End Set
    End Property
    Public Property MetaContent() As String
        Get
            Return _Row.MetaContent
        End Get
        Set(ByVal Value As String)
            If _Row.MetaContent <> Value Then
                _Row.MetaContent = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Accepts only a DataRowView over a tblPageContentRow; anything else, including Nothing,
    ''' throws InvalidCastException. Unlike News, the language comes straight from the parent row
    ''' rather than from a table lookup.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf (CType(DataBoundItem, DataRowView)).Row Is ContentDataSet.tblPageContentRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, ContentDataSet.tblPageContentRow)
                _Lang = New Language(_Row.tblLanguageRow)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub

    ''' <summary>
    ''' Does the same work as the public constructor for callers that already hold the typed row.
    ''' </summary>
    Friend Sub New(ByVal aRow As ContentDataSet.tblPageContentRow)
        _Row = aRow
        _Lang = New Language(_Row.tblLanguageRow)
    End Sub

End Class
