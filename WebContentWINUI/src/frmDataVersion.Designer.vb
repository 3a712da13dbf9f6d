<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataVersion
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDataVersion))
    Me.Label1 = New System.Windows.Forms.Label
    Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
    Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
    Me.btnSelect = New System.Windows.Forms.Button
    Me.btnClose = New System.Windows.Forms.Button
    Me.txtComment = New System.Windows.Forms.TextBox
    Me.cboWebDomain = New System.Windows.Forms.ComboBox
    Me.StatusStrip1.SuspendLayout()
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label1.Location = New System.Drawing.Point(0, 0)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(408, 20)
    Me.Label1.TabIndex = 39
    Me.Label1.Text = "Comment"
    '
    'StatusStrip1
    '
    Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
    Me.StatusStrip1.Location = New System.Drawing.Point(0, 202)
    Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 22)
    Me.StatusStrip1.Name = "StatusStrip1"
    Me.StatusStrip1.Size = New System.Drawing.Size(408, 22)
    Me.StatusStrip1.TabIndex = 38
    Me.StatusStrip1.Text = "StatusStrip1"
    '
    'ToolStripStatusLabel1
    '
    Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
    Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
    Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
    '
    'btnSelect
    '
    Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnSelect.Location = New System.Drawing.Point(204, 168)
    Me.btnSelect.Name = "btnSelect"
    Me.btnSelect.Size = New System.Drawing.Size(96, 26)
    Me.btnSelect.TabIndex = 36
    Me.btnSelect.Text = "Publish"
    Me.btnSelect.UseVisualStyleBackColor = True
    '
    'btnClose
    '
    Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnClose.Location = New System.Drawing.Point(308, 168)
    Me.btnClose.Name = "btnClose"
    Me.btnClose.Size = New System.Drawing.Size(96, 26)
    Me.btnClose.TabIndex = 37
    Me.btnClose.Text = "Close"
    Me.btnClose.UseVisualStyleBackColor = True
    '
    'txtComment
    '
    Me.txtComment.Location = New System.Drawing.Point(0, 48)
    Me.txtComment.Multiline = True
    Me.txtComment.Name = "txtComment"
    Me.txtComment.Size = New System.Drawing.Size(408, 112)
    Me.txtComment.TabIndex = 40
    Me.txtComment.Text = "txtComment"
    '
    'cboWebDomain
    '
    Me.cboWebDomain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboWebDomain.FormattingEnabled = True
    Me.cboWebDomain.Location = New System.Drawing.Point(0, 24)
    Me.cboWebDomain.Name = "cboWebDomain"
    Me.cboWebDomain.Size = New System.Drawing.Size(408, 22)
    Me.cboWebDomain.TabIndex = 41
    '
    'frmDataVersion
    '
    Me.AcceptButton = Me.btnSelect
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.btnClose
    Me.ClientSize = New System.Drawing.Size(408, 224)
    Me.Controls.Add(Me.cboWebDomain)
    Me.Controls.Add(Me.txtComment)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.StatusStrip1)
    Me.Controls.Add(Me.btnSelect)
    Me.Controls.Add(Me.btnClose)
    Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmDataVersion"
    Me.Text = "Web Content Manager -Pubilsh Content-"
    Me.StatusStrip1.ResumeLayout(False)
    Me.StatusStrip1.PerformLayout()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
  Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
  Friend WithEvents btnSelect As System.Windows.Forms.Button
  Friend WithEvents btnClose As System.Windows.Forms.Button
  Friend WithEvents txtComment As System.Windows.Forms.TextBox
  Friend WithEvents cboWebDomain As System.Windows.Forms.ComboBox
End Class
