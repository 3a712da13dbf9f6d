<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectCountryOrderByDomain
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectCountryOrderByDomain))
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.dgCOByDomain = New System.Windows.Forms.DataGridView()
        Me.LocationCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Idx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsCOByDomain = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnClose = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.cboWebDomain = New System.Windows.Forms.ComboBox()
        Me.lblDomain = New System.Windows.Forms.Label()
        CType(Me.dgCOByDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCOByDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(258, 375)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(96, 24)
        Me.btnSelect.TabIndex = 27
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'dgCOByDomain
        '
        Me.dgCOByDomain.AllowUserToAddRows = False
        Me.dgCOByDomain.AllowUserToDeleteRows = False
        Me.dgCOByDomain.AllowUserToResizeColumns = False
        Me.dgCOByDomain.AllowUserToResizeRows = False
        Me.dgCOByDomain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgCOByDomain.AutoGenerateColumns = False
        Me.dgCOByDomain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgCOByDomain.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.LocationCode, Me.Idx})
        Me.dgCOByDomain.DataSource = Me.bsCOByDomain
        Me.dgCOByDomain.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgCOByDomain.Location = New System.Drawing.Point(0, 43)
        Me.dgCOByDomain.MultiSelect = False
        Me.dgCOByDomain.Name = "dgCOByDomain"
        Me.dgCOByDomain.RowTemplate.ReadOnly = True
        Me.dgCOByDomain.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgCOByDomain.Size = New System.Drawing.Size(456, 326)
        Me.dgCOByDomain.TabIndex = 26
        '
        'LocationCode
        '
        Me.LocationCode.DataPropertyName = "CountryCode"
        Me.LocationCode.HeaderText = "CountryCode"
        Me.LocationCode.MaxInputLength = 3
        Me.LocationCode.Name = "LocationCode"
        Me.LocationCode.ReadOnly = True
        '
        'Idx
        '
        Me.Idx.DataPropertyName = "Idx"
        Me.Idx.HeaderText = "Index"
        Me.Idx.Name = "Idx"
        Me.Idx.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(360, 375)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 28
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 402)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(456, 20)
        Me.StatusStrip1.TabIndex = 31
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 15)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'cboWebDomain
        '
        Me.cboWebDomain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboWebDomain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWebDomain.FormattingEnabled = True
        Me.cboWebDomain.Location = New System.Drawing.Point(-1, 19)
        Me.cboWebDomain.Name = "cboWebDomain"
        Me.cboWebDomain.Size = New System.Drawing.Size(457, 21)
        Me.cboWebDomain.TabIndex = 51
        '
        'lblDomain
        '
        Me.lblDomain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDomain.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblDomain.Location = New System.Drawing.Point(0, 0)
        Me.lblDomain.Name = "lblDomain"
        Me.lblDomain.Size = New System.Drawing.Size(456, 19)
        Me.lblDomain.TabIndex = 50
        Me.lblDomain.Text = "Domain"
        '
        'frmSelectCountryOrderByDomain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 422)
        Me.Controls.Add(Me.cboWebDomain)
        Me.Controls.Add(Me.lblDomain)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgCOByDomain)
        Me.Controls.Add(Me.btnClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectCountryOrderByDomain"
        Me.Text = "Obretro Web Content Manager - Select Country Order By Domain -"
        CType(Me.dgCOByDomain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCOByDomain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents dgCOByDomain As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents bsCOByDomain As System.Windows.Forms.BindingSource
    Friend WithEvents cboWebDomain As System.Windows.Forms.ComboBox
    Friend WithEvents lblDomain As System.Windows.Forms.Label
    Friend WithEvents LocationCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Idx As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
