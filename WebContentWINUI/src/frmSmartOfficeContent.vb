Imports WebContentLib
''' <summary>
''' Adds or edits a smart office's content for one language and web domain. The mode set by ShowAdd
''' or ShowEdit decides which fields are read and what OK writes.
''' </summary>
Public Class frmSmartOfficeContent

#Region " Private Properties and Objects "
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Set only in ShowEdit and left Nothing in Add mode.
    ''' </summary>
    Private _SmartOfficeContent As SmartOfficeContent
    ''' <summary>
    ''' _Language and _Domain are set only by ShowAdd; either may be Nothing, which ValidateEntry
    ''' rejects.
    ''' </summary>
    Private _Language As Language
    Private _Domain As WebDomain
    ''' <summary>
    ''' Holds Add, the enum's first value, until a Show method sets it.
    ''' </summary>
    Private CurrentMode As frmSmartOfficeContent.Mode
    Private ReadOnly Property MySmartOfficeContent() As SmartOfficeContent
        Get
            Return Me._SmartOfficeContent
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
    ''' Item 0 is the "--Select--" placeholder, so combo item n maps to SmartOfficeList(n - 1).
    ''' </summary>
    Private ReadOnly Property SelectedSmartOffice() As SmartOffice
        Get
            If Me.cboSmartOffice.SelectedIndex > 0 Then
                ' Example: with four smart offices, combo item 4 returns SmartOfficeList(3), the
                ' last one.
                Return DirectCast(Globals.theSystem.SmartOfficeList(Me.cboSmartOffice.SelectedIndex - 1), SmartOffice)
            Else
                Return Nothing
            End If
        End Get
    End Property

#End Region

#Region " Public Methods "
    ''' <summary>
    ''' Edit mode sets only _SmartOfficeContent; the smart office cannot be changed.
    ''' </summary>
    Friend Sub ShowEdit(ByVal SmartOfficeContent As SmartOfficeContent)
        ' Mode and content are set before LoadSmartOffice, which reads
        ' MySmartOfficeContent.SmartOffice in Edit mode to preselect the entry.
        Me.CurrentMode = Mode.Edit
        Me._SmartOfficeContent = SmartOfficeContent
        Me.LoadSmartOffice()
        Me.lblLanguage.Text = Me.MySmartOfficeContent.Language.Description
        ' The description is looked up in WebDomainList by the content's DomainCode. If no domain
        ' matches, the label stays empty; if several match, the last one wins.
        Me.lblWebDomain.Text = String.Empty
        For Each aDomain As WebDomain In Globals.theSystem.WebDomainList
            If aDomain.DomainCode = Me.MySmartOfficeContent.DomainCode Then
                Me.lblWebDomain.Text = aDomain.Description
            End If
        Next

        ' These three fields are the only ones OK writes back in Edit mode.
        Me.txtTitle.Text = Me.MySmartOfficeContent.Title
        Me.txtImageAltTag.Text = Me.MySmartOfficeContent.ImageAltTag
        Me.txtContent.Text = Me.MySmartOfficeContent.Content

        Me.ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    ''' <summary>
    ''' Language or Domain is Nothing when the list it comes from is empty; OK then asks for it.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Language As Language, ByVal Domain As WebDomain)
        ' The mode is set first, so LoadSmartOffice leaves the combo enabled on its placeholder.
        Me.CurrentMode = Mode.Add
        Me._Language = Language
        Me._Domain = Domain
        Me.LoadSmartOffice()
        ' Each label is cleared before it is filled, so a Nothing language or domain shows as
        ' blank instead of being dereferenced.
        Me.lblLanguage.Text = String.Empty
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

    ''' <summary>
    ''' Fills the combo with the placeholder and then each smart office's ProductName, matching by
    ''' SOProductID in Edit mode. Example: if the edited content's smart office is second in
    ''' SmartOfficeList, Sel becomes 2.
    ''' </summary>
    Private Sub LoadSmartOffice()
        Me.cboSmartOffice.Items.Clear()
        Me.cboSmartOffice.Items.Add("--Select--")
        Dim Sel As Integer = 0
        For Each aSmartOffice As SmartOffice In Globals.theSystem.SmartOfficeList
            Me.cboSmartOffice.Items.Add(aSmartOffice.ProductName)
            If Me.CurrentMode = Mode.Edit AndAlso aSmartOffice.SOProductID = Me.MySmartOfficeContent.SmartOffice.SOProductID Then
                Sel = Me.cboSmartOffice.Items.Count - 1
            End If
        Next
        Me.cboSmartOffice.SelectedIndex = Sel
        ' The combo is locked in Edit mode, so existing content keeps its smart office.
        Me.cboSmartOffice.Enabled = (Me.CurrentMode = Mode.Add)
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
                ' Add passes the chosen smart office, the caller's language and domain, and the
                ' trimmed texts to the system object. Edit only assigns the three trimmed texts to
                ' the loaded object.
                Globals.theSystem.AddSmartOfficeContent(Me.SelectedSmartOffice, Me.MyLanguage, Me.txtTitle.Text.Trim, Me.txtContent.Text.Trim, Me.txtImageAltTag.Text.Trim, Me.MyWebDomain)
            Else
                Me.MySmartOfficeContent.Title = Me.txtTitle.Text.Trim
                Me.MySmartOfficeContent.ImageAltTag = Me.txtImageAltTag.Text.Trim
                Me.MySmartOfficeContent.Content = Me.txtContent.Text.Trim
            End If
        Catch ex As Exception
            ' A failure is only reported; the form still closes below.
            MsgBox("Error: " & ex.Message, MsgBoxStyle.OkOnly, "Error !!")
        End Try

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks stop at the first failure and report it in the status bar. Smart office, language and
    ''' domain are checked only in Add mode. Title, alt tag and content must be non-blank after
    ''' trimming in both modes, checked in that order.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.CurrentMode = Mode.Add Then
            If Me.cboSmartOffice.SelectedIndex <= 0 Then
                Me.ToolStripStatusLabel1.Text = "Please select Smart Office"
                Me.cboSmartOffice.Focus()
                Return False
            End If
            ' No focus is set, because language and domain come from the caller and appear only as
            ' labels.
            If Me.MyLanguage Is Nothing OrElse Me.MyWebDomain Is Nothing Then
                Me.ToolStripStatusLabel1.Text = "Please select Language and Domain"
                Return False
            End If
        End If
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
