Imports System.Data.SqlClient
Imports ValbeRel.Database
Imports ValbeRel.Encryption
Imports WebContentDBLib

' WebContentDB's jobs against the SQL Server stand-in on 127.0.0.1:1433 (seeded from WebContentDBLib/sql).
' Tests that write make their own rows in domain 2 (or a target nobody else reads) so that order does not matter.
Public Class WebContentDBTests
    ''' <summary>
    ''' The same connection string is used by NewDB and by SaveInTransaction, which opens its own
    ''' SqlConnection outside WebContentDB.
    ''' </summary>
    Friend Const WebConnection As String = "Data Source=127.0.0.1,1433;Initial Catalog=SRV_WEB;User ID=webcontent;Password=webcontent"

    Private Shared Function NewDB() As WebContentDB
        ' Each call builds a new WebContentDB, so no test shares connection state or cached data
        ' with another.
        Dim db As New WebContentDB
        db.ConnectionString = WebConnection
        db.MELDATIXConnectionString = "Data Source=127.0.0.1,1433;Initial Catalog=SRV_MELDATIX;User ID=webcontent;Password=webcontent"
        Return db
    End Function

    Private Shared Function Content() As ContentDataSet
        Return CType(NewDB().GetContentDataSet(), ContentDataSet)
    End Function

    ' Adds a news item of domain 2 with a name of its own; returns the name.
    Private Shared Function AddNews(ByVal ds As ContentDataSet) As String
        Dim n As ContentDataSet.tblNewsRow = ds.tblNews.NewtblNewsRow
        ' A GUID as NewsName keeps each test's row distinct. Domain 2 follows the class rule for
        ' rows that tests write.
        n.LanguageCode = 1 : n.DomainCode = 2 : n.NewsName = Guid.NewGuid.ToString("N") : n.NewsTitle = "first" : n.Idx = 1 : n.Status = True
        ds.tblNews.AddtblNewsRow(n)
        Return n.NewsName
    End Function

    Private Shared Function News(ByVal ds As ContentDataSet, ByVal name As String) As ContentDataSet.tblNewsRow
        ' This returns Nothing when no row matches. The delete and rollback checks rely on that to
        ' prove a row is gone.
        Dim rows As DataRow() = ds.tblNews.Select("NewsName='" & name & "'")
        Return If(rows.Length = 0, Nothing, CType(rows(0), ContentDataSet.tblNewsRow))
    End Function

    <Fact>
    Public Sub LoginChecksUserAndEncryptedPassword()
        Dim db As WebContentDB = NewDB()
        ' Login is given the password already encrypted with MELDATIXEncryption. A wrong password
        ' and an unknown user must both return False.
        Assert.True(db.Login("admin", MELDATIXEncryption.Encrypt("admin")))
        Assert.False(db.Login("admin", MELDATIXEncryption.Encrypt("wrong")))
        Assert.False(db.Login("nobody", MELDATIXEncryption.Encrypt("admin")))
    End Sub

    <Fact>
    Public Sub GetContentDataSetIsFilled()
        Dim ds As ContentDataSet = Content()
        Assert.True(ds.tblWebDomain.Rows.Count >= 2 AndAlso ds.tblLanguage.Rows.Count >= 2)
        Assert.NotEmpty(ds.tblPageContent.Select("DomainCode=1"))
    End Sub

    <Fact>
    Public Sub GetLocationDataSetIsFilled()
        Dim ds As LocationDataSet = CType(NewDB().GetLocationDataSet(), LocationDataSet)
        Assert.NotNull(ds.tblCity.FindByCityCode("HKHK"))
        Assert.True(ds.view_VirtualPrimarySite.Rows.Count > 0 AndAlso ds.view_Currency.Rows.Count > 0)
    End Sub

    <Fact>
    Public Sub GetCMSDataSetIsFilled()
        Dim ds As CMSDataSet = CType(NewDB().GetCMSDataSet(), CMSDataSet)
        Assert.NotEmpty(ds.tblCMSUser.Select("UserName='admin'"))
        Assert.True(ds.tblMenuList2.Rows.Count > 0 AndAlso ds.tblSecurityMatrix2.Rows.Count > 0)
    End Sub

    <Fact>
    Public Sub SaveChangesAddsModifiesAndDeletes()
        Dim ds As ContentDataSet = Content()
        Dim name As String = AddNews(ds)
        NewDB().SaveChanges(ds)
        ' Every step reloads a fresh dataset, so each change is checked as the database stored it,
        ' not as it sits in memory.
        ds = Content()
        News(ds, name).NewsTitle = "second"
        NewDB().SaveChanges(ds)
        ds = Content()
        Assert.Equal("second", News(ds, name).NewsTitle)
        News(ds, name).Delete()
        NewDB().SaveChanges(ds)
        Assert.Null(News(Content(), name))
    End Sub

    <Fact>
    Public Sub SaveChangesOfStaleRowThrowsConcurrency()
        Dim ds As ContentDataSet = Content()
        Dim name As String = AddNews(ds)
        NewDB().SaveChanges(ds)
        ' Two independent loads of the same row. After the first is saved, the stale copy still
        ' holds the old values, and its update is expected to raise DBConcurrencyException.
        Dim first As ContentDataSet = Content(), stale As ContentDataSet = Content()
        News(first, name).NewsTitle = "first edit"
        NewDB().SaveChanges(first)
        News(stale, name).NewsTitle = "stale edit"
        Assert.Throws(Of DBConcurrencyException)(Sub() NewDB().SaveChanges(stale))
    End Sub

    <Fact>
    Public Sub CommitVersionThenRollBackRestoresContent()
        Dim db As WebContentDB = NewDB()
        Dim v0 As Integer = db.GetContentDataVersion(2, CacheType.Contents)
        Dim ds As ContentDataSet = Content()
        Dim mc As ContentDataSet.tblModuleContentRow = ds.tblModuleContent.FindByModuleIDModuleItemIDLanguageCodeDomainCode(1, 1, 1, 2)
        ' The content row with keys (1, 1, 1, 2) is added when missing and updated otherwise.
        ' Either way it reads "committed" before the commit.
        If mc Is Nothing Then ds.tblModuleContent.AddtblModuleContentRow(1, 1, ds.tblLanguage.FindByLanguageCode(1), 2, "committed") Else mc.Content = "committed"
        db.SaveChanges(ds)
        db.CommitContentData(2, "test")
        ' Committing domain 2 raises its Contents version by exactly one.
        Assert.Equal(v0 + 1, db.GetContentDataVersion(2, CacheType.Contents))
        ds = Content()
        ds.tblModuleContent.FindByModuleIDModuleItemIDLanguageCodeDomainCode(1, 1, 1, 2).Content = "edited"
        db.SaveChanges(ds)
        ' Rolling back to the committed version discards the uncommitted "edited" text and
        ' restores "committed".
        db.RollbackContentData(2, v0 + 1)
        Assert.Equal("committed", Content().tblModuleContent.FindByModuleIDModuleItemIDLanguageCodeDomainCode(1, 1, 1, 2).Content)
        db.RollbackContentData(2, v0) ' leaves domain 2 unpublished again for other tests
        Assert.Equal(v0, db.GetContentDataVersion(2, CacheType.Contents))
    End Sub

    <Fact>
    Public Sub CopyDomainContentThenCheckContentExist()
        Dim db As WebContentDB = NewDB()
        ' No content is expected for the arguments (99, 1).
        Assert.Equal(0, db.CheckContentExist(99, 1))
        ' The copy must report a positive result. Afterwards, domain 2's dataset, loaded with
        ' GetContentDataSet(2, True), must hold page content of language 2.
        Assert.True(db.CopyDomainContent(1, 2, 1, 2) > 0)
        Assert.True(db.CheckContentExist(2, 2) > 0)
        Dim ds As ContentDataSet = CType(db.GetContentDataSet(2, True), ContentDataSet)
        Assert.NotEmpty(ds.tblPageContent.Select("LanguageCode=2"))
    End Sub

    <Fact>
    Public Sub GetPricingDataSetForSeededCity()
        Dim ds As ProductPriceDataSet = CType(NewDB().GetPricingDataSet("HKHK", "HKD"), ProductPriceDataSet)
        ' The seeded city HKHK with currency HKD has exactly three product prices and one suite
        ' price.
        Assert.Equal(3, ds.tblProductPrice.Rows.Count)
        Assert.Equal(1, ds.tblSuitePrice.Rows.Count)
        Assert.True(ds.tblSiteDefaultDepositRule.Rows.Count > 0 AndAlso ds.tblSiteCustomDepositRule.Rows.Count > 0)
    End Sub

    <Fact>
    Public Sub SaveEnquiryReturnsNewRefNo()
        Dim ds As New EnquiryDataSet
        Dim e As EnquiryDataSet.tblEnquiryRow = ds.tblEnquiry.NewtblEnquiryRow
        e.Title = "Mr" : e.Firstname = "Test" : e.Lastname = "Enquirer" : e.CompanyName = "" : e.PhoneNo = "1" : e.Email = "t@example.com"
        e.CityCode = "HKHK" : e.Comments = "" : e.ContactMethod = 1 : e.DomainCode = 2 : e.LanguageCode = 1 : e.DateCreated = Now : e.EnquiryTypeID = 1
        ds.tblEnquiry.AddtblEnquiryRow(e)
        ' The product row is linked to the new enquiry row. After SaveEnquiry, the returned
        ' dataset must carry the same positive RefNo on both.
        ds.tblMyProduct.AddtblMyProductRow(e, 1)
        Dim saved As EnquiryDataSet = NewDB().SaveEnquiry(ds)
        Dim refNo As Integer = saved.tblEnquiry(0).RefNo
        Assert.True(refNo > 0)
        Assert.Equal(refNo, saved.tblMyProduct(0).RefNo)
    End Sub

    ' The transactor joins a news adapter and a meta keyword adapter in one transaction.
    Private Shared Sub SaveInTransaction(ByVal ds As ContentDataSet, ByVal commit As Boolean)
        Dim news As New ContentDataSetTableAdapters.tblNewsTableAdapter, meta As New ContentDataSetTableAdapters.tblMetaFixKeywordTableAdapter
        Dim t As New TableAdapterTransactor
        t.AddTableAdapter(news)
        t.AddTableAdapter(meta)
        ' Both adapters were added before BeginTransaction, so both updates below run in the one
        ' transaction that Commit or Rollback ends.
        t.BeginTransaction(New SqlConnection(WebConnection))
        news.Update(ds.tblNews)
        meta.Update(ds.tblMetaFixKeyword)
        If commit Then t.Commit() Else t.Rollback()
    End Sub

    <Fact>
    Public Sub TableAdapterTransactorCommitsOrRollsBackBoth()
        ' Rollback runs first, then commit, each pass with rows of its own. A news row and its
        ' keyword exist afterwards only when the pass committed.
        For Each commit As Boolean In {False, True}
            Dim ds As ContentDataSet = Content()
            Dim name As String = AddNews(ds)
            ds.tblMetaFixKeyword.AddtblMetaFixKeywordRow(2, name, "transactor test")
            SaveInTransaction(ds, commit)
            ds = Content()
            Assert.Equal(commit, News(ds, name) IsNot Nothing)
            Assert.Equal(commit, ds.tblMetaFixKeyword.Select("Name='" & name & "'").Length = 1)
        Next
    End Sub

End Class
