<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectLocationOnDomain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectLocationOnDomain))
        Me.cboWebDomain = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.dgLocationOnDomain = New System.Windows.Forms.DataGridView
        Me.LocationCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SEOName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ShowLocation = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.bsLocationOnDomain = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        CType(Me.dgLocationOnDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsLocationOnDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboWebDomain
        '
        Me.cboWebDomain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWebDomain.FormattingEnabled = True
        Me.cboWebDomain.Location = New System.Drawing.Point(0, 18)
        Me.cboWebDomain.Name = "cboWebDomain"
        Me.cboWebDomain.Size = New System.Drawing.Size(419, 21)
        Me.cboWebDomain.TabIndex = 28
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(419, 18)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Domain"
        '
        'dgLocationOnDomain
        '
        Me.dgLocationOnDomain.AllowUserToAddRows = False
        Me.dgLocationOnDomain.AllowUserToDeleteRows = False
        Me.dgLocationOnDomain.AllowUserToResizeColumns = False
        Me.dgLocationOnDomain.AllowUserToResizeRows = False
        Me.dgLocationOnDomain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgLocationOnDomain.AutoGenerateColumns = False
        Me.dgLocationOnDomain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgLocationOnDomain.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LocationCode, Me.SEOName, Me.ShowLocation})
        Me.dgLocationOnDomain.DataSource = Me.bsLocationOnDomain
        Me.dgLocationOnDomain.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgLocationOnDomain.Location = New System.Drawing.Point(0, 38)
        Me.dgLocationOnDomain.MultiSelect = False
        Me.dgLocationOnDomain.Name = "dgLocationOnDomain"
        Me.dgLocationOnDomain.RowTemplate.ReadOnly = True
        Me.dgLocationOnDomain.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgLocationOnDomain.Size = New System.Drawing.Size(419, 447)
        Me.dgLocationOnDomain.TabIndex = 30
        '
        'LocationCode
        '
        Me.LocationCode.DataPropertyName = "LocationCode"
        Me.LocationCode.HeaderText = "Location"
        Me.LocationCode.MaxInputLength = 3
        Me.LocationCode.Name = "LocationCode"
        Me.LocationCode.ReadOnly = True
        Me.LocationCode.Width = 80
        '
        'SEOName
        '
        Me.SEOName.DataPropertyName = "SEOName"
        Me.SEOName.HeaderText = "SEO Name"
        Me.SEOName.Name = "SEOName"
        Me.SEOName.Width = 150
        '
        'ShowLocation
        '
        Me.ShowLocation.DataPropertyName = "ShowLocation"
        Me.ShowLocation.FalseValue = "False"
        Me.ShowLocation.HeaderText = "Show Location"
        Me.ShowLocation.Name = "ShowLocation"
        Me.ShowLocation.ReadOnly = True
        Me.ShowLocation.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ShowLocation.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ShowLocation.TrueValue = "True"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(324, 501)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(94, 25)
        Me.btnClose.TabIndex = 33
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(224, 501)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(94, 25)
        Me.btnSelect.TabIndex = 32
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 529)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(422, 22)
        Me.StatusStrip1.TabIndex = 31
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'frmSelectLocationOnDomain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(422, 551)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.dgLocationOnDomain)
        Me.Controls.Add(Me.cboWebDomain)
        Me.Controls.Add(Me.Label5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectLocationOnDomain"
        Me.Text = "Obretro Web Content Manager -Select Location On Domain-"
        CType(Me.dgLocationOnDomain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsLocationOnDomain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboWebDomain As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dgLocationOnDomain As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents bsLocationOnDomain As System.Windows.Forms.BindingSource
    Friend WithEvents LocationCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SEOName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShowLocation As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
