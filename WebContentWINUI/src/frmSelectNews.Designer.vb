<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectNews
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectNews))
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.cboWebDomain = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboLanguage = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.dgNews = New System.Windows.Forms.DataGridView()
        Me.NewsID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewsName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewsTitle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewsDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GreyBoxDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Idx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.bsNews = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        CType(Me.dgNews, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsNews, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(0, 438)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(90, 25)
        Me.btnAdd.TabIndex = 46
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'cboWebDomain
        '
        Me.cboWebDomain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWebDomain.ForeColor = System.Drawing.Color.MediumBlue
        Me.cboWebDomain.FormattingEnabled = True
        Me.cboWebDomain.Location = New System.Drawing.Point(0, 18)
        Me.cboWebDomain.Name = "cboWebDomain"
        Me.cboWebDomain.Size = New System.Drawing.Size(422, 21)
        Me.cboWebDomain.TabIndex = 44
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(422, 18)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "Domain"
        '
        'cboLanguage
        '
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.FormattingEnabled = True
        Me.cboLanguage.Location = New System.Drawing.Point(422, 18)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(422, 21)
        Me.cboLanguage.TabIndex = 43
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(422, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(422, 18)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "Language"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(755, 438)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 25)
        Me.btnClose.TabIndex = 48
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(659, 438)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(90, 25)
        Me.btnSelect.TabIndex = 47
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'dgNews
        '
        Me.dgNews.AllowUserToAddRows = False
        Me.dgNews.AllowUserToDeleteRows = False
        Me.dgNews.AllowUserToResizeRows = False
        Me.dgNews.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgNews.AutoGenerateColumns = False
        Me.dgNews.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgNews.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NewsID, Me.NewsName, Me.NewsTitle, Me.NewsDescription, Me.GreyBoxDescription, Me.Idx, Me.Status})
        Me.dgNews.DataSource = Me.bsNews
        Me.dgNews.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgNews.Location = New System.Drawing.Point(0, 40)
        Me.dgNews.MultiSelect = False
        Me.dgNews.Name = "dgNews"
        Me.dgNews.RowTemplate.ReadOnly = True
        Me.dgNews.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgNews.Size = New System.Drawing.Size(846, 392)
        Me.dgNews.TabIndex = 45
        '
        'NewsID
        '
        Me.NewsID.DataPropertyName = "NewsID"
        Me.NewsID.HeaderText = "ID"
        Me.NewsID.MaxInputLength = 3
        Me.NewsID.Name = "NewsID"
        Me.NewsID.ReadOnly = True
        Me.NewsID.Width = 30
        '
        'NewsName
        '
        Me.NewsName.DataPropertyName = "NewsName"
        Me.NewsName.HeaderText = "Name"
        Me.NewsName.Name = "NewsName"
        '
        'NewsTitle
        '
        Me.NewsTitle.DataPropertyName = "NewsTitle"
        Me.NewsTitle.HeaderText = "Title"
        Me.NewsTitle.Name = "NewsTitle"
        Me.NewsTitle.Width = 150
        '
        'NewsDescription
        '
        Me.NewsDescription.DataPropertyName = "NewsDescription"
        Me.NewsDescription.HeaderText = "Description"
        Me.NewsDescription.Name = "NewsDescription"
        Me.NewsDescription.Width = 200
        '
        'GreyBoxDescription
        '
        Me.GreyBoxDescription.DataPropertyName = "GreyBoxDescription"
        Me.GreyBoxDescription.HeaderText = "Grey Box Description"
        Me.GreyBoxDescription.Name = "GreyBoxDescription"
        Me.GreyBoxDescription.Width = 200
        '
        'Idx
        '
        Me.Idx.DataPropertyName = "Idx"
        Me.Idx.HeaderText = "Index"
        Me.Idx.Name = "Idx"
        Me.Idx.Width = 50
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.FalseValue = "False"
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        Me.Status.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Status.TrueValue = "True"
        Me.Status.Width = 50
        '
        'bsNews
        '
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 466)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(845, 22)
        Me.StatusStrip1.TabIndex = 51
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'frmSelectNews
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(845, 488)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.cboWebDomain)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboLanguage)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgNews)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSelectNews"
        Me.Text = "Obretro Web Content Manager -Select Module Content-"
        CType(Me.dgNews, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsNews, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents cboWebDomain As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents dgNews As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents bsNews As System.Windows.Forms.BindingSource
    Friend WithEvents NewsID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NewsName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NewsTitle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NewsDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GreyBoxDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Idx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
