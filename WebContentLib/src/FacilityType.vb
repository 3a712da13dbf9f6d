''' <summary>
''' Read-only wrapper over a location facility row, created only within the library; FacilityTypeID
''' casts the stored number to LocationFacilityType and is hidden from property browsers.
''' </summary>
Public Class FacilityType
    Private _Row As WebContentDBLib.LocationDataSet.tblLocationFacilityRow
    <System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property FacilityTypeID() As LocationFacilityType
        Get
            Return CType(_Row.FacilityTypeID, LocationFacilityType)
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            Return _Row.Description
        End Get
    End Property

    Friend Sub New(ByVal aRow As WebContentDBLib.LocationDataSet.tblLocationFacilityRow)
        _Row = aRow
    End Sub
End Class
