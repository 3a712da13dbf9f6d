''' <summary>
''' Wraps a row holding a country's position in a web domain's country order, for data binding from
''' a DataRowView; any other bound item throws InvalidCastException. The Country it builds always
''' uses English (LanguageCode.ENG) with the row's domain code. Idx is stored as a Short, so with
''' the default integer checks, setting a value outside -32768 to 32767 throws OverflowException.
''' </summary>
Public Class CountryOrderByDomain
    Private _Row As WebContentDBLib.LocationDataSet.tblCountryOrderByDomainRow
    Private _Country As Country

    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Country() As Country
        Get
            Return _Country
        End Get
    End Property

    Public ReadOnly Property CountryCode() As String
        Get
            Return _Row.CountryCode
        End Get
    End Property

    Public ReadOnly Property DomainCode() As Integer
        Get
            Return _Row.DomainCode
        End Get
    End Property
    Public Property Idx() As Integer
        Get
            Return _Row.Idx
        End Get
        Set(ByVal Value As Integer)
            _Row.Idx = CType(Value, Short)
        End Set
    End Property

    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is WebContentDBLib.LocationDataSet.tblCountryOrderByDomainRow Then
                _Row = CType(CType(DataBoundItem, DataRowView).Row, WebContentDBLib.LocationDataSet.tblCountryOrderByDomainRow)
                _Country = New Country(_Row.tblCountryRow, LanguageCode.ENG, _Row.DomainCode)
                Exit Sub
            End If
        End If
        Throw New InvalidCastException
    End Sub
End Class
