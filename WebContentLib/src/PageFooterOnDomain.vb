' Wraps one tblPageFooterOnDomainRow, a footer link for a page on one domain, for editing, sorting
' and deletion. Sorting uses the same zero-padded index as News, so CompareTo orders links
' numerically for indexes 0 to 9999.
Imports WebContentDBLib

Public Class PageFooterOnDomain
    Implements IComparable

    Private _Row As ContentDataSet.tblPageFooterOnDomainRow

    Friend Sub New(ByVal aRow As ContentDataSet.tblPageFooterOnDomainRow)
        _Row = aRow
    End Sub

    Public ReadOnly Property PageID() As Integer
        Get
            Return _Row.PageID
        End Get
    End Property

    Public ReadOnly Property DomainCode() As Integer
        Get
            Return _Row.DomainCode
        End Get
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
    Public Property LinkURL() As String
        Get
            Return _Row.LinkURL
        End Get
        Set(ByVal Value As String)
            If _Row.LinkURL <> Value Then
                _Row.LinkURL = Value
            End If
        End Set
    End Property
    Public Property LinkTag() As String
        Get
            Return _Row.LinkTag
        End Get
        Set(ByVal Value As String)
            If _Row.LinkTag <> Value Then
                _Row.LinkTag = Value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Four-digit padding makes the string order in CompareTo follow the number, e.g. 3 as "0003"
    ''' before 10 as "0010". Non-numeric input is ignored, and out-of-range numbers make CType
    ''' throw.
    ''' </summary>
    Public Property MyIndex() As String
        Get
            Return Format(_Row.Idx, "0000")
        End Get
        Set(ByVal Value As String)
            If CStr(_Row.Idx) <> Value And IsNumeric(Value) Then _Row.Idx = CType(Value, Short)
        End Set
    End Property

    ''' <summary>
    ''' Throws InvalidCastException for anything but a DataRowView over a tblPageFooterOnDomainRow.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf (CType(DataBoundItem, DataRowView).Row) Is ContentDataSet.tblPageFooterOnDomainRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, ContentDataSet.tblPageFooterOnDomainRow)
            Else
                Throw New InvalidCastException
            End If
        Else
            Throw New InvalidCastException
        End If
    End Sub

    ''' <summary>
    ''' Anything that is not a PageFooterOnDomain compares as equal.
    ''' </summary>
    Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
        If TypeOf obj Is PageFooterOnDomain Then
            Dim Page As PageFooterOnDomain = CType(obj, PageFooterOnDomain)
            Return String.Compare(Me.MyIndex, Page.MyIndex)
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Calls Delete on the underlying row; the state check skips a row already marked Deleted, so
    ''' repeating the call on such a row does nothing.
    ''' </summary>
    Public Sub Delete()
        If _Row.RowState <> DataRowState.Deleted Then
            _Row.Delete()
        End If

    End Sub
End Class
