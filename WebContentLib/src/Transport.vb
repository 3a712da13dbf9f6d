Imports WebContentDBLib.LocationDataSet

''' <summary>
''' Read-only wrapper of one transport row.
''' </summary>
Public Class Transport
    Private _Row As tblTransportRow

    ''' <summary>
    ''' Browsable(False) keeps TransportID out of designer property grids.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property TransportID() As TransportType
        Get
            ' Reads the stored row on every call, so later edits to that row show through here.
            Return _Row.TransportID
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return _Row.Description
        End Get
    End Property

    ''' <summary>
    ''' Friend, so only this library builds wrappers from rows.
    ''' </summary>
    Friend Sub New(ByVal aRow As tblTransportRow)
        _Row = aRow
    End Sub
End Class
