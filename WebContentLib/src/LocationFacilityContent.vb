' Wraps one facility content row so bound editors can change its text or delete it. The language
' is resolved in the constructor. The facility type wrapper is built from the parent facility row
' on first request and then kept.
Imports WebContentDBLib
Public Class LocationFacilityContent

    Private _Row As LocationDataSet.tblLocationFacilityContentRow
    Private _FacilityTYpe As FacilityType
    Private _Lang As Language
    <System.ComponentModel.Browsable(False)> Public ReadOnly Property FacilityType() As FacilityType
        Get
            ' Cached after the first read, so it keeps pointing at the parent row present at that
            ' moment.
            If _FacilityTYpe Is Nothing Then
                _FacilityTYpe = New FacilityType(_Row.tblLocationFacilityRow)
            End If
            Return _FacilityTYpe
        End Get
    End Property

    Public ReadOnly Property idx() As Integer
        Get
            Return _Row.idx
        End Get

    End Property
    Public ReadOnly Property Language() As Language
        Get
            Return _Lang
        End Get
    End Property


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

    Public ReadOnly Property LocationCode() As String
        Get
            Return _Row.LocationCode
        End Get
    End Property

    Friend Sub New(ByVal aRow As LocationDataSet.tblLocationFacilityContentRow)
        _Row = aRow
        _Lang = GetLanguage(_Row.LanguageCode)
    End Sub
    ''' <summary>
    ''' Only a DataRowView over a facility content row is accepted; a raw row or any other item
    ''' throws.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)
        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is LocationDataSet.tblLocationFacilityContentRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
                _Lang = GetLanguage(_Row.LanguageCode)
                Exit Sub
            End If
        End If
        Throw New InvalidCastException
    End Sub

    Public Sub Delete()
        ' DataRow.Delete removes a newly added row outright and otherwise marks it deleted, after
        ' which reading its columns through this wrapper throws.
        _Row.Delete()
    End Sub

End Class
