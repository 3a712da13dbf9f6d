Imports WebContentLib
Public Class frmBusinessServiceContent

#Region " Private Properties and Objects "
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Only ShowEdit sets this. It is Nothing in Add mode.
    ''' </summary>
    Private _BusinessServiceContent As BusinessServiceContent
    ''' <summary>
    ''' Only ShowAdd sets _Language and _Domain, so both are Nothing in Edit mode.
    ''' </summary>
    Private _Language As Language
    Private _Domain As WebDomain
    ''' <summary>
    ''' LoadBusinessService reads this, so ShowAdd and ShowEdit set it before filling the combo.
    ''' </summary>
    Private CurrentMode As frmBusinessServiceContent.Mode
    Private ReadOnly Property MyBusinessServiceContent() As BusinessServiceContent
        Get
            Return Me._BusinessServiceContent
        End Get
    End Property
    Private ReadOnly Property MyLanguage() As Language
        Get
            Return Me._Language
        End Get
    End Property
    Private ReadOnly Property MyWebDomain() As WebDomain
        Get
            Return Me._Domain
        End Get
    End Property

    ''' <summary>
    ''' Item 0 is the "--Select--" placeholder, so combo item n maps to BusinessServiceList(n - 1).
    ''' </summary>
    Private ReadOnly Property SelectedBusinessService() As BusinessService
        Get
            If Me.cboBusinessService.SelectedIndex > 0 Then
                ' Selecting combo item 3, for example, returns BusinessServiceList(2). This holds
                ' only while LoadBusinessService has filled the combo from that same list, in the
                ' same order.
                Return DirectCast(Globals.theSystem.BusinessServiceList(Me.cboBusinessService.SelectedIndex - 1), BusinessService)
            Else
                Return Nothing
            End If
        End Get
    End Property

#End Region

#Region " Public Methods "
    ''' <summary>
    ''' Edit mode sets only _BusinessServiceContent; the smart office cannot be changed.
    ''' </summary>
    Friend Sub ShowEdit(ByVal BusinessServiceContent As BusinessServiceContent)
        ' The mode must be set before LoadBusinessService, because it decides both the preselected
        ' item and whether the combo is enabled.
        Me.CurrentMode = Mode.Edit
        ' Must be set before LoadBusinessService, which reads its BusinessService to find the item
        ' to select.
        Me._BusinessServiceContent = BusinessServiceContent
        Me.LoadBusinessService()
        ' The language is only shown. Edit mode never writes it back.
        Me.lblLanguage.Text = Me.MyBusinessServiceContent.Language.Description
        ' BusinessServiceContent does not expose its domain, so the label stays empty here.
        Me.lblWebDomain.Text = String.Empty

        Me.txtTitle.Text = Me.MyBusinessServiceContent.Title
        Me.txtImageAltTag.Text = Me.MyBusinessServiceContent.ImageAltTag
        Me.txtContent.Text = Me.MyBusinessServiceContent.Content

        Me.ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    ''' <summary>
    ''' Language or Domain is Nothing when the list it comes from is empty; OK then asks for it.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Language As Language, ByVal Domain As WebDomain)
        Me.CurrentMode = Mode.Add
        Me._Language = Language
        Me._Domain = Domain
        Me.LoadBusinessService()
        Me.lblLanguage.Text = String.Empty
        ' The label is cleared first so that a Nothing language leaves it blank rather than
        ' showing text from earlier.
        If Me.MyLanguage IsNot Nothing Then Me.lblLanguage.Text = Me.MyLanguage.Description
        Me.lblWebDomain.Text = String.Empty
        If Me.MyWebDomain IsNot Nothing Then Me.lblWebDomain.Text = Me.MyWebDomain.Description

        Me.txtTitle.Text = String.Empty
        Me.txtImageAltTag.Text = String.Empty
        Me.txtContent.Text = String.Empty

        Me.ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub
#End Region

#Region " Form Controls Event Handlers "

    Private Sub LoadBusinessService()
        ' The combo is rebuilt on each call so it matches the current BusinessServiceList.
        Me.cboBusinessService.Items.Clear()
        Me.cboBusinessService.Items.Add("--Select--")
        ' Index 0 is the placeholder. It stays selected in Add mode, and in Edit mode when no
        ' service matches.
        Dim Sel As Integer = 0
        For Each aBusinessService As BusinessService In Globals.theSystem.BusinessServiceList
            Me.cboBusinessService.Items.Add(aBusinessService.ServiceName)
            ' Matching is by BSProductID. Items.Count - 1 is the index just added, so the third
            ' service becomes item 3. With no early exit, a later duplicate ID wins.
            If Me.CurrentMode = Mode.Edit AndAlso aBusinessService.BSProductID = Me.MyBusinessServiceContent.BusinessService.BSProductID Then
                Sel = Me.cboBusinessService.Items.Count - 1
            End If
        Next
        Me.cboBusinessService.SelectedIndex = Sel
        ' Locked in Edit mode, since only the three text fields are written back there.
        Me.cboBusinessService.Enabled = (Me.CurrentMode = Mode.Add)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On failure the form stays open, with the reason shown in the status bar.
        If Not Me.ValidateEntry() Then Exit Sub

        Try
            If Me.CurrentMode = Mode.Add Then
                ' SelectedBusinessService cannot be Nothing here, because ValidateEntry has
                ' already rejected index 0 in Add mode.
                Globals.theSystem.AddBusinessServiceContent(Me.SelectedBusinessService, Me.MyLanguage, Me.txtTitle.Text.Trim, Me.txtContent.Text.Trim, Me.txtImageAltTag.Text.Trim, Me.MyWebDomain)
            Else
                ' Edit mode changes only the title, alt tag and content. The service, language and
                ' domain of the existing content stay as they are.
                Me.MyBusinessServiceContent.Title = Me.txtTitle.Text.Trim
                Me.MyBusinessServiceContent.ImageAltTag = Me.txtImageAltTag.Text.Trim
                Me.MyBusinessServiceContent.Content = Me.txtContent.Text.Trim
            End If
        Catch ex As Exception
            ' Execution continues to Close, so the form closes after an error as well.
            MsgBox("Error: " & ex.Message, MsgBoxStyle.OkOnly, "Error !!")
        End Try

        Me.Close()
        Me.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean
        ' The service, language and domain are checked only in Add mode. Edit mode keeps the
        ' existing content's values.
        If Me.CurrentMode = Mode.Add Then
            If Me.cboBusinessService.SelectedIndex <= 0 Then
                Me.ToolStripStatusLabel1.Text = "Please select Business Service"
                Me.cboBusinessService.Focus()
                Return False
            End If
            ' No control gets focus here, because the language and domain come from ShowAdd's
            ' caller and cannot be picked on this form.
            If Me.MyLanguage Is Nothing OrElse Me.MyWebDomain Is Nothing Then
                Me.ToolStripStatusLabel1.Text = "Please select Language and Domain"
                Return False
            End If
        End If
        ' The text checks apply in both modes and stop at the first field that is blank after
        ' trimming.
        If Me.txtTitle.Text.Trim.Length <= 0 Then
            Me.ToolStripStatusLabel1.Text = "Please enter Title"
            Me.txtTitle.Focus()
            Return False
        End If
        If Me.txtImageAltTag.Text.Trim.Length <= 0 Then
            Me.ToolStripStatusLabel1.Text = "Please enter Image Alt Tag"
            Me.txtImageAltTag.Focus()
            Return False
        End If
        If Me.txtContent.Text.Trim.Length <= 0 Then
            Me.ToolStripStatusLabel1.Text = "Please enter Content"
            Me.txtContent.Focus()
            Return False
        End If
        Return True
    End Function

#End Region

End Class
