Imports WebContentLib

' The editor's jobs that reach the running web service (scripts/services.sh start) through
' WebContentSystem and its SOAP client. They write only to domain 2 or under names of their own,
' so domain 1's seed content stays as it is and the order does not matter.
Public Class WebServiceTests

    ' The news of a domain in the live content of all domains that Refresh loads.
    Private Shared Function NewsNamed(ByVal sys As WebContentSystem, ByVal lang As Language, ByVal name As String) As DataView
        sys.Refresh()
        Dim view As DataView = sys.GetAllNews(lang, CType(sys.WebDomainList(1), WebDomain))
        view.RowFilter &= " AND NewsName = '" & name & "'"
        Return view
    End Function

    ' Domain 2 chosen as the main window's domain box chooses it; a news item added to it, edited
    ' and deleted, each saved and read back after Refresh.
    <Fact>
    Public Sub NewsOfCurrentDomainAddedEditedAndDeleted()
        Dim sys As WebContentSystem = TestServices.SignedInSystem()
        Dim eng As Language = CType(sys.LanguageList(0), Language)
        sys.CurrentDomain = CType(sys.WebDomainList(1), WebDomain)
        Assert.Equal(0, sys.GetAllPageContents(eng, CType(sys.WebDomainList(0), WebDomain)).Count)
        Dim name As String = "ws" & Guid.NewGuid().ToString("N")
        sys.AddNews(sys.CurrentDomain, eng, "first", name, "added", "", True, CShort(sys.GetNextNewsIndex(2, eng.LanguageCode)))
        sys.SaveChanges()
        Dim news As New News(NewsNamed(sys, eng, name)(0))
        news.NewsTitle = "second"
        sys.SaveChanges()
        Dim row As DataRowView = NewsNamed(sys, eng, name)(0)
        Assert.Equal("second", row("NewsTitle"))
        row.Row.Delete()
        sys.SaveChanges()
        Assert.Equal(0, NewsNamed(sys, eng, name).Count)
    End Sub

    ' As frmDataVersion commits and frmSelectDataVersion lists and rolls back domain 2.
    <Fact>
    Public Sub CommitListsNewVersionAndRollbackDropsIt()
        Dim sys As WebContentSystem = TestServices.SignedInSystem()
        Dim before As Integer = sys.GetAllDataVersionList(Today.AddMonths(-6), 2).Count
        Dim comment As String = "ws" & Guid.NewGuid().ToString("N")
        sys.CommitContentData(2, comment)
        Dim view As DataView = sys.GetAllDataVersionList(Today.AddMonths(-6), 2)
        Assert.Equal(comment, view(0)("Comment"))
        Dim v As Integer = CInt(view(0)("VersionNo"))
        sys.RollbackContentData(2, v - 1)
        Assert.Equal(before, sys.GetAllDataVersionList(Today.AddMonths(-6), 2).Count)
        view = New WebContentSystem().GetAllDataVersionList(Today.AddMonths(-6), 2)
        view.RowFilter &= " AND VersionNo >= " & v
        Assert.Equal(0, view.Count)
    End Sub

    ' As frmCopyWebContent copies domain 1 English into domain 2 Chinese; Refresh shows the copy.
    <Fact>
    Public Sub ContentCopiedToAnotherDomainAndLanguage()
        Dim sys As WebContentSystem = TestServices.SignedInSystem()
        Assert.False(sys.CheckContentExist(99, 1))
        Assert.True(sys.CopyDomainContent(1, 2, 1, 2))
        Assert.True(sys.CheckContentExist(2, 2))
        sys.Refresh()
        Dim eng As Language = CType(sys.LanguageList(0), Language), chi As Language = CType(sys.LanguageList(1), Language)
        Dim pages As DataView = sys.GetAllPageContents(chi, CType(sys.WebDomainList(1), WebDomain))
        Assert.Equal(LanguageCode.CHI, chi.LanguageCode)
        Assert.NotEqual(0, pages.Count)
        Assert.Equal(sys.GetAllPageContents(eng, CType(sys.WebDomainList(0), WebDomain)).Count, pages.Count)
    End Sub

    ' The seeded city's suite prices (SRV_MELDATIX: HK001 of HK1, HKD 8000 to 25000) as the editor's
    ' location reads them from the web service.
    <Fact>
    Public Sub SuitePriceOfSeededCity()
        Dim hk1 As Location = TestServices.SignedInSystem().GetLocation("HK1")
        Assert.Equal("HKHK", hk1.City.CityCode)
        Assert.Equal("8000 - 25000", hk1.OfficeRentPrice)
    End Sub

End Class
