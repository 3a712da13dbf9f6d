#Region " Imports "

Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports WebContentDBLib.ProductPriceDataSetTableAdapters
#End Region

''' <summary>
''' Component that reads and writes site content, location, product, CMS, enquiry and pricing data
''' through typed DataSets and their TableAdapters. The content, location, product, corporate-gov,
''' smart-office and business-service reads each come in two forms: a live form that fills straight
''' from the tables, and a published form that returns an XML snapshot stored in tblDataVersion for
''' a domain. CommitContentData writes those snapshots and RollbackContentData rewinds them. The
''' SaveChanges overloads push typed DataSet changes back and mostly then bump a per-area counter
''' that GetDataVersion reports. All adapters and commands share two lazily built connections.
''' </summary>
Public Class WebContentDB
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Designer constructor: runs the parameterless constructor first so that components exists,
    ''' then registers with the container so that disposing the container also disposes this
    ''' component.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only a disposing call releases the designer container; the Finally makes sure the base
        ' Component cleanup still runs even if that disposal throws.
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub


    ''' <summary>
    ''' _Conn and _OTISConn are created on the first read of MyConnection and MyMELDATIXConnection
    ''' and are then reused by every adapter and command here. _OTISConn is built from the MELDATIX
    ''' string, not from _ConnString.
    ''' </summary>
    Private _ConnString As String, _Conn As SqlConnection, _OTISConn As SqlConnection, _MELDATIXConn As String

    ''' <summary>
    ''' Adapter fields stay Nothing until the matching Load...Adapters method runs, and each loader
    ''' replaces them with new instances. That is why the read and save methods call a loader (or,
    ''' in GetLanugageList, create the adapter themselves) before touching a field.
    ''' </summary>
    Private _staCity As LocationDataSetTableAdapters.tblCityTableAdapter, _staCityContent As LocationDataSetTableAdapters.tblCityContentTableAdapter, _
    _staCountry As LocationDataSetTableAdapters.tblCountryTableAdapter, _staCountryContent As LocationDataSetTableAdapters.tblCountryContentTableAdapter, _
    _staCountryOrder As LocationDataSetTableAdapters.tblCountryOrderTableAdapter, _staCountryOrderByDomain As LocationDataSetTableAdapters.tblCountryOrderByDomainTableAdapter
    Private _staLocation As LocationDataSetTableAdapters.tblLocationTableAdapter, _staLocationContent As LocationDataSetTableAdapters.tblLocationContentTableAdapter, _
    _staLocationOnDomain As LocationDataSetTableAdapters.tblLocationOnDomainTableAdapter, _staCountryContact As LocationDataSetTableAdapters.tblCountryContactTableAdapter
    Private _staLocationFacilty As LocationDataSetTableAdapters.tblLocationFacilityTableAdapter, _staLocationFaciltyContent As LocationDataSetTableAdapters.tblLocationFacilityContentTableAdapter
    Private _staTransport As LocationDataSetTableAdapters.tblTransportTableAdapter, _staLocationTransport As LocationDataSetTableAdapters.tblLocationTransportTableAdapter, _
    _staLocationTransportContent As LocationDataSetTableAdapters.tblLocationTransportContentTableAdapter
    Private _staVirtualPrimarySite As LocationDataSetTableAdapters.view_VirtualPrimarySiteTableAdapter, _staViewCurrency As LocationDataSetTableAdapters.view_CurrencyTableAdapter
    ''' <summary>
    ''' The two deposit-rule adapters declared here belong to the pricing data. Unlike the location
    ''' adapters beside them, they get the MELDATIX connection in LoadProductPriceDataAdapters.
    ''' </summary>
    Private _staCountryOnDomain As LocationDataSetTableAdapters.tblCountryOnDomainTableAdapter, _staCityOnDomain As LocationDataSetTableAdapters.tblCityOnDomainTableAdapter, _
    _staDefaultDeposit As ProductPriceDataSetTableAdapters.tblSiteDefaultDepositRuleTableAdapter, _staCustomDeposit As ProductPriceDataSetTableAdapters.tblSiteCustomDepositRuleTableAdapter

    Private _staViewOTIISCMSUser As CMSDataSetTableAdapters.view_OTIISCMSUserTableAdapter
    Private _staCMSUser As CMSDataSetTableAdapters.tblCMSUserTableAdapter, _staUserOnDomain As CMSDataSetTableAdapters.tblUserOnDomainTableAdapter, _
    _staCMSWebDomain As CMSDataSetTableAdapters.tblWebDomainTableAdapter, _staSecurityGroup As CMSDataSetTableAdapters.tblSecurityGroupTableAdapter, _
    _staSecurityMatrix1 As CMSDataSetTableAdapters.tblSecurityMatrix1TableAdapter, _staSecurityMatrix2 As CMSDataSetTableAdapters.tblSecurityMatrix2TableAdapter, _
    _staSecurityMatrix3 As CMSDataSetTableAdapters.tblSecurityMatrix3TableAdapter, _staMenuList1 As CMSDataSetTableAdapters.tblMenuList1TableAdapter, _
    _staMenuList2 As CMSDataSetTableAdapters.tblMenuList2TableAdapter, _staMenuList3 As CMSDataSetTableAdapters.tblMenuList3TableAdapter

    Private _staWebDomain As ContentDataSetTableAdapters.tblWebDomainTableAdapter, _staWebDomainLink As ContentDataSetTableAdapters.tblWebDomainLinkTableAdapter, _
    _staLanguage As ContentDataSetTableAdapters.tblLanguageTableAdapter, _staModule As ContentDataSetTableAdapters.tblModuleTableAdapter, _
    _staModuleItem As ContentDataSetTableAdapters.tblModuleItemTableAdapter, _staModuleContent As ContentDataSetTableAdapters.tblModuleContentTableAdapter, _
    _staPage As ContentDataSetTableAdapters.tblPageTableAdapter, _staPageContent As ContentDataSetTableAdapters.tblPageContentTableAdapter, _
    _staMetaFixKeyword As ContentDataSetTableAdapters.tblMetaFixKeywordTableAdapter, _staModuleOnDomain As ContentDataSetTableAdapters.tblModuleOnDomainTableAdapter, _
    _staTab As ContentDataSetTableAdapters.tblTabTableAdapter, _staTabContent As ContentDataSetTableAdapters.tblTabContentTableAdapter, _
    _staPageFooterOnDomain As ContentDataSetTableAdapters.tblPageFooterOnDomainTableAdapter, _staNews As ContentDataSetTableAdapters.tblNewsTableAdapter

    Private _staEnquiry As EnquiryDataSetTableAdapters.tblEnquiryTableAdapter, _staBookTour As EnquiryDataSetTableAdapters.tblBookTourTableAdapter, _
    _staEnquiryType As EnquiryDataSetTableAdapters.tblEnquiryTypeTableAdapter, _staMyInterest As EnquiryDataSetTableAdapters.tblMyInterestTableAdapter, _
    _staMyLocation As EnquiryDataSetTableAdapters.tblMyLocationTableAdapter, _staMyProduct As EnquiryDataSetTableAdapters.tblMyProductTableAdapter

    Private _staVirtualProduct As ProductDataSetTableAdapters.tblVirtualProductTableAdapter, _staVirtualProductContent As ProductDataSetTableAdapters.tblVirtualProductContentTableAdapter
    Private _staCorporateGovFile As CorporateGovDataSetTableAdapters.tblCorporateGovFileTableAdapter
    Private _staSmartOffice As SmartOfficeDataSetTableAdapters.tblSmartOfficeTableAdapter, _staSmartOfficeContent As SmartOfficeDataSetTableAdapters.tblSmartOfficeContentTableAdapter
    Private _staBusinessService As BusinessServiceDataSetTableAdapters.tblBusinessServiceTableAdapter, _staBusinessServiceContent As BusinessServiceDataSetTableAdapters.tblBusinessServiceContentTableAdapter

    ''' <summary>
    ''' Names of the stored procedures that CheckContentExist and CopyDomainContent run with
    ''' CommandType.StoredProcedure.
    ''' </summary>
    Private Const stp_CheckContentExists As String = "stp_CheckContentExists"
    Private Const stp_CopyWebContent As String = "stp_CopyWebContent"

    Public Property ConnectionString() As String
        Get
            ' A built-in default is used whenever no value has been set, including after Nothing
            ' is assigned. MyConnection builds its SqlConnection only once, so a new value must be
            ' set before the first read of MyConnection to take effect.
            If _ConnString Is Nothing Then
                _ConnString = "Data Source=10.0.254.120;Initial Catalog=SRV_WEB;User ID=sa;password=<password>"
            End If
            Return _ConnString
        End Get
        Set(ByVal Value As String)
            _ConnString = Value
        End Set
    End Property

    Public ReadOnly Property MyConnection() As SqlConnection
        Get
            ' The connection object is made once from ConnectionString as it stands at that moment
            ' and is then shared; commands open it for their own work and close it again, and
            ' adapters do the same inside Fill and Update.
            If _Conn Is Nothing Then
                _Conn = New SqlConnection(ConnectionString)
            End If
            Return _Conn
        End Get
    End Property

    Public ReadOnly Property MyMELDATIXConnection() As SqlConnection
        Get
            ' Same lazy, build-once rule as MyConnection, but from MELDATIXConnectionString. The
            ' pricing procedures, the deposit-rule adapters and GetEnquiry use this connection.
            If _OTISConn Is Nothing Then
                _OTISConn = New SqlConnection(MELDATIXConnectionString)
            End If
            Return _OTISConn
        End Get
    End Property

    Public Property MELDATIXConnectionString() As String
        Get
            ' The default applies while unset, as with ConnectionString; a value must be set
            ' before the first read of MyMELDATIXConnection to be used.
            If _MELDATIXConn Is Nothing Then
                _MELDATIXConn = "Data Source=10.0.254.120;Initial Catalog=SRV_MELDATIX;User ID=sa;password=<password>"
            End If
            Return _MELDATIXConn
        End Get
        Set(ByVal Value As String)
            _MELDATIXConn = Value
        End Set
    End Property

    ''' <summary>
    ''' Creates a fresh adapter for every location table and both views and binds each to the shared
    ''' MyConnection. Calling it again discards the previous adapters, so nothing but the connection
    ''' carries over between reads and saves.
    ''' </summary>
    Private Sub LoadLocationDataAdapters()
        _staCity = New LocationDataSetTableAdapters.tblCityTableAdapter
        _staCity.Connection = MyConnection
        _staCityContent = New LocationDataSetTableAdapters.tblCityContentTableAdapter
        _staCityContent.Connection = MyConnection
        _staCityOnDomain = New LocationDataSetTableAdapters.tblCityOnDomainTableAdapter
        _staCityOnDomain.Connection = MyConnection

        _staCountry = New LocationDataSetTableAdapters.tblCountryTableAdapter
        _staCountry.Connection = MyConnection
        _staCountryContact = New LocationDataSetTableAdapters.tblCountryContactTableAdapter
        _staCountryContact.Connection = MyConnection
        _staCountryContent = New LocationDataSetTableAdapters.tblCountryContentTableAdapter
        _staCountryContent.Connection = MyConnection
        _staCountryOnDomain = New LocationDataSetTableAdapters.tblCountryOnDomainTableAdapter
        _staCountryOnDomain.Connection = MyConnection

        _staLocation = New LocationDataSetTableAdapters.tblLocationTableAdapter
        _staLocation.Connection = MyConnection
        _staLocationContent = New LocationDataSetTableAdapters.tblLocationContentTableAdapter
        _staLocationContent.Connection = MyConnection
        _staLocationOnDomain = New LocationDataSetTableAdapters.tblLocationOnDomainTableAdapter
        _staLocationOnDomain.Connection = MyConnection
        _staLocationFacilty = New LocationDataSetTableAdapters.tblLocationFacilityTableAdapter
        _staLocationFacilty.Connection = MyConnection
        _staLocationFaciltyContent = New LocationDataSetTableAdapters.tblLocationFacilityContentTableAdapter
        _staLocationFaciltyContent.Connection = MyConnection

        _staTransport = New LocationDataSetTableAdapters.tblTransportTableAdapter
        _staTransport.Connection = MyConnection
        _staLocationTransport = New LocationDataSetTableAdapters.tblLocationTransportTableAdapter
        _staLocationTransport.Connection = MyConnection
        _staLocationTransportContent = New LocationDataSetTableAdapters.tblLocationTransportContentTableAdapter
        _staLocationTransportContent.Connection = MyConnection

        _staCountryOrder = New LocationDataSetTableAdapters.tblCountryOrderTableAdapter
        _staCountryOrder.Connection = MyConnection
        _staCountryOrderByDomain = New LocationDataSetTableAdapters.tblCountryOrderByDomainTableAdapter
        _staCountryOrderByDomain.Connection = MyConnection

        _staVirtualPrimarySite = New LocationDataSetTableAdapters.view_VirtualPrimarySiteTableAdapter
        _staVirtualPrimarySite.Connection = MyConnection

        _staViewCurrency = New LocationDataSetTableAdapters.view_CurrencyTableAdapter
        _staViewCurrency.Connection = MyConnection
    End Sub

    ''' <summary>
    ''' Binds each CMS user, security and menu adapter to MyConnection; GetCMSDataSet and
    ''' SaveChanges(CMSDataSet) both start here.
    ''' </summary>
    Private Sub LoadCMSDataAdapters()
        _staCMSUser = New CMSDataSetTableAdapters.tblCMSUserTableAdapter
        _staCMSUser.Connection = MyConnection
        _staUserOnDomain = New CMSDataSetTableAdapters.tblUserOnDomainTableAdapter
        _staUserOnDomain.Connection = MyConnection
        _staCMSWebDomain = New CMSDataSetTableAdapters.tblWebDomainTableAdapter
        _staCMSWebDomain.Connection = MyConnection

        _staSecurityGroup = New CMSDataSetTableAdapters.tblSecurityGroupTableAdapter
        _staSecurityGroup.Connection = MyConnection
        _staSecurityMatrix1 = New CMSDataSetTableAdapters.tblSecurityMatrix1TableAdapter
        _staSecurityMatrix1.Connection = MyConnection
        _staSecurityMatrix2 = New CMSDataSetTableAdapters.tblSecurityMatrix2TableAdapter
        _staSecurityMatrix2.Connection = MyConnection
        _staSecurityMatrix3 = New CMSDataSetTableAdapters.tblSecurityMatrix3TableAdapter
        _staSecurityMatrix3.Connection = MyConnection

        _staMenuList1 = New CMSDataSetTableAdapters.tblMenuList1TableAdapter
        _staMenuList1.Connection = MyConnection
        _staMenuList2 = New CMSDataSetTableAdapters.tblMenuList2TableAdapter
        _staMenuList2.Connection = MyConnection
        _staMenuList3 = New CMSDataSetTableAdapters.tblMenuList3TableAdapter
        _staMenuList3.Connection = MyConnection
    End Sub

    ''' <summary>
    ''' Loads only the user view adapter, so GetOTIISCMSUserDataSet does not build the other CMS
    ''' adapters.
    ''' </summary>
    Private Sub LoadOTIISCMSUserAdapters()
        _staViewOTIISCMSUser = New CMSDataSetTableAdapters.view_OTIISCMSUserTableAdapter
        _staViewOTIISCMSUser.Connection = MyConnection

    End Sub

    ''' <summary>
    ''' Content adapters used by both GetContentDataSet overloads and by
    ''' SaveChanges(ContentDataSet), all on MyConnection.
    ''' </summary>
    Private Sub LoadContentAdapters()

        _staModule = New ContentDataSetTableAdapters.tblModuleTableAdapter
        _staModule.Connection = MyConnection
        _staModuleItem = New ContentDataSetTableAdapters.tblModuleItemTableAdapter
        _staModuleItem.Connection = MyConnection
        _staModuleContent = New ContentDataSetTableAdapters.tblModuleContentTableAdapter
        _staModuleContent.Connection = MyConnection

        _staPage = New ContentDataSetTableAdapters.tblPageTableAdapter
        _staPage.Connection = MyConnection
        _staPageContent = New ContentDataSetTableAdapters.tblPageContentTableAdapter
        _staPageContent.Connection = MyConnection

        _staMetaFixKeyword = New ContentDataSetTableAdapters.tblMetaFixKeywordTableAdapter
        _staMetaFixKeyword.Connection = MyConnection

        _staWebDomain = New ContentDataSetTableAdapters.tblWebDomainTableAdapter
        _staWebDomain.Connection = MyConnection
        _staWebDomainLink = New ContentDataSetTableAdapters.tblWebDomainLinkTableAdapter
        _staWebDomainLink.Connection = MyConnection
        _staModuleOnDomain = New ContentDataSetTableAdapters.tblModuleOnDomainTableAdapter
        _staModuleOnDomain.Connection = MyConnection
        _staLanguage = New ContentDataSetTableAdapters.tblLanguageTableAdapter
        _staLanguage.Connection = MyConnection
        _staTab = New ContentDataSetTableAdapters.tblTabTableAdapter
        _staTab.Connection = MyConnection
        _staTabContent = New ContentDataSetTableAdapters.tblTabContentTableAdapter
        _staTabContent.Connection = MyConnection

        _staPageFooterOnDomain = New ContentDataSetTableAdapters.tblPageFooterOnDomainTableAdapter
        _staPageFooterOnDomain.Connection = MyConnection

        _staNews = New ContentDataSetTableAdapters.tblNewsTableAdapter
        _staNews.Connection = MyConnection
    End Sub

    ''' <summary>
    ''' Product adapters read from MyConnection, while pricing data comes from the MELDATIX
    ''' connection.
    ''' </summary>
    Private Sub LoadProductDataAdapters()
        _staVirtualProduct = New ProductDataSetTableAdapters.tblVirtualProductTableAdapter
        _staVirtualProduct.Connection = MyConnection
        _staVirtualProductContent = New ProductDataSetTableAdapters.tblVirtualProductContentTableAdapter
        _staVirtualProductContent.Connection = MyConnection
    End Sub

    ''' <summary>
    ''' The single corporate-gov file adapter, on MyConnection.
    ''' </summary>
    Private Sub LoadCorporateGovFileDataAdapters()
        _staCorporateGovFile = New CorporateGovDataSetTableAdapters.tblCorporateGovFileTableAdapter
        _staCorporateGovFile.Connection = MyConnection
    End Sub

    ''' <summary>
    ''' Builds the enquiry adapters that SaveEnquiry writes through, all on MyConnection.
    ''' </summary>
    Private Sub LoadEnquiryDataAdapters()
        _staEnquiry = New EnquiryDataSetTableAdapters.tblEnquiryTableAdapter
        _staEnquiry.Connection = MyConnection
        _staBookTour = New EnquiryDataSetTableAdapters.tblBookTourTableAdapter
        _staBookTour.Connection = MyConnection
        _staMyInterest = New EnquiryDataSetTableAdapters.tblMyInterestTableAdapter
        _staMyInterest.Connection = MyConnection
        _staMyLocation = New EnquiryDataSetTableAdapters.tblMyLocationTableAdapter
        _staMyLocation.Connection = MyConnection
        _staMyProduct = New EnquiryDataSetTableAdapters.tblMyProductTableAdapter
        _staMyProduct.Connection = MyConnection
    End Sub

    ''' <summary>
    ''' Smart-office table and content adapters, bound to MyConnection.
    ''' </summary>
    Private Sub LoadSmartOfficeDataAdapters()
        _staSmartOffice = New SmartOfficeDataSetTableAdapters.tblSmartOfficeTableAdapter
        _staSmartOffice.Connection = MyConnection
        _staSmartOfficeContent = New SmartOfficeDataSetTableAdapters.tblSmartOfficeContentTableAdapter
        _staSmartOfficeContent.Connection = MyConnection
    End Sub

    ''' <summary>
    ''' Business-service table and content adapters, bound to MyConnection in the same way.
    ''' </summary>
    Private Sub LoadBusinessServiceDataAdapters()
        _staBusinessService = New BusinessServiceDataSetTableAdapters.tblBusinessServiceTableAdapter
        _staBusinessService.Connection = MyConnection
        _staBusinessServiceContent = New BusinessServiceDataSetTableAdapters.tblBusinessServiceContentTableAdapter
        _staBusinessServiceContent.Connection = MyConnection
    End Sub

    ''' <summary>
    ''' Unlike the other loaders, this one binds to MyMELDATIXConnection, so the deposit rules come
    ''' from the same connection as the pricing procedures in GetPricingDataSet.
    ''' </summary>
    Private Sub LoadProductPriceDataAdapters()
        _staDefaultDeposit = New ProductPriceDataSetTableAdapters.tblSiteDefaultDepositRuleTableAdapter
        _staDefaultDeposit.Connection = MyMELDATIXConnection
        _staCustomDeposit = New ProductPriceDataSetTableAdapters.tblSiteCustomDepositRuleTableAdapter
        _staCustomDeposit.Connection = MyMELDATIXConnection
    End Sub

    ''' <summary>
    ''' Maps an integer code to one of six global counter tables and returns its VersionNo; any
    ''' other code returns -1 without touching the database. These counters are the ones the
    ''' SaveChanges overloads increment, not the per-domain snapshot numbers held in tblDataVersion.
    ''' </summary>
    Public Function GetDataVersion(ByVal CacheType As Int32) As Int32
        Select Case CacheType
            Case WebContentDBLib.CacheType.Contents : Return GetContentDataVersion()
            Case WebContentDBLib.CacheType.Locations : Return GetLocationDataVersion()
            Case WebContentDBLib.CacheType.Products : Return GetProductDataVersion()
            Case WebContentDBLib.CacheType.CorporateGov : Return GetCorporateGovFileVersion()
            Case WebContentDBLib.CacheType.SmartOffice : Return GetSmartOfficeVersion()
            Case WebContentDBLib.CacheType.BusinessService : Return GetBusinessServiceVersion()
            Case Else : Return -1
        End Select
    End Function

    ''' <summary>
    ''' ExecuteScalar returns the first column of the first row, so if the table held several rows
    ''' only one counter would be read. With no rows it returns Nothing, which CInt turns into 0.
    ''' The Finally closes the shared connection even when the query fails, after the return value
    ''' has been computed.
    ''' </summary>
    Private Function GetContentDataVersion() As Int32
        Dim cmd As New SqlCommand("SELECT VersionNo FROM tblContentVersion", MyConnection)
        Try
            cmd.Connection.Open()
            Return CInt(cmd.ExecuteScalar)
        Finally
            cmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Same read-then-close pattern as the content counter, over the location counter table.
    ''' </summary>
    Private Function GetLocationDataVersion() As Int32
        Dim cmd As New SqlCommand("SELECT VersionNo FROM tblLocationVersion", MyConnection)
        Try
            cmd.Connection.Open()
            Return CInt(cmd.ExecuteScalar)
        Finally
            cmd.Connection.Close()
        End Try
    End Function

    Private Function GetProductDataVersion() As Int32
        Dim cmd As New SqlCommand("SELECT VersionNo FROM tblProductVersion", MyConnection)
        Try
            cmd.Connection.Open()
            Return CInt(cmd.ExecuteScalar)
        Finally
            cmd.Connection.Close()
        End Try
    End Function

    Private Function GetCorporateGovFileVersion() As Int32
        Dim cmd As New SqlCommand("SELECT VersionNo FROM tblCorporateGovFileVersion", MyConnection)
        Try
            cmd.Connection.Open()
            Return CInt(cmd.ExecuteScalar)
        Finally
            cmd.Connection.Close()
        End Try
    End Function

    Private Function GetSmartOfficeVersion() As Int32
        Dim cmd As New SqlCommand("SELECT VersionNo FROM tblSmartOfficeVersion ", MyConnection)
        Try
            cmd.Connection.Open()
            Return CInt(cmd.ExecuteScalar)
        Finally
            cmd.Connection.Close()
        End Try
    End Function

    Private Function GetBusinessServiceVersion() As Int32
        Dim cmd As New SqlCommand("SELECT VersionNo FROM tblBusinessServiceVersion ", MyConnection)
        Try
            cmd.Connection.Open()
            Return CInt(cmd.ExecuteScalar)
        Finally
            cmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Increments the counter in one UPDATE on the server, so no separate read is needed and two
    ''' concurrent callers cannot both write the same next value. With no WHERE clause every row in
    ''' the table is bumped, and an empty table stays empty.
    ''' </summary>
    Private Sub UpdateProductDataVersion()
        Dim cmd As New SqlCommand("update tblProductVersion set VersionNo = VersionNo+1", MyConnection)
        Try
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()
        Finally
            cmd.Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same single-statement increment for the corporate-gov counter, run by
    ''' SaveChanges(CorporateGovDataSet) after its rows are written.
    ''' </summary>
    Private Sub UpdateCorporateGovFileDataVersion()
        Dim cmd As New SqlCommand("update tblCorporateGovFileVersion set VersionNo = VersionNo+1", MyConnection)
        Try
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()
        Finally
            cmd.Connection.Close()
        End Try
    End Sub

    Private Sub UpdateLocationDataVersion()
        Dim cmd As New SqlCommand("update tblLocationVersion set VersionNo = VersionNo+1", MyConnection)
        Try
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()
        Finally
            cmd.Connection.Close()
        End Try
    End Sub

    Private Sub UpdateContentDataVersion()
        Dim cmd As New SqlCommand("update tblContentVersion set VersionNo = VersionNo+1", MyConnection)
        Try
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()
        Finally
            cmd.Connection.Close()
        End Try
    End Sub

    Private Sub UpdateSmartOfficeDataVersion()
        Dim cmd As New SqlCommand("update tblSmartOfficeVersion set VersionNo = VersionNo+1", MyConnection)
        Try
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()
        Finally
            cmd.Connection.Close()
        End Try
    End Sub

    Private Sub UpdateBusinessServiceDataVersion()
        Dim cmd As New SqlCommand("update tblBusinessServiceVersion set VersionNo = VersionNo+1", MyConnection)
        Try
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()
        Finally
            cmd.Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Builds a ProductPriceDataSet from two MELDATIX stored procedures given the same city and
    ''' currency arguments, plus the deposit-rule tables. The procedure results are filled into a
    ''' plain DataSet first and renamed, so that Merge can match them by name to the typed tables
    ''' tblProductPrice and tblSuitePrice.
    ''' </summary>
    Public Function GetPricingDataSet(ByVal CityCode As String, ByVal CurrencyCode As String) As System.Data.DataSet
        Dim _DS As New DataSet, _DA As SqlDataAdapter
        Dim _CMD As New SqlCommand("stp_GetVOProductPriceByCity")
        _CMD.CommandType = CommandType.StoredProcedure
        _CMD.Connection = MyMELDATIXConnection
        _CMD.Parameters.Add(New SqlParameter("@CityCode", CityCode))
        _CMD.Parameters.Add(New SqlParameter("@CurrencyCode", CurrencyCode))
        _DA = New SqlDataAdapter(_CMD)
        _DA.SelectCommand = _CMD
        _DA.Fill(_DS)
        ' A Fill without a table name writes into a table called "Table". Renaming it right away
        ' matters: the second Fill below also targets "Table" and would otherwise append the suite
        ' rows into this same table instead of creating Tables(1).
        _DS.Tables(0).TableName = "tblProductPrice"

        _CMD = New SqlCommand("stp_GetSuitePriceByCity")
        _CMD.CommandType = CommandType.StoredProcedure
        _CMD.Connection = MyMELDATIXConnection
        _CMD.Parameters.Add(New SqlParameter("@CityCode", CityCode))
        _CMD.Parameters.Add(New SqlParameter("@CurrencyCode", CurrencyCode))
        _DA = New SqlDataAdapter(_CMD)
        _DA.SelectCommand = _CMD
        _DA.Fill(_DS)
        ' The second Fill found no table named "Table" and so created a new one at index 1, which
        ' gets its typed name here.
        _DS.Tables(1).TableName = "tblSuitePrice"

        Dim ds As New ProductPriceDataSet
        ' Merge copies tables into the typed set by matching table names; a table whose name
        ' matched no typed table would arrive as an extra untyped table.
        ds.Merge(_DS)
        ' The deposit adapters are created on demand here and fill straight into the typed tables
        ' after the merge, on the MELDATIX connection.
        LoadProductPriceDataAdapters()
        _staDefaultDeposit.Fill(ds.tblSiteDefaultDepositRule)

        _staCustomDeposit.Fill(ds.tblSiteCustomDepositRule)


        Return ds
    End Function

    ''' <summary>
    ''' Suite prices only: the same fill, rename and merge steps as GetPricingDataSet, but with a
    ''' single procedure the result is Tables(0), and no deposit rules are loaded.
    ''' </summary>
    Public Function GetSuitePricingDataSet(ByVal CityCode As String, ByVal CurrencyCode As String) As System.Data.DataSet
        Dim _DS As New DataSet, _DA As SqlDataAdapter
        Dim _CMD As New SqlCommand("stp_GetSuitePriceByCity")
        _CMD.CommandType = CommandType.StoredProcedure
        _CMD.Connection = MyMELDATIXConnection
        _CMD.Parameters.Add(New SqlParameter("@CityCode", CityCode))
        _CMD.Parameters.Add(New SqlParameter("@CurrencyCode", CurrencyCode))
        _DA = New SqlDataAdapter(_CMD)
        _DA.SelectCommand = _CMD
        _DA.Fill(_DS)
        _DS.Tables(0).TableName = "tblSuitePrice"
        Dim ds As New ProductPriceDataSet
        ds.Merge(_DS)
        Return ds
    End Function


    ''' <summary>
    ''' Live read: every virtual product row, but only the content rows that FillByVersionNo selects
    ''' for the given VersionNo.
    ''' </summary>
    Public Function GetProductDataSet(ByVal VersionNo As Int32) As System.Data.DataSet
        Dim ds As New ProductDataSet
        LoadProductDataAdapters()
        _staVirtualProduct.Fill(ds.tblVirtualProduct)
        _staVirtualProductContent.FillByVersionNo(ds.tblVirtualProductContent, VersionNo)
        Return ds
    End Function

    ''' <summary>
    ''' Rebuilds a ProductDataSet from stored snapshot XML. AcceptChanges marks every loaded row
    ''' Unchanged, so handing the result to SaveChanges writes nothing unless rows are edited
    ''' afterwards.
    ''' </summary>
    Public Function GetProductDataSet(ByVal StringDataSet As String) As ProductDataSet
        Dim ds As New ProductDataSet
        Dim sr As New IO.StringReader(StringDataSet)
        ds.ReadXml(sr, XmlReadMode.ReadSchema)
        ds.AcceptChanges()
        sr.Close()
        Return ds
    End Function

    ''' <summary>
    ''' Published path: unless previewing, this takes the highest Products snapshot number for the
    ''' domain and returns that snapshot. When none exists the maximum is 0 and the code falls
    ''' through to a live read, which does not filter by DomainCode. Preview (True) always reads
    ''' live, and CommitContentData uses that to build new snapshots.
    ''' </summary>
    Public Function GetProductDataSet(ByVal VersionNo As Int32, ByVal DomainCode As Int32, ByVal IsForPreview As Boolean) As System.Data.DataSet
        If Not IsForPreview Then
            ' CacheType.Products is passed as the integer DataType, the same code
            ' CommitContentData stores with product snapshots.
            Dim newVersion As Int32 = GetContentDataVersion(DomainCode, CacheType.Products)
            If newVersion > 0 Then
                Dim dsString As String = GetProductDataSetString(DomainCode, newVersion)
                Return GetProductDataSet(dsString)
            End If
        End If
        Dim ds As New ProductDataSet
        LoadProductDataAdapters()
        _staVirtualProduct.Fill(ds.tblVirtualProduct)
        _staVirtualProductContent.FillByVersionNo(ds.tblVirtualProductContent, VersionNo)
        Return ds
    End Function

    ''' <summary>
    ''' Fetches the snapshot XML for one domain, version and data type. The Content text is returned
    ''' only when exactly one row matches, so zero or duplicate rows both yield an empty string,
    ''' which the published read hands straight to the XML reader.
    ''' </summary>
    Private Function GetProductDataSetString(ByVal DomainCode As Int32, ByVal VersionNo As Int32) As String
        Dim verds As New DataVersionDataSet
        Dim verda As New DataVersionDataSetTableAdapters.tblDataVersionTableAdapter
        verda.Connection = MyConnection
        verda.FillByDomainCodeAndVersionAndDataType(verds.tblDataVersion, DomainCode, VersionNo, CacheType.Products)
        Dim dsString As String = String.Empty
        If verds.tblDataVersion.Rows.Count = 1 Then dsString = CType(verds.tblDataVersion.Rows(0), DataVersionDataSet.tblDataVersionRow).Content
        Return dsString
    End Function

    ''' <summary>
    ''' Fills languages and web domains into one ContentDataSet, creating just these two adapters
    ''' instead of calling LoadContentAdapters. Only these two fields are overwritten; the other
    ''' content adapters keep whatever they held.
    ''' </summary>
    Public Function GetLanugageList() As System.Data.DataSet
        Dim ds As New ContentDataSet
        _staLanguage = New ContentDataSetTableAdapters.tblLanguageTableAdapter
        _staLanguage.Connection = MyConnection
        _staLanguage.Fill(ds.tblLanguage)

        _staWebDomain = New ContentDataSetTableAdapters.tblWebDomainTableAdapter
        _staWebDomain.Connection = MyConnection
        _staWebDomain.Fill(ds.tblWebDomain)

        Return ds
    End Function

    ''' <summary>
    ''' Unfiltered live content: every row of every content table, including the web-domain links
    ''' that the per-domain overload leaves out.
    ''' </summary>
    Public Function GetContentDataSet() As System.Data.DataSet

        ' main content
        Dim ds As New ContentDataSet

        LoadContentAdapters()
        _staMetaFixKeyword.Fill(ds.tblMetaFixKeyword)
        _staModule.Fill(ds.tblModule)
        _staModuleItem.Fill(ds.tblModuleItem)
        _staModuleContent.Fill(ds.tblModuleContent)
        _staPage.Fill(ds.tblPage)
        _staPageContent.Fill(ds.tblPageContent)
        _staTab.Fill(ds.tblTab)
        _staTabContent.Fill(ds.tblTabContent)
        _staWebDomain.Fill(ds.tblWebDomain)
        _staWebDomainLink.Fill(ds.tblWebDomainLink)
        _staModuleOnDomain.Fill(ds.tblModuleOnDomain)
        _staLanguage.Fill(ds.tblLanguage)
        _staPageFooterOnDomain.Fill(ds.tblPageFooterOnDomain)
        _staNews.Fill(ds.tblNews)
        Return ds
    End Function

    ''' <summary>
    ''' Published or live content for one domain. With IsForPreview False and a stored snapshot
    ''' (maximum version above 0), the latest snapshot is parsed and returned. Otherwise the live
    ''' tables are read: module, page and tab content, module-on-domain and news are narrowed to
    ''' DomainCode, tabs come through FillByActive, and modules, items, pages, languages, domains,
    ''' meta keywords and page footers come unfiltered. Web-domain links are not loaded here.
    ''' </summary>
    Public Function GetContentDataSet(ByVal DomainCode As Int32, ByVal IsForPreview As Boolean) As System.Data.DataSet
        If Not IsForPreview Then
            Dim newVersion As Int32 = GetContentDataVersion(DomainCode, CacheType.Contents)
            If newVersion > 0 Then
                Dim dsString As String = GetContentDataSetString(DomainCode, newVersion)
                Return GetContentDataSet(dsString)
            End If
        End If

        ' main content
        Dim ds As New ContentDataSet

        LoadContentAdapters()
        _staMetaFixKeyword.Fill(ds.tblMetaFixKeyword)
        _staModule.Fill(ds.tblModule)
        _staModuleItem.Fill(ds.tblModuleItem)
        _staModuleContent.FillByDomainCode(ds.tblModuleContent, DomainCode)
        _staPage.Fill(ds.tblPage)
        _staPageContent.FillByDomainCode(ds.tblPageContent, DomainCode)
        _staTab.FillByActive(ds.tblTab)
        _staTabContent.FillByDomainCode(ds.tblTabContent, DomainCode)
        _staWebDomain.Fill(ds.tblWebDomain)
        _staLanguage.Fill(ds.tblLanguage)
        _staModuleOnDomain.FillByDomainCode(ds.tblModuleOnDomain, DomainCode)
        _staPageFooterOnDomain.Fill(ds.tblPageFooterOnDomain)
        _staNews.FillByDomainCode(ds.tblNews, DomainCode)

        Return ds
    End Function

    ''' <summary>
    ''' Same parse as the other snapshot readers; the rows come back Unchanged.
    ''' </summary>
    Private Function GetContentDataSet(ByVal StringDataSet As String) As ContentDataSet
        Dim ds As New ContentDataSet
        Dim sr As New IO.StringReader(StringDataSet)
        ds.ReadXml(sr, XmlReadMode.ReadSchema)
        ds.AcceptChanges()
        sr.Close()
        Return ds
    End Function

    ''' <summary>
    ''' Returns the highest snapshot number stored for one domain and data type. MAX over no
    ''' matching rows still yields one row holding NULL, which arrives as DBNull and becomes 0. For
    ''' example, snapshots 3 and 5 for domain 7 and Contents give 5, and no snapshots give 0.
    ''' Callers treat 0 as "no snapshot" and add 1 to get the next number.
    ''' </summary>
    Public Function GetContentDataVersion(ByVal DomainCode As Int32, ByVal DataType As Int32) As Int32
        Dim ver As Object
        Dim cmd As New SqlCommand("SELECT Max(VersionNo) FROM tblDataVersion WHERE DataType=@DataType AND DomainCode=@DomainCode", MyConnection)
        cmd.Parameters.Add(New SqlParameter("@DomainCode", DomainCode))
        cmd.Parameters.Add(New SqlParameter("@DataType", DataType))
        Try
            cmd.Connection.Open()
            ver = cmd.ExecuteScalar
            If ver Is DBNull.Value Then Return 0 Else Return CInt(ver)
        Finally
            cmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Snapshots every handled data area for one domain under a single new version number. The
    ''' number is the highest Contents snapshot plus 1 (for example 4 becomes 5), and every area's
    ''' row gets 5 even if that area's own highest snapshot differs. Each snapshot is the preview
    ''' (live) read, serialised with GetXml. All INSERT commands are built first and then run inside
    ''' one transaction, so a failure while building inserts nothing and a failure while running
    ''' rolls all of them back.
    ''' </summary>
    Public Sub CommitContentData(ByVal DomainCode As Int32, ByVal Comment As String, Optional ByVal VersionNo As Int32 = 2)
        Dim cmd As SqlCommand, p As SqlParameter, tran As SqlTransaction = Nothing
        Dim cmds As New System.Collections.Generic.List(Of SqlCommand)
        Try
            ' 1-Get New Version No
            Dim v As Int32 = GetContentDataVersion(DomainCode, CacheType.Contents) + 1
            p = New SqlParameter
            ' One pass per CacheType enum value. Any value without a Case below reaches Case Else
            ' and is skipped, so it gets no snapshot row.
            For Each CacheTypeEnumItem As CacheType In [Enum].GetValues(GetType(CacheType))
                cmd = New SqlCommand("INSERT INTO tblDataVersion (VersionNo, DataType, Content, DomainCode, Comment) VALUES (@VersionNo, @DataType, @Content, @DomainCode, @Comment)", MyConnection)
                tran = Nothing
                Select Case CacheTypeEnumItem
                    Case CacheType.Contents
                        Dim ds As New ContentDataSet
                        ' 2-Get Latest Changes
                        ds.Merge(GetContentDataSet(DomainCode, True))
                        ' Add COntent Data
                        p = New SqlParameter("@DataType", SqlDbType.Int)
                        p.Value = CacheType.Contents
                        cmd.Parameters.Add(p)
                        p = New SqlParameter("@Content", ds.GetXml)
                        cmd.Parameters.Add(p)
                    ' Parameters are matched by name in this text command, so the order in which
                    ' @Content and @DataType are added, which differs between cases, has no
                    ' effect.
                    Case CacheType.Locations
                        Dim ds As New LocationDataSet
                        ds.Merge(GetLocationDataSet(DomainCode, True))
                        p = New SqlParameter("@Content", ds.GetXml)
                        cmd.Parameters.Add(p)
                        p = New SqlParameter("@DataType", SqlDbType.Int)
                        p.Value = CacheType.Locations
                        cmd.Parameters.Add(p)
                    Case (CacheType.BusinessService)
                        Dim ds As New BusinessServiceDataSet
                        ds.Merge(GetBusinessServiceDataSetByDomain(DomainCode, True))
                        p = New SqlParameter("@Content", ds.GetXml)
                        cmd.Parameters.Add(p)
                        p = New SqlParameter("@DataType", SqlDbType.Int)
                        p.Value = CacheType.BusinessService
                        cmd.Parameters.Add(p)
                    Case CacheType.CorporateGov
                        Dim ds As New CorporateGovDataSet
                        ds.Merge(GetCorporateGovDataSet(DomainCode, True))
                        p = New SqlParameter("@Content", ds.GetXml)
                        cmd.Parameters.Add(p)
                        p = New SqlParameter("@DataType", SqlDbType.Int)
                        p.Value = CacheType.CorporateGov
                        cmd.Parameters.Add(p)
                    Case CacheType.Products
                        Dim ds As New ProductDataSet
                        ' The Optional VersionNo (default 2) is passed on only to pick which
                        ' product content rows go into the snapshot; DomainCode does not narrow
                        ' the live product read.
                        ds.Merge(GetProductDataSet(VersionNo, DomainCode, True))
                        p = New SqlParameter("@Content", ds.GetXml)
                        cmd.Parameters.Add(p)
                        p = New SqlParameter("@DataType", SqlDbType.Int)
                        p.Value = CacheType.Products
                        cmd.Parameters.Add(p)
                    Case CacheType.SmartOffice
                        Dim ds As New SmartOfficeDataSet
                        ds.Merge(GetSmartOfficeDataSetByDomain(DomainCode, True))
                        p = New SqlParameter("@Content", ds.GetXml)
                        cmd.Parameters.Add(p)
                        p = New SqlParameter("@DataType", SqlDbType.Int)
                        p.Value = CacheType.SmartOffice
                        cmd.Parameters.Add(p)
                    Case Else
                        Continue For
                End Select
                ' Add Version No
                p = New SqlParameter("@VersionNo", SqlDbType.Int)
                p.Value = v
                cmd.Parameters.Add(p)
                ' Add Domain Code
                p = New SqlParameter("@DomainCode", SqlDbType.Int)
                p.Value = DomainCode
                cmd.Parameters.Add(p)
                ' Add Comment
                p = New SqlParameter("@Comment", Comment)
                cmd.Parameters.Add(p)
                ' Commands are only collected here; none runs until the transaction below exists.
                cmds.Add(cmd)
            Next
            ' Save Increamented Version and New Update Content
            If Not MyConnection.State = ConnectionState.Open Then MyConnection.Open()
            ' start sql transaction
            tran = MyConnection.BeginTransaction
            ' SqlCommand refuses to run on a connection with a pending local transaction unless
            ' its Transaction is set, so each command is attached before executing.
            For Each c As SqlCommand In cmds
                c.Transaction = tran
                c.ExecuteNonQuery()
            Next
            tran.Commit()
        Catch ex As Exception
            ' tran is set only once BeginTransaction has run, so errors while building snapshots
            ' skip the rollback. With its default argument RollBackTransaction always ends by
            ' throwing, so the Throw below is reached only for those earlier errors.
            If tran IsNot Nothing Then RollBackTransaction(tran, ex)
            Throw ex
        Finally
            ' Closes the shared connection whether the commit succeeded or not.
            MyConnection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Rewinds one domain's content to a stored snapshot. The live content is read, the snapshot's
    ''' module texts and page fields are copied onto matching live rows, and SaveChanges writes the
    ''' changed rows and bumps the content counter. Afterwards every tblDataVersion row of that
    ''' domain numbered above VersionNo is deleted, for all data types, so the requested version
    ''' becomes the latest published one. For example, with snapshots 3, 4 and 5, rolling back to 4
    ''' deletes all version-5 rows.
    ''' </summary>
    Public Sub RollbackContentData(ByVal DomainCode As Int32, ByVal VersionNo As Int32)
        'Get Latest Changes
        Dim destnationDS As New ContentDataSet
        ' preserveChanges False and the AcceptChanges after it leave every live row Unchanged, so
        ' the only rows SaveChanges later updates are the ones the two Update helpers edit.
        destnationDS.Merge(GetContentDataSet(DomainCode, True), False)
        destnationDS.AcceptChanges()

        Dim DestCmd As SqlCommand
        Dim p As SqlParameter
        'Get Previous Version
        Dim currentDS As New ContentDataSet
        Dim dsString As String = GetContentDataSetString(DomainCode, VersionNo)
        ' If no single snapshot row exists, the live data is left as it is, but the delete below
        ' still runs.
        If dsString.Length > 0 Then
            Dim verds As New IO.StringReader(dsString)
            currentDS.ReadXml(verds, XmlReadMode.ReadSchema)
            currentDS.AcceptChanges()

            'Merge changes for modulecontent / pagecontent back to latest changes
            UpdateModuleContent(DomainCode, destnationDS, currentDS)
            UpdatePageContent(DomainCode, destnationDS, currentDS)

            'Save changes over again
            SaveChanges(destnationDS)

        End If

        'Get Rid of it
        DestCmd = New SqlCommand("DELETE tblDataVersion WHERE VersionNo > @VersionNo AND DomainCode=@DomainCode", MyConnection)
        p = New SqlParameter("@VersionNo", SqlDbType.Int)
        p.Value = VersionNo
        DestCmd.Parameters.Add(p)
        p = New SqlParameter("@DomainCode", SqlDbType.Int)
        p.Value = DomainCode
        DestCmd.Parameters.Add(p)
        ' The adapters and the counter update above close the connection after their work, so it
        ' is normally closed here and opened just for the delete. The Finally closes it again
        ' through DestCmd.Connection, which is MyConnection.
        If Not MyConnection.State = ConnectionState.Open Then MyConnection.Open()
        Try
            DestCmd.ExecuteNonQuery()
        Finally
            DestCmd.Connection.Close()
        End Try
        Return
    End Sub

    ''' <summary>
    ''' Copies Content from snapshot rows (RequestedDataSet) onto live rows (CurrentDataSet) that
    ''' share module, item, language and domain. Both sides are first narrowed to DomainCode, once
    ''' as a quoted-string comparison and once as a number, and every live row is compared with
    ''' every snapshot row. For example, a live row for module 3, item 1, language 2 holding "A",
    ''' with a snapshot row of the same keys holding "B", ends as "B".
    ''' </summary>
    Private Sub UpdateModuleContent(ByVal DomainCode As Int32, ByVal CurrentDataSet As ContentDataSet, ByVal RequestedDataSet As ContentDataSet)
        Dim currentDataRowList As DataRow() = CurrentDataSet.tblModuleContent.Select("DomainCode='" & DomainCode & "'")
        For Each currentDataRow As ContentDataSet.tblModuleContentRow In currentDataRowList
            Dim versionDataRowList As DataRow() = RequestedDataSet.tblModuleContent.Select("DomainCode=" & DomainCode)
            For Each versionDataRow As ContentDataSet.tblModuleContentRow In versionDataRowList
                If (currentDataRow.ModuleID = versionDataRow.ModuleID And currentDataRow.ModuleItemID = versionDataRow.ModuleItemID And _
                    currentDataRow.LanguageCode = versionDataRow.LanguageCode And currentDataRow.DomainCode = versionDataRow.DomainCode) Then
                    ' Writing only when the text differs leaves matching rows untouched, so they
                    ' stay out of the later update.
                    If Not currentDataRow.Content = versionDataRow.Content Then currentDataRow.Content = versionDataRow.Content
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Same key matching as UpdateModuleContent, but on page, language and domain, copying five
    ''' text fields; any other page-content column keeps its live value.
    ''' </summary>
    Private Sub UpdatePageContent(ByVal DomainCode As Int32, ByVal CurrentDataSet As ContentDataSet, ByVal RequestedDataSet As ContentDataSet)
        Dim currentDataRowList As DataRow() = CurrentDataSet.tblPageContent.Select("DomainCode='" & DomainCode & "'")
        For Each currentDataRow As ContentDataSet.tblPageContentRow In currentDataRowList
            Dim versionDataRowList As DataRow() = RequestedDataSet.tblPageContent.Select("DomainCode=" & DomainCode)
            For Each versionDataRow As ContentDataSet.tblPageContentRow In versionDataRowList
                If (currentDataRow.PageID = versionDataRow.PageID And _
                    currentDataRow.LanguageCode = versionDataRow.LanguageCode And currentDataRow.DomainCode = versionDataRow.DomainCode) Then
                    If Not currentDataRow.PageTitle = versionDataRow.PageTitle Then currentDataRow.PageTitle = versionDataRow.PageTitle
                    If Not currentDataRow.LinkDescription = versionDataRow.LinkDescription Then currentDataRow.LinkDescription = versionDataRow.LinkDescription
                    If Not currentDataRow.MetaKeywords = versionDataRow.MetaKeywords Then currentDataRow.MetaKeywords = versionDataRow.MetaKeywords
                    If Not currentDataRow.MetaContent = versionDataRow.MetaContent Then currentDataRow.MetaContent = versionDataRow.MetaContent
                    If Not currentDataRow.HeaderDescription = versionDataRow.HeaderDescription Then currentDataRow.HeaderDescription = versionDataRow.HeaderDescription
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Contents counterpart of GetProductDataSetString: exactly one matching row gives its XML, and
    ''' anything else gives an empty string.
    ''' </summary>
    Private Function GetContentDataSetString(ByVal DomainCode As Int32, ByVal VersionNo As Int32) As String
        Dim verds As New DataVersionDataSet
        Dim verda As New DataVersionDataSetTableAdapters.tblDataVersionTableAdapter
        verda.Connection = MyConnection
        verda.FillByDomainCodeAndVersionAndDataType(verds.tblDataVersion, DomainCode, VersionNo, CacheType.Contents)
        Dim dsString As String = String.Empty
        If verds.tblDataVersion.Rows.Count = 1 Then dsString = CType(verds.tblDataVersion.Rows(0), DataVersionDataSet.tblDataVersionRow).Content
        Return dsString
    End Function

    ''' <summary>
    ''' Reads all users, domain assignments, security groups, the three security matrices and the
    ''' three menu lists. SaveChanges(CMSDataSet) writes back all of these except the menu lists.
    ''' </summary>
    Public Function GetCMSDataSet() As System.Data.DataSet
        Dim ds As New CMSDataSet
        LoadCMSDataAdapters()
        _staCMSUser.Fill(ds.tblCMSUser)
        _staUserOnDomain.Fill(ds.tblUserOnDomain)

        _staSecurityGroup.Fill(ds.tblSecurityGroup)
        _staSecurityMatrix1.Fill(ds.tblSecurityMatrix1)
        _staSecurityMatrix2.Fill(ds.tblSecurityMatrix2)
        _staSecurityMatrix3.Fill(ds.tblSecurityMatrix3)

        _staMenuList1.Fill(ds.tblMenuList1)
        _staMenuList2.Fill(ds.tblMenuList2)
        _staMenuList3.Fill(ds.tblMenuList3)

        Return ds
    End Function

    ''' <summary>
    ''' Returns a CMSDataSet in which only the user view is filled.
    ''' </summary>
    Public Function GetOTIISCMSUserDataSet() As System.Data.DataSet
        Dim ds As New CMSDataSet
        LoadOTIISCMSUserAdapters()
        _staViewOTIISCMSUser.Fill(ds.view_OTIISCMSUser)

        Return ds
    End Function

    Public Function GetDataVersionDataSet() As DataVersionDataSet
        Dim ds As New DataVersionDataSet
        Dim da As New DataVersionDataSetTableAdapters.tblDataVersionTableAdapter
        da.Connection = MyConnection
        da.FillOnlyVersionData(ds.tblDataVersion)
        Return ds
    End Function

    ''' <summary>
    ''' Unfiltered live location data: every row of every location table plus the two views.
    ''' </summary>
    Public Function GetLocationDataSet() As DataSet
        Dim ds As New LocationDataSet
        LoadLocationDataAdapters()
        _staCountry.Fill(ds.tblCountry)
        _staCountryContact.Fill(ds.tblCountryContact)
        _staCountryContent.Fill(ds.tblCountryContent)
        _staCountryOnDomain.Fill(ds.tblCountryOnDomain)
        _staCountryOrder.Fill(ds.tblCountryOrder)
        _staCountryOrderByDomain.Fill(ds.tblCountryOrderByDomain)

        _staCity.Fill(ds.tblCity)
        _staCityContent.Fill(ds.tblCityContent)
        _staCityOnDomain.Fill(ds.tblCityOnDomain)

        _staLocation.Fill(ds.tblLocation)
        _staLocationContent.Fill(ds.tblLocationContent)
        _staLocationFacilty.Fill(ds.tblLocationFacility)
        _staLocationFaciltyContent.Fill(ds.tblLocationFacilityContent)
        _staLocationOnDomain.Fill(ds.tblLocationOnDomain)

        _staTransport.Fill(ds.tblTransport)
        _staLocationTransport.Fill(ds.tblLocationTransport)
        _staLocationTransportContent.Fill(ds.tblLocationTransportContent)

        _staVirtualPrimarySite.Fill(ds.view_VirtualPrimarySite)
        _staViewCurrency.Fill(ds.view_Currency)

        Return ds
    End Function

    ''' <summary>
    ''' Published or live location data for one domain, with the same snapshot rule as the content
    ''' read. The live path narrows country order, the country, city and location assignments and
    ''' location content to DomainCode. It uses FillByActive for locations, facility content,
    ''' transport links, their content and primary sites, and reads the other tables unfiltered.
    ''' </summary>
    Public Function GetLocationDataSet(ByVal DomainCode As Int32, ByVal IsForPreview As Boolean) As DataSet
        If Not IsForPreview Then
            Dim newVersion As Int32 = GetContentDataVersion(DomainCode, CacheType.Locations)
            If newVersion > 0 Then
                Return GetLocationDataSet(GetLocationDataSetString(DomainCode, newVersion))
            End If
        End If

        Dim ds As New LocationDataSet
        LoadLocationDataAdapters()
        _staCountry.Fill(ds.tblCountry)
        _staCountryContact.Fill(ds.tblCountryContact)
        _staCountryContent.Fill(ds.tblCountryContent)
        _staCountryOrder.Fill(ds.tblCountryOrder)
        _staCountryOrderByDomain.FillByDomainCode(ds.tblCountryOrderByDomain, DomainCode)
        _staCountryOnDomain.FillByDomainCode(ds.tblCountryOnDomain, DomainCode)

        _staCity.Fill(ds.tblCity)
        _staCityContent.Fill(ds.tblCityContent)
        _staCityOnDomain.FillByDomainCode(ds.tblCityOnDomain, DomainCode)

        _staLocation.FillByActive(ds.tblLocation)
        _staLocationContent.FillByDomainCode(ds.tblLocationContent, DomainCode)
        _staLocationOnDomain.FillByDomainCode(ds.tblLocationOnDomain, DomainCode)
        _staLocationFacilty.Fill(ds.tblLocationFacility)
        _staLocationFaciltyContent.FillByActive(ds.tblLocationFacilityContent)

        _staTransport.Fill(ds.tblTransport)
        _staLocationTransport.FillByActive(ds.tblLocationTransport)
        _staLocationTransportContent.FillByActive(ds.tblLocationTransportContent)

        _staVirtualPrimarySite.FillByActive(ds.view_VirtualPrimarySite)
        _staViewCurrency.Fill(ds.view_Currency)

        Return ds
    End Function

    ''' <summary>
    ''' Rebuilds a LocationDataSet from snapshot XML, with every row left Unchanged.
    ''' </summary>
    Public Function GetLocationDataSet(ByVal StringDataSet As String) As LocationDataSet
        Dim ds As New LocationDataSet
        Dim sr As New IO.StringReader(StringDataSet)
        ds.ReadXml(sr, XmlReadMode.ReadSchema)
        ds.AcceptChanges()
        sr.Close()
        Return ds
    End Function

    ''' <summary>
    ''' Locations counterpart of the snapshot-string readers, with the same exactly-one-row rule.
    ''' </summary>
    Private Function GetLocationDataSetString(ByVal DomainCode As Int32, ByVal VersionNo As Int32) As String
        Dim verds As New DataVersionDataSet
        Dim verda As New DataVersionDataSetTableAdapters.tblDataVersionTableAdapter
        verda.Connection = MyConnection
        verda.FillByDomainCodeAndVersionAndDataType(verds.tblDataVersion, DomainCode, VersionNo, CacheType.Locations)
        Dim dsString As String = String.Empty
        If verds.tblDataVersion.Rows.Count = 1 Then dsString = CType(verds.tblDataVersion.Rows(0), DataVersionDataSet.tblDataVersionRow).Content
        Return dsString
    End Function

    ''' <summary>
    ''' Every corporate-gov file row, unfiltered.
    ''' </summary>
    Public Function GetCorporateGovDataSet() As DataSet
        Dim ds As New CorporateGovDataSet
        LoadCorporateGovFileDataAdapters()
        _staCorporateGovFile.Fill(ds.tblCorporateGovFile)

        Return ds
    End Function

    Public Function GetCorporateGovDataSet(ByVal StringDataSet As String) As CorporateGovDataSet
        Dim ds As New CorporateGovDataSet
        Dim sr As New IO.StringReader(StringDataSet)
        ds.ReadXml(sr, XmlReadMode.ReadSchema)
        ds.AcceptChanges()
        sr.Close()
        Return ds
    End Function

    ''' <summary>
    ''' When previewing or when no snapshot is stored, this reads every corporate-gov file row;
    ''' DomainCode only selects which snapshot to return.
    ''' </summary>
    Public Function GetCorporateGovDataSet(ByVal DomainCode As Int32, ByVal IsForPreview As Boolean) As DataSet
        If Not IsForPreview Then
            Dim newVersion As Int32 = GetContentDataVersion(DomainCode, CacheType.CorporateGov)
            If newVersion > 0 Then
                Return GetCorporateGovDataSet(GetCorporateGovDataSetString(DomainCode, newVersion))
            End If
        End If
        Dim ds As New CorporateGovDataSet
        LoadCorporateGovFileDataAdapters()
        _staCorporateGovFile.Fill(ds.tblCorporateGovFile)

        Return ds
    End Function

    ''' <summary>
    ''' Corporate-gov snapshot lookup; zero or duplicate rows give an empty string.
    ''' </summary>
    Private Function GetCorporateGovDataSetString(ByVal DomainCode As Int32, ByVal VersionNo As Int32) As String
        Dim verds As New DataVersionDataSet
        Dim verda As New DataVersionDataSetTableAdapters.tblDataVersionTableAdapter
        verda.Connection = MyConnection
        verda.FillByDomainCodeAndVersionAndDataType(verds.tblDataVersion, DomainCode, VersionNo, CacheType.CorporateGov)
        Dim dsString As String = String.Empty
        If verds.tblDataVersion.Rows.Count = 1 Then dsString = CType(verds.tblDataVersion.Rows(0), DataVersionDataSet.tblDataVersionRow).Content
        Return dsString
    End Function

    ''' <summary>
    ''' All smart-office rows and all of their content rows.
    ''' </summary>
    Public Function GetSmartOfficeDataSet() As DataSet
        Dim ds As New SmartOfficeDataSet
        LoadSmartOfficeDataAdapters()
        _staSmartOffice.Fill(ds.tblSmartOffice)
        _staSmartOfficeContent.Fill(ds.tblSmartOfficeContent)
        Return ds
    End Function
    ''' <summary>
    ''' Same snapshot rule as the other published reads; the live path keeps all offices and narrows
    ''' only their content to domaincode.
    ''' </summary>
    Public Function GetSmartOfficeDataSetByDomain(ByVal domaincode As Int32, ByVal IsForPreview As Boolean) As DataSet
        If Not IsForPreview Then
            Dim newVersion As Int32 = GetContentDataVersion(domaincode, CacheType.SmartOffice)
            If newVersion > 0 Then
                Return GetSmartOfficeDataSet(GetSmartOfficeDataSetString(domaincode, newVersion))
            End If
        End If
        Dim ds As New SmartOfficeDataSet
        LoadSmartOfficeDataAdapters()
        _staSmartOffice.Fill(ds.tblSmartOffice)
        _staSmartOfficeContent.FillByDomainCode(ds.tblSmartOfficeContent, domaincode)
        Return ds
    End Function

    ''' <summary>
    ''' Snapshot parse for smart-office data; rows come back Unchanged.
    ''' </summary>
    Public Function GetSmartOfficeDataSet(ByVal StringDataSet As String) As SmartOfficeDataSet
        Dim ds As New SmartOfficeDataSet
        Dim sr As New IO.StringReader(StringDataSet)
        ds.ReadXml(sr, XmlReadMode.ReadSchema)
        ds.AcceptChanges()
        sr.Close()
        Return ds
    End Function

    ''' <summary>
    ''' Smart-office snapshot lookup with the exactly-one-row rule.
    ''' </summary>
    Private Function GetSmartOfficeDataSetString(ByVal DomainCode As Int32, ByVal VersionNo As Int32) As String
        Dim verds As New DataVersionDataSet
        Dim verda As New DataVersionDataSetTableAdapters.tblDataVersionTableAdapter
        verda.Connection = MyConnection
        verda.FillByDomainCodeAndVersionAndDataType(verds.tblDataVersion, DomainCode, VersionNo, CacheType.SmartOffice)
        Dim dsString As String = String.Empty
        If verds.tblDataVersion.Rows.Count = 1 Then dsString = CType(verds.tblDataVersion.Rows(0), DataVersionDataSet.tblDataVersionRow).Content
        Return dsString
    End Function

    ''' <summary>
    ''' All business-service rows and all of their content rows.
    ''' </summary>
    Public Function GetBusinessServiceDataSet() As DataSet
        Dim ds As New BusinessServiceDataSet
        LoadBusinessServiceDataAdapters()
        _staBusinessService.Fill(ds.tblBusinessService)
        _staBusinessServiceContent.Fill(ds.tblBusinessServiceContent)
        Return ds
    End Function

    ''' <summary>
    ''' Same snapshot rule; the live path keeps all services and narrows only their content to
    ''' domaincode.
    ''' </summary>
    Public Function GetBusinessServiceDataSetByDomain(ByVal domaincode As Int32, ByVal IsForPreview As Boolean) As DataSet
        If Not IsForPreview Then
            Dim newVersion As Int32 = GetContentDataVersion(domaincode, CacheType.BusinessService)
            If newVersion > 0 Then
                Return GetBusinessServiceDataSet(GetBusinessServiceDataSetString(domaincode, newVersion))
            End If
        End If
        Dim ds As New BusinessServiceDataSet
        LoadBusinessServiceDataAdapters()
        _staBusinessService.Fill(ds.tblBusinessService)
        _staBusinessServiceContent.FillByDomainCode(ds.tblBusinessServiceContent, domaincode)
        Return ds
    End Function
    ''' <summary>
    ''' Snapshot parse for business-service data; rows come back Unchanged.
    ''' </summary>
    Public Function GetBusinessServiceDataSet(ByVal StringDataSet As String) As BusinessServiceDataSet
        Dim ds As New BusinessServiceDataSet
        Dim sr As New IO.StringReader(StringDataSet)
        ds.ReadXml(sr, XmlReadMode.ReadSchema)
        ds.AcceptChanges()
        sr.Close()
        Return ds
    End Function
    ''' <summary>
    ''' Business-service snapshot lookup with the exactly-one-row rule.
    ''' </summary>
    Private Function GetBusinessServiceDataSetString(ByVal DomainCode As Int32, ByVal VersionNo As Int32) As String
        Dim verds As New DataVersionDataSet
        Dim verda As New DataVersionDataSetTableAdapters.tblDataVersionTableAdapter
        verda.Connection = MyConnection
        verda.FillByDomainCodeAndVersionAndDataType(verds.tblDataVersion, DomainCode, VersionNo, CacheType.BusinessService)
        Dim dsString As String = String.Empty
        If verds.tblDataVersion.Rows.Count = 1 Then dsString = CType(verds.tblDataVersion.Rows(0), DataVersionDataSet.tblDataVersionRow).Content
        Return dsString
    End Function

    ''' <summary>
    ''' Reads the enquiry view rows for one reference number over the MELDATIX connection, creating
    ''' its adapter locally instead of keeping it in a field.
    ''' </summary>
    Public Function GetEnquiry(ByVal RefNo As Int32) As EnquiryEmailDataSet
        Dim staWebEnquiryEmal As New EnquiryEmailDataSetTableAdapters.view_WebEnquiryTableAdapter
        staWebEnquiryEmal.Connection = MyMELDATIXConnection
        Dim ds As New EnquiryEmailDataSet
        staWebEnquiryEmal.FillByRefNo(ds.view_WebEnquiry, RefNo)
        Return ds
    End Function

    ''' <summary>
    ''' Writes each table's pending changes: tblEnquiry first, then the book-tour, interest,
    ''' location and product tables. It returns the same DataSet instance it was given; rows each
    ''' Update wrote successfully are accepted by that Update.
    ''' </summary>
    Public Function SaveEnquiry(ByVal ds As EnquiryDataSet) As EnquiryDataSet
        LoadEnquiryDataAdapters()
        _staEnquiry.Update(ds.tblEnquiry)
        _staBookTour.Update(ds.tblBookTour)
        _staMyInterest.Update(ds.tblMyInterest)
        _staMyLocation.Update(ds.tblMyLocation)
        _staMyProduct.Update(ds.tblMyProduct)

        Return ds
    End Function

    ''' <summary>
    ''' Pushes pending changes table by table and bumps the location counter only after every Update
    ''' has returned, so a failure part-way leaves the counter unchanged. tblCity, tblTransport and
    ''' the two views are not written by this overload.
    ''' </summary>
    Public Sub SaveChanges(ByVal ds As LocationDataSet)
        LoadLocationDataAdapters()
        _staCityContent.Update(ds.tblCityContent)
        _staCityOnDomain.Update(ds.tblCityOnDomain)

        _staCountry.Update(ds.tblCountry)
        _staCountryContent.Update(ds.tblCountryContent)
        _staCountryContact.Update(ds.tblCountryContact)
        _staCountryOnDomain.Update(ds.tblCountryOnDomain)

        _staLocation.Update(ds.tblLocation)
        _staLocationContent.Update(ds.tblLocationContent)
        _staLocationOnDomain.Update(ds.tblLocationOnDomain)
        _staLocationFacilty.Update(ds.tblLocationFacility)
        _staLocationFaciltyContent.Update(ds.tblLocationFacilityContent)

        _staLocationTransport.Update(ds.tblLocationTransport)
        _staLocationTransportContent.Update(ds.tblLocationTransportContent)

        _staCountryOrder.Update(ds.tblCountryOrder)
        _staCountryOrderByDomain.Update(ds.tblCountryOrderByDomain)

        UpdateLocationDataVersion()
    End Sub

    ''' <summary>
    ''' Writes both product tables, then bumps the product counter.
    ''' </summary>
    Public Sub SaveChanges(ByVal ds As ProductDataSet)
        LoadProductDataAdapters()
        _staVirtualProduct.Update(ds.tblVirtualProduct)
        _staVirtualProductContent.Update(ds.tblVirtualProductContent)
        UpdateProductDataVersion()
    End Sub

    ''' <summary>
    ''' Same pattern for content, including web domains and their links. RollbackContentData relies
    ''' on this to persist restored text and bump the content counter.
    ''' </summary>
    Public Sub SaveChanges(ByVal ds As ContentDataSet)
        LoadContentAdapters()
        _staMetaFixKeyword.Update(ds.tblMetaFixKeyword)
        _staModule.Update(ds.tblModule)
        _staModuleContent.Update(ds.tblModuleContent)
        _staModuleItem.Update(ds.tblModuleItem)
        _staModuleOnDomain.Update(ds.tblModuleOnDomain)
        _staPage.Update(ds.tblPage)
        _staPageContent.Update(ds.tblPageContent)
        _staWebDomain.Update(ds.tblWebDomain)
        _staWebDomainLink.Update(ds.tblWebDomainLink)
        _staTab.Update(ds.tblTab)
        _staTabContent.Update(ds.tblTabContent)
        _staPageFooterOnDomain.Update(ds.tblPageFooterOnDomain)
        _staNews.Update(ds.tblNews)
        UpdateContentDataVersion()
    End Sub

    ''' <summary>
    ''' Writes the CMS tables, with user-on-domain before users. Unlike the other overloads it bumps
    ''' no counter, and the menu lists are not written.
    ''' </summary>
    Public Sub SaveChanges(ByVal ds As CMSDataSet)
        LoadCMSDataAdapters()
        _staUserOnDomain.Update(ds.tblUserOnDomain)
        _staCMSUser.Update(ds.tblCMSUser)

        _staSecurityGroup.Update(ds.tblSecurityGroup)
        _staSecurityMatrix1.Update(ds.tblSecurityMatrix1)
        _staSecurityMatrix2.Update(ds.tblSecurityMatrix2)
        _staSecurityMatrix3.Update(ds.tblSecurityMatrix3)
    End Sub

    ''' <summary>
    ''' Writes corporate-gov files, then bumps their counter.
    ''' </summary>
    Public Sub SaveChanges(ByVal ds As CorporateGovDataSet)
        LoadCorporateGovFileDataAdapters()
        _staCorporateGovFile.Update(ds.tblCorporateGovFile)
        UpdateCorporateGovFileDataVersion()
    End Sub

    ''' <summary>
    ''' Writes smart-office rows and content, then bumps their counter.
    ''' </summary>
    Public Sub SaveChanges(ByVal ds As SmartOfficeDataSet)
        LoadSmartOfficeDataAdapters()
        _staSmartOffice.Update(ds.tblSmartOffice)
        _staSmartOfficeContent.Update(ds.tblSmartOfficeContent)
        UpdateSmartOfficeDataVersion()
    End Sub

    ''' <summary>
    ''' Writes business-service rows and content, then bumps their counter.
    ''' </summary>
    Public Sub SaveChanges(ByVal ds As BusinessServiceDataSet)
        LoadBusinessServiceDataAdapters()
        _staBusinessService.Update(ds.tblBusinessService)
        _staBusinessServiceContent.Update(ds.tblBusinessServiceContent)
        UpdateBusinessServiceDataVersion()
    End Sub

    ''' <summary>
    ''' When ThrowOriginalException is True, this always ends by throwing: either the wrapper for a
    ''' failed rollback, with the original as its inner exception, or the original itself. A
    ''' SqlException from Rollback is swallowed when Trans.Connection is Nothing, which is the case
    ''' once the transaction is no longer usable. Exceptions of other types from Rollback propagate
    ''' unchanged.
    ''' </summary>
    Private Shared Sub RollBackTransaction(ByVal Trans As SqlTransaction, ByVal e As Exception, Optional ByVal ThrowOriginalException As Boolean = True)
        Try
            'Rolling back the transaction
            Trans.Rollback()
        Catch SqlEx As SqlException

            'We have a double exception here. First the original exception, then the exception
            'that we encountered while trying to roll back the transaction. We must always keep 
            'the orignal exception. If the rollback fails. chances are the connection to the database
            'is lost so we simply throw a new exception. Only throw an exception if the connection 
            '*should* be available to perform the rollback
            If Not (Trans.Connection Is Nothing) Then
                Throw New Exception("An exception of type " + SqlEx.GetType().ToString() + _
                      " was encountered while attempting to roll back the transaction.", e)
            End If
        End Try
        If (ThrowOriginalException) Then
            'No double exception here. By simply re-throwing the original exception we
            'let the caller method know that the database transaction failed
            Throw e
        End If
    End Sub

    ''' <summary>
    ''' Runs the check procedure and returns the count ExecuteNonQuery reports. That count is the
    ''' rows affected by the procedure's statements, or -1 when they report none; it is not a
    ''' result-set value.
    ''' </summary>
    Public Function CheckContentExist(ByVal toDomain As Int32, ByVal toLanguage As Int32) As Int32
        Dim cmd As New SqlCommand(stp_CheckContentExists, MyConnection)
        Try
            cmd.CommandType = Data.CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlParameter("@toDomain", toDomain))
            cmd.Parameters.Add(New SqlParameter("@toLanguage", toLanguage))
            cmd.Connection.Open()
            Return cmd.ExecuteNonQuery
        Catch ex As Exception
            Throw ex
        Finally
            cmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Runs the copy procedure with source and target domain and language codes and returns the
    ''' ExecuteNonQuery count in the same way; the procedure alone decides what is copied.
    ''' </summary>
    Public Function CopyDomainContent(ByVal fromDomain As Int32, ByVal toDomain As Int32, ByVal fromLanguage As Int32, ByVal toLanguage As Int32) As Int32
        Dim cmd As New SqlCommand(stp_CopyWebContent, MyConnection)
        Try
            cmd.CommandType = Data.CommandType.StoredProcedure
            cmd.Parameters.Add(New SqlParameter("@fromDomain", fromDomain))
            cmd.Parameters.Add(New SqlParameter("@toDomain", toDomain))
            cmd.Parameters.Add(New SqlParameter("@fromLanguage", fromLanguage))
            cmd.Parameters.Add(New SqlParameter("@toLanguage", toLanguage))
            cmd.Connection.Open()
            Return cmd.ExecuteNonQuery
        Catch ex As Exception
            Throw ex
        Finally
            cmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns True only when the username matches a row in tblCMSUser and the username and
    ''' password together match a row in view_OTIISCMSUser. Both queries run on the one opened
    ''' connection. An early Return still passes through the Finally, which closes the connection
    ''' through whichever command _CMD holds, since both are bound to MyConnection.
    ''' </summary>
    Public Function Login(ByVal username As String, ByVal password As String) As Boolean
        Dim _CMD As New SqlCommand("SELECT * FROM tblCMSUser WHERE username=@username", MyConnection)
        Try
            _CMD.Parameters.Add(New SqlParameter("@Username", username))
            _CMD.Connection.Open()
            Dim value As Object = _CMD.ExecuteScalar
            ' ExecuteScalar gives Nothing when no row matches and DBNull when the first column of
            ' the found row is NULL; either counts as a failed lookup.
            If value Is System.DBNull.Value Or value Is Nothing Then Return False

            _CMD = New SqlCommand("SELECT * FROM view_OTIISCMSUser WHERE username=@username AND password=@password", MyConnection)
            _CMD.Parameters.Add(New SqlParameter("@Username", username))
            _CMD.Parameters.Add(New SqlParameter("@password", password))

            value = _CMD.ExecuteScalar
            If value Is System.DBNull.Value Or value Is Nothing Then Return False

            Return True
        Finally
            _CMD.Connection.Close()
        End Try
    End Function

End Class
