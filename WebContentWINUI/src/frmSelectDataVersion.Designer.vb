<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectDataVersion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectDataVersion))
        Me.cboWebDomain = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnSelect = New System.Windows.Forms.Button
        Me.bsDataVersion = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgDataVersion = New System.Windows.Forms.DataGridView
        Me.VersionNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateCreated = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Comment = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnView = New System.Windows.Forms.Button
        Me.btnPublish = New System.Windows.Forms.Button
        Me.StatusStrip1.SuspendLayout()
        CType(Me.bsDataVersion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDataVersion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboWebDomain
        '
        Me.cboWebDomain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWebDomain.FormattingEnabled = True
        Me.cboWebDomain.Location = New System.Drawing.Point(0, 19)
        Me.cboWebDomain.Name = "cboWebDomain"
        Me.cboWebDomain.Size = New System.Drawing.Size(592, 21)
        Me.cboWebDomain.TabIndex = 36
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(592, 19)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Web Domain"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 436)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(596, 20)
        Me.StatusStrip1.TabIndex = 34
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 15)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Location = New System.Drawing.Point(395, 408)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(96, 24)
        Me.btnSelect.TabIndex = 32
        Me.btnSelect.Text = "Rollback"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'dgDataVersion
        '
        Me.dgDataVersion.AllowUserToAddRows = False
        Me.dgDataVersion.AllowUserToDeleteRows = False
        Me.dgDataVersion.AllowUserToResizeColumns = False
        Me.dgDataVersion.AllowUserToResizeRows = False
        Me.dgDataVersion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgDataVersion.AutoGenerateColumns = False
        Me.dgDataVersion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgDataVersion.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VersionNo, Me.DateCreated, Me.Comment})
        Me.dgDataVersion.DataSource = Me.bsDataVersion
        Me.dgDataVersion.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgDataVersion.Location = New System.Drawing.Point(0, 48)
        Me.dgDataVersion.MultiSelect = False
        Me.dgDataVersion.Name = "dgDataVersion"
        Me.dgDataVersion.RowTemplate.ReadOnly = True
        Me.dgDataVersion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgDataVersion.Size = New System.Drawing.Size(595, 349)
        Me.dgDataVersion.TabIndex = 31
        '
        'VersionNo
        '
        Me.VersionNo.DataPropertyName = "VersionNo"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.VersionNo.DefaultCellStyle = DataGridViewCellStyle1
        Me.VersionNo.HeaderText = "Ver."
        Me.VersionNo.MaxInputLength = 15
        Me.VersionNo.Name = "VersionNo"
        Me.VersionNo.ReadOnly = True
        Me.VersionNo.Width = 60
        '
        'DateCreated
        '
        Me.DateCreated.DataPropertyName = "DateCreated"
        DataGridViewCellStyle2.Format = "G"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DateCreated.DefaultCellStyle = DataGridViewCellStyle2
        Me.DateCreated.HeaderText = "Date & Time Created"
        Me.DateCreated.Name = "DateCreated"
        Me.DateCreated.Width = 150
        '
        'Comment
        '
        Me.Comment.DataPropertyName = "Comment"
        Me.Comment.HeaderText = "Comment"
        Me.Comment.Name = "Comment"
        Me.Comment.Width = 320
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(499, 408)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 24)
        Me.btnClose.TabIndex = 33
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnView.Location = New System.Drawing.Point(288, 408)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(96, 24)
        Me.btnView.TabIndex = 37
        Me.btnView.Text = "View"
        Me.btnView.UseVisualStyleBackColor = True
        '
        'btnPublish
        '
        Me.btnPublish.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPublish.Location = New System.Drawing.Point(184, 408)
        Me.btnPublish.Name = "btnPublish"
        Me.btnPublish.Size = New System.Drawing.Size(96, 24)
        Me.btnPublish.TabIndex = 38
        Me.btnPublish.Text = "Publish"
        Me.btnPublish.UseVisualStyleBackColor = True
        '
        'frmSelectDataVersion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(596, 456)
        Me.Controls.Add(Me.btnPublish)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.cboWebDomain)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgDataVersion)
        Me.Controls.Add(Me.btnClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectDataVersion"
        Me.Text = "Web Content Manager -View Content Data Version-"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.bsDataVersion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDataVersion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboWebDomain As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents bsDataVersion As System.Windows.Forms.BindingSource
    Friend WithEvents dgDataVersion As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents VersionNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateCreated As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Comment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnView As System.Windows.Forms.Button
    Friend WithEvents btnPublish As System.Windows.Forms.Button
End Class
