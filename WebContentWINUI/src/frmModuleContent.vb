Imports WebContentLib

''' <summary>
''' Adds the content of a module item for a language and domain, or edits one. Open it only
''' through ShowAdd or ShowEdit.
''' </summary>
Public Class frmModuleContent

#Region " Private Properties and Objects "
    Private Enum Mode
        Add
        Edit
    End Enum

    Private _ModuleContent As ModuleContent
    Private _ModuleItem As ModuleItem
    Private _Language As Language
    Private _Domain As WebDomain
    Private CurrentMode As Mode

    Private ReadOnly Property MyModuleContent() As ModuleContent
        Get
            Return _ModuleContent
        End Get
    End Property
    Private ReadOnly Property MyModuleItem() As ModuleItem
        Get
            Return _ModuleItem
        End Get
    End Property
    Private ReadOnly Property MyLanguage() As Language
        Get
            Return _Language
        End Get
    End Property
    Private ReadOnly Property MyWebDomain() As WebDomain
        Get
            Return _Domain
        End Get
    End Property
#End Region

#Region " Public Methods "
    ''' <summary>
    ''' The list passes Nothing when no content row matches the selected grid row; the form then
    ''' is not shown.
    ''' </summary>
    Friend Sub ShowEdit(ByVal ModuleContent As ModuleContent)
        If ModuleContent Is Nothing Then
            MsgBox("Invalid selection. Data Not Found", MsgBoxStyle.OkOnly, "Error !!")
            Me.Dispose()
            Exit Sub
        End If

        CurrentMode = Mode.Edit
        _ModuleContent = ModuleContent
        lblModule.Text = MyModuleContent.ModuleTemplate.ModuleName
        lblModuleItem.Text = MyModuleContent.ModuleItem.ModuleItemDesc
        lblLanguage.Text = MyModuleContent.Language.Description

        txtContent.Text = MyModuleContent.Contents

        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub

    ''' <summary>
    ''' The module is shown only; the item carries its module ID into AddModuleContent.
    ''' </summary>
    Friend Sub ShowAdd(ByVal ModuleTemplate As ModuleTemplate, ByVal ModuleItem As ModuleItem, ByVal Language As Language, ByVal Domain As WebDomain)
        CurrentMode = Mode.Add
        _ModuleItem = ModuleItem
        _Language = Language
        _Domain = Domain
        lblModule.Text = ModuleTemplate.ModuleName
        lblModuleItem.Text = MyModuleItem.ModuleItemDesc
        lblLanguage.Text = MyLanguage.Description

        txtContent.Text = String.Empty

        ToolStripStatusLabel1.Text = String.Empty
        Me.Show()
    End Sub
#End Region

#Region " Form Controls Event Handlers "

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Neither path saves; the changes reach the server through the main window's Save. After
    ''' an error message (such as content that already exists) the form still closes.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Not ValidateEntry() Then Exit Sub

        Try
            If CurrentMode = Mode.Add Then
                theSystem.AddModuleContent(MyModuleItem, MyLanguage, MyWebDomain, txtContent.Text.Trim)
            Else
                MyModuleContent.Contents = txtContent.Text.Trim
            End If
        Catch ex As Exception
            MessageBox.Show("Error: " + ex.Message, "Error !!!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        Me.Close()
        Me.Dispose()
    End Sub

    Private Function ValidateEntry() As Boolean
        If txtContent.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Content"
            txtContent.Focus()
            Return False
        End If
        Return True
    End Function

#End Region

End Class
