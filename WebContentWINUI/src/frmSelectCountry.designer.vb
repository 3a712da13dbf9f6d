<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectCountry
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectCountry))
        Me.dgCountry = New System.Windows.Forms.DataGridView
        Me.LocationCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SEOName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContactFax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsCountry = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        CType(Me.dgCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgCountry
        '
        Me.dgCountry.AllowUserToAddRows = False
        Me.dgCountry.AllowUserToDeleteRows = False
        Me.dgCountry.AllowUserToResizeColumns = False
        Me.dgCountry.AllowUserToResizeRows = False
        Me.dgCountry.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgCountry.AutoGenerateColumns = False
        Me.dgCountry.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgCountry.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LocationCode, Me.SEOName, Me.Description, Me.ContactFax})
        Me.dgCountry.DataSource = Me.bsCountry
        Me.dgCountry.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgCountry.Location = New System.Drawing.Point(0, 1)
        Me.dgCountry.MultiSelect = False
        Me.dgCountry.Name = "dgCountry"
        Me.dgCountry.RowTemplate.ReadOnly = True
        Me.dgCountry.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgCountry.Size = New System.Drawing.Size(602, 272)
        Me.dgCountry.TabIndex = 1
        '
        'LocationCode
        '
        Me.LocationCode.DataPropertyName = "CountryCode"
        Me.LocationCode.HeaderText = "CountryCode"
        Me.LocationCode.MaxInputLength = 3
        Me.LocationCode.Name = "LocationCode"
        Me.LocationCode.ReadOnly = True
        '
        'SEOName
        '
        Me.SEOName.DataPropertyName = "CountryName"
        Me.SEOName.HeaderText = "Country Name"
        Me.SEOName.MaxInputLength = 100
        Me.SEOName.Name = "SEOName"
        Me.SEOName.Width = 150
        '
        'Description
        '
        Me.Description.DataPropertyName = "OfficeContactNumber"
        Me.Description.HeaderText = "Contact Office"
        Me.Description.Name = "Description"
        Me.Description.Width = 140
        '
        'ContactFax
        '
        Me.ContactFax.DataPropertyName = "VirtualContactNumber"
        Me.ContactFax.HeaderText = "Contact Virtual"
        Me.ContactFax.Name = "ContactFax"
        Me.ContactFax.Width = 140
        '
        'bsCountry
        '
        Me.bsCountry.AllowNew = False
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(399, 279)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(91, 24)
        Me.btnSelect.TabIndex = 2
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(495, 279)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(99, 24)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 307)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(599, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'frmSelectCountry
        '
        Me.AcceptButton = Me.btnSelect
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(599, 329)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgCountry)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectCountry"
        Me.Text = "Obretro Web Content Manager -Select Country Details-"
        CType(Me.dgCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCountry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgCountry As System.Windows.Forms.DataGridView
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LocationCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SEOName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactFax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsCountry As System.Windows.Forms.BindingSource
End Class
