Imports WebContentLib
''' <summary>
''' One form both adds and edits product content. CurrentMode is set first by ShowAdd or ShowEdit,
''' and it decides which fields are read and what OK does.
''' </summary>
Public Class frmProductContent

#Region " Private Properties and Objects "
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Set only by ShowEdit and left Nothing in Add mode, so MyProductContent may be read only when
    ''' CurrentMode is Edit.
    ''' </summary>
    Private _ProductContent As VirtualProductContent
    ''' <summary>
    ''' Set only by ShowAdd and passed on to AddVirtualProductContent; it may be Nothing, which
    ''' ValidateEntry rejects.
    ''' </summary>
    Private _Language As Language
    ''' <summary>
    ''' The caller's version for a new record; it is shown in lblVersion and passed as a string when
    ''' the content is added.
    ''' </summary>
    Private _VersionNo As Integer
    ''' <summary>
    ''' Holds Add, the enum's first value, until a Show method sets it; LoadProduct, ValidateEntry
    ''' and OK all branch on it.
    ''' </summary>
    Private CurrentMode As frmProductContent.Mode
    Private ReadOnly Property MyProductContent() As VirtualProductContent
        Get
            Return Me._ProductContent
        End Get
    End Property
    Private ReadOnly Property MyLanguage() As Language
        Get
            Return Me._Language
        End Get
    End Property

    ''' <summary>
    ''' Item 0 is the "--Select--" placeholder, so combo item n maps to ProductList(n - 1).
    ''' </summary>
    Private ReadOnly Property SelectedProduct() As VirtualProduct
        Get
            If Me.cboProduct.SelectedIndex > 0 Then
                ' Example: with three products, choosing combo item 2 returns ProductList(1), the
                ' second product.
                Return DirectCast(Globals.theSystem.ProductList(Me.cboProduct.SelectedIndex - 1), VirtualProduct)
            Else
                Return Nothing
            End If
        End Get
    End Property

#End Region

#Region " Public Methods "
    ''' <summary>
    ''' Edit mode sets only _ProductContent; the product, language and version cannot be changed.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ProductContent As VirtualProductContent)
        ' The mode and content must be set before LoadProduct, which reads
        ' MyProductContent.Product in Edit mode to preselect the matching row.
        Me.CurrentMode = Mode.Edit
        Me._ProductContent = ProductContent
        Me.LoadProduct()
        ' Language and version come from the existing content and appear only as labels.
        Me.lblLanguage.Text = Me.MyProductContent.Language.Description
        Me.lblVersion.Text = CStr(Me.MyProductContent.VersionNo)
        Me.txtProductName.Text = Me.MyProductContent.ProductName

        Me.ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    ''' <summary>
    ''' Language is Nothing when the language list is empty; OK then asks for it.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Language As Language, ByVal VersionNo As Integer)
        Me.CurrentMode = Mode.Add
        Me._Language = Language
        Me._VersionNo = VersionNo
        ' The mode is set before LoadProduct, so the combo stays enabled and starts on the
        ' placeholder.
        Me.LoadProduct()
        Me.lblLanguage.Text = String.Empty
        If Me.MyLanguage IsNot Nothing Then Me.lblLanguage.Text = Me.MyLanguage.Description
        Me.lblVersion.Text = CStr(VersionNo)
        Me.txtProductName.Text = String.Empty

        Me.ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub
#End Region

#Region " Form Controls Event Handlers "

    ''' <summary>
    ''' Rebuilds the product combo with the placeholder first, so each product sits one position
    ''' past its ProductList index. In Edit mode the item whose ProductCode matches the content's
    ''' product is selected; otherwise the placeholder stays. Example: if the edited product is
    ''' third in the list, Sel becomes 3.
    ''' </summary>
    Private Sub LoadProduct()
        Me.cboProduct.Items.Clear()
        Me.cboProduct.Items.Add("--Select--")
        Dim Sel As Integer = 0
        For Each aProduct As VirtualProduct In Globals.theSystem.ProductList
            Me.cboProduct.Items.Add(aProduct.Description)
            If Me.CurrentMode = Mode.Edit AndAlso aProduct.ProductCode = Me.MyProductContent.Product.ProductCode Then
                Sel = Me.cboProduct.Items.Count - 1
            End If
        Next
        Me.cboProduct.SelectedIndex = Sel
        ' The combo is locked in Edit mode, so existing content keeps its product.
        Me.cboProduct.Enabled = (Me.CurrentMode = Mode.Add)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On failure the form stays open, with the reason shown in the status bar.
        If Not Me.ValidateEntry() Then Exit Sub

        Try
            ' Add creates a new record through the system object; Edit only assigns the trimmed
            ' name to the loaded content object.
            If Me.CurrentMode = Mode.Add Then
                ' The product name is the Content argument of AddVirtualProductContent.
                Globals.theSystem.AddVirtualProductContent(Me.SelectedProduct, Me.MyLanguage, Me.txtProductName.Text.Trim, CStr(Me._VersionNo))
            Else
                Me.MyProductContent.ProductName = Me.txtProductName.Text.Trim
            End If
        Catch ex As Exception
            ' A failed save is only reported here; execution carries on and the form closes below.
            MsgBox("Error: " & ex.Message, MsgBoxStyle.OkOnly, "Error !!")
        End Try

        ' Reached after success and after a caught exception alike.
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks stop at the first failure, which sets the status text and, where there is a control,
    ''' moves focus to it. Product and language are checked only in Add mode. The name is checked in
    ''' both modes after trimming, so a name of only spaces counts as empty.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.CurrentMode = Mode.Add Then
            If Me.cboProduct.SelectedIndex <= 0 Then
                Me.ToolStripStatusLabel1.Text = "Please select Product"
                Me.cboProduct.Focus()
                Return False
            End If
            ' No focus change here, because the language comes from the caller and appears only as
            ' a label.
            If Me.MyLanguage Is Nothing Then
                Me.ToolStripStatusLabel1.Text = "Please select Language"
                Return False
            End If
        End If
        If Me.txtProductName.Text.Trim.Length <= 0 Then
            Me.ToolStripStatusLabel1.Text = "Please enter Product Name"
            Me.txtProductName.Focus()
            Return False
        End If
        Return True
    End Function

#End Region

End Class
