Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports WebContentLib

' WebContentLib's rules that run without the web service.
Public Class WebContentLibTests
    Private Shared ReadOnly TestDir As String = Path.GetDirectoryName(GetType(WebContentLibTests).Assembly.Location)
    ' LocationContentManager keeps its cache files in <application base>/CONTENTS/.
    Private Shared ReadOnly CacheDir As String = Path.Combine(TestDir, "CONTENTS")

    ' A web site in an application domain of its own, so that the library's one web-service client is
    ' made here with an address nothing listens on.
    Public Class Site
        Inherits MarshalByRefObject
        ' The titles of the English smart offices the site shows, or the name of the error it gets.
        Public Function SmartOffices() As String
            Try
                Dim titles As String = ""
                Dim m As New LocationContentManager(1, "http://127.0.0.1:9/WebContentWebService.asmx", "HK001", False)
                For Each p As SmartOfficeProduct In m.GetAllSmartOffices(LanguageCode.ENG)
                    titles &= p.Title & ";"
                Next
                Return titles
            Catch ex As Exception
                Return ex.GetType.Name
            End Try
        End Function
    End Class

    ' An empty cache folder: other tests' sites leave their cache files in the same program folder.
    Private Shared Sub EmptyCacheDir()
        If Directory.Exists(CacheDir) Then Directory.Delete(CacheDir, True)
        Directory.CreateDirectory(CacheDir)
    End Sub

    Private Shared Function RunSite() As String
        Dim setup As New AppDomainSetup With {.ApplicationBase = TestDir}
        Dim d As AppDomain = AppDomain.CreateDomain("site", Nothing, setup)
        Try
            Return CType(d.CreateInstanceAndUnwrap(GetType(Site).Assembly.FullName, GetType(Site).FullName), Site).SmartOffices()
        Finally
            AppDomain.Unload(d)
        End Try
    End Function

    Private Shared Sub WriteSmartOffices(ByVal name As String, ByVal title As String)
        Dim ds As New WebContentDBLib.SmartOfficeDataSet
        ds.tblSmartOfficeContent.AddtblSmartOfficeContentRow(ds.tblSmartOffice.AddtblSmartOfficeRow(title, "so.jpg", 1, 1), LanguageCode.ENG, "", title, "", 1)
        ds.WriteXml(Path.Combine(CacheDir, name), XmlWriteMode.WriteSchema)
    End Sub

    <Fact>
    Public Sub SiteReadsNewestCacheFileAndDropsOlder()
        EmptyCacheDir()
        Try
            Call New WebContentDBLib.LocationDataSet().WriteXml(Path.Combine(CacheDir, "Locations1.xml"), XmlWriteMode.WriteSchema)
            WriteSmartOffices("SmartOffice7.xml", "Newer")
            WriteSmartOffices("SmartOffice2.xml", "Older")
            ' Mono takes a file's creation time as the earlier of its change and write times.
            File.SetLastWriteTimeUtc(Path.Combine(CacheDir, "SmartOffice2.xml"), New DateTime(2000, 1, 1))
            ' The service cannot be asked for the version, so the newest file is served as current.
            Assert.Equal("Newer;", RunSite())
            Assert.False(File.Exists(Path.Combine(CacheDir, "SmartOffice2.xml")))
        Finally
            Directory.Delete(CacheDir, True)
        End Try
    End Sub

    <Fact>
    Public Sub SiteWithoutCacheFileMustReachTheService()
        EmptyCacheDir()
        Try
            Assert.Equal("WebException", RunSite())
        Finally
            Directory.Delete(CacheDir, True)
        End Try
    End Sub

    ' Globals is a Friend module; its price formats are reached by name.
    Private Shared Function Price(ByVal name As String, ByVal value As Object, ByVal country As String) As String
        Dim g As Type = GetType(ContentsManager).Assembly.GetType("WebContentLib.Globals")
        Return CStr(g.GetMethod(name, BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(Nothing, New Object() {value, country}))
    End Function

    <Fact>
    Public Sub PricesFormattedByCountry()
        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Try
            Assert.Equal("1,235", Price("GetPriceFormat", 1234.5D, "JP"))
            Assert.Equal("1,234.50", Price("GetPriceFormat", 1234.5D, "SG"))
            Assert.Equal("12.50", Price("FormatPrice", "12,50", "FR"))
            Assert.Equal("1235", Price("FormatPrice", "1,235", "JP"))
            Assert.Equal("1234.50", Price("FormatPrice", "1,234.50", "SG"))
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub EnquiryContactMethodDefaultsByDomain()
        Assert.Equal(ContactMethod.Phone, New MyEnquiry(Domain.Brivitix, LanguageCode.ENG).ContactMethod)
        Assert.Equal(ContactMethod.Email, New MyEnquiry(1, LanguageCode.ENG).ContactMethod)
    End Sub
End Class
