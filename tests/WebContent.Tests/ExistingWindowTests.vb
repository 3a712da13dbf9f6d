Imports System.Linq
Imports System.Windows.Forms
Imports WebContentLib
Imports WebContentWINUI

' The editor windows of the first commit (WebContentWINUI) through their own code, against
' the running services (scripts/services.sh start): each job's result is read back from the service.
' Seeded domain 1 / English content is left as it was (new pages, domain 2, or edits put back).
<Collection("WinForms")>
Public Class ExistingWindowTests

    ' A new page (AddPage saves it), as the page list of a fresh sign-in holds it.
    Private Shared Function NewPage(ByVal name As String) As PageTemplate
        ' AddPage saves the page through one signed-in system, and the lookup on the next line
        ' goes through another call to SignedInSystem.
        SignedInSystem().AddPage(name, name)
        ' Single throws when no page, or more than one page, carries the name, so the name passed
        ' in must be new to the service.
        Return SignedInSystem().PageTemplateList.Cast(Of PageTemplate).Single(Function(p) p.PageName = name)
    End Function

    ''' <summary>
    ''' Reads whichever system Globals.theSystem holds at the call, so every test calls
    ''' SignedInSystem or NewPage before using it; i is zero-based, so Lang(0) is the first language
    ''' listed.
    ''' </summary>
    Private Shared Function Lang(ByVal i As Integer) As Language
        Return CType(Globals.theSystem.LanguageList(i), Language)
    End Function

    ''' <summary>
    ''' Same zero-based lookup for domains. The footer and version tests pair Domain(0) and
    ''' Domain(1) with domain codes 1 and 2.
    ''' </summary>
    Private Shared Function Domain(ByVal i As Integer) As WebDomain
        Return CType(Globals.theSystem.WebDomainList(i), WebDomain)
    End Function

    ' Runs run while each modal window it opens (a picker, or one of Mono's message boxes) is
    ' handed to answer as soon as it shows.
    Private Shared Sub WithModal(ByVal answer As Action(Of Form), ByVal run As Action)
        ' A Windows Forms timer ticks on the UI thread's message loop. A modal window's ShowDialog
        ' runs its own loop, so ticks keep arriving every 50 ms while run is blocked inside it.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' The open forms are copied to an array first because answer may
                               ' close a form, which changes Application.OpenForms during the
                               ' loop.
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                   ' A window that is still open at the next tick is handed to
                                   ' answer again, so answer must be safe to repeat.
                                   If f.Modal AndAlso f.Visible Then answer(f)
                               Next
                           End Sub
        t.Start()
        Try
            run()
        Finally
            ' Disposing stops the timer, so modal windows opened by later steps are not answered.
            t.Dispose()
        End Try
    End Sub

    Private Shared Sub Yes(ByVal box As Form)
        ' Setting DialogResult on a form shown by ShowDialog closes it and makes ShowDialog return
        ' Yes. That answers confirmations and message boxes alike.
        box.DialogResult = DialogResult.Yes
    End Sub

    Private Shared Function RowOf(ByVal grid As DataGridView, ByVal column As String, ByVal value As Object) As Integer
        ' Both sides are compared as strings, so an Integer 2 finds a cell holding 2 as any number
        ' type or as text. First throws when no row matches, so the test fails at the lookup.
        Return grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(column).Value) = CStr(value)).Index
    End Function

    <Fact>
    Public Sub PageContentAddedAndEdited()
        ' A fresh page has no content yet, so ShowAdd below is a true add.
        Dim page As PageTemplate = NewPage(Unique("pc"))
        Dim f As New frmPageContent
        ' Uses the first language on the second domain, which keeps clear of the seeded domain 1
        ' content.
        f.ShowAdd(page, Lang(0), Domain(1))
        f.txtPageContentDesc.Text = "desc"
        f.txtPageTitle.Text = "title"
        f.txtMetaKeywords.Text = "keys"
        f.txtMetaContent.Text = "meta"
        f.txtHeaderDescription.Text = "header"
        f.txtLinkText.Text = "link"
        Accept(f, f.btnOK)
        ' The window's add is saved through the global system, the one in use when NewPage ran.
        Globals.theSystem.SaveChanges()

        ' A second sign-in loads the saved row, so the edit works on what the service returned,
        ' not on the add still held in memory.
        Dim sys As WebContentSystem = SignedInSystem()
        Dim e As New frmPageContent
        ' The edit window gets a PageContent wrapped around the row whose PageID is the new
        ' page's.
        e.ShowEdit(New PageContent(Find(sys.GetAllPageContents(Lang(0), Domain(1)), "PageID", page.PageID)))
        Assert.Equal("title", e.txtPageTitle.Text)
        e.txtPageContentDesc.Text = "desc edited"
        e.txtPageTitle.Text = "title edited"
        Accept(e, e.btnOK)
        sys.SaveChanges()

        ' A plain new WebContentSystem reads straight from the service, so these checks see only
        ' what SaveChanges sent.
        Dim back As DataRowView = Find(New WebContentSystem().GetAllPageContents(Lang(0), Domain(1)), "PageID", page.PageID)
        Assert.Equal("title edited", back("PageTitle"))
        Assert.Equal("desc edited", back("Description"))
    End Sub

    <Fact>
    Public Sub TabContentAdded()
        Dim page As PageTemplate = NewPage(Unique("tc"))
        ' The new page gets one tab, so the first entry of TabListByPage(page) below is that tab.
        Globals.theSystem.AddTab(page, "tab", page, True)
        Dim sys As WebContentSystem = SignedInSystem()
        Dim f As New frmTabContent
        f.ShowAdd(CType(sys.TabListByPage(page)(0), Tab), Lang(0), Domain(1))
        Assert.Equal(sys.GetAllTab(Nothing).Count, sys.TabList.Count) ' one page's list leaves the list of all tabs whole
        f.txtTabContentTabName.Text = "tab name"
        f.chkContentIncluded.Checked = True
        f.txtTabContent.Text = "tab content"
        Accept(f, f.btnOK)
        sys.SaveChanges()

        ' Tab contents are found by the page id of their tab, in a fresh load from the service.
        Dim back As DataRowView = Find(New WebContentSystem().GetAllTabContents(Lang(0), Domain(1)), "PageID", page.PageID)
        Assert.Equal("tab name", back("TabName"))
        Assert.Equal("tab content", back("Content"))
    End Sub

    <Fact>
    Public Sub ModuleAddedOnADomain()
        SignedInSystem()
        Dim name As String = Unique("mod")
        Dim f As New frmModule
        f.ShowAdd()
        f.txtName.Text = name
        f.txtDescription.Text = "module"
        f.btnOK.PerformClick() ' adds the module, then offers its domains
        ' After the first click, the label holds the id the service gave the new module; the
        ' read-back below needs it.
        Dim id As Integer = CInt(f.lblModuleID.Text)
        ' Ticks Included only on the grid row for domain code 2; the second OK saves that choice.
        f.dgModuleOnDomain.Item("Included", RowOf(f.dgModuleOnDomain, "DomainCode", 2)).Value = True
        Accept(f, f.btnOK)

        ' The module's domain rows are looked up by its id, and the row for domain code 2 must be
        ' among them.
        Dim back As DataView = New WebContentSystem().GetAllModuleOnDomain(id, 0)
        Assert.Equal(2, CInt(Find(back, "DomainCode", 2)("DomainCode")))
        Assert.Equal(name, Find(New WebContentSystem().GetAllModule, "ModuleID", id)("ModuleName"))
    End Sub

    <Fact>
    Public Sub FooterLinkAddedAndRemoved()
        Dim page As PageTemplate = NewPage(Unique("ft"))
        Dim f As New frmPageFooterOnDomain
        f.ShowAdd(page)
        f.cboWebDomain.SelectedIndex = 2 ' item 0 is "--Select--"
        f.txtLinkURL.Text = "footer.aspx"
        f.txtLinkDescription.Text = "footer"
        f.txtLinkTag.Text = "tag"
        Accept(f, f.btnOK)
        Globals.theSystem.SaveChanges()

        Dim sys As WebContentSystem = SignedInSystem()
        ' Read back through a new sign-in, the footer is found by its description. Its DomainCode
        ' shows that combo index 2 gave domain code 2.
        Dim row As DataRowView = Find(sys.GetFooterOnDomainContent(page.PageID), "LinkDescription", "footer")
        Assert.Equal(2, CInt(row("DomainCode")))
        Call New PageFooterOnDomain(row).Delete() ' as frmSelectPageFooterOnDomain's Remove does
        sys.SaveChanges()
        Assert.Equal(0, New WebContentSystem().GetFooterOnDomainContent(page.PageID).Count)
        ' Footers are added for both domains and then removed by page id and domain code, so codes
        ' 1 and 2 undo exactly these two adds.
        sys.AddFooterOnDomainContent(page, Domain(0), "footer.aspx", "footer", "tag")
        sys.AddFooterOnDomainContent(page, Domain(1), "footer.aspx", "footer", "tag")
        sys.SaveChanges()
        sys.RemoveFooterOnDomainContent(page.PageID, 1)
        sys.RemoveFooterOnDomainContent(page.PageID, 2)
        sys.SaveChanges()
        Assert.Equal(0, New WebContentSystem().GetFooterOnDomainContent(page.PageID).Count)
    End Sub

    ' The page footer window offers no page that WebContentSystem lists as without a footer.
    <Fact>
    Public Sub FooterWindowLeavesOutPagesWithoutFooter()
        NewPage(Unique("nf")) ' page 1 is seeded, so page 2 exists from the first page added
        Dim f As New frmSelectPageFooterOnDomain
        f.ShowAllPageFooterOnDomain()
        For Each p As PageTemplate In Globals.theSystem.PageTemplateList
            ' For each page, the combo holds its description exactly when its id is not in this
            ' list: every other page must be offered, and none of these.
            Assert.Equal(Not {2, 3, 4, 6, 10, 11, 16, 18}.Contains(p.PageID), f.cboPage.Items.Contains(p.Description))
        Next
        f.Dispose()
    End Sub

    <Fact>
    Public Sub CorporateGovFileAdded()
        SignedInSystem()
        Dim name As String = Unique("cg")
        Dim f As New frmCorporateGovFile
        f.ShowAdd()
        ' The field chosen at index 2 is read back below as ContentType 3.
        f.cboField.SelectedIndex = 2
        f.txtFilename.Text = name & ".pdf"
        f.txtLinkText.Text = name
        Accept(f, f.btnOK)
        Globals.theSystem.SaveChanges()

        ' The link text is stored as the row's Description, which is how the new file is found.
        Dim back As DataRowView = Find(New WebContentSystem().GetAllCorporateGovFiles(name), "Description", name)
        Assert.Equal(3, CInt(back("ContentType")))
        Assert.Equal(name & ".pdf", back("Filename"))
    End Sub

    <Fact>
    Public Sub CountryContentEdited()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim row As DataRowView = Find(sys.GetAllCountryContents(Lang(0)), "CountryCode", "HK")
        ' The seeded title is kept so the Finally block can put it back.
        Dim seeded As String = CStr(row("TitleTag"))
        Dim f As New frmCountryContent
        f.ShowCountry(New CountryContent(row))
        f.txtTitleTag.Text = Unique("title")
        Dim edited As String = f.txtTitleTag.Text
        Accept(f, f.btnOK)
        sys.SaveChanges()
        ' The check sits in Try so the seed is restored even when it fails.
        Try
            Assert.Equal(edited, Find(New WebContentSystem().GetAllCountryContents(Lang(0)), "CountryCode", "HK")("TitleTag"))
        Finally
            ' A fresh sign-in gives the current row, edit included, for the restore to change.
            sys = SignedInSystem()
            Dim content As New CountryContent(Find(sys.GetAllCountryContents(Lang(0)), "CountryCode", "HK"))
            ' Setting the property on the wrapper changes its row, which SaveChanges then sends.
            content.TitleTag = seeded
            sys.SaveChanges()
        End Try
    End Sub

    <Fact>
    Public Sub CityOnDomainEdited()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim row As DataRowView = Find(sys.GetCityOnDomainList(Domain(0), Lang(0)), "CityCode", "HKHK")
        Dim seeded As String = CStr(row("LinkDescription"))
        Dim f As New frmCityOnDomain
        f.ShowCityOnDomain(New CityOnDomain(row))
        ' The seeded city HKHK on domain 1 shows as a serviced office.
        Assert.Equal("Serviced Office", f.lblOfficeType.Text)
        f.txtLinkDescription.Text = Unique("city")
        Dim edited As String = f.txtLinkDescription.Text
        Accept(f, f.btnOK)
        sys.SaveChanges()
        Try
            Assert.Equal(edited, Find(New WebContentSystem().GetCityOnDomainList(Domain(0), Lang(0)), "CityCode", "HKHK")("LinkDescription"))
        Finally
            sys = SignedInSystem()
            Dim city As New CityOnDomain(Find(sys.GetCityOnDomainList(Domain(0), Lang(0)), "CityCode", "HKHK"))
            city.LinkDescription = seeded
            sys.SaveChanges()
        End Try
    End Sub

    <Fact>
    Public Sub LocationTransportAdded()
        Dim sys As WebContentSystem = SignedInSystem()
        ' The first transport listed is used; content is added for it at HK1 in the second
        ' language.
        Dim airport As Transport = CType(sys.TransportList(0), Transport)
        Dim title As String = Unique("tr")
        Dim f As New frmLocationTransportContent
        f.ShowAdd(airport, sys.GetLocation("HK1"), Lang(1))
        f.txtTitle.Text = title
        f.txtContent.Text = "By airport express."
        Accept(f, f.btnOK)
        sys.SaveChanges()

        sys = SignedInSystem()
        ' Read back from a new sign-in, the content is found by its unique title among HK1's
        ' contents for that transport and language.
        Dim back As DataRowView = Find(sys.GetLocation("HK1").GetAllTransportContents(airport, Lang(1)), "Title", title)
        Assert.Equal("By airport express.", back("Content"))
        back.Row.Delete() ' one content per location, transport and language: leave none for the next run
        sys.SaveChanges()
    End Sub

    ' Ticks or unticks Product > Virtual Product for the group in frmSecurity and saves.
    Private Shared Sub SetPermission(ByVal group As String, ByVal granted As Boolean)
        Dim sys As WebContentSystem = SignedInSystem()
        Dim f As New frmSecurity
        f.ShowSecurityMenu()
        ' The group is picked by name, because its index depends on which groups the service
        ' holds.
        f.cboSecurityGroup.SelectedIndex = f.cboSecurityGroup.Items.IndexOf(group)
        ' Takes the third top-level node's first child; the assert stops the test if the tree
        ' order changes.
        Dim node As TreeNode = f.tvSecurityMatrix.Nodes(2).Nodes(0)
        Assert.Equal("Virtual Product", node.Text)
        ' True grants the entry and False removes it; OK then writes the matrix for the picked
        ' group.
        node.Checked = granted
        Accept(f, f.btnOK)
        sys.SaveChanges()
    End Sub

    <Fact>
    Public Sub MenuPermissionGrantedAndRemoved()
        Dim name As String = Unique("sg")
        Dim sys As WebContentSystem = SignedInSystem()
        ' A new group each run, so the seeded groups keep their permissions.
        sys.AddSecurityGroup(name, "test group")
        sys.SaveChanges()
        ' Single throws if the name is missing or found twice, so the id belongs to this run's
        ' group.
        Dim id As Integer = SignedInSystem().SecurityGroupList.Cast(Of SecurityGroup).Single(Function(g) g.SecurityGroupname = name).SecurityGroupID

        SetPermission(name, True)
        Dim back As New WebContentSystem
        ' After the grant, both levels of the matrix hold a row for the group.
        Assert.NotNull(back.GetSecurityMatrix1(id, 3))
        Assert.NotNull(back.GetSecurityMatrix2(id, 3, 22))

        SetPermission(name, False)
        ' After the removal the second-level row is gone; the first level is not checked.
        Assert.Null(New WebContentSystem().GetSecurityMatrix2(id, 3, 22))
    End Sub

    <Fact>
    Public Sub CMSUserAddedWithItsDomains()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim f As New frmCMSUser
        ' ShowAdd gets the second group, which is read back below as SecurityGroupID 2.
        f.ShowAdd(CType(sys.SecurityGroupList(1), SecurityGroup))
        ' Search: the picker lists the OTIIS users; filtered to "edi" it holds only the seeded editor.
        WithModal(Sub(picker)
                      Dim p As frmSelectMELDATIXUser = CType(picker, frmSelectMELDATIXUser)
                      p.txtFilter.Text = "edi"
                      p.btnSearch.PerformClick()
                      p.btnOK.PerformClick()
                  End Sub, Sub() f.btnSearch.PerformClick())
        ' The user chosen in the picker fills the window's labels.
        Assert.Equal("editor", f.lblUserName.Text)
        Assert.Equal("Editor", f.lblLastName.Text)
        ' Only domain code 2 is made accessible.
        f.dgUserOnDomain.Item("Accessible", RowOf(f.dgUserOnDomain, "DomainCode", 2)).Value = True
        WithModal(AddressOf Yes, Sub() Accept(f, f.btnOK)) ' an error box (user already in the CMS) fails the test, not hangs it
        sys.SaveChanges()

        Try
            Dim back As New WebContentSystem
            ' The result is read back three ways: the CMS user, its domain row, and the OTIIS user
            ' list. Each must show group 2, and the domain row must show code 2.
            Assert.Equal(2, back.GetCMSUser("editor").SecurityGroupID)
            Assert.Equal(2, CInt(Find(back.GetAllUserOnDomain("editor"), "UserName", "editor")("DomainCode")))
            Assert.Equal(2, New OTIISCMSUser(Find(back.GetAllOTIISCMSUser(), "Username", "editor")).CMSUser.SecurityGroupID)
        Finally
            ' The editor is removed even when a check fails, so the next run can add it again.
            RemoveEditor()
        End Try
    End Sub

    ' Removing a domain in the same edit keeps the new security group (RemoveUserOnDomain once
    ' accepted every pending CMS change, and its delete never reached the service).
    <Fact>
    Public Sub CMSUserEditedKeepsGroupWhenADomainIsRemoved()
        Dim sys As WebContentSystem = SignedInSystem()
        ' The editor starts in the first group with access to domains 1 and 2.
        sys.AddCMSUser("editor", CType(sys.SecurityGroupList(0), SecurityGroup))
        sys.AddUserOnDomain("editor", 1)
        sys.AddUserOnDomain("editor", 2)
        sys.SaveChanges()
        Try
            sys = SignedInSystem()
            sys.GetCMSUser("admin") ' as the sign-in leaves it
            sys.GetAllOTIISCMSUser() ' as the main window's CMS Users entry does
            Dim f As New frmCMSUser
            f.ShowEdit(New CMSUser(Find(sys.GetAllCMSUser(), "UserName", "editor")))
            ' Index 2 is the second group, since index 0 is "--Select--"; it is read back as
            ' SecurityGroupID 2.
            f.cboSecurityGroup.SelectedIndex = 2
            ' Domain 1 is unticked in the same edit as the group change.
            f.dgUserOnDomain.Item("Accessible", RowOf(f.dgUserOnDomain, "DomainCode", 1)).Value = False
            Accept(f, f.btnOK)
            sys.SaveChanges()

            Dim back As New WebContentSystem
            Assert.Equal(2, back.GetCMSUser("editor").SecurityGroupID)
            ' The editor's remaining domain row is domain 2, so domain 1 went while domain 2
            ' stayed.
            Assert.Equal(2, CInt(Find(back.GetAllUserOnDomain("editor"), "UserName", "editor")("DomainCode")))
        Finally
            RemoveEditor()
        End Try
    End Sub

    <Fact>
    Public Sub CMSUserWithoutSecurityGroupIsRejected()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim f As New frmCMSUser
        f.ShowAdd(CType(sys.SecurityGroupList(1), SecurityGroup))
        ' The user name is set directly, skipping the picker, so only the missing group is wrong.
        f.lblUserName.Text = "editor"
        f.cboSecurityGroup.SelectedIndex = 0 ' "--Select--"
        WithModal(AddressOf Yes, Sub() f.btnOK.PerformClick()) ' an error box closes the window and fails the test
        AssertRejected(f, f.ToolStripStatusLabel1, "Please select Security Group")
    End Sub

    ' The editor is no CMS user again for the next run: its domain access removed, then itself.
    Private Shared Sub RemoveEditor()
        Dim sys As WebContentSystem = SignedInSystem()
        sys.RemoveUserOnDomain("editor", 1)
        sys.RemoveUserOnDomain("editor", 2)
        sys.SaveChanges()
        ' The domain rows must be gone from the service before the user row itself is deleted.
        Assert.Equal(0, New WebContentSystem().GetAllUserOnDomain("editor").Count)
        Find(sys.GetAllCMSUser(), "UserName", "editor").Row.Delete()
        sys.SaveChanges()
    End Sub

    Private Shared Function LastVersion(ByVal sys As WebContentSystem, ByVal DomainCode As Integer) As Integer
        ' Takes the domain's data versions from the last six months and returns the highest
        ' VersionNo; versions 4 and 7 give 7. DefaultIfEmpty gives 0 when there are none, so Max
        ' never throws on an empty list.
        Return sys.GetAllDataVersionList(Today.AddMonths(-6), DomainCode).Cast(Of DataRowView).Select(Function(r) CInt(r("VersionNo"))).DefaultIfEmpty(0).Max()
    End Function

    <Fact>
    Public Sub VersionCommittedAndRolledBack()
        Dim page As PageTemplate = NewPage(Unique("ver"))
        Dim sys As WebContentSystem = Globals.theSystem
        ' The page gets English content on domain 2 titled "committed", the value the rollback
        ' must bring back.
        sys.AddPageContent(page, Lang(0), Domain(1), "d", "committed", "k", "m", "h", "l", "", "", "")
        sys.SaveChanges()
        ' The latest version before the commit, used to check that the commit adds one and to
        ' restore in Finally.
        Dim v0 As Integer = LastVersion(sys, 2)
        Dim comment As String = Unique("commit")

        Dim c As New frmDataVersion
        c.ShowAdd(Domain(1))
        c.txtComment.Text = comment
        ' Committing asks for confirmation, which is answered Yes.
        WithModal(AddressOf Yes, Sub() c.btnSelect.PerformClick())
        ' An MDI container for the version picker, which is opened as its MDI child.
        Dim main As New Form With {.IsMdiContainer = True}
        Try
            sys = SignedInSystem()
            ' The commit made exactly one new version for domain 2.
            Assert.Equal(v0 + 1, LastVersion(sys, 2))
            Dim content As New PageContent(Find(sys.GetAllPageContents(Lang(0), Domain(1)), "PageID", page.PageID))
            ' The title is changed after the commit, so the rollback has something to undo.
            content.PageTitle = "edited"
            sys.SaveChanges()

            main.Show()
            Dim s As New frmSelectDataVersion With {.MdiParent = main}
            s.ShowWebDomain()
            s.cboWebDomain.SelectedIndex = 1
            ' The committed version's row is made current, so Select rolls back to it.
            s.dgDataVersion.CurrentCell = s.dgDataVersion.Rows(RowOf(s.dgDataVersion, "Comment", comment)).Cells("Comment")
            WithModal(AddressOf Yes, Sub() s.btnSelect.PerformClick())
            ' After the rollback the service holds the committed title again.
            Assert.Equal("committed", Find(New WebContentSystem().GetAllPageContents(Lang(0), Domain(1)), "PageID", page.PageID)("PageTitle"))
        Finally
            main.Dispose()
            sys.RollbackContentData(2, v0) ' leaves domain 2 as published before
        End Try
    End Sub

    <Fact>
    Public Sub ContentCopiedToAnotherLanguage()
        Dim sys As WebContentSystem = SignedInSystem()
        ' Domain 1 from English to Chinese: no other test writes there. The second run copies onto the
        ' first run's content (the overwrite prompt answered Yes), after a change to the source page.
        Dim source As New PageContent(Find(sys.GetAllPageContents(Lang(0), Domain(0)), "PageID", 1))
        Dim changed As String = Unique("copied")
        Dim f As New frmCopyWebContent
        f.ShowDomainAndLanguage()
        ' Both domain combos pick index 0, and the target language is the second one, at index 1.
        f.cboFromDomain.SelectedIndex = 0
        f.cboToDomain.SelectedIndex = 0
        f.cboToLanguage.SelectedIndex = 1
        f.chkNewLanguage.Checked = True
        Try
            ' The first pass copies the seeded title and the second a unique one, so the second
            ' pass proves the overwrite replaced the first copy.
            For Each title As String In {"Serviced Offices", changed}
                source.PageTitle = title
                sys.SaveChanges()
                ' Cleared so the check reads this pass's message, not the one left by the last
                ' pass.
                f.ToolStripStatusLabel1.Text = String.Empty
                ' Yes answers the copy prompt and, on the second pass, the overwrite prompt.
                WithModal(AddressOf Yes, Sub() f.btnOK.PerformClick())
                Assert.Equal("All contents are copied, please refresh data.", f.ToolStripStatusLabel1.Text)
                Assert.Equal(title, Find(New WebContentSystem().GetAllPageContents(Lang(1), Domain(0)), "PageID", 1)("PageTitle"))
            Next
        Finally
            f.Dispose()
            ' The source page's seeded title is put back even when a check fails.
            source.PageTitle = "Serviced Offices"
            sys.SaveChanges()
        End Try
    End Sub

    <Fact>
    Public Sub CopyToADomainWithoutLanguagesIsRejected()
        SignedInSystem()
        Dim f As New frmCopyWebContent
        f.ShowDomainAndLanguage()
        f.cboToLanguage.Items.Clear() ' as LoadToLanguage leaves it for a domain with no languages
        ' OK with no target language must stop at validation.
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please select Language")
    End Sub

End Class
