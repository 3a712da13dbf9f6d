<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectTabContent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectTabContent))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.cboLanguage = New System.Windows.Forms.ComboBox
        Me.lblLanguage = New System.Windows.Forms.Label
        Me.cboTab = New System.Windows.Forms.ComboBox
        Me.lblTab = New System.Windows.Forms.Label
        Me.cboDomain = New System.Windows.Forms.ComboBox
        Me.lblDomain = New System.Windows.Forms.Label
        Me.dgTabContent = New System.Windows.Forms.DataGridView
        Me.Page = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Content = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tabImage = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ImageAlt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.linktopage = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsTabContent = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnSelect = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.lblPage = New System.Windows.Forms.Label
        Me.cboPage = New System.Windows.Forms.ComboBox
        Me.StatusStrip1.SuspendLayout()
        CType(Me.dgTabContent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTabContent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 522)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(855, 20)
        Me.StatusStrip1.TabIndex = 29
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 15)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'cboLanguage
        '
        Me.cboLanguage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.FormattingEnabled = True
        Me.cboLanguage.Location = New System.Drawing.Point(428, 18)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(427, 21)
        Me.cboLanguage.TabIndex = 2
        '
        'lblLanguage
        '
        Me.lblLanguage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLanguage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLanguage.Location = New System.Drawing.Point(428, 0)
        Me.lblLanguage.Name = "lblLanguage"
        Me.lblLanguage.Size = New System.Drawing.Size(427, 18)
        Me.lblLanguage.TabIndex = 49
        Me.lblLanguage.Text = "Language"
        '
        'cboTab
        '
        Me.cboTab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTab.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTab.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboTab.FormattingEnabled = True
        Me.cboTab.Location = New System.Drawing.Point(428, 56)
        Me.cboTab.Name = "cboTab"
        Me.cboTab.Size = New System.Drawing.Size(427, 22)
        Me.cboTab.TabIndex = 4
        '
        'lblTab
        '
        Me.lblTab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTab.Location = New System.Drawing.Point(428, 39)
        Me.lblTab.Name = "lblTab"
        Me.lblTab.Size = New System.Drawing.Size(427, 18)
        Me.lblTab.TabIndex = 47
        Me.lblTab.Text = "Tab"
        '
        'cboDomain
        '
        Me.cboDomain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDomain.FormattingEnabled = True
        Me.cboDomain.Location = New System.Drawing.Point(0, 18)
        Me.cboDomain.Name = "cboDomain"
        Me.cboDomain.Size = New System.Drawing.Size(428, 21)
        Me.cboDomain.TabIndex = 1
        '
        'lblDomain
        '
        Me.lblDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDomain.Location = New System.Drawing.Point(0, 0)
        Me.lblDomain.Name = "lblDomain"
        Me.lblDomain.Size = New System.Drawing.Size(428, 18)
        Me.lblDomain.TabIndex = 51
        Me.lblDomain.Text = "Domain"
        '
        'dgTabContent
        '
        Me.dgTabContent.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgTabContent.AutoGenerateColumns = False
        Me.dgTabContent.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgTabContent.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Page, Me.TabID, Me.TabName, Me.Content, Me.tabImage, Me.ImageAlt, Me.linktopage})
        Me.dgTabContent.DataSource = Me.bsTabContent
        Me.dgTabContent.Location = New System.Drawing.Point(0, 85)
        Me.dgTabContent.Name = "dgTabContent"
        Me.dgTabContent.Size = New System.Drawing.Size(855, 402)
        Me.dgTabContent.TabIndex = 5
        '
        'Page
        '
        Me.Page.DataPropertyName = "PageID"
        Me.Page.HeaderText = "PageID"
        Me.Page.Name = "Page"
        Me.Page.Width = 50
        '
        'TabID
        '
        Me.TabID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.TabID.DataPropertyName = "TabID"
        Me.TabID.HeaderText = "Tab ID"
        Me.TabID.Name = "TabID"
        Me.TabID.Width = 65
        '
        'TabName
        '
        Me.TabName.DataPropertyName = "TabName"
        Me.TabName.HeaderText = "Tab Name"
        Me.TabName.Name = "TabName"
        Me.TabName.Width = 400
        '
        'Content
        '
        Me.Content.DataPropertyName = "Content"
        Me.Content.HeaderText = "Content"
        Me.Content.Name = "Content"
        Me.Content.Width = 180
        '
        'tabImage
        '
        Me.tabImage.DataPropertyName = "TabImageFilePath"
        Me.tabImage.HeaderText = "Image Path"
        Me.tabImage.Name = "tabImage"
        Me.tabImage.Visible = False
        '
        'ImageAlt
        '
        Me.ImageAlt.DataPropertyName = "TabImageAltTag"
        Me.ImageAlt.HeaderText = "Image Alt"
        Me.ImageAlt.Name = "ImageAlt"
        Me.ImageAlt.Visible = False
        '
        'linktopage
        '
        Me.linktopage.DataPropertyName = "TabLinkToPageID"
        Me.linktopage.HeaderText = "Link To Page"
        Me.linktopage.Name = "linktopage"
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(669, 493)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(90, 25)
        Me.btnSelect.TabIndex = 6
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(765, 493)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 25)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Enabled = False
        Me.btnAdd.Location = New System.Drawing.Point(0, 493)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(90, 25)
        Me.btnAdd.TabIndex = 7
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lblPage
        '
        Me.lblPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPage.Location = New System.Drawing.Point(1, 39)
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Size = New System.Drawing.Size(427, 18)
        Me.lblPage.TabIndex = 59
        Me.lblPage.Text = "Page"
        '
        'cboPage
        '
        Me.cboPage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPage.FormattingEnabled = True
        Me.cboPage.Location = New System.Drawing.Point(0, 57)
        Me.cboPage.Name = "cboPage"
        Me.cboPage.Size = New System.Drawing.Size(428, 21)
        Me.cboPage.TabIndex = 3
        '
        'frmSelectTabContent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(855, 542)
        Me.Controls.Add(Me.cboPage)
        Me.Controls.Add(Me.lblPage)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.dgTabContent)
        Me.Controls.Add(Me.cboDomain)
        Me.Controls.Add(Me.lblDomain)
        Me.Controls.Add(Me.cboLanguage)
        Me.Controls.Add(Me.lblLanguage)
        Me.Controls.Add(Me.cboTab)
        Me.Controls.Add(Me.lblTab)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectTabContent"
        Me.Text = "Obretro Web Content Manager -Select Tab Content-"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.dgTabContent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTabContent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblLanguage As System.Windows.Forms.Label
    Friend WithEvents cboTab As System.Windows.Forms.ComboBox
    Friend WithEvents lblTab As System.Windows.Forms.Label
    Friend WithEvents cboDomain As System.Windows.Forms.ComboBox
    Friend WithEvents lblDomain As System.Windows.Forms.Label
    Friend WithEvents dgTabContent As System.Windows.Forms.DataGridView
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents bsTabContent As System.Windows.Forms.BindingSource
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lblPage As System.Windows.Forms.Label
    Private WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Private WithEvents cboPage As System.Windows.Forms.ComboBox
    Friend WithEvents Page As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Content As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tabImage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageAlt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents linktopage As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
