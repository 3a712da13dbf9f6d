' A form for entering the name, content and visibility of one tab's content in one language,
' either to create it or to change an existing one. ShowAdd or ShowEdit fills the controls, sets
' the mode and shows the form. OK checks that a tab name was given, then passes trimmed values to
' Globals.theSystem.AddTabContent in Add mode, or writes them straight into the existing
' TabContent in Edit mode. The content box can be edited only while "content included" is checked.
Imports WebContentLib
Public Class frmTabContent

#Region " Private Properties and Objects "
    Private Enum Mode
        Add
        Edit
    End Enum

    Private _TabContent As TabContent
    Private _Language As Language
    Private _Domain As WebDomain
    Private _Tab As Tab
    ''' <summary>
    ''' Set only by ShowAdd or ShowEdit, so one of them must run before OK; btnOK_Click reads it to
    ''' choose between creating and updating.
    ''' </summary>
    Private CurrentMode As frmTabContent.Mode
    Private ReadOnly Property MyTabContent() As TabContent
        Get
            Return Me._TabContent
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
    Private ReadOnly Property MyTab() As Tab
        Get
            Return Me._Tab
        End Get
    End Property

#End Region

#Region " Public Methods "
    ''' <summary>
    ''' Edit mode fills only _TabContent and leaves _Tab, _Language and _Domain unset, which is fine
    ''' because the Edit branch of btnOK_Click never reads them.
    ''' </summary>
    Friend Sub ShowEdit(ByVal TabContent As TabContent)
        Me.CurrentMode = Mode.Edit
        Me._TabContent = TabContent
        Me.lblTab.Text = Me.MyTabContent.Tab.Description
        Me.lblLanguage.Text = Me.MyTabContent.Language.Description

        Me.txtTabContentTabName.Text = Me.MyTabContent.TabName
        Me.txtTabContent.Text = Me.MyTabContent.Content
        ' Setting ReadOnly directly is needed because the checkbox assignment below fires
        ' CheckedChanged only when its value actually changes.
        If TabContent.ContentIncluded = True Then
            Me.txtTabContent.ReadOnly = False
        Else
            Me.txtTabContent.ReadOnly = True
        End If
        Me.chkShowTabContent.Checked = Me.MyTabContent.ShowTab
        Me.chkContentIncluded.Checked = Me.MyTabContent.ContentIncluded

        Me.ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    Friend Sub ShowAdd(ByVal Tab As Tab, ByVal Language As Language, ByVal Domain As WebDomain)
        Me.CurrentMode = Mode.Add
        Me._Tab = Tab
        Me._Language = Language
        Me._Domain = Domain
        Me.lblTab.Text = Me.MyTab.Description
        Me.lblLanguage.Text = Me.MyLanguage.Description

        Me.txtTabContentTabName.Text = String.Empty
        Me.txtTabContent.Text = String.Empty
        ' Unlike ShowEdit, ReadOnly is not set here, so the content box changes only if this
        ' assignment changes the checkbox and fires its handler.
        Me.chkContentIncluded.Checked = False
        Me.chkShowTabContent.Checked = True

        Me.ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub
#End Region

#Region " Form Controls Event Handlers "

    Private Sub chkContentIncluded_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkContentIncluded.CheckedChanged
        If Me.chkContentIncluded.Checked = True Then
            Me.txtTabContent.ReadOnly = False
        Else
            Me.txtTabContent.ReadOnly = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Close followed by Dispose means this form instance is not shown again.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' On failure the form stays open with the status message shown.
        If Not Me.ValidateEntry() Then
            Exit Sub
        Else
            If Me.CurrentMode = Mode.Add Then
                Globals.theSystem.AddTabContent(Me.MyTab, Me.MyLanguage, Me.MyWebDomain, Me.txtTabContentTabName.Text.Trim, Me.txtTabContent.Text.Trim, Me.chkContentIncluded.Checked, Me.chkShowTabContent.Checked)
            Else
                Me.MyTabContent.TabName = Me.txtTabContentTabName.Text.Trim
                Me.MyTabContent.Content = Me.txtTabContent.Text.Trim
                Me.MyTabContent.ContentIncluded = Me.chkContentIncluded.Checked
                Me.MyTabContent.ShowTab = Me.chkShowTabContent.Checked
            End If
            Me.Close()
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Only the tab name is required: "   " trims to length 0 and fails, while empty content
    ''' passes.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If Me.txtTabContentTabName.Text.Trim.Length <= 0 Then
            Me.ToolStripStatusLabel1.Text = "Please enter Tab Name"
            Me.txtTabContentTabName.Focus()
            Return False
        End If
        Return True
    End Function


#End Region

End Class
