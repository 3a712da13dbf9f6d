Imports System.Windows.Forms
Imports WebContentLib
Imports WebContentWINUI

' The product and service edit windows of the editor (WebContentWINUI) through their
' own code, against the running services (scripts/services.sh start): each window adds an item and
' edits it, both read back from the service, and turns down one entry.
<Collection("WinForms")>
Public Class ProductWindowTests

    ''' <summary>
    ''' Adds a product through the add window, then reopens it in the edit window on a newly
    ''' signed-in system and replaces its item ID with a single space. The final read expects that
    ''' whitespace-only item ID to be stored as NULL in ItemID.
    ''' </summary>
    <Fact>
    Public Sub ProductAddedAndEdited()
        ' Called only for its effect. It signs in and puts the signed-in system into
        ' Globals.theSystem before any window is created.
        SignedInSystem()
        ' Unique appends 12 hex characters of a new GUID. Repeated runs against the same service
        ' therefore leave distinct rows, and Find's one-row assertion still holds.
        Dim name As String = Unique("vp")
        Dim f As New frmProduct
        f.ShowAdd()
        f.txtItemID.Text = "T12"
        f.txtDescription.Text = name
        ' No SaveChanges follows the add. The next steps find the product through a new sign-in,
        ' so the test relies on the accepted add reaching the service by itself.
        Accept(f, f.btnOK)

        ' The new sign-in replaces Globals.theSystem. The edit window and the SaveChanges below
        ' both act on a system that has read the newly added product.
        Dim sys As WebContentSystem = SignedInSystem()
        Dim e As New frmProduct
        ' Find appends a Description filter to the view and asserts exactly one match. The
        ' DataRowView is then wrapped as a VirtualProduct for ShowEdit.
        e.ShowEdit(New VirtualProduct(Find(sys.GetAllProducts, "Description", name)))
        Assert.Equal("T12", e.txtItemID.Text)
        ' The value is a space, not empty. The last assertion expects it to be stored as NULL.
        e.txtItemID.Text = " "
        e.txtDescription.Text = name & "e"
        Accept(e, e.btnOK)
        sys.SaveChanges()

        ' A new, unsigned-in WebContentSystem reads back what the service now holds. The edited
        ' description (name & "e") is what locates the row.
        Assert.True(Find(New WebContentSystem().GetAllProducts, "Description", name & "e").Row.IsNull("ItemID"))
    End Sub

    ''' <summary>
    ''' Rejection tests click OK directly instead of calling Accept, because a rejected entry must
    ''' leave the window open. AssertRejected checks the status text and then disposes the form.
    ''' </summary>
    <Fact>
    Public Sub ProductWithoutDescriptionIsRejected()
        SignedInSystem()
        Dim f As New frmProduct
        f.ShowAdd()
        f.txtItemID.Text = "T12"
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please enter Description")
    End Sub

    <Fact>
    Public Sub ProductContentAddedAndEdited()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim product As String = Unique("vpc")
        ' The product is added to the same system that Globals.theSystem holds. The combo lookup
        ' below relies on it being listed before any save.
        sys.AddVirtualProduct("", product)
        Dim lang As Language = CType(sys.LanguageList(0), Language)
        Dim f As New frmProductContent
        ' The 2 passed here reappears as the string "2" in both GetAllProductContents reads. Those
        ' reads only find the row if the window stored it under that value.
        f.ShowAdd(lang, 2)
        ' If the product were missing, IndexOf would return -1, leaving nothing selected. The
        ' entry would then be rejected with "Please select Product", and Accept would fail.
        f.cboProduct.SelectedIndex = f.cboProduct.Items.IndexOf(product)
        f.txtProductName.Text = product & " name"
        Accept(f, f.btnOK)
        sys.SaveChanges()

        sys = SignedInSystem()
        Dim e As New frmProductContent
        e.ShowEdit(New VirtualProductContent(Find(sys.GetAllProductContents(lang, "2"), "ProductName", product & " name")))
        ' In edit mode the combo shows the product of the loaded content row.
        Assert.Equal(product, e.cboProduct.Text)
        e.txtProductName.Text = product & " edited"
        Accept(e, e.btnOK)
        sys.SaveChanges()

        Dim back As DataRowView = Find(New WebContentSystem().GetAllProductContents(lang, "2"), "ProductName", product & " edited")
        ' The language given to ShowAdd must survive both the add and the edit as the row's
        ' LanguageCode.
        Assert.Equal(lang.LanguageCode, CInt(back("LanguageCode")))
    End Sub

    <Fact>
    Public Sub ProductContentWithoutProductIsRejected()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim f As New frmProductContent
        f.ShowAdd(CType(sys.LanguageList(0), Language), 1)
        f.txtProductName.Text = "no product"
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please select Product")
    End Sub

    <Fact>
    Public Sub SmartOfficeAddedAndEdited()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim name As String = Unique("so")
        ' The next index is read before the add. The test expects the window to give the new smart
        ' office exactly this index, both in cboIndex on edit and in the stored Idx.
        Dim idx As Integer = sys.GetNextSOIndex
        Dim f As New frmSmartOffice
        f.ShowAdd()
        f.txtProductName.Text = name
        f.txtImageFileName.Text = "so.jpg"
        ' As with products, the add is not followed by SaveChanges; the fresh sign-in below must
        ' still see it.
        Accept(f, f.btnOK)

        sys = SignedInSystem()
        Dim e As New frmSmartOffice
        e.ShowEdit(New SmartOffice(Find(sys.GetAllSmartOffice, "ProductName", name)))
        Assert.Equal(idx, CInt(e.cboIndex.SelectedItem))
        e.txtImageFileName.Text = "so2.jpg"
        Accept(e, e.btnOK)
        sys.SaveChanges()

        Dim back As DataRowView = Find(New WebContentSystem().GetAllSmartOffice, "ProductName", name)
        Assert.Equal("so2.jpg", back("ImageFileName"))
        Assert.Equal(idx, CInt(back("Idx")))
    End Sub

    <Fact>
    Public Sub SmartOfficeWithoutImageIsRejected()
        SignedInSystem()
        Dim f As New frmSmartOffice
        f.ShowAdd()
        f.txtProductName.Text = "no image"
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please enter Image File Name")
    End Sub

    <Fact>
    Public Sub SmartOfficeContentAddedAndEdited()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim name As String = Unique("soc")
        ' The smart office is added on the signed-in system without a new sign-in. The window's
        ' combo is expected to list it by name straight away.
        sys.AddSmartOffice(name, "soc.jpg", sys.GetNextSOIndex)
        Dim lang As Language = CType(sys.LanguageList(0), Language)
        Dim dom As WebDomain = CType(sys.WebDomainList(0), WebDomain)
        Dim f As New frmSmartOfficeContent
        f.ShowAdd(lang, dom)
        f.cboSmartOffice.SelectedIndex = f.cboSmartOffice.Items.IndexOf(name)
        f.txtTitle.Text = name
        f.txtImageAltTag.Text = "alt"
        f.txtContent.Text = "content"
        Accept(f, f.btnOK)
        sys.SaveChanges()

        sys = SignedInSystem()
        Dim e As New frmSmartOfficeContent
        e.ShowEdit(New SmartOfficeContent(Find(sys.GetAllSmartOfficeContents(lang), "Title", name)))
        ' In edit mode the domain is shown only as label text, matched here against the
        ' description of the domain passed to ShowAdd.
        Assert.Equal(dom.Description, e.lblWebDomain.Text)
        e.txtContent.Text = "edited"
        Accept(e, e.btnOK)
        sys.SaveChanges()

        Assert.Equal("edited", Find(New WebContentSystem().GetAllSmartOfficeContents(lang), "Title", name)("Content"))
    End Sub

    <Fact>
    Public Sub SmartOfficeContentWithoutSmartOfficeIsRejected()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim f As New frmSmartOfficeContent
        f.ShowAdd(CType(sys.LanguageList(0), Language), CType(sys.WebDomainList(0), WebDomain))
        f.txtTitle.Text = "no smart office"
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please select Smart Office")
    End Sub

    <Fact>
    Public Sub BusinessServiceAddedAndEdited()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim name As String = Unique("bs")
        Dim f As New frmBusinessService
        f.ShowAdd()
        f.txtServiceName.Text = name
        f.txtImageFileName.Text = "bs.jpg"
        Accept(f, f.btnOK)

        sys = SignedInSystem()
        Dim e As New frmBusinessService
        ' The edit renames the service but leaves the image file name alone. The final read checks
        ' that "bs.jpg" survives the rename.
        e.ShowEdit(New BusinessService(Find(sys.GetAllBusinessService, "ServiceName", name)))
        e.txtServiceName.Text = name & "e"
        Accept(e, e.btnOK)
        sys.SaveChanges()

        Assert.Equal("bs.jpg", Find(New WebContentSystem().GetAllBusinessService, "ServiceName", name & "e")("ImageFileName"))
    End Sub

    <Fact>
    Public Sub BusinessServiceWithoutNameIsRejected()
        SignedInSystem()
        Dim f As New frmBusinessService
        f.ShowAdd()
        f.txtImageFileName.Text = "bs.jpg"
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please enter Service Name")
    End Sub

    <Fact>
    Public Sub BusinessServiceContentAddedAndEdited()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim name As String = Unique("bsc")
        sys.AddBusinessService(sys.GetNextBSIndex, name, "bsc.jpg")
        ' A fresh sign-in, so the service list holds the service with the ID the service gave it.
        sys = SignedInSystem()
        Dim lang As Language = CType(sys.LanguageList(0), Language)
        Dim dom As WebDomain = CType(sys.WebDomainList(0), WebDomain)
        Dim f As New frmBusinessServiceContent
        f.ShowAdd(lang, dom)
        ' The service only appears in the combo after the fresh sign-in above. Without it, IndexOf
        ' would return -1.
        f.cboBusinessService.SelectedIndex = f.cboBusinessService.Items.IndexOf(name)
        f.txtTitle.Text = name
        f.txtImageAltTag.Text = "alt"
        f.txtContent.Text = "content"
        Accept(f, f.btnOK)
        sys.SaveChanges()

        sys = SignedInSystem()
        Dim e As New frmBusinessServiceContent
        ' Business service contents are read per language and per domain. Both must match the ones
        ' given to ShowAdd, or Find sees no row.
        e.ShowEdit(New BusinessServiceContent(Find(sys.GetAllBusinessServiceContents(lang, dom), "Title", name)))
        Assert.Equal(name, e.cboBusinessService.Text)
        e.txtImageAltTag.Text = "alt edited"
        Accept(e, e.btnOK)
        sys.SaveChanges()

        Dim back As DataRowView = Find(New WebContentSystem().GetAllBusinessServiceContents(lang, dom), "Title", name)
        Assert.Equal("alt edited", back("ImageAltTag"))
        Assert.Equal(dom.DomainCode, CInt(back("DomainCode")))
    End Sub

    <Fact>
    Public Sub BusinessServiceContentWithoutTitleIsRejected()
        Dim sys As WebContentSystem = SignedInSystem()
        Dim f As New frmBusinessServiceContent
        f.ShowAdd(CType(sys.LanguageList(0), Language), CType(sys.WebDomainList(0), WebDomain))
        ' Index 1 selects the second entry of the combo, whatever it is, so the missing Title is
        ' the only fault in the entry. The list needs at least two services.
        f.cboBusinessService.SelectedIndex = 1
        f.txtContent.Text = "no title"
        f.btnOK.PerformClick()
        AssertRejected(f, f.ToolStripStatusLabel1, "Please enter Title")
    End Sub

End Class
