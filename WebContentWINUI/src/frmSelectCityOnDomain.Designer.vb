<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectCityOnDomain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectCityOnDomain))
        Me.cboLanguage = New System.Windows.Forms.ComboBox()
        Me.lblLaguage = New System.Windows.Forms.Label()
        Me.cboWebDomain = New System.Windows.Forms.ComboBox()
        Me.lblDomain = New System.Windows.Forms.Label()
        Me.dgCityOnDomain = New System.Windows.Forms.DataGridView()
        Me.CityCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LinkDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DomainCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsCityOnDomain = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.dgCityOnDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCityOnDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboLanguage
        '
        resources.ApplyResources(Me.cboLanguage, "cboLanguage")
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.FormattingEnabled = True
        Me.cboLanguage.Name = "cboLanguage"
        '
        'lblLaguage
        '
        resources.ApplyResources(Me.lblLaguage, "lblLaguage")
        Me.lblLaguage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLaguage.Name = "lblLaguage"
        '
        'cboWebDomain
        '
        Me.cboWebDomain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWebDomain.FormattingEnabled = True
        resources.ApplyResources(Me.cboWebDomain, "cboWebDomain")
        Me.cboWebDomain.Name = "cboWebDomain"
        '
        'lblDomain
        '
        Me.lblDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblDomain, "lblDomain")
        Me.lblDomain.Name = "lblDomain"
        '
        'dgCityOnDomain
        '
        Me.dgCityOnDomain.AllowUserToAddRows = False
        Me.dgCityOnDomain.AllowUserToDeleteRows = False
        Me.dgCityOnDomain.AllowUserToResizeColumns = False
        Me.dgCityOnDomain.AllowUserToResizeRows = False
        resources.ApplyResources(Me.dgCityOnDomain, "dgCityOnDomain")
        Me.dgCityOnDomain.AutoGenerateColumns = False
        Me.dgCityOnDomain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgCityOnDomain.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CityCode, Me.LinkDescription, Me.DomainCode})
        Me.dgCityOnDomain.DataSource = Me.bsCityOnDomain
        Me.dgCityOnDomain.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgCityOnDomain.MultiSelect = False
        Me.dgCityOnDomain.Name = "dgCityOnDomain"
        Me.dgCityOnDomain.RowTemplate.ReadOnly = True
        '
        'CityCode
        '
        Me.CityCode.DataPropertyName = "citycode"
        resources.ApplyResources(Me.CityCode, "CityCode")
        Me.CityCode.Name = "CityCode"
        '
        'LinkDescription
        '
        Me.LinkDescription.DataPropertyName = "LinkDescription"
        resources.ApplyResources(Me.LinkDescription, "LinkDescription")
        Me.LinkDescription.Name = "LinkDescription"
        '
        'DomainCode
        '
        Me.DomainCode.DataPropertyName = "DomainCode"
        resources.ApplyResources(Me.DomainCode, "DomainCode")
        Me.DomainCode.Name = "DomainCode"
        '
        'btnClose
        '
        resources.ApplyResources(Me.btnClose, "btnClose")
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Name = "btnClose"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        resources.ApplyResources(Me.btnSelect, "btnSelect")
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        '
        'frmSelectCityOnDomain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgCityOnDomain)
        Me.Controls.Add(Me.cboLanguage)
        Me.Controls.Add(Me.lblLaguage)
        Me.Controls.Add(Me.cboWebDomain)
        Me.Controls.Add(Me.lblDomain)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectCityOnDomain"
        CType(Me.dgCityOnDomain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCityOnDomain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents lblLaguage As System.Windows.Forms.Label
    Friend WithEvents cboWebDomain As System.Windows.Forms.ComboBox
    Friend WithEvents lblDomain As System.Windows.Forms.Label
    Friend WithEvents dgCityOnDomain As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents bsCityOnDomain As System.Windows.Forms.BindingSource
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CityCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LinkDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DomainCode As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
