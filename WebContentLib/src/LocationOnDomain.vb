' Wraps the row linking a location to a domain, exposing its keys read-only and letting bound
' editors change the SEO name and whether the location is shown.
Imports WebContentDBLib
Public Class LocationOnDomain
    Private _Row As LocationDataSet.tblLocationOnDomainRow
    Public ReadOnly Property DomainCode() As Integer
        Get
            Return _Row.DomainCode
        End Get
    End Property
    Public ReadOnly Property LocationCode() As String
        Get
            Return _Row.LocationCode
        End Get
    End Property
    Public Property SEOName() As String
        Get
            Return _Row.SEOName
        End Get
        Set(ByVal Value As String)
            ' Both setters write only when the value differs, leaving the row alone on a
            ' same-value assignment.
            If _Row.SEOName <> Value Then
                _Row.SEOName = Value
            End If
        End Set
    End Property

    Public Property ShowLocation() As Boolean
        Get
            Return _Row.ShowLocation
        End Get
        Set(ByVal Value As Boolean)
            If _Row.ShowLocation <> Value Then
                _Row.ShowLocation = Value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Accepts only a DataRowView over a location-on-domain row; the second constructor takes the
    ''' row directly.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)

        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is LocationDataSet.tblLocationOnDomainRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
                Exit Sub
            End If
        End If
        Throw New InvalidCastException
    End Sub

    Public Sub New(ByVal aRow As LocationDataSet.tblLocationOnDomainRow)
        _Row = aRow
    End Sub


End Class
