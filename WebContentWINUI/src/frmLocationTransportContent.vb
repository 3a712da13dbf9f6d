Partial Public Class frmLocationTransportContent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chooses the path in btnOK_Click: Add creates new content through the location, while Edit
    ''' writes into the existing content object.
    ''' </summary>
    Private Enum Mode
        Add
        Edit
    End Enum

    ''' <summary>
    ''' Transport, location and language are set only by ShowAdd and read only on the Add path of
    ''' btnOK_Click.
    ''' </summary>
    Private _Transport As WebContentLib.Transport
    Private ReadOnly Property MyTransport() As WebContentLib.Transport
        Get
            Return Me._Transport
        End Get
    End Property

    Private _Location As WebContentLib.Location
    Private ReadOnly Property MyLocation() As WebContentLib.Location
        Get
            Return Me._Location
        End Get
    End Property

    Private _Language As WebContentLib.Language
    Private ReadOnly Property MyLanguage() As WebContentLib.Language
        Get
            Return Me._Language
        End Get
    End Property


    ''' <summary>
    ''' Set only by ShowEdit and used only on the Edit path, so in Add mode it stays unset.
    ''' </summary>
    Private _LocationTransportContent As WebContentLib.LocationTransportContent
    Private ReadOnly Property MyLocTransportContent() As WebContentLib.LocationTransportContent
        Get
            Return Me._LocationTransportContent
        End Get
    End Property


    Private CurrentMode As Mode
    ''' <summary>
    ''' Opens the form modeless with empty inputs; the labels read from all three arguments, so none
    ''' may be Nothing.
    ''' </summary>
    Friend Sub ShowAdd(ByVal Transport As WebContentLib.Transport, ByVal Location As WebContentLib.Location, ByVal Language As WebContentLib.Language)
        Me._Transport = Transport
        Me._Location = Location
        Me._Language = Language
        Me.CurrentMode = Mode.Add

        Me.lblLocationCode.Text = Location.LocationCode
        Me.lblTransport.Text = Transport.Description
        Me.lblLanguage.Text = Language.Description
        Me.txtContent.Text = String.Empty
        Me.txtTitle.Text = String.Empty
        Me.ToolStripStatusLabel1.Text = String.Empty

        Me.Show()
    End Sub
    ''' <summary>
    ''' Label text comes from the content's own Transport and Language, which must therefore be set
    ''' before this is called.
    ''' </summary>
    Friend Sub ShowEdit(ByVal TransportContent As WebContentLib.LocationTransportContent)
        Me._LocationTransportContent = TransportContent
        Me.CurrentMode = Mode.Edit


        Me.lblLocationCode.Text = Me.MyLocTransportContent.LocationCode
        Me.lblTransport.Text = Me.MyLocTransportContent.Transport.Description
        Me.lblLanguage.Text = Me.MyLocTransportContent.Language.Description

        Me.txtTitle.Text = Me.MyLocTransportContent.Title
        Me.txtContent.Text = Me.MyLocTransportContent.Content

        Me.ToolStripStatusLabel1.Text = String.Empty
        Me.Show()

    End Sub
    ''' <summary>
    ''' Closes and disposes without writing anything, so the form instance cannot be shown again.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On failure the form stays open with the status message shown and focus on the missing
        ' field.
        If Not Me.ValidateEntry Then Exit Sub

        If Me.CurrentMode = Mode.Add Then
            Me.MyLocation.AddLocationTransportContent(Me.txtTitle.Text.Trim, Me.MyTransport, Me.txtContent.Text.Trim, Me.MyLanguage)

        Else
            ' Edit changes the existing object's properties in place; no separate save call is
            ' made here.
            Me.MyLocTransportContent.Title = Me.txtTitle.Text.Trim
            Me.MyLocTransportContent.Content = Me.txtContent.Text.Trim
        End If

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Checks the title before the content and reports only the first failure, so if both are
    ''' whitespace only "Please enter Title" appears.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.txtTitle.Text.Trim.Length <= 0 Then
            Me.ToolStripStatusLabel1.Text = "Please enter Title"
            Me.txtTitle.Focus()
            Return False
        End If

        If Me.txtContent.Text.Trim.Length <= 0 Then
            Me.ToolStripStatusLabel1.Text = "Please enter the content"
            Me.txtContent.Focus()
            Return False
        End If

        Return True
    End Function

End Class
