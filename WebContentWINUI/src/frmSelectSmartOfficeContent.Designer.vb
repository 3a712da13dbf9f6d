<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectSmartOfficeContent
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectSmartOfficeContent))
        Me.btnAdd = New System.Windows.Forms.Button
        Me.lblProductCode = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboLanguage = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnSelect = New System.Windows.Forms.Button
        Me.dgSmartOfficeContent = New System.Windows.Forms.DataGridView
        Me.SOProductID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Title = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ImageAltTag = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Content = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.bsSmartOfficeContent = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnClose = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.cboWebDomain = New System.Windows.Forms.ComboBox
        Me.lblWedDomain = New System.Windows.Forms.Label
        Me.btnRemove = New System.Windows.Forms.Button
        CType(Me.dgSmartOfficeContent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSmartOfficeContent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(0, 316)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(96, 25)
        Me.btnAdd.TabIndex = 63
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lblProductCode
        '
        Me.lblProductCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblProductCode.BackColor = System.Drawing.Color.White
        Me.lblProductCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProductCode.Location = New System.Drawing.Point(360, 18)
        Me.lblProductCode.Name = "lblProductCode"
        Me.lblProductCode.Size = New System.Drawing.Size(360, 22)
        Me.lblProductCode.TabIndex = 62
        Me.lblProductCode.Text = "Smart Office Description Appears on the web site"
        Me.lblProductCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(360, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 18)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "Description"
        '
        'cboLanguage
        '
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.FormattingEnabled = True
        Me.cboLanguage.Location = New System.Drawing.Point(180, 19)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(180, 22)
        Me.cboLanguage.TabIndex = 60
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(180, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 18)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "Language"
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(523, 316)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(96, 25)
        Me.btnSelect.TabIndex = 57
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'dgSmartOfficeContent
        '
        Me.dgSmartOfficeContent.AllowUserToAddRows = False
        Me.dgSmartOfficeContent.AllowUserToDeleteRows = False
        Me.dgSmartOfficeContent.AllowUserToResizeColumns = False
        Me.dgSmartOfficeContent.AllowUserToResizeRows = False
        Me.dgSmartOfficeContent.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgSmartOfficeContent.AutoGenerateColumns = False
        Me.dgSmartOfficeContent.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgSmartOfficeContent.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgSmartOfficeContent.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SOProductID, Me.Title, Me.ImageAltTag, Me.Content})
        Me.dgSmartOfficeContent.DataSource = Me.bsSmartOfficeContent
        Me.dgSmartOfficeContent.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgSmartOfficeContent.Location = New System.Drawing.Point(0, 40)
        Me.dgSmartOfficeContent.MultiSelect = False
        Me.dgSmartOfficeContent.Name = "dgSmartOfficeContent"
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSmartOfficeContent.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgSmartOfficeContent.RowTemplate.ReadOnly = True
        Me.dgSmartOfficeContent.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgSmartOfficeContent.Size = New System.Drawing.Size(721, 270)
        Me.dgSmartOfficeContent.TabIndex = 56
        '
        'SOProductID
        '
        Me.SOProductID.DataPropertyName = "SOProductID"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.SOProductID.DefaultCellStyle = DataGridViewCellStyle2
        Me.SOProductID.HeaderText = "Product ID"
        Me.SOProductID.MaxInputLength = 3
        Me.SOProductID.Name = "SOProductID"
        Me.SOProductID.ReadOnly = True
        Me.SOProductID.Width = 80
        '
        'Title
        '
        Me.Title.DataPropertyName = "Title"
        Me.Title.HeaderText = "Title"
        Me.Title.Name = "Title"
        '
        'ImageAltTag
        '
        Me.ImageAltTag.DataPropertyName = "ImageAltTag"
        Me.ImageAltTag.HeaderText = "ImageAltTag"
        Me.ImageAltTag.Name = "ImageAltTag"
        '
        'Content
        '
        Me.Content.DataPropertyName = "Content"
        Me.Content.HeaderText = "Content"
        Me.Content.Name = "Content"
        Me.Content.Width = 385
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(625, 316)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 25)
        Me.btnClose.TabIndex = 58
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 344)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 22)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(721, 22)
        Me.StatusStrip1.TabIndex = 64
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'cboWebDomain
        '
        Me.cboWebDomain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWebDomain.FormattingEnabled = True
        Me.cboWebDomain.Location = New System.Drawing.Point(0, 18)
        Me.cboWebDomain.Name = "cboWebDomain"
        Me.cboWebDomain.Size = New System.Drawing.Size(180, 22)
        Me.cboWebDomain.TabIndex = 75
        '
        'lblWedDomain
        '
        Me.lblWedDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWedDomain.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWedDomain.Location = New System.Drawing.Point(0, 0)
        Me.lblWedDomain.Name = "lblWedDomain"
        Me.lblWedDomain.Size = New System.Drawing.Size(180, 18)
        Me.lblWedDomain.TabIndex = 76
        Me.lblWedDomain.Text = "Domain"
        '
        'btnRemove
        '
        Me.btnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRemove.Location = New System.Drawing.Point(102, 316)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(96, 25)
        Me.btnRemove.TabIndex = 77
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'frmSelectSmartOfficeContent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(721, 366)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.cboWebDomain)
        Me.Controls.Add(Me.lblWedDomain)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lblProductCode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboLanguage)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgSmartOfficeContent)
        Me.Controls.Add(Me.btnClose)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectSmartOfficeContent"
        Me.Text = "Obretro Web Content Manager -Select Smart Office Content-"
        CType(Me.dgSmartOfficeContent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSmartOfficeContent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lblProductCode As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents dgSmartOfficeContent As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents bsSmartOfficeContent As System.Windows.Forms.BindingSource
    Friend WithEvents cboWebDomain As System.Windows.Forms.ComboBox
    Friend WithEvents lblWedDomain As System.Windows.Forms.Label
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents SOProductID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Title As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageAltTag As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Content As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
