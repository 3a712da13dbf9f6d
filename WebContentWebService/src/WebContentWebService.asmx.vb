Imports System.ComponentModel
Imports System.Configuration
Imports System.Net.Mail
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports WebContentDBLib

' The service that the SOAP client in WebContentLib (WebContentWebService.vb) calls: one WebMethod per
' proxy operation, with the proxy's operation and element names, each handing on to WebContentDB.
<System.Web.Services.WebService(Namespace:="http://tempuri.org/")> _
<System.Web.Services.WebServiceBinding(Name:="WebContentWebServiceSoap", ConformsTo:=WsiProfiles.BasicProfile1_1)> _
<ToolboxItem(False)> _
Public Class WebContentWebService
    Inherits System.Web.Services.WebService

    ''' <summary>
    ''' Created on first use and reused by later calls on the same service object. ASMX creates a
    ''' service object for each request, so each request gets its own WebContentDB, with both
    ''' connection strings read again.
    ''' </summary>
    Private _DB As WebContentDB
    Private ReadOnly Property DB() As WebContentDB
        Get
            If _DB Is Nothing Then
                _DB = New WebContentDB
                ' If either connection string name is missing from Web.config, the
                ' ConnectionStrings indexer returns Nothing and this line throws a
                ' NullReferenceException before any database call runs.
                _DB.ConnectionString = ConfigurationManager.ConnectionStrings("ConnectionString").ConnectionString
                _DB.MELDATIXConnectionString = ConfigurationManager.ConnectionStrings("MELDATIXConnectionString").ConnectionString
            End If
            Return _DB
        End Get
    End Property

    ''' <summary>
    ''' The WebMethods below pass their arguments to WebContentDB unchecked. Validation and errors
    ''' therefore come from the DB layer, and an unhandled exception reaches the SOAP client as a
    ''' fault.
    ''' </summary>
    <WebMethod()> _
    Public Function GetDataVersion(ByVal CacheType As Integer) As Integer
        Return DB.GetDataVersion(CacheType)
    End Function

    ''' <summary>
    ''' Calls the same DB.GetDataVersion as GetDataVersion, so for a given CacheType both WebMethods
    ''' return the same number.
    ''' </summary>
    <WebMethod()> _
    Public Function GetPreviewDataVersion(ByVal CacheType As Integer) As Integer
        Return DB.GetDataVersion(CacheType)
    End Function

    <WebMethod()> _
    Public Function GetContentDataVersion(ByVal DomainCode As Integer, ByVal DataType As Integer) As Integer
        Return DB.GetContentDataVersion(DomainCode, DataType)
    End Function

    <WebMethod()> _
    Public Function GetBusinessServiceDataSet() As DataSet
        Return DB.GetBusinessServiceDataSet()
    End Function

    <WebMethod()> _
    Public Function GetBusinessServiceDataSetByDomain(ByVal domaincode As Integer) As DataSet
        ' The Boolean passed to WebContentDB is False in the published variants and True in the
        ' matching Preveiw WebMethod. This holds for the business service, product, content,
        ' location, corporate governance and smart office pairs, so a new pair should follow the
        ' same pattern.
        Return DB.GetBusinessServiceDataSetByDomain(domaincode, False)
    End Function

    <WebMethod()> _
    Public Function GetPreveiwBusinessServiceDataSetByDomain(ByVal domaincode As Integer) As DataSet
        Return DB.GetBusinessServiceDataSetByDomain(domaincode, True)
    End Function

    <WebMethod()> _
    Public Function GetPricingDataSet(ByVal CityCode As String, ByVal CurrencyCode As String) As DataSet
        Return DB.GetPricingDataSet(CityCode, CurrencyCode)
    End Function

    <WebMethod()> _
    Public Function GetProductDataSet() As DataSet
        ' CInt(Nothing) gives 0, so a missing ProductVersionNo setting requests version 0. A
        ' non-numeric setting throws InvalidCastException instead.
        Return DB.GetProductDataSet(CInt(ConfigurationManager.AppSettings("ProductVersionNo")))
    End Function

    <WebMethod()> _
    Public Function GetProductDataSetByVersion(ByVal VersionNo As Integer) As DataSet
        Return DB.GetProductDataSet(VersionNo)
    End Function

    <WebMethod()> _
    Public Function GetProductDataSetByVersionAndDomainCode(ByVal VersionNo As Integer, ByVal DomainCode As Integer) As DataSet
        Return DB.GetProductDataSet(VersionNo, DomainCode, False)
    End Function

    <WebMethod()> _
    Public Function GetPreveiwProductDataSetByVersion(ByVal VersionNo As Integer, ByVal DomainCode As Integer) As DataSet
        Return DB.GetProductDataSet(VersionNo, DomainCode, True)
    End Function

    <WebMethod()> _
    Public Function GetContentDataSet(ByVal DomainCode As Integer) As DataSet
        Return DB.GetContentDataSet(DomainCode, False)
    End Function

    <WebMethod()> _
    Public Function GetPreveiwContentDataSet(ByVal DomainCode As Integer) As DataSet
        Return DB.GetContentDataSet(DomainCode, True)
    End Function

    <WebMethod()> _
    Public Function GetAllContentDataSet() As DataSet
        Return DB.GetContentDataSet()
    End Function

    <WebMethod()> _
    Public Function GetLanguageList() As DataSet
        Return DB.GetLanugageList()
    End Function

    <WebMethod()> _
    Public Function GetCMSDataSet() As DataSet
        Return DB.GetCMSDataSet()
    End Function

    <WebMethod()> _
    Public Function GetOTIISCMSUserDataSet() As DataSet
        Return DB.GetOTIISCMSUserDataSet()
    End Function

    <WebMethod()> _
    Public Function GetLocationDataSet() As DataSet
        Return DB.GetLocationDataSet()
    End Function

    <WebMethod()> _
    Public Function GetLocationDataSetByDomain(ByVal DomainCode As Integer) As DataSet
        Return DB.GetLocationDataSet(DomainCode, False)
    End Function

    <WebMethod()> _
    Public Function GetPreveiwLocationDataSetByDomain(ByVal DomainCode As Integer) As DataSet
        Return DB.GetLocationDataSet(DomainCode, True)
    End Function

    <WebMethod()> _
    Public Function GetCorporateGovDataSet() As DataSet
        Return DB.GetCorporateGovDataSet()
    End Function

    <WebMethod()> _
    Public Function GetCorporateGovDataSetByDomainCode(ByVal DomainCode As Integer) As DataSet
        Return DB.GetCorporateGovDataSet(DomainCode, False)
    End Function

    <WebMethod()> _
    Public Function GetPreveiwCorporateGovDataSet(ByVal DomainCode As Integer) As DataSet
        Return DB.GetCorporateGovDataSet(DomainCode, True)
    End Function

    <WebMethod()> _
    Public Function SaveEnquiry(ByVal ds As DataSet) As DataSet
        ' The incoming DataSet arrives untyped. Merging it into a new EnquiryDataSet lets the call
        ' bind to WebContentDB's typed SaveEnquiry overload.
        Return DB.SaveEnquiry(Typed(New EnquiryDataSet, ds))
    End Function

    <WebMethod()> _
    Public Function SaveEnquiryWithEmail(ByVal ds As DataSet, ByVal EmailSentTo As String) As DataSet
        ' The enquiry is saved before any mail goes out. If a send fails, the data stays saved,
        ' rows earlier in the loop have already been mailed, and the client receives a fault
        ' instead of the saved DataSet.
        Dim saved As EnquiryDataSet = DB.SaveEnquiry(Typed(New EnquiryDataSet, ds))
        For Each row As EnquiryDataSet.tblEnquiryRow In saved.tblEnquiry.Rows
            ' Each row of the returned tblEnquiry gets its own mail, keyed by the RefNo on the
            ' saved row.
            SendEnquiryEmailTo(row.RefNo, EmailSentTo)
        Next
        Return saved
    End Function

    <WebMethod()> _
    Public Sub SendEnquiryEmail(ByVal RefNo As Integer)
        ' A missing EnquiryEmailTo setting passes Nothing as the recipient to SendEnquiryEmailTo.
        SendEnquiryEmailTo(RefNo, ConfigurationManager.AppSettings("EnquiryEmailTo"))
    End Sub

    ' The e-mail lists every column of the enquiry's view_WebEnquiry rows; SmtpClient takes host, port and
    ' sender from system.net/mailSettings in Web.config.
    <WebMethod()> _
    Public Sub SendEnquiryEmailTo(ByVal RefNo As Integer, ByVal Recepient As String)
        Dim ds As EnquiryEmailDataSet = DB.GetEnquiry(RefNo)
        Dim body As New System.Text.StringBuilder
        For Each row As DataRow In ds.view_WebEnquiry.Rows
            For Each col As DataColumn In ds.view_WebEnquiry.Columns
                ' Each column becomes one "name: value" line; a RefNo column holding 42 gives
                ' "RefNo: 42". A DBNull value prints as an empty string after the colon.
                body.AppendLine(col.ColumnName & ": " & row(col).ToString)
            Next
            ' A blank line separates rows. If the view returns no rows for this RefNo, the mail is
            ' still sent, with an empty body.
            body.AppendLine()
        Next
        Using mail As New MailMessage()
            mail.To.Add(Recepient)
            mail.Subject = "Web Enquiry " & RefNo
            mail.Body = body.ToString
            Dim smtp As New SmtpClient
            smtp.Send(mail)
        End Using
    End Sub

    <WebMethod()> _
    Public Function GetSmartOfficeDataSet() As DataSet
        Return DB.GetSmartOfficeDataSet()
    End Function

    <WebMethod()> _
    Public Function GetSmartOfficeDataSetByDomain(ByVal domaincode As Integer) As DataSet
        Return DB.GetSmartOfficeDataSetByDomain(domaincode, False)
    End Function

    <WebMethod()> _
    Public Function GetPreveiwSmartOfficeDataSetByDomain(ByVal DomainCode As Integer) As DataSet
        Return DB.GetSmartOfficeDataSetByDomain(DomainCode, True)
    End Function

    ' True when stp_CheckContentExists reports rows for the target domain and language.
    <WebMethod()> _
    Public Function CheckContentExist(ByVal toDomain As Integer, ByVal toLanguage As Integer) As Boolean
        ' CheckContentExist returns a count; any positive number maps to True and zero maps to
        ' False.
        Return DB.CheckContentExist(toDomain, toLanguage) > 0
    End Function

    ' True when stp_CopyWebContent copied rows.
    <WebMethod()> _
    Public Function CopyContentToDomain(ByVal fromDomain As Integer, ByVal toDomain As Integer, ByVal fromLanguage As Integer, ByVal toLanguage As Integer) As Boolean
        ' The copy result is a count, so copying nothing returns False rather than raising an
        ' error.
        Return DB.CopyDomainContent(fromDomain, toDomain, fromLanguage, toLanguage) > 0
    End Function

    <WebMethod()> _
    Public Function Login(ByVal username As String, ByVal pwd As String) As Boolean
        Return DB.Login(username, pwd)
    End Function

    <WebMethod()> _
    Public Function GetDataVersionDataSet() As DataVersionDataSet
        Return DB.GetDataVersionDataSet()
    End Function

    <WebMethod()> _
    Public Sub CommitContentData(ByVal DomainCode As Integer, ByVal Comment As String)
        DB.CommitContentData(DomainCode, Comment)
    End Sub

    <WebMethod()> _
    Public Sub RollbackContentData(ByVal DomainCode As Integer, ByVal VersionNo As Integer)
        DB.RollbackContentData(DomainCode, VersionNo)
    End Sub

    ' The client sends the GetChanges() of one of its typed DataSets; its DataSetName picks the typed overload.
    <WebMethod()> _
    Public Sub SaveChanges(ByVal ds As DataSet)
        ' DataSetName must exactly match a typed DataSet's name for its SaveChanges overload to be
        ' chosen. A new typed DataSet needs its own Case here.
        Select Case ds.DataSetName
            Case "LocationDataSet" : DB.SaveChanges(Typed(New LocationDataSet, ds))
            Case "ProductDataSet" : DB.SaveChanges(Typed(New ProductDataSet, ds))
            Case "ContentDataSet" : DB.SaveChanges(Typed(New ContentDataSet, ds))
            Case "CMSDataSet" : DB.SaveChanges(Typed(New CMSDataSet, ds))
            Case "CorporateGovDataSet" : DB.SaveChanges(Typed(New CorporateGovDataSet, ds))
            Case "SmartOfficeDataSet" : DB.SaveChanges(Typed(New SmartOfficeDataSet, ds))
            Case "BusinessServiceDataSet" : DB.SaveChanges(Typed(New BusinessServiceDataSet, ds))
            ' Any other name becomes a SOAP fault, and nothing is saved.
            Case Else : Throw New ArgumentException("Unknown DataSet " & ds.DataSetName)
        End Select
    End Sub

    ' Merge keeps each row's RowState and original values, which the adapters' concurrency checks need.
    Private Shared Function Typed(Of T As DataSet)(ByVal target As T, ByVal ds As DataSet) As T
        ' Merging into an empty typed instance keeps each incoming row's RowState and original
        ' values, so the typed adapters see the same inserts, updates and deletes the client made.
        target.Merge(ds)
        Return target
    End Function

End Class
