' Holds two wrappers over the same transport content row type. LocationTransport is a read-only
' view that also picks an icon file from the transport type, and it is what the content manager
' returns in its transport list. LocationTransportContent is the editable form for data binding,
' and it builds its transport and language objects on first request.
Imports WebContentDBLib
Public Class LocationTransport
    Private _Row As LocationDataSet.tblLocationTransportContentRow
    Public ReadOnly Property TransportTitle() As String
        Get
            Return _Row.Title
        End Get
    End Property

    Public ReadOnly Property Content() As String
        Get
            Return _Row.Content
        End Get
    End Property

    Public ReadOnly Property ImageFilename() As String
        Get
            ' The icon depends only on TransportID; for example a ferry row gives icon_ferry.gif.
            Select Case _Row.TransportID
                Case TransportType.Airport
                    Return "icon_airport.gif"
                Case TransportType.Trains
                    Return "icon_trains.gif"
                Case TransportType.Bus
                    Return "icon_bus.gif"
                Case TransportType.Ferry
                    Return "icon_ferry.gif"
                Case TransportType.Tram
                    Return "icon_tram.gif"
                Case TransportType.OTHERS
                    Return "icon_others.gif"
                Case TransportType.TrainBus
                    Return "icon_trainBus.gif"

                Case TransportType.Taxi
                    Return "icon_taxi.gif"

                ' Any ID outside these cases gives an empty string, so callers must handle an
                ' absent icon.
                Case Else
                    Return String.Empty
            End Select
        End Get
    End Property
    Friend ReadOnly Property TransportID() As TransportType
        Get
            Return _Row.TransportID
        End Get
    End Property

    Friend Sub New(ByVal aRow As LocationDataSet.tblLocationTransportContentRow)
        _Row = aRow

    End Sub

End Class

Public Class LocationTransportContent
    Private _Row As LocationDataSet.tblLocationTransportContentRow
    Private _Transport As Transport
    Private _Language As Language
    <System.ComponentModel.Browsable(False)> Public ReadOnly Property Transport() As Transport
        Get
            If _Transport Is Nothing Then
                ' Climbs two parent relations, tblLocationTransportRowParent and then
                ' tblTransportRow, so both parents must exist on first read; the wrapper is then
                ' cached.
                _Transport = New Transport(_Row.tblLocationTransportRowParent.tblTransportRow)
            End If
            Return _Transport
        End Get
    End Property

    Public ReadOnly Property Language() As Language
        Get
            ' Resolved on first read rather than in the constructor, unlike LocationContent and
            ' LocationFacilityContent.
            If _Language Is Nothing Then
                _Language = GetLanguage(_Row.LanguageCode)
            End If
            Return _Language
        End Get
    End Property
    Public ReadOnly Property LocationCode() As String
        Get
            Return _Row.LocationCode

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

    Friend Sub New(ByVal aRow As LocationDataSet.tblLocationTransportContentRow)
        _Row = aRow

    End Sub
    ''' <summary>
    ''' Accepts only a DataRowView over a transport content row; anything else throws.
    ''' </summary>
    Public Sub New(ByVal DataBoundItem As Object)

        If TypeOf DataBoundItem Is DataRowView Then
            If TypeOf CType(DataBoundItem, DataRowView).Row Is LocationDataSet.tblLocationTransportContentRow Then
                _Row = CType(DataBoundItem, DataRowView).Row
                Exit Sub
            End If
        End If
        Throw New InvalidCastException
    End Sub

End Class
