' Two wrappers over rows of the smart-office data set. SmartOffice edits a product row (name,
' index, image file and optional service ID) and can mark the row deleted. SmartOfficeContent
' edits a per-language text row for a product. When built from a bound grid item, it also resolves
' its Language by scanning the shared language table and wraps its parent product row. Every
' setter writes to the row only when the value differs. The data-bound constructors reject
' anything but a DataRowView over the expected row type.
Imports WebContentDBLib.SmartOfficeDataSet

Public Class SmartOffice
    Private _Row As tblSmartOfficeRow

    Public ReadOnly Property SOProductID() As Integer
        Get
            Return _Row.SOProductID
        End Get
    End Property

    Public Property ProductName() As String
        Get
            Return _Row.ProductName
        End Get
        Set(ByVal Value As String)
            If _Row.ProductName <> Value Then _Row.ProductName = Value
        End Set
    End Property

    Public Property MyIndex() As Integer
        Get
            Return _Row.Idx
        End Get
        Set(ByVal Value As Integer)
            If _Row.Idx <> Value Then _Row.Idx = Value
        End Set
    End Property

    Public Property ImageFileName() As String
        Get
            Return _Row.ImageFileName
        End Get
        Set(ByVal Value As String)
            If _Row.ImageFileName <> Value Then
                _Row.ImageFileName = Value
            End If
        End Set
    End Property

    Public Property ServiceID() As Integer
        Get
            ' A null ServiceID column reads as -1, so callers can test for -1 instead of handling
            ' DBNull.
            If _Row.IsServiceIDNull Then
                Return -1
            Else
                Return _Row.ServiceID
            End If
        End Get
        Set(ByVal Value As Integer)
            ' Writes when the column is null or when the stored value differs. OrElse skips the
            ' typed read on a null column, because that getter raises an exception for null. A
            ' value of -1 is stored as an ordinary number and is not turned back into null.
            If _Row.IsServiceIDNull OrElse _Row.ServiceID <> Value Then
                _Row.ServiceID = Value
            End If
        End Set
    End Property

    Friend Sub New(ByVal aRow As tblSmartOfficeRow)
        _Row = aRow
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is Data.DataRowView AndAlso TypeOf CType(DataBoundItem, Data.DataRowView).Row Is tblSmartOfficeRow Then
            _Row = CType(CType(DataBoundItem, Data.DataRowView).Row, tblSmartOfficeRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

    ''' <summary>
    ''' The RowState check makes repeated calls do nothing once the row is marked Deleted.
    ''' </summary>
    Public Sub Delete()
        If _Row.RowState <> DataRowState.Deleted Then
            _Row.Delete()
        End If
    End Sub
End Class

Public Class SmartOfficeContent
    Private _Row As tblSmartOfficeContentRow
    Private _SmartOffice As SmartOffice
    Private _Lang As Language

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

    Public ReadOnly Property SmartOffice() As SmartOffice
        Get
            Return _SmartOffice
        End Get
    End Property

    Public Property Title() As String
        Get
            Return _Row.Title
        End Get
        Set(ByVal Value As String)
            If _Row.Title <> Value Then
                _Row.Title = Value
            End If
        End Set
    End Property

    Public Property ImageAltTag() As String
        Get
            Return _Row.ImageAltTag
        End Get
        Set(ByVal Value As String)
            If _Row.ImageAltTag <> Value Then
                _Row.ImageAltTag = Value
            End If
        End Set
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

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is Data.DataRowView AndAlso TypeOf CType(DataBoundItem, Data.DataRowView).Row Is tblSmartOfficeContentRow Then
            _Row = CType(CType(DataBoundItem, Data.DataRowView).Row, tblSmartOfficeContentRow)
            ' Language is resolved before the parent product is wrapped. Both stay Nothing when
            ' the object comes from the Friend constructor.
            _Lang = GetLanguage(_Row.LanguageCode)
            _SmartOffice = New SmartOffice(_Row.tblSmartOfficeRow)
        Else
            Throw New InvalidCastException
        End If
    End Sub

    Friend Sub New(ByVal aRow As tblSmartOfficeContentRow)
        _Row = aRow
    End Sub

    ''' <summary>
    ''' Select with an empty filter returns every row of the shared language table. The loop wraps
    ''' the first row with the given code in a new Language, or returns Nothing if none matches.
    ''' </summary>
    Friend Function GetLanguage(ByVal LanguageCode As LanguageCode) As Language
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

    Sub Delete()
        If _Row.RowState <> DataRowState.Deleted Then
            _Row.Delete()
        End If
    End Sub
End Class
