<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectCountryOnDomain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectCountryOnDomain))
        Me.cboLanguage = New System.Windows.Forms.ComboBox
        Me.lblLaguage = New System.Windows.Forms.Label
        Me.cboWebDomain = New System.Windows.Forms.ComboBox
        Me.lblDomain = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.dgCountryOnDomain = New System.Windows.Forms.DataGridView
        Me.CountryCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LinkDescription = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsCountryOnDomain = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1.SuspendLayout()
        CType(Me.dgCountryOnDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCountryOnDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboLanguage
        '
        Me.cboLanguage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.FormattingEnabled = True
        Me.cboLanguage.Location = New System.Drawing.Point(200, 19)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(192, 21)
        Me.cboLanguage.TabIndex = 51
        '
        'lblLaguage
        '
        Me.lblLaguage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLaguage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLaguage.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblLaguage.Location = New System.Drawing.Point(200, 0)
        Me.lblLaguage.Name = "lblLaguage"
        Me.lblLaguage.Size = New System.Drawing.Size(192, 19)
        Me.lblLaguage.TabIndex = 50
        Me.lblLaguage.Text = "Language"
        '
        'cboWebDomain
        '
        Me.cboWebDomain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWebDomain.FormattingEnabled = True
        Me.cboWebDomain.Location = New System.Drawing.Point(0, 19)
        Me.cboWebDomain.Name = "cboWebDomain"
        Me.cboWebDomain.Size = New System.Drawing.Size(200, 21)
        Me.cboWebDomain.TabIndex = 49
        '
        'lblDomain
        '
        Me.lblDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDomain.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDomain.Location = New System.Drawing.Point(0, 0)
        Me.lblDomain.Name = "lblDomain"
        Me.lblDomain.Size = New System.Drawing.Size(200, 19)
        Me.lblDomain.TabIndex = 48
        Me.lblDomain.Text = "Domain"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnClose.Location = New System.Drawing.Point(293, 442)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(94, 25)
        Me.btnClose.TabIndex = 54
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnSelect.Location = New System.Drawing.Point(193, 442)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(94, 25)
        Me.btnSelect.TabIndex = 53
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 470)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(392, 20)
        Me.StatusStrip1.TabIndex = 55
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 15)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'dgCountryOnDomain
        '
        Me.dgCountryOnDomain.AllowUserToAddRows = False
        Me.dgCountryOnDomain.AllowUserToDeleteRows = False
        Me.dgCountryOnDomain.AllowUserToResizeColumns = False
        Me.dgCountryOnDomain.AllowUserToResizeRows = False
        Me.dgCountryOnDomain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgCountryOnDomain.AutoGenerateColumns = False
        Me.dgCountryOnDomain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgCountryOnDomain.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CountryCode, Me.LinkDescription})
        Me.dgCountryOnDomain.DataSource = Me.bsCountryOnDomain
        Me.dgCountryOnDomain.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgCountryOnDomain.Location = New System.Drawing.Point(0, 43)
        Me.dgCountryOnDomain.MultiSelect = False
        Me.dgCountryOnDomain.Name = "dgCountryOnDomain"
        Me.dgCountryOnDomain.RowTemplate.ReadOnly = True
        Me.dgCountryOnDomain.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgCountryOnDomain.Size = New System.Drawing.Size(392, 393)
        Me.dgCountryOnDomain.TabIndex = 56
        '
        'CountryCode
        '
        Me.CountryCode.DataPropertyName = "CountryCode"
        Me.CountryCode.HeaderText = "Country Code"
        Me.CountryCode.Name = "CountryCode"
        '
        'LinkDescription
        '
        Me.LinkDescription.DataPropertyName = "LinkDescription"
        Me.LinkDescription.HeaderText = "Link Description"
        Me.LinkDescription.Name = "LinkDescription"
        Me.LinkDescription.Width = 200
        '
        'frmSelectCountryOnDomain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 490)
        Me.Controls.Add(Me.dgCountryOnDomain)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.cboLanguage)
        Me.Controls.Add(Me.lblLaguage)
        Me.Controls.Add(Me.cboWebDomain)
        Me.Controls.Add(Me.lblDomain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectCountryOnDomain"
        Me.Text = "Obretro Web Content Manager - Select Country On Domain -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.dgCountryOnDomain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCountryOnDomain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents lblLaguage As System.Windows.Forms.Label
    Friend WithEvents cboWebDomain As System.Windows.Forms.ComboBox
    Friend WithEvents lblDomain As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents bsCountryOnDomain As System.Windows.Forms.BindingSource
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dgCountryOnDomain As System.Windows.Forms.DataGridView
    Friend WithEvents CountryCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LinkDescription As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
