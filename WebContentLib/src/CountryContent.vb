' Presents one country's localized page content row to data-bound editors, reading and writing its
' text fields straight through to the typed row it wraps. Each instance is built from a
' DataRowView and resolves its Language once, at construction, from the shared language list. The
' country's display order per language lives in separate order rows reached through the parent
' country row, and MyIndex finds, updates or creates that row.
Imports WebContentDBLib.LocationDataSet.tblCountryContentRow
Imports WebContentDBLib.LocationDataSet
Public Class CountryContent
    Private _country As Country
    Private _Row As tblCountryContentRow
    Private _Lang As Language

    Public Property Content() As String
        Get
            Return _Row.Content
        End Get
        Set(ByVal Value As String)
            ' Comparing first keeps an unchanged value from marking the row Modified; the other
            ' text setters follow the same pattern.
            If _Row.Content <> Value Then _Row.Content = Value
        End Set
    End Property

    Public Property PageTitle() As String
        Get
            Return _Row.PageTitle
        End Get
        Set(ByVal Value As String)
            If _Row.PageTitle <> Value Then _Row.PageTitle = Value
        End Set
    End Property

    Public Property MetaKeywords() As String
        Get
            Return _Row.MetaKeywords
        End Get
        Set(ByVal Value As String)
            If _Row.MetaKeywords <> Value Then _Row.MetaKeywords = Value
        End Set
    End Property

    Public Property MetaContent() As String
        Get
            Return _Row.MetaContent
        End Get
        Set(ByVal Value As String)
            If _Row.MetaContent <> Value Then _Row.MetaContent = Value
        End Set
    End Property

    Public Property LinkDescription() As String
        Get
            Return _Row.LinkDescription
        End Get
        Set(ByVal Value As String)
            If _Row.LinkDescription <> Value Then _Row.LinkDescription = Value
        End Set
    End Property

    Public Property AltTag() As String
        Get
            ' A typed row throws when a null column is read directly, so the null check comes
            ' first and a null AltTag is shown as an empty string.
            If _Row.IsAltTagNull Then
                Return String.Empty
            Else
                Return _Row.AltTag
                End If
        End Get
        Set(ByVal Value As String)
            ' OrElse skips the comparison while the column is null, so assigning any value, even
            ' an empty one, fills a null column.
            If _Row.IsAltTagNull OrElse _Row.AltTag <> Value Then _Row.AltTag = Value
        End Set
    End Property

    Public Property TitleTag() As String
        Get
            If _Row.IsTitleTagNull Then
                Return String.Empty
            Else
                Return _Row.TitleTag
                End If
        End Get
        Set(ByVal Value As String)
            If _Row.IsTitleTagNull OrElse _Row.TitleTag <> Value Then _Row.TitleTag = Value
        End Set
    End Property

    Public ReadOnly Property CountryCode() As String
        Get
            Return _Row.tblCountryRow.CountryCode
        End Get
    End Property

    Public Property CountryName() As String
        Get
            Return _Row.CountryName
        End Get
        Set(ByVal Value As String)
            If _Row.CountryName <> Value Then _Row.CountryName = value
        End Set
    End Property

    Public ReadOnly Property CountryCount() As Integer
        Get
            ' Counts every row in the parent country table, whether or not it has content in this
            ' language.
            Return _Row.tblCountryRow.Table.Rows.Count
        End Get
    End Property

    Private ReadOnly Property MyIndexRow() As tblCountryOrderRow
        Get
            ' Scans the order rows of the parent country and returns the first one for this
            ' country and language, or Nothing; the scan runs again on each access.
            For Each arow As tblCountryOrderRow In _Row.tblCountryRow.GettblCountryOrderRows
                If arow.CountryCode = CountryCode And Language.LanguageCode = arow.LanguageCode Then
                    Return arow
                End If
            Next
            Return Nothing
        End Get
    End Property

    Public Property MyIndex() As Integer
        Get
            If Not MyIndexRow Is Nothing Then
                Return MyIndexRow.idx
            Else
                ' -1 means no order row exists yet for this country and language.
                Return -1
            End If
        End Get
        Set(ByVal Value As Integer)
            If Not MyIndexRow Is Nothing Then
                MyIndexRow.idx = CType(Value, Short)
            Else
                ' With no order row yet, a new one is added under the parent country for this
                ' language; values outside the Short range fail the narrowing conversion.
                CType(_Row.Table.DataSet, WebContentDBLib.LocationDataSet).tblCountryOrder.AddtblCountryOrderRow(_Row.tblCountryRow, CType(Language.LanguageCode, Short), CType(Value, Short))
            End If
        End Set
    End Property
    Public ReadOnly Property Language() As Language
        Get
            Return _Lang
        End Get
    End Property

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is tblCountryContentRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, tblCountryContentRow)
                ' If the code is absent from the language list, _Lang stays Nothing.
                _Lang = GetLanguage(CType(_Row.LanguageCode, LanguageCode))
                Exit Sub
            End If
        End If
        Throw New InvalidCastException
    End Sub

    Friend Function GetLanguage(ByVal LanguageCode As LanguageCode) As Language
        ' Select("") returns all rows, so this is a linear scan; each match returns a fresh
        ' Language wrapper, and no match returns Nothing.
        For Each r As WebContentDBLib.ContentDataSet.tblLanguageRow In Globals.MyLanguage.tblLanguage.Select("")
            If r.LanguageCode = CType(LanguageCode, Integer) Then Return New Language(r)
        Next
        Return Nothing
    End Function
End Class
