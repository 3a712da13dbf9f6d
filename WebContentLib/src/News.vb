' Wraps one tblNewsRow for editing, exposing its columns as properties and ordering items by a
' zero-padded index. A News can be built from a data-bound DataRowView, which also resolves the
' language from the global language table. It can also be built from a row directly, which leaves
' Language as Nothing.
Imports WebContentDBLib

Public Class News
    Implements IComparable
    Private _Row As ContentDataSet.tblNewsRow
    Private _Lang As Language

    Public ReadOnly Property NewsID() As Integer
        Get
            Return _Row.NewsID
        End Get
    End Property

    Public ReadOnly Property DomainCode() As Integer
        Get
            Return _Row.DomainCode
        End Get
    End Property

    Public ReadOnly Property Language() As Language
        Get
            Return _Lang
        End Get
    End Property

    Public Property NewsName() As String
        Get
            Return _Row.NewsName
        End Get
        Set(ByVal Value As String)
            ' The text setters write only when the value differs, so assigning the current text
            ' leaves the row alone.
            If _Row.NewsName <> Value Then
                _Row.NewsName = Value
            End If
        End Set
    End Property

    Public Property NewsTitle() As String
        Get
            Return _Row.NewsTitle
        End Get
        Set(ByVal Value As String)
            If _Row.NewsTitle <> Value Then
                _Row.NewsTitle = Value
            End If
        End Set
    End Property

    Public Property GreyBoxDescription() As String
        Get
            Return _Row.GreyBoxDescription
        End Get
        Set(ByVal Value As String)
            If _Row.GreyBoxDescription <> Value Then
                _Row.GreyBoxDescription = Value
            End If
        End Set
    End Property

    Public Property NewsDescription() As String
        Get
            Return _Row.NewsDescription
        End Get
        Set(ByVal Value As String)
            If _Row.NewsDescription <> Value Then
                _Row.NewsDescription = Value
            End If
        End Set
    End Property

    Public Property Status() As Boolean
        Get
            Return _Row.Status
        End Get
        Set(ByVal Value As Boolean)
            _Row.Status = Value
        End Set
    End Property

    ''' <summary>
    ''' Formats the Short index as at least four digits so that the string comparison in CompareTo
    ''' follows numeric order. For example, 7 gives "0007" and 12 gives "0012", which sort 7 first,
    ''' whereas "7" and "12" would sort 12 first. This holds only from 0 to 9999.
    ''' </summary>
    Public Property MyIndex() As String
        Get
            Return Format(_Row.Idx, "0000")
        End Get
        Set(ByVal Value As String)
            ' A non-numeric value is ignored. The check compares against the unpadded number, so
            ' assigning "0007" to an index of 7 writes 7 again. A number outside the Short range
            ' makes CType throw.
            If CStr(_Row.Idx) <> Value And IsNumeric(Value) Then _Row.Idx = CType(Value, Short)
        End Set
    End Property

    ''' <summary>
    ''' Accepts only a DataRowView over a tblNewsRow; anything else, including Nothing, throws
    ''' InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf (CType(DataBoundItem, DataRowView)).Row Is ContentDataSet.tblNewsRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, ContentDataSet.tblNewsRow)
                _Lang = GetLanguage(CType(_Row.LanguageCode, LanguageCode))
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub

    Friend Sub New(ByVal aRow As ContentDataSet.tblNewsRow)
        _Row = aRow
    End Sub

    ''' <summary>
    ''' Scans every row of the shared language table and wraps the first one whose code matches;
    ''' returns Nothing if none does.
    ''' </summary>
    Friend Function GetLanguage(ByVal LanguageCode As LanguageCode) As Language
        Dim Row As ContentDataSet.tblLanguageRow
        For Each Row In Globals.MyLanguage.tblLanguage.Select("")
            If Row.LanguageCode = LanguageCode Then
                Return New Language(Row)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Anything that is not a News, including Nothing, compares as equal.
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        If TypeOf obj Is News Then
            Dim otherNews As News = CType(obj, News)
            Return String.Compare(Me.MyIndex, otherNews.MyIndex)
        Else
            Return 0
        End If
    End Function

End Class
