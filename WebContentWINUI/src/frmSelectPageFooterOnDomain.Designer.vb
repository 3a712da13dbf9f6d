<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectPageFooterOnDomain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectPageFooterOnDomain))
        Me.dgPageFooterOnDomain = New System.Windows.Forms.DataGridView
        Me.LinkURL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LinkDescription = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsPageFooterOnDomain = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.cboPage = New System.Windows.Forms.ComboBox
        Me.lblPage = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        CType(Me.dgPageFooterOnDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPageFooterOnDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgPageFooterOnDomain
        '
        Me.dgPageFooterOnDomain.AllowUserToAddRows = False
        Me.dgPageFooterOnDomain.AllowUserToDeleteRows = False
        Me.dgPageFooterOnDomain.AllowUserToResizeColumns = False
        Me.dgPageFooterOnDomain.AllowUserToResizeRows = False
        Me.dgPageFooterOnDomain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgPageFooterOnDomain.AutoGenerateColumns = False
        Me.dgPageFooterOnDomain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgPageFooterOnDomain.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LinkURL, Me.LinkDescription})
        Me.dgPageFooterOnDomain.DataSource = Me.bsPageFooterOnDomain
        Me.dgPageFooterOnDomain.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgPageFooterOnDomain.Location = New System.Drawing.Point(0, 41)
        Me.dgPageFooterOnDomain.MultiSelect = False
        Me.dgPageFooterOnDomain.Name = "dgPageFooterOnDomain"
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPageFooterOnDomain.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgPageFooterOnDomain.RowTemplate.ReadOnly = True
        Me.dgPageFooterOnDomain.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgPageFooterOnDomain.Size = New System.Drawing.Size(500, 283)
        Me.dgPageFooterOnDomain.TabIndex = 2
        '
        'LinkURL
        '
        Me.LinkURL.DataPropertyName = "LinkURL"
        Me.LinkURL.HeaderText = "Domain"
        Me.LinkURL.Name = "LinkURL"
        Me.LinkURL.ReadOnly = True
        Me.LinkURL.Width = 160
        '
        'LinkDescription
        '
        Me.LinkDescription.DataPropertyName = "LinkDescription"
        Me.LinkDescription.HeaderText = "Link Description"
        Me.LinkDescription.Name = "LinkDescription"
        Me.LinkDescription.ReadOnly = True
        Me.LinkDescription.Width = 300
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnClose.Location = New System.Drawing.Point(410, 332)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 25)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSelect.Location = New System.Drawing.Point(314, 332)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(90, 25)
        Me.btnSelect.TabIndex = 5
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'cboPage
        '
        Me.cboPage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboPage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPage.FormattingEnabled = True
        Me.cboPage.Location = New System.Drawing.Point(0, 18)
        Me.cboPage.Name = "cboPage"
        Me.cboPage.Size = New System.Drawing.Size(500, 21)
        Me.cboPage.TabIndex = 1
        '
        'lblPage
        '
        Me.lblPage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblPage.Location = New System.Drawing.Point(0, 0)
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Size = New System.Drawing.Size(500, 18)
        Me.lblPage.TabIndex = 57
        Me.lblPage.Text = "Page"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 360)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(500, 20)
        Me.StatusStrip1.TabIndex = 64
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 15)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnAdd.Location = New System.Drawing.Point(0, 332)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(90, 25)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnDelete.Location = New System.Drawing.Point(96, 332)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(90, 25)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "Remove"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'frmSelectPageFooterOnDomain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 380)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.dgPageFooterOnDomain)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.cboPage)
        Me.Controls.Add(Me.lblPage)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectPageFooterOnDomain"
        Me.Text = "Obretro Web Content Manager -Select Page Footer On Domain-"
        CType(Me.dgPageFooterOnDomain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPageFooterOnDomain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents cboPage As System.Windows.Forms.ComboBox
    Friend WithEvents lblPage As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents bsPageFooterOnDomain As System.Windows.Forms.BindingSource
    Friend WithEvents dgPageFooterOnDomain As System.Windows.Forms.DataGridView
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents LinkURL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LinkDescription As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
