<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectPageContent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectPageContent))
        Me.cboLanguage = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboPage = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.dgPageContent = New System.Windows.Forms.DataGridView()
        Me.PageID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PageTitle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MetaKeywords = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MetaContent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeaderDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsPageContent = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnClose = New System.Windows.Forms.Button()
        Me.cboWebDomain = New System.Windows.Forms.ComboBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnAdd = New System.Windows.Forms.Button()
        CType(Me.dgPageContent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPageContent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboLanguage
        '
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.FormattingEnabled = True
        Me.cboLanguage.Location = New System.Drawing.Point(732, 18)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(180, 22)
        Me.cboLanguage.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(732, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 20)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Language"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(362, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(370, 18)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Domain"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboPage
        '
        Me.cboPage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboPage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPage.FormattingEnabled = True
        Me.cboPage.Location = New System.Drawing.Point(0, 18)
        Me.cboPage.Name = "cboPage"
        Me.cboPage.Size = New System.Drawing.Size(363, 22)
        Me.cboPage.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(362, 20)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Page"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(727, 349)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(90, 25)
        Me.btnSelect.TabIndex = 6
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'dgPageContent
        '
        Me.dgPageContent.AllowUserToAddRows = False
        Me.dgPageContent.AllowUserToDeleteRows = False
        Me.dgPageContent.AllowUserToResizeColumns = False
        Me.dgPageContent.AllowUserToResizeRows = False
        Me.dgPageContent.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgPageContent.AutoGenerateColumns = False
        Me.dgPageContent.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgPageContent.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PageID, Me.Description, Me.PageTitle, Me.MetaKeywords, Me.MetaContent, Me.HeaderDescription})
        Me.dgPageContent.DataSource = Me.bsPageContent
        Me.dgPageContent.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgPageContent.Location = New System.Drawing.Point(0, 46)
        Me.dgPageContent.MultiSelect = False
        Me.dgPageContent.Name = "dgPageContent"
        Me.dgPageContent.RowTemplate.ReadOnly = True
        Me.dgPageContent.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgPageContent.Size = New System.Drawing.Size(912, 294)
        Me.dgPageContent.TabIndex = 4
        '
        'PageID
        '
        Me.PageID.DataPropertyName = "PageID"
        Me.PageID.HeaderText = "Page ID"
        Me.PageID.MaxInputLength = 3
        Me.PageID.Name = "PageID"
        Me.PageID.ReadOnly = True
        Me.PageID.Width = 50
        '
        'Description
        '
        Me.Description.DataPropertyName = "Description"
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        Me.Description.Width = 200
        '
        'PageTitle
        '
        Me.PageTitle.DataPropertyName = "PageTitle"
        Me.PageTitle.HeaderText = "Page Title"
        Me.PageTitle.Name = "PageTitle"
        Me.PageTitle.Width = 200
        '
        'MetaKeywords
        '
        Me.MetaKeywords.DataPropertyName = "MetaKeywords"
        Me.MetaKeywords.HeaderText = "Meta Keywords"
        Me.MetaKeywords.Name = "MetaKeywords"
        Me.MetaKeywords.Width = 200
        '
        'MetaContent
        '
        Me.MetaContent.DataPropertyName = "MetaContent"
        Me.MetaContent.HeaderText = "Meta Content"
        Me.MetaContent.Name = "MetaContent"
        Me.MetaContent.Visible = False
        Me.MetaContent.Width = 200
        '
        'HeaderDescription
        '
        Me.HeaderDescription.DataPropertyName = "HeaderDescription"
        Me.HeaderDescription.HeaderText = "Header Description"
        Me.HeaderDescription.Name = "HeaderDescription"
        Me.HeaderDescription.Width = 200
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(823, 349)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 25)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'cboWebDomain
        '
        Me.cboWebDomain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWebDomain.ForeColor = System.Drawing.Color.MediumBlue
        Me.cboWebDomain.FormattingEnabled = True
        Me.cboWebDomain.Location = New System.Drawing.Point(362, 18)
        Me.cboWebDomain.Name = "cboWebDomain"
        Me.cboWebDomain.Size = New System.Drawing.Size(370, 22)
        Me.cboWebDomain.TabIndex = 2
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 378)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(913, 20)
        Me.StatusStrip1.TabIndex = 42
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
        Me.btnAdd.Location = New System.Drawing.Point(0, 349)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(90, 25)
        Me.btnAdd.TabIndex = 5
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'frmSelectPageContent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(913, 398)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.cboWebDomain)
        Me.Controls.Add(Me.cboLanguage)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboPage)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgPageContent)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectPageContent"
        Me.Text = "Obretro Web Content Manager -Select Page Content -"
        CType(Me.dgPageContent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPageContent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboPage As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents dgPageContent As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents cboWebDomain As System.Windows.Forms.ComboBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents bsPageContent As System.Windows.Forms.BindingSource
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents PageID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PageTitle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MetaKeywords As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MetaContent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HeaderDescription As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
