Imports System.Configuration
Imports System.Web
Imports System.Web.UI.WebControls
Imports WebContentLib

''' <summary>
''' Example page: a ContentsManager for the requested domain and language (?domain=1&amp;lang=ENG) shows
''' page 1's text and meta tags, module 1 item 1, the country and location lists and the news.
''' </summary>
Public Class _Default
    Inherits System.Web.UI.Page

    Protected litHeader As Literal
    Protected litPage As Literal
    Protected litModule As Literal
    Protected litCountries As Literal
    Protected litLocations As Literal
    Protected litNews As Literal

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' The query string value wins when present. CInt throws for a non-numeric value, so
        ' ?domain=abc fails the page.
        Dim DomainCode As Integer = CInt(If(Request.QueryString("domain"), ConfigurationManager.AppSettings("DefaultDomainCode")))
        ' Parsing ignores case, so lang=eng works. A name that is not in LanguageCode throws
        ' ArgumentException.
        Dim Lang As LanguageCode = [Enum].Parse(GetType(LanguageCode), If(Request.QueryString("lang"), "ENG"), True)
        Dim Manager As New ContentsManager(DomainCode, Lang, ConfigurationManager.AppSettings("WebContentWebServiceURL"), False)

        Dim MyPage As BasePage = Manager.GetPage(1)
        Title = MyPage.PageTitle
        Utility.WriteMetaTags(Me, MyPage.MetaKeywords, MyPage.MetaContent)
        For i As Integer = 0 To Manager.FixMetaDataCount - 1
            Utility.WriteFixMetaTags(Manager.GetFixMetaData(i).Name, Manager.GetFixMetaData(i).Content, Me)
        Next
        litHeader.Text = HttpUtility.HtmlEncode(MyPage.HeaderDescription)
        litPage.Text = HttpUtility.HtmlEncode(MyPage.PageName & ": " & MyPage.Description)
        ' Unlike the other literals, module content is written without HtmlEncode, so its markup
        ' renders as HTML.
        litModule.Text = Manager.GetContent(1, 1)

        For Each MyCountry As Country In Manager.Countries
            ' Each item is appended as an encoded li element, building the list text item by item.
            litCountries.Text &= "<li>" & HttpUtility.HtmlEncode(MyCountry.CountryName) & "</li>"
        Next
        For Each MyLocation As Location In Manager.Locations
            litLocations.Text &= "<li>" & HttpUtility.HtmlEncode(MyLocation.LocationName & ", " & MyLocation.LocationAddressLine1 & " (" & MyLocation.City.CityName & ")") & "</li>"
        Next
        For Each MyNews As News In Manager.GetNewsDataList()
            litNews.Text &= "<li><b>" & HttpUtility.HtmlEncode(MyNews.NewsTitle) & "</b> " & HttpUtility.HtmlEncode(MyNews.NewsDescription) & "</li>"
        Next
    End Sub
End Class
