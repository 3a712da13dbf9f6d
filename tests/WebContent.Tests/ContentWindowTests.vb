Imports System.Windows.Forms
Imports WebContentLib
Imports WebContentWINUI

' The content edit windows of the editor (frmPage, frmTab, frmModuleContent, frmNews,
' frmFixedMetaData) through their own entry methods and OK buttons, against the running services
' (scripts/services.sh start): each adds and edits an entry that is saved and read back after
' Refresh, and each turns down an entry with an empty required field.
<Collection("WinForms")>
Public Class ContentWindowTests

    ' The one row of the view (narrowed further by filter) that a select window's grid would hand on.
    Private Shared Function Only(ByVal view As DataView, Optional ByVal filter As String = "") As DataRowView
        ' The filter is joined to any filter already on the view with AND, so an existing
        ' narrowing is kept: filters A and B become "A AND B". The view passed in keeps the
        ' combined filter afterwards, so callers pass a fresh view each time.
        If filter <> "" Then view.RowFilter = If(view.RowFilter = "", filter, view.RowFilter & " AND " & filter)
        ' This assertion fails both when the entry is absent, such as a save that never happened,
        ' and when the filter matches more than one row.
        Assert.Equal(1, view.Count)
        Return view(0)
    End Function

    <Fact>
    Public Sub PageAddedAndEditedThroughItsWindow()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim name As String = Unique("page")
        Dim f As New frmPage
        f.ShowAdd()
        f.txtName.Text = name
        f.txtDescription.Text = "Added through frmPage"
        ' There is no SaveChanges after the add, so the test expects frmPage's OK to save the new
        ' page itself. The edit below is followed by an explicit SaveChanges.
        f.btnOK.PerformClick()
        ' A valid entry is expected to close the window, so a disposed window means the entry was
        ' accepted.
        Assert.True(f.IsDisposed)

        sys.Refresh()
        Dim e As New frmPage
        ' The edit window is filled from a PageTemplate built on the single row found by the name
        ' just added, so the description check proves the add reached the store.
        e.ShowEdit(New PageTemplate(Only(sys.GetAllPages(), "PageName = '" & name & "'")))
        Assert.Equal("Added through frmPage", e.txtDescription.Text)
        e.txtDescription.Text = "Edited through frmPage"
        e.btnOK.PerformClick()
        sys.SaveChanges()

        sys.Refresh()
        ' The second Refresh makes this check read what was saved, not what the edit window left
        ' in memory.
        Assert.Equal("Edited through frmPage", Only(sys.GetAllPages(), "PageName = '" & name & "'")("Description"))
    End Sub

    <Fact>
    Public Sub PageWithoutNameIsRejected()
        Dim sys As WebContentSystem = SignedInSystem()
        ' The count is taken before the window opens, so an equal count afterwards shows that the
        ' rejected entry added no row.
        Dim count As Integer = sys.GetAllPages().Count
        Dim f As New frmPage
        f.ShowAdd()
        f.txtDescription.Text = "No name"
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please enter Page Name")
        Assert.Equal(count, sys.GetAllPages().Count)
    End Sub

    <Fact>
    Public Sub TabAddedAndEditedThroughItsWindow()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim page As PageTemplate = CType(sys.PageTemplateList(0), PageTemplate)
        Dim desc As String = Unique("tab")
        Dim f As New frmTab
        f.ShowAdd(page)
        f.txtDescription.Text = desc
        ' The TabLinkToPageID assertion below expects index 1 to link the tab to the page at
        ' PageTemplateList(0). The rejection test leaves the combo untouched and is refused, so
        ' that starting selection links no page.
        f.cboLinkToPage.SelectedIndex = 1
        ' The tab starts inactive so that the edit, which turns it on, makes a visible change to
        ' Status.
        f.chkStatus.Checked = False
        ' As with pages, no SaveChanges follows, so the test expects the tab window's OK to save
        ' the new tab.
        f.btnOK.PerformClick()
        Assert.True(f.IsDisposed)

        sys.Refresh()
        ' The lookup is over GetAllTab(Nothing), not over one page's tabs, and the description is
        ' unique to this run.
        Dim added As DataRowView = Only(sys.GetAllTab(Nothing), "Description = '" & desc & "'")
        Assert.Equal(page.PageID, CInt(added("TabLinkToPageID")))
        Assert.False(CBool(added("Status")))
        Dim e As New frmTab
        e.ShowEdit(New Tab(added))
        e.txtDescription.Text = desc & "-edited"
        e.chkStatus.Checked = True
        e.btnOK.PerformClick()
        sys.SaveChanges()

        sys.Refresh()
        Assert.True(CBool(Only(sys.GetAllTab(Nothing), "Description = '" & desc & "-edited'")("Status")))
    End Sub

    <Fact>
    Public Sub TabWithoutLinkedPageIsRejected()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim page As PageTemplate = CType(sys.PageTemplateList(0), PageTemplate)
        ' Here the count is of this page's tabs only, the same set the rejected entry would have
        ' joined.
        Dim count As Integer = sys.GetAllTab(page).Count
        Dim f As New frmTab
        f.ShowAdd(page)
        f.txtDescription.Text = "No linked page"
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please select Link To Page")
        Assert.Equal(count, sys.GetAllTab(page).Count)
    End Sub

    <Fact>
    Public Sub ModuleContentAddedAndEditedThroughItsWindow()
        Dim sys As WebContentSystem = SignedInSystem()
        ' A new item of the seeded module 1, so the content added below does not exist yet.
        Dim itemName As String = Unique("item")
        sys.AddModuleItem(New ModuleTemplate(Only(sys.GetAllModule(), "ModuleID = 1")), itemName)
        ' The module row is read again after the item is added, and the item below is found under
        ' that fresh module.
        Dim mdl As New ModuleTemplate(Only(sys.GetAllModule(), "ModuleID = 1"))
        Dim item As New ModuleItem(Only(sys.GetAllModuleItem(mdl), "Description = '" & itemName & "'"))
        Dim lang As Language = CType(sys.LanguageList(0), Language)
        Dim f As New frmModuleContent
        f.ShowAdd(mdl, item, lang, sys.CurrentDomain)
        f.txtContent.Text = "Added through frmModuleContent"
        f.btnOK.PerformClick()
        Assert.True(f.IsDisposed)
        ' This window does not save on OK, so SaveChanges comes before the count and the Refresh.
        sys.SaveChanges()
        Assert.Equal(1, mdl.GetAllModuleContents(item, lang, sys.CurrentDomain).Count) ' the module's view of this item alone

        sys.Refresh()
        ' This view is narrowed by domain, language, module and item, so it should hold only the
        ' content added above.
        Dim view As ModuleContentView = sys.GetAllModuleContents(sys.CurrentDomain, lang, mdl, item)
        Dim e As New frmModuleContent
        ' GetModuleContent turns the one row into the object that ShowEdit takes.
        e.ShowEdit(view.GetModuleContent(Only(view)))
        Assert.Equal("Added through frmModuleContent", e.txtContent.Text)
        e.txtContent.Text = "Edited through frmModuleContent"
        e.btnOK.PerformClick()
        sys.SaveChanges()

        sys.Refresh()
        Assert.Equal("Edited through frmModuleContent", Only(sys.GetAllModuleContents(sys.CurrentDomain, lang, mdl, item))("Content"))
    End Sub

    <Fact>
    Public Sub ModuleContentWithoutContentIsRejected()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim mdl As New ModuleTemplate(Only(sys.GetAllModule(), "ModuleID = 1"))
        Dim item As New ModuleItem(Only(sys.GetAllModuleItem(mdl), "ModuleItemID = 1"))
        ' The second language is used, and the count below is taken for exactly that language,
        ' module item and domain.
        Dim lang As Language = CType(sys.LanguageList(1), Language)
        Dim count As Integer = sys.GetAllModuleContents(sys.CurrentDomain, lang, mdl, item).Count
        Dim f As New frmModuleContent
        f.ShowAdd(mdl, item, lang, sys.CurrentDomain)
        ' Content of spaces only is expected to count as empty.
        f.txtContent.Text = "   "
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please enter Content")
        Assert.Equal(count, sys.GetAllModuleContents(sys.CurrentDomain, lang, mdl, item).Count)
    End Sub

    <Fact>
    Public Sub NewsAddedAndEditedThroughItsWindow()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim lang As Language = CType(sys.LanguageList(0), Language)
        ' The next index is read before the add, and the new news is expected to receive exactly
        ' this Idx.
        Dim nextIdx As Integer = sys.GetNextNewsIndex(sys.CurrentDomain.DomainCode, lang.LanguageCode)
        Dim name As String = Unique("news")
        Dim f As New frmNews
        f.ShowAdd(lang, sys.CurrentDomain)
        f.txtNewsName.Text = name
        f.txtNewsTitle.Text = "Added through frmNews"
        f.txtNewsDescription.Text = "News description"
        f.btnOK.PerformClick()
        Assert.True(f.IsDisposed)
        sys.SaveChanges()

        sys.Refresh()
        Dim added As DataRowView = Only(sys.GetAllNews(lang, sys.CurrentDomain), "NewsName = '" & name & "'")
        Assert.Equal(nextIdx, CInt(added("Idx")))
        Dim e As New frmNews
        e.ShowEdit(New News(added))
        e.txtNewsTitle.Text = "Edited through frmNews"
        e.btnOK.PerformClick()
        sys.SaveChanges()

        sys.Refresh()
        Assert.Equal("Edited through frmNews", Only(sys.GetAllNews(lang, sys.CurrentDomain), "NewsName = '" & name & "'")("NewsTitle"))
    End Sub

    <Fact>
    Public Sub NewsWithoutTitleIsRejected()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim lang As Language = CType(sys.LanguageList(0), Language)
        Dim count As Integer = sys.GetAllNews(lang, sys.CurrentDomain).Count
        Dim f As New frmNews
        f.ShowAdd(lang, sys.CurrentDomain)
        ' A name and a description are given but no title, so the title is the only missing field.
        f.txtNewsName.Text = "untitled"
        f.txtNewsDescription.Text = "News description"
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please enter News Title")
        Assert.Equal(count, sys.GetAllNews(lang, sys.CurrentDomain).Count)
    End Sub

    <Fact>
    Public Sub FixedMetaDataAddedAndEditedThroughItsWindow()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim name As String = Unique("meta")
        Dim f As New frmFixedMetaData
        f.ShowAdd(sys.CurrentDomain)
        f.txtName.Text = name
        f.txtContent.Text = "added"
        f.btnOK.PerformClick()
        Assert.True(f.IsDisposed)
        sys.SaveChanges()

        sys.Refresh()
        Dim e As New frmFixedMetaData
        e.ShowEdit(New FixedMetaData(Only(sys.GetAllFixedMetaData(sys.CurrentDomain), "Name = '" & name & "'")))
        Assert.Equal("added", e.txtContent.Text)
        e.txtContent.Text = "edited"
        e.btnOK.PerformClick()
        sys.SaveChanges()

        sys.Refresh()
        Assert.Equal("edited", Only(sys.GetAllFixedMetaData(sys.CurrentDomain), "Name = '" & name & "'")("Content"))
    End Sub

    ' frmSelectFixedMeta's grid, when a cell edit ends, writes the cell back through the row's view and
    ' so leaves the row in an edit of its own; the window's edit must still be saved.
    <Fact>
    Public Sub FixedMetaDataEditedWhileTheGridHoldsTheRowIsSaved()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim name As String = Unique("meta")
        ' The entry is stored directly, without the window, so this test covers only the edit
        ' path.
        sys.AddFixedMetaData(sys.CurrentDomain, name, "added")
        sys.SaveChanges()
        Dim row As DataRowView = Only(sys.GetAllFixedMetaData(sys.CurrentDomain), "Name = '" & name & "'")
        ' BeginEdit, then a write through the row's PropertyDescriptor, repeats what the grid does
        ' when a cell edit ends. The value is unchanged, so only the row's edit state differs from
        ' the plain edit test.
        row.BeginEdit()
        System.ComponentModel.TypeDescriptor.GetProperties(row)("Content").SetValue(row, "added")
        Dim e As New frmFixedMetaData
        e.ShowEdit(New FixedMetaData(row))
        e.txtContent.Text = "edited"
        Accept(e, e.btnOK)
        sys.SaveChanges()
        ' A new WebContentSystem reads from the services afresh, so this checks the stored value
        ' rather than sys's rows, which still hold the edit made here.
        Assert.Equal("edited", Only(New WebContentSystem().GetAllFixedMetaData(sys.CurrentDomain), "Name = '" & name & "'")("Content"))
    End Sub

    <Fact>
    Public Sub FixedMetaDataWithoutContentIsRejected()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim count As Integer = sys.GetAllFixedMetaData(sys.CurrentDomain).Count
        Dim f As New frmFixedMetaData
        f.ShowAdd(sys.CurrentDomain)
        ' A name is given and the content is left empty, so content is the only missing field.
        f.txtName.Text = "description"
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please enter Content")
        Assert.Equal(count, sys.GetAllFixedMetaData(sys.CurrentDomain).Count)
    End Sub

End Class
