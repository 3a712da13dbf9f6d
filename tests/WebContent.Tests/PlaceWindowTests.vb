Imports System.Linq
Imports System.Windows.Forms
Imports WebContentLib
Imports WebContentWINUI

' The place edit windows of the editor (frmCountry, frmLocation, frmLocationContent,
' frmLocationFacility) through their own entry methods and OK buttons, against the running
' services (scripts/services.sh start) and the seed country HK with its location HK1: each change
' is saved as the main window's Save does and read back after Refresh, and each window turns down
' one bad entry.
<Collection("WinForms")>
Public Class PlaceWindowTests

    ''' <summary>
    ''' Seven random digits after "+852 ", from 1000000 up to but not including 9999999 (for example
    ''' "+852 4821337"), so a run's value is unlikely to match what an earlier run stored.
    ''' </summary>
    Private Shared Function Number() As String
        Return "+852 " & New Random().Next(1000000, 9999999)
    End Function

    <Fact>
    Public Sub CountryEditedThroughItsWindow()
        Dim sys As WebContentSystem = TestServices.SignedInSystem()
        Dim office As String = Number()
        Dim f As New frmCountry
        ' The first country is HK, as the read-back by code shows.
        f.ShowCountry(CType(sys.Countries(0), Country))
        f.txtOfficeContactNumber.Text = office
        f.btnOK.PerformClick()
        ' On valid input, OK closes and disposes the window.
        Assert.True(f.IsDisposed)
        sys.SaveChanges()

        ' Refresh reloads from the service, so the check sees what was saved rather than the
        ' object in memory.
        sys.Refresh()
        Assert.Equal(office, sys.GetCountry("HK").OfficeContactNumber)
    End Sub

    <Fact>
    Public Sub CountryWithoutSEONameIsRejected()
        Dim sys As WebContentSystem = TestServices.SignedInSystem()
        Dim country As Country = sys.GetCountry("HK")
        Dim f As New frmCountry
        f.ShowCountry(country)
        ' A single space counts as no SEO name.
        f.txtSEOName.Text = " "
        f.txtOfficeContactNumber.Text = Number()
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please enter SEO Name")
        ' The rejected window leaves the Country object without the new number.
        Assert.NotEqual(f.txtOfficeContactNumber.Text, country.OfficeContactNumber)
    End Sub

    <Fact>
    Public Sub CountryOrderOutOfRangeIsRejected()
        Dim sys As WebContentSystem = TestServices.SignedInSystem()
        Dim f As New frmCountryOrderByDomain
        ' The first order row of the first domain, wrapped for the window.
        Dim order As New CountryOrderByDomain(sys.GetCountryOrderByDomainList(CType(sys.WebDomainList(0), WebDomain))(0))
        ' The order's Country is the one its code names.
        Assert.Equal(order.CountryCode, order.Country.CountryCode)
        f.ShowCOByDomain(order)
        ' 40000 lies outside the range the window accepts.
        f.txtIdx.Text = "40000"
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please enter valid Index. The Index is out of range")
    End Sub

    <Fact>
    Public Sub LocationEditedThroughItsWindow()
        Dim sys As WebContentSystem = TestServices.SignedInSystem()
        Dim fax As String = Number()
        Dim f As New frmLocation
        ' The first location of HK is HK1, as the read-back shows.
        f.ShowEdit(CType(sys.GetCountry("HK").Locations(0), Location))
        f.txtContactFaxNumber.Text = fax
        ' The text is parsed to the Decimal that is read back as 114.5D.
        f.txtHorizontalPosition.Text = "114.5"
        f.btnOK.PerformClick()
        Assert.True(f.IsDisposed)
        sys.SaveChanges()

        sys.Refresh()
        Assert.Equal(fax, sys.GetLocation("HK1").ContactFaxNumber)
        Assert.Equal(114.5D, sys.GetLocation("HK1").HorizontalPosition)
    End Sub

    <Fact>
    Public Sub LocationWithTextPositionIsRejected()
        Dim sys As WebContentSystem = TestServices.SignedInSystem()
        Dim f As New frmLocation
        f.ShowEdit(sys.GetLocation("HK1"))
        ' Text that is not a number must be turned down.
        f.txtVerticalPosition.Text = "north"
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please enter Vertical Position as a number")
    End Sub

    <Fact>
    Public Sub LocationContentAddedAndEditedThroughItsWindow()
        Dim sys As WebContentSystem = TestServices.SignedInSystem()
        Dim lang As Language = CType(sys.LanguageList(1), Language)
        Dim domain As WebDomain = CType(sys.WebDomainList(1), WebDomain)
        ' An earlier run's content for this language and domain goes first, so the add is new.
        Dim earlier As DataView = sys.GetLocation("HK1").GetAllLocationContents(lang, domain.DomainCode)
        ' Content left by an earlier run for this language and domain is deleted and saved first,
        ' so the add starts from no row.
        If earlier.Count > 0 Then earlier(0).Row.Delete() : sys.SaveChanges()

        Dim f As New frmLocationContent
        f.ShowAdd(sys.GetLocation("HK1"), lang, domain)
        f.txtPageTitle.Text = "Added through frmLocationContent"
        f.txtHeader.Text = "Central Tower"
        f.txtMetaKeywords.Text = "central"
        f.txtMetaContent.Text = "Offices in Central"
        f.txtAddressLine1.Text = "20/F Central Tower"
        f.btnOK.PerformClick()
        Assert.True(f.IsDisposed)
        sys.SaveChanges()

        sys.Refresh()
        Dim added As DataView = sys.GetLocation("HK1").GetAllLocationContents(lang, domain.DomainCode)
        ' After that delete, this is the only content row: the one just added.
        Assert.Equal("Added through frmLocationContent", added(0)("PageTitle"))
        ' The header is stored as LocationName.
        Assert.Equal("Central Tower", added(0)("LocationName"))
        Dim e As New frmLocationContent
        ' The edit window gets the saved row wrapped as a LocationContent.
        e.ShowEdit(New LocationContent(added(0)))
        e.txtPageTitle.Text = "Edited through frmLocationContent"
        e.btnOK.PerformClick()
        sys.SaveChanges()

        sys.Refresh()
        Assert.Equal("Edited through frmLocationContent", sys.GetLocation("HK1").GetAllLocationContents(lang, domain.DomainCode)(0)("PageTitle"))
    End Sub

    ' Two more locations of HK1's city, in this system's data only: HK2 hidden on domain 1, HK3 with
    ' no content or facilities. Each location lists, finds and adds only rows of its own.
    <Fact>
    Public Sub LocationsKeepToTheirOwnRows()
        Dim sys As WebContentSystem = TestServices.SignedInSystem()
        ' The typed dataset behind the location-on-domain view, so rows can be added to it in
        ' memory.
        Dim ds As WebContentDBLib.LocationDataSet = CType(sys.GetLocationOnDomainList().Table.DataSet, WebContentDBLib.LocationDataSet)
        For Each code As String In {"HK2", "HK3"}
            Dim row As WebContentDBLib.LocationDataSet.tblLocationRow = ds.tblLocation.NewtblLocationRow
            ' HK1's values are copied whole and then only the key is changed, so each copy shares
            ' HK1's city.
            row.ItemArray = ds.tblLocation.FindByLocationCode("HK1").ItemArray
            row.LocationCode = code
            ds.tblLocation.AddtblLocationRow(row)
        Next
        ' HK2 gets a location-on-domain row marked hidden for domain 1.
        ds.tblLocationOnDomain.AddtblLocationOnDomainRow(1, ds.tblLocation.FindByLocationCode("HK2"), "hidden", False)
        Dim eng As Language = CType(sys.LanguageList(0), Language)

        ' HK1's near list holds only HK3: neither HK1 itself nor the hidden HK2.
        Assert.Equal({"HK3"}, sys.GetLocation("HK1").LocationsNearMe.Cast(Of Location).Select(Function(l) l.LocationCode))
        Dim facility As FacilityType = sys.FacilityTypeList.Cast(Of FacilityType).Single(Function(t) t.FacilityTypeID = 2)
        Assert.NotNull(sys.GetLocation("HK1").GetLocationFacilityContent(facility, 1, LanguageCode.ENG))
        ' HK3 copies HK1's location row but none of its facility rows, so it has no facility of
        ' type 2.
        Assert.Null(sys.GetLocation("HK3").GetLocationFacilityContent(facility, 1, LanguageCode.ENG))

        Dim hk3 As Location = sys.GetLocation("HK3")
        ' Content added to HK3 for domain 2 is then found on HK3.
        hk3.AddLocationContent(hk3.GetNewLocationContentObject(eng, 2))
        Assert.NotNull(hk3.GetLocationContent(eng, 2))
        ' The AltTag set through one lookup of HK2 is seen by the next lookup.
        sys.GetLocation("HK2").AltTag = "Second tower"
        Assert.Equal("Second tower", sys.GetLocation("HK2").AltTag)
    End Sub

    <Fact>
    Public Sub LocationContentWithoutPageTitleIsRejected()
        Dim sys As WebContentSystem = TestServices.SignedInSystem()
        Dim f As New frmLocationContent
        f.ShowAdd(sys.GetLocation("HK1"), CType(sys.LanguageList(1), Language), CType(sys.WebDomainList(0), WebDomain))
        ' The header is filled but Page Title is left empty.
        f.txtHeader.Text = "No page title"
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please enter Page Title")
    End Sub

    <Fact>
    Public Sub FacilityAddedThroughItsWindow()
        Dim sys As WebContentSystem = TestServices.SignedInSystem()
        Dim facility As FacilityType = CType(sys.FacilityTypeList(0), FacilityType)
        Dim lang As Language = CType(sys.LanguageList(0), Language)
        ' A Guid makes the content unique, so exactly one row can match it.
        Dim content As String = "Facility " & Guid.NewGuid().ToString("N")
        Dim f As New frmLocationFacility
        f.ShowAdd(facility, sys.GetLocation("HK1"), lang)
        f.txtContent.Text = content
        f.btnOK.PerformClick()
        Assert.True(f.IsDisposed)
        sys.SaveChanges()

        sys.Refresh()
        Dim view As DataView = sys.GetLocation("HK1").GetAllFacilityContents(facility.FacilityTypeID, lang.LanguageCode)
        ' Appending to RowFilter keeps the view's own facility and language filter; the Guid's hex
        ' holds no quote, so the literal stays valid.
        view.RowFilter &= " AND Content = '" & content & "'"
        Assert.Equal(1, view.Count)
    End Sub

    <Fact>
    Public Sub FacilityWithoutContentIsRejected()
        Dim sys As WebContentSystem = TestServices.SignedInSystem()
        Dim facility As FacilityType = CType(sys.FacilityTypeList(0), FacilityType)
        Dim lang As Language = CType(sys.LanguageList(0), Language)
        ' The count before the attempt, which must be unchanged after the rejection.
        Dim count As Integer = sys.GetLocation("HK1").GetAllFacilityContents(facility.FacilityTypeID, lang.LanguageCode).Count
        Dim f As New frmLocationFacility
        f.ShowAdd(facility, sys.GetLocation("HK1"), lang)
        ' Spaces alone count as no content.
        f.txtContent.Text = "   "
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please enter the content")
        Assert.Equal(count, sys.GetLocation("HK1").GetAllFacilityContents(facility.FacilityTypeID, lang.LanguageCode).Count)
    End Sub

End Class
