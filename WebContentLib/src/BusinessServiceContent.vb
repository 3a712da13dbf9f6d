' Exposes one language-specific content row of a business service. Title, text and alt tag are
' read and written on that row, while the image file name and index come from its parent
' business-service row. The DataBoundItem constructor also resolves the row's language through
' GetLanguage and wraps the parent row in a new BusinessService. The Friend constructor sets only
' the row, leaving Language and BusinessService as Nothing. Sorting runs through CompareTo on the
' padded parent index.
Imports WebContentDBLib.BusinessServiceDataSet

Public Class BusinessServiceContent
    Implements IComparable

#Region " Private Members "
    Private _Row As tblBusinessServiceContentRow
    Private _Lang As Language
    Private _BusinessService As BusinessService
#End Region

#Region " Properties "
    Public Property Content() As String
        Get
            Return _Row.Content
        End Get
        Set(ByVal Value As String)
            If _Row.Content <> Value Then _
                    _Row.Content = Value
        End Set
    End Property

    <ComponentModel.Browsable(True)> _
    Public Shadows ReadOnly Property MyIndex() As String
        Get
            ' The parent's Idx is padded to four digits, e.g. 7 gives "0007" and 12 gives "0012",
            ' so the string comparison in CompareTo follows numeric order for indexes 0 to 9999;
            ' 10000 becomes "10000" and sorts before "9999".
            Return Format(_Row.tblBusinessServiceRow.Idx, "0000")
        End Get
    End Property

    Public Property Title() As String
        Get
            Return _Row.Title
        End Get
        Set(ByVal Value As String)
            If _Row.Title <> Value Then _
                    _Row.Title = Value
        End Set
    End Property

    Friend ReadOnly Property DomainCode() As Integer
        Get
            Return _Row.DomainCode
        End Get
    End Property

    Public Property ImageAltTag() As String
        Get
            Return _Row.ImageAltTag
        End Get
        Set(ByVal Value As String)
            If _Row.ImageAltTag <> Value Then _
                    _Row.ImageAltTag = Value
        End Set
    End Property

    Public ReadOnly Property ImageFileName() As String
        Get
            Return _Row.tblBusinessServiceRow.ImageFileName
        End Get
    End Property

    Public ReadOnly Property Language() As Language
        Get
            Return _Lang
        End Get
    End Property

    Public ReadOnly Property BusinessService() As BusinessService
        Get
            Return _BusinessService
        End Get
    End Property

#End Region

#Region " Constructor "
    Friend Sub New(ByVal aRow As tblBusinessServiceContentRow)
        _Row = aRow
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        ' Only a DataRowView whose Row is a tblBusinessServiceContentRow is accepted; any other
        ' object, or Nothing, throws InvalidCastException.
        If TypeOf DataBoundItem Is DataRowView AndAlso _
            TypeOf CType(DataBoundItem, DataRowView).Row Is tblBusinessServiceContentRow Then
            _Row = CType(CType(DataBoundItem, DataRowView).Row, tblBusinessServiceContentRow)
            _Lang = GetLanguage(CType(_Row.LanguageCode, LanguageCode))
            _BusinessService = New BusinessService(_Row.tblBusinessServiceRow)
        Else
            Throw New InvalidCastException()
        End If
    End Sub
#End Region

#Region " Public Function "
    ''' <summary>
    ''' Scans the rows returned from MyLanguage.tblLanguage and wraps the first whose code equals
    ''' the given one; Nothing is returned when no language row matches.
    ''' </summary>
    Friend Function GetLanguage(ByVal LanguageCode As LanguageCode) As Language
        Dim aRow As WebContentDBLib.ContentDataSet.tblLanguageRow
        Dim anArr() As System.Data.DataRow = MyLanguage.tblLanguage.Select("")
        For Each aRow In anArr
            If aRow.LanguageCode = CInt(LanguageCode) Then Return New Language(aRow)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Objects that are not BusinessServiceContent compare as equal (0).
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        If TypeOf obj Is BusinessServiceContent Then
            Dim b As BusinessServiceContent = obj
            Return String.Compare(Me.MyIndex, b.MyIndex)
        Else
            Return 0
        End If
    End Function

    Public Sub Delete()
        If _Row.RowState <> DataRowState.Deleted Then _Row.Delete()
    End Sub
#End Region

End Class
