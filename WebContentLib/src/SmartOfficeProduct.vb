' Presents a per-language smart-office content row together with fields of its parent product row
' (image file, product ID, service ID and index), so one object carries everything a product list
' shows. Text fields are editable and write through to the content row, while parent fields are
' read-only. IComparable lets a list of these sort by the parent's index.
Imports WebContentDBLib.SmartOfficeDataSet
Public Class SmartOfficeProduct
    Implements IComparable

    Private _Row As tblSmartOfficeContentRow
    Private _Lang As Language

    Friend Sub New(ByVal aRow As tblSmartOfficeContentRow)
        _Row = aRow
    End Sub

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is Data.DataRowView AndAlso TypeOf CType(DataBoundItem, Data.DataRowView).Row Is tblSmartOfficeContentRow Then
            _Row = CType(CType(DataBoundItem, Data.DataRowView).Row, tblSmartOfficeContentRow)
            ' Language is set only here; the Friend constructor leaves it Nothing.
            _Lang = Globals.GetLanguage(_Row.LanguageCode)
        Else
            Throw New InvalidCastException
        End If
    End Sub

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

    <System.ComponentModel.Browsable(True)> _
    Public ReadOnly Property MyIndex() As String
        Get
            ' Zero-padded to four digits so that string order matches numeric order: index 7 gives
            ' "0007", which sorts before "0012". A five-digit index such as 12345 sorts before
            ' "2000" because the comparison goes character by character.
            Return Format(_Row.tblSmartOfficeRow.Idx, "0000")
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

    Public ReadOnly Property ImageFileName() As String
        Get
            Return _Row.tblSmartOfficeRow.ImageFileName
        End Get
    End Property
    Public ReadOnly Property SOProductID() As Integer
        Get
            Return _Row.tblSmartOfficeRow.SOProductID
        End Get
    End Property

    Public ReadOnly Property ServiceID() As Integer
        Get
            ' A null service ID on the parent row reads as -1, the same as on SmartOffice.
            If _Row.tblSmartOfficeRow.IsServiceIDNull Then
                Return -1
            Else
                Return _Row.tblSmartOfficeRow.ServiceID
            End If
        End Get
    End Property

    Public ReadOnly Property Language() As Language
        Get
            Return _Lang
        End Get
    End Property

    Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
        If TypeOf obj Is SmartOfficeProduct Then
            Dim other As SmartOfficeProduct = CType(obj, SmartOfficeProduct)
            Return String.Compare(MyIndex, other.MyIndex)
        Else
            ' Any other object, Nothing included, compares as equal.
            Return 0
        End If
    End Function
End Class
