Imports System.IO
Imports System.Linq
Imports System.Net
Imports System.Web
Imports WebContentLib

' The web-site side of WebContentLib against the running services (scripts/services.sh start): the
' example page (examples/WebSite, served at /example) and ContentsManager, LocationContentManager and
' MyEnquiry called from here, each through its cache files downloaded from the web service.
Public Class WebSiteTests
    Private Const ServiceURL As String = "http://127.0.0.1:8080/WebContentWebService.asmx"
    Private Shared ReadOnly BinDir As String = Path.GetDirectoryName(GetType(WebSiteTests).Assembly.Location)
    Private Shared ReadOnly Root As String = Path.GetFullPath(Path.Combine(BinDir, "../../../../../"))
    ' The site root of the managers made here: ContentsManager keeps its cache files in ~/Contents/.
    Private Shared ReadOnly SiteDir As String = Path.Combine(BinDir, "site/")

    ' A request of the site at SiteDir. Mono maps paths only for a request of a hosted application,
    ' so this one maps them itself.
    Private Class SiteRequest
        Inherits Hosting.SimpleWorkerRequest
        Public Sub New()
            MyBase.New("/", SiteDir, "Default.aspx", "", New StringWriter)
        End Sub
        Public Overrides Function MapPath(ByVal virtualPath As String) As String
            Return SiteDir & virtualPath.TrimStart("/"c)
        End Function
    End Class

    ' A ContentsManager for domain 1 in English, made during a request of the site as a page makes it
    ' (.appPath/.appVPath give System.Web the application's folder and root while it maps ~/Contents/).
    Private Shared Function NewManager() As ContentsManager
        AppDomain.CurrentDomain.SetData(".appPath", SiteDir)
        AppDomain.CurrentDomain.SetData(".appVPath", "/")
        HttpContext.Current = New HttpContext(New SiteRequest)
        Try
            Return New ContentsManager(1, LanguageCode.ENG, ServiceURL, False, 2)
        Finally
            HttpContext.Current = Nothing
            AppDomain.CurrentDomain.SetData(".appPath", Nothing)
            AppDomain.CurrentDomain.SetData(".appVPath", Nothing)
        End Try
    End Function

    <Fact>
    Public Sub ExamplePageShowsPageModuleLocationsAndNews()
        Dim html As String = New WebClient().DownloadString("http://127.0.0.1:8080/example/Default.aspx?domain=1&lang=ENG")
        Assert.Matches("<title>\s*Serviced Offices\s*</title>", html)
        Assert.Contains("<meta name=""keywords"" content=""offices, virtual offices""/>", html)
        Assert.Contains("<meta name=""description"" content=""Serviced and virtual offices""/>", html)
        Assert.Contains("<meta name=""robots"" content=""index, follow""/>", html)
        Assert.Contains("<h1>Welcome</h1>", html)
        Assert.Contains("Offices, meeting rooms and virtual offices", html)
        Assert.Contains("<li>Hong Kong</li>", html)
        Assert.Contains("<li>Central Tower, 20/F Central Tower (Hong Kong)</li>", html)
        Assert.Contains("New centre opens", html)
    End Sub

    <Fact>
    Public Sub CountryCityAndLocationLists()
        Dim m As ContentsManager = NewManager()
        Assert.Equal("Hong Kong", CType(m.Countries(0), Country).CountryName)
        Assert.Equal("HKHK", m.GetCountry("hong-kong").DefaultCity.CityCode)
        Assert.Equal("Hong Kong City", m.GetCity("hong-kong-city").PageTitle)
        Assert.Equal("central-tower", m.GetLocationByCode("HK1").SEOName)
        Assert.Equal("Central Tower", m.GetLocationName("hk1", LanguageCode.ENG))
    End Sub

    <Fact>
    Public Sub PricingForSeededCity()
        ' SRV_MELDATIX seed: site HK001 of HK1 in HKHK, VP 1200 (discount rate 0.15, deposit 1200),
        ' MR 450 (task timer offset 0.9), default deposit 2400.
        Dim m As ContentsManager = NewManager()
        Dim hk1 As Location = m.GetLocationByCode("HK1")
        Assert.Equal("Virtual Platinum", m.GetProduct(ProductType.VirutalPlutimun).Description)
        Assert.Equal("1,200", m.GetLocationPrice(hk1, ProductType.VirutalPlutimun))
        Assert.Equal("180", m.GetDiscountPrice("HK1", ProductType.VirutalPlutimun))
        Assert.Equal("405", m.GetDiscountPrice("HK1", ProductType.MeetingRoom))
        Assert.Equal("1,200", m.GetCustomDeposit(hk1, ProductType.VirutalPlutimun))
        Assert.Equal("2,400", m.GetDefaultDeposit(hk1))
        ' HK1 prices no boardroom, so it bears no tax (the service charge is on VP's price row).
        Assert.Equal("0", m.GetTaxAmount("HK1", 1000, ProductType.Boardroom))
    End Sub

    ' The enquiry e-mails the mail sink has received that hold every given text.
    Private Shared Function MailsNaming(ByVal ParamArray texts As String()) As Integer
        Return Directory.GetFiles(Path.Combine(Root, "run/mail/new")).Count(Function(f) texts.All(Function(t) File.ReadAllText(f).Contains(t)))
    End Function

    <Fact>
    Public Sub EnquiriesAreSavedAndMailed()
        Dim m As ContentsManager = NewManager()
        Dim name As String = "web" & Guid.NewGuid.ToString("N")
        m.AddContactUs("Mr", name, "ContactUs", "c@example.com", "1", "", "HK", "Hong Kong", "", ContactMethod.Email, "call me", "sales@localhost")
        m.AddBookTour("Ms", name, "BookTour", "b@example.com", "2", "", "HK", "Hong Kong", "", ContactMethod.Phone, "", m.GetLocationByCode("HK1"), New DateTime(2030, 3, 7, 14, 30, 0), "sales@localhost")
        Dim enquiry As New MyEnquiry(1, LanguageCode.ENG)
        enquiry.Firstname = name : enquiry.Lastname = "MyEnquiry" : enquiry.Email = "e@example.com"
        enquiry.AddMyLocation(m.GetLocationByCode("HK1"), "central-tower")
        enquiry.SaveEnquiry("sales@localhost")
        Threading.Thread.Sleep(500)
        Assert.Equal(3, MailsNaming(name))
        Assert.Equal(1, MailsNaming(name, "Book a Tour", "TourDateDesc: 07/03/2030", "TourTimeDesc: 14:30"))
    End Sub

    ' A selection removed before the save leaves no row in the saved enquiry.
    <Fact>
    Public Sub RemovedSelectionsAreNotSaved()
        Dim m As ContentsManager = NewManager()
        Dim name As String = "web" & Guid.NewGuid.ToString("N")
        Dim enquiry As New MyEnquiry(1, LanguageCode.ENG)
        enquiry.Firstname = name : enquiry.Lastname = "MyEnquiry" : enquiry.Email = "e@example.com"
        enquiry.AddMyService(m.GetProduct(ProductType.Address), "address")
        enquiry.AddMyService(m.GetProduct(ProductType.MeetingRoom), "meeting-room")
        enquiry.AddMyLocation(m.GetLocationByCode("HK1"), "central-tower")
        enquiry.RemoveSelection(CType(enquiry.MyServices(1), IMySelection))
        enquiry.RemoveSelection(CType(enquiry.MyLocations(0), IMySelection))
        enquiry.SaveEnquiry("sales@localhost")
        Dim saved As String = ""
        Using c As New SqlClient.SqlConnection(WebContentDBTests.WebConnection)
            c.Open()
            For Each table As String In {"tblMyProduct", "tblMyLocation"}
                Dim cmd As New SqlClient.SqlCommand("SELECT * FROM " & table & " WHERE RefNo IN (SELECT RefNo FROM tblEnquiry WHERE Firstname = @name)", c)
                cmd.Parameters.AddWithValue("@name", name)
                Using r As SqlClient.SqlDataReader = cmd.ExecuteReader()
                    While r.Read() : saved &= table & ":" & r(1).ToString & ";" : End While
                End Using
            Next
        End Using
        Assert.Equal("tblMyProduct:5;", saved)
    End Sub

    <Fact>
    Public Sub CorporateGovernanceFiles()
        Dim files As ArrayList = NewManager().GetCorporateGovFiles(CorpGovContentType.AnnualReports)
        Assert.Equal("Annual Report", CType(files(0), CorporateGovFile).Description)
        Assert.Equal("http://download.example/ENG/CorpGovFile/annual-report.pdf", CType(files(0), CorporateGovFile).DownloadFilePath)
    End Sub

    <Fact>
    Public Sub SmartOfficeAndBusinessServices()
        Dim m As ContentsManager = NewManager()
        Assert.Equal("Smart Office", CType(m.SmartOfficeProducts(0), SmartOfficeProduct).Title)
        Assert.Equal("Secretarial Services", CType(m.BusinessServices(0), BusinessServiceContent).Title)
    End Sub

    <Fact>
    Public Sub SiteContactDataAndSmartOffices()
        Dim site As New LocationContentManager(1, ServiceURL, "HK001", False)
        Assert.Equal("Central Tower", site.LocationName(LanguageCode.ENG))
        Assert.Equal("20/F Central Tower", site.AddressLine1(LanguageCode.ENG))
        Assert.Equal("+852 2000 0010", site.PhoneNumber)
        Assert.Equal("Smart Office", CType(site.GetAllSmartOffices(LanguageCode.ENG)(0), SmartOfficeProduct).Title)
        ' A site whose location is not listed has no phone number.
        Assert.Equal("", New LocationContentManager(1, ServiceURL, "XX001", False).IntPhoneNumber)
    End Sub

    ' A manager made after a version is committed downloads that version's file and reads it.
    <Fact>
    Public Sub ContentsCacheReplacedAfterCommit()
        Dim service As New WebContentLib.WebContentWebService.WebContentWebService With {.Url = ServiceURL}
        Dim CacheFile = Function() Path.Combine(SiteDir, "Contents", "Contents" & service.GetContentDataVersion(1, 1) & ".xml")
        NewManager().GetPage(1)
        Dim before As String = CacheFile()
        Assert.True(File.Exists(before))
        service.CommitContentData(1, "web site test")
        Assert.Equal("Serviced Offices", NewManager().GetPage(1).PageTitle)
        Assert.NotEqual(before, CacheFile())
        Assert.True(File.Exists(CacheFile()))
    End Sub
End Class
