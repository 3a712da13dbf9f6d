' Read-only snapshot of one chosen location, shown as a selection in an enquiry. The constructor
' copies the location's code and name, fixes the same image for every location, and keeps the
' tblMyLocation row that MyEnquiry created for it.
Imports WebContentDBLib

Public Class MyLocation
    Implements IMySelection

    Private _LocationCode As String
    Private _Description As String
    Private _PageLink As String
    Private _ImageFilename As String
    Private _Row As EnquiryDataSet.tblMyLocationRow

    Public ReadOnly Property LocationCode() As String
        Get
            Return _LocationCode
        End Get
    End Property

    Public ReadOnly Property Description() As String Implements IMySelection.Description
        Get
            Return _Description
        End Get
    End Property

    Public ReadOnly Property PageLink() As String Implements IMySelection.PageLink
        Get
            Return _PageLink
        End Get
    End Property

    Public ReadOnly Property ImageFilename() As String Implements IMySelection.ImageFilename
        Get
            Return _ImageFilename
        End Get
    End Property

    ''' <summary>
    ''' MyEnquiry.AddMyLocation creates these after adding aRow to the enquiry dataset, and
    ''' MyEnquiry later finds and removes them by LocationCode.
    ''' </summary>
    Friend Sub New(ByVal Location As Location, ByVal PageLink As String, ByVal aRow As EnquiryDataSet.tblMyLocationRow)
        _Description = Location.LocationName
        _LocationCode = Location.LocationCode
        _PageLink = PageLink
        _ImageFilename = "img_address_Enquiry.gif"
        _Row = aRow
    End Sub
End Class
