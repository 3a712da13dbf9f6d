' Creates or edits a module through theSystem and links it to web domains. ShowAdd or ShowEdit
' must be called first, since they set CurrentMode. Adding takes two OK clicks: the first creates
' the module and reads back its new ID, then the form grows to show a domain grid whose ticks
' become module-on-domain links on the second click. Editing pre-ticks the module's current links
' and saves the ticked set in one click. In Add mode the OK button's caption marks the step, so
' ValidateEntry and btnOK_Click both test it.
Imports WebContentLib

Public Class frmModule

    ''' <summary>
    ''' The domain list bound to the grid, with an added Included column; MODDataView holds the
    ''' module's existing links and is used only to pre-tick that column.
    ''' </summary>
    Private DomainDataView As DataView
    Private MODDataView As DataView

    ''' <summary>
    ''' Set only by ShowEdit; in Add mode it stays unset and the new module's ID is kept in
    ''' lblModuleID instead.
    ''' </summary>
    Private _ModuleTemplate As ModuleTemplate
    Private CurrentMode As Mode
    Private Enum Mode
        Add
        Edit
    End Enum

    Private ReadOnly Property MyModuleTemplate() As ModuleTemplate
        Get
            Return _ModuleTemplate
        End Get
    End Property
  
    Friend Sub ShowAdd()
        CurrentMode = Mode.Add

        lblModuleID.Text = "--Calculated--"
        txtName.Text = String.Empty
        txtDescription.Text = String.Empty
        Me.Height = 220

        lblModuleOnDomain.Visible = False
        dgModuleOnDomain.Visible = False

        btnOK.Text = "Add Module"
        ToolStripStatusLabel1.Text = String.Empty

        Me.Show()
    End Sub

    Friend Sub ShowEdit(ByVal ModuleTemplate As ModuleTemplate)
        CurrentMode = Mode.Edit
        _ModuleTemplate = ModuleTemplate

        lblModuleID.Text = MyModuleTemplate.ModuleID.ToString
        txtName.Text = MyModuleTemplate.ModuleName
        txtDescription.Text = MyModuleTemplate.Description
        LoadWebDomain()

        ToolStripStatusLabel1.Text = String.Empty

        Me.Show()
    End Sub

    Private Sub LoadWebDomain()
        DomainDataView = theSystem.GetAllWebDomain

        DomainDataView.AllowEdit = True
        ' A Boolean column, so the check boxes show the ticks (Mono shows none for text).
        ' Readers compare ToString.ToLower with "true" to accept both strings and Booleans.
        If Not DomainDataView.Table.Columns.Contains("Included") Then
            DomainDataView.Table.Columns.Add("Included", GetType(Boolean))
        Else
            ' When the column already exists, every tick is cleared so none carries over from an
            ' earlier load.
            For i As Integer = 0 To DomainDataView.Count - 1
                DomainDataView(i)("Included") = False
            Next
        End If

        If CurrentMode = Mode.Add Then
            Me.Height = 550

            lblModuleOnDomain.Visible = True
            dgModuleOnDomain.Visible = True
        Else
            MODDataView = theSystem.GetAllModuleOnDomain(MyModuleTemplate.ModuleID, 0)

            ' Ticks each domain that has a link row with this module's ID and the same DomainCode,
            ' e.g. links with codes 3 and 5 tick exactly those two domain rows.
            For R1 As Integer = 0 To DomainDataView.Count - 1
                For R2 As Integer = 0 To MODDataView.Count - 1
                    If CInt(MODDataView(R2)("ModuleID")) = MyModuleTemplate.ModuleID AndAlso _
                       MODDataView(R2)("DomainCode").ToString = DomainDataView(R1)("DomainCode").ToString Then
                        DomainDataView(R1)("Included") = True
                    End If
                Next
            Next
        End If

        bsModuleOnDomain.DataSource = DomainDataView
        ' Bound to the view itself: under Mono a grid already shown does not bind its columns
        ' when only its BindingSource changes.
        dgModuleOnDomain.DataSource = DomainDataView

        ToolStripStatusLabel1.Text = "No of Data:" & DomainDataView.Count
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If ValidateEntry() = False Then Exit Sub

        Try
            If CurrentMode = Mode.Add Then
                If btnOK.Text = "Add Module" Then
                    theSystem.AddModule(txtName.Text.Trim, txtDescription.Text.Trim)

                    ' The new ID is read back and kept in the label, which the second step parses
                    ' with CInt.
                    lblModuleID.Text = theSystem.GetLastModuleID().ToString
                    btnOK.Text = "Add Module On Domain"
                    LoadWebDomain()

                    ' Leaves the form open for the domain-selection step, skipping the Close and
                    ' Dispose below.
                    Exit Sub
                ElseIf btnOK.Text = "Add Module On Domain" Then
                    AddModuleOnDomain(CInt(lblModuleID.Text))
                End If
            Else
                MyModuleTemplate.ModuleName = txtName.Text
                MyModuleTemplate.Description = txtDescription.Text

                AddModuleOnDomain(MyModuleTemplate.ModuleID)
            End If
         
        Catch ex As Exception
            ' After the error message the form still closes below, so the entered data is
            ' discarded.
            MessageBox.Show("Error: " & ex.Message, "Error !!!", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try

        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Calls theSystem.AddModuleOnDomain for each grid row that has a DomainCode other than 0 and
    ''' an Included cell reading true, whether it holds a Boolean or a string, then saves once and
    ''' refreshes. In Edit mode this includes rows pre-ticked by LoadWebDomain.
    ''' </summary>
    Private Sub AddModuleOnDomain(ByVal ModuleID As Integer)
        Dim DomainCodeOnDomain As Integer

        For i As Integer = 0 To dgModuleOnDomain.Rows.Count - 1
            If Not dgModuleOnDomain.Item("DomainCode", i).Value Is Nothing AndAlso _
               dgModuleOnDomain.Item("DomainCode", i).Value.ToString <> "0" Then
                DomainCodeOnDomain = CInt(dgModuleOnDomain.Item("DomainCode", i).Value)

                If Not dgModuleOnDomain.Item("Included", i).Value Is Nothing AndAlso _
                   dgModuleOnDomain.Item("Included", i).Value.ToString.ToLower = "true" Then
                    theSystem.AddModuleOnDomain(ModuleID, DomainCodeOnDomain)
                Else
                    'DO NOTHING
                End If
            End If
        Next

        theSystem.SaveChanges()
        theSystem.Refresh()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Checks the name, then the description, and stops at the first failure with a status message
    ''' and focus on that box. The domain check runs only in Edit mode or in the second Add step,
    ''' when the grid is in use.
    ''' </summary>
    Private Function ValidateEntry() As Boolean
        If txtName.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Module Name"
            txtName.Focus()
            Return False
        ElseIf txtDescription.Text.Trim.Length <= 0 Then
            ToolStripStatusLabel1.Text = "Please enter Module Description"
            txtDescription.Focus()
            Return False
        ElseIf (CurrentMode = Mode.Add AndAlso btnOK.Text = "Add Module On Domain") _
            Or CurrentMode = Mode.Edit Then
            Dim IsValid As Boolean = False
            For i As Integer = 0 To dgModuleOnDomain.Rows.Count - 1
                If Not dgModuleOnDomain.Item("Included", i).Value Is Nothing AndAlso _
                        dgModuleOnDomain.Item("Included", i).Value.ToString.ToLower = "true" Then
                    ' One ticked row is enough to pass; with none, the loop ends and the status
                    ' text asks for a selection.
                    Return True
                End If
            Next
            If IsValid = False Then
                ToolStripStatusLabel1.Text = "Please select Module on Domain"
                Return False
            End If
        End If

        Return True
    End Function
End Class
