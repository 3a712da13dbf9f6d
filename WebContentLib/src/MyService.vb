' Read-only snapshot of one chosen product, shown as a selection in an enquiry. The constructor
' copies the product's code and name, picks an image by product code, and keeps the tblMyProduct
' row that MyEnquiry created for it. MyEnquiry looks these up and removes them by ProductCode.
Imports WebContentDBLib

Public Class MyService
    Implements IMySelection

    Private _Description As String
    Private _ProductCode As ProductType
    Private _PageLink As String
    Private _ImageFilename As String
    Private _Row As EnquiryDataSet.tblMyProductRow


    Public ReadOnly Property Description() As String Implements IMySelection.Description
        Get
            Return _Description
        End Get
    End Property

    Public ReadOnly Property ProductCode() As ProductType
        Get
            Return _ProductCode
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
    Public Sub New(ByVal Product As Product, ByVal PageLink As String, ByVal aRow As EnquiryDataSet.tblMyProductRow)
        _ProductCode = Product.ProductCode
        _Description = Product.Description
        _PageLink = PageLink
        LoadImageFileName(Product)
        _Row = aRow
    End Sub

    ''' <summary>
    ''' Several product codes share an image, paired within each Case. Any code not named in a Case,
    ''' for example one outside the listed groups, gets the last image below.
    ''' </summary>
    Private Sub LoadImageFileName(ByVal Product As Product)
        Select Case Product.ProductCode
            Case ProductType.Address, ProductType.Training
                _ImageFilename = "img_address_enquiry.gif"
            Case ProductType.Comms, ProductType.Productivity
                _ImageFilename = "img_comms_enquiry.gif"
            Case ProductType.MR, ProductType.DayOffice
                _ImageFilename = "img_MR_enquiry.gif"
            Case ProductType.Office
                _ImageFilename = "img_office_enquiry.gif"
            Case ProductType.SO
                _ImageFilename = "img_SO_enquiry.gif"
            Case ProductType.VO
                _ImageFilename = "img_VO_enquiry.gif"
            Case ProductType.OtherServices, ProductType.OtherPackages
                _ImageFilename = "icon_other.gif"
            Case Else
                _ImageFilename = "img_network_enquiry.gif" 'Network
        End Select
    End Sub
End Class
