<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCopyWebContent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCopyWebContent))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboFromDomain = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboToDomain = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboFromLanguage = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboToLanguage = New System.Windows.Forms.ComboBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.chkNewLanguage = New System.Windows.Forms.CheckBox
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(452, 89)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 25
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(358, 89)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 24
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(270, 18)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Copy from Web Site (Selected Domain)"
        '
        'cboFromDomain
        '
        Me.cboFromDomain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFromDomain.ForeColor = System.Drawing.Color.Blue
        Me.cboFromDomain.FormattingEnabled = True
        Me.cboFromDomain.Location = New System.Drawing.Point(0, 19)
        Me.cboFromDomain.Name = "cboFromDomain"
        Me.cboFromDomain.Size = New System.Drawing.Size(270, 21)
        Me.cboFromDomain.TabIndex = 22
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(270, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(270, 19)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Copy to Web Site (Selected Domain)"
        '
        'cboToDomain
        '
        Me.cboToDomain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboToDomain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboToDomain.ForeColor = System.Drawing.Color.Blue
        Me.cboToDomain.FormattingEnabled = True
        Me.cboToDomain.Location = New System.Drawing.Point(270, 19)
        Me.cboToDomain.Name = "cboToDomain"
        Me.cboToDomain.Size = New System.Drawing.Size(270, 21)
        Me.cboToDomain.TabIndex = 27
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(270, 18)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = " Copy from Language"
        '
        'cboFromLanguage
        '
        Me.cboFromLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFromLanguage.ForeColor = System.Drawing.Color.Blue
        Me.cboFromLanguage.FormattingEnabled = True
        Me.cboFromLanguage.Location = New System.Drawing.Point(0, 57)
        Me.cboFromLanguage.Name = "cboFromLanguage"
        Me.cboFromLanguage.Size = New System.Drawing.Size(272, 21)
        Me.cboFromLanguage.TabIndex = 29
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(270, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(270, 19)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Copy to Language"
        '
        'cboToLanguage
        '
        Me.cboToLanguage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboToLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboToLanguage.ForeColor = System.Drawing.Color.Blue
        Me.cboToLanguage.FormattingEnabled = True
        Me.cboToLanguage.Location = New System.Drawing.Point(270, 57)
        Me.cboToLanguage.Name = "cboToLanguage"
        Me.cboToLanguage.Size = New System.Drawing.Size(272, 21)
        Me.cboToLanguage.TabIndex = 31
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 118)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(544, 22)
        Me.StatusStrip1.TabIndex = 33
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'chkNewLanguage
        '
        Me.chkNewLanguage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkNewLanguage.AutoSize = True
        Me.chkNewLanguage.Location = New System.Drawing.Point(0, 84)
        Me.chkNewLanguage.Name = "chkNewLanguage"
        Me.chkNewLanguage.Size = New System.Drawing.Size(99, 17)
        Me.chkNewLanguage.TabIndex = 34
        Me.chkNewLanguage.Text = "New Language"
        Me.chkNewLanguage.UseVisualStyleBackColor = True
        '
        'frmCopyWebContent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 140)
        Me.Controls.Add(Me.chkNewLanguage)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboToLanguage)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboFromLanguage)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboToDomain)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cboFromDomain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCopyWebContent"
        Me.Text = "Obretro Web Content Manager -Copy Web Content Between Domains-"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboFromDomain As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboToDomain As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboFromLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboToLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents StatusStrip1 As Global.System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As Global.System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents chkNewLanguage As System.Windows.Forms.CheckBox
End Class
