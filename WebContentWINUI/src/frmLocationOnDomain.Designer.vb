<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLocationOnDomain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLocationOnDomain))
        Me.chkShowLocation = New System.Windows.Forms.CheckBox
        Me.txtSEOName = New System.Windows.Forms.TextBox
        Me.lblSEONameTitle = New System.Windows.Forms.Label
        Me.lblLocationCode = New System.Windows.Forms.Label
        Me.lblWebDomainTitle = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblWebDomain = New System.Windows.Forms.Label
        Me.lblLocationCodeTitle = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkShowLocation
        '
        Me.chkShowLocation.AutoSize = True
        Me.chkShowLocation.Location = New System.Drawing.Point(0, 122)
        Me.chkShowLocation.Name = "chkShowLocation"
        Me.chkShowLocation.Size = New System.Drawing.Size(97, 17)
        Me.chkShowLocation.TabIndex = 51
        Me.chkShowLocation.Text = "Show Location"
        Me.chkShowLocation.UseVisualStyleBackColor = True
        '
        'txtSEOName
        '
        Me.txtSEOName.Location = New System.Drawing.Point(0, 94)
        Me.txtSEOName.MaxLength = 20
        Me.txtSEOName.Multiline = True
        Me.txtSEOName.Name = "txtSEOName"
        Me.txtSEOName.Size = New System.Drawing.Size(379, 22)
        Me.txtSEOName.TabIndex = 50
        Me.txtSEOName.Text = "txtSEOName"
        '
        'lblSEONameTitle
        '
        Me.lblSEONameTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSEONameTitle.Location = New System.Drawing.Point(0, 76)
        Me.lblSEONameTitle.Name = "lblSEONameTitle"
        Me.lblSEONameTitle.Size = New System.Drawing.Size(379, 18)
        Me.lblSEONameTitle.TabIndex = 54
        Me.lblSEONameTitle.Text = "SEO Name"
        Me.lblSEONameTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLocationCode
        '
        Me.lblLocationCode.BackColor = System.Drawing.Color.White
        Me.lblLocationCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocationCode.Location = New System.Drawing.Point(0, 56)
        Me.lblLocationCode.Name = "lblLocationCode"
        Me.lblLocationCode.Size = New System.Drawing.Size(379, 20)
        Me.lblLocationCode.TabIndex = 53
        Me.lblLocationCode.Text = "lblLocationCode"
        Me.lblLocationCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWebDomainTitle
        '
        Me.lblWebDomainTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWebDomainTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblWebDomainTitle.Name = "lblWebDomainTitle"
        Me.lblWebDomainTitle.Size = New System.Drawing.Size(379, 18)
        Me.lblWebDomainTitle.TabIndex = 52
        Me.lblWebDomainTitle.Text = "Web Domain"
        Me.lblWebDomainTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(284, 133)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 26)
        Me.btnCancel.TabIndex = 56
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(183, 133)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 26)
        Me.btnOK.TabIndex = 55
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblWebDomain
        '
        Me.lblWebDomain.BackColor = System.Drawing.Color.White
        Me.lblWebDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWebDomain.Location = New System.Drawing.Point(0, 18)
        Me.lblWebDomain.Name = "lblWebDomain"
        Me.lblWebDomain.Size = New System.Drawing.Size(379, 20)
        Me.lblWebDomain.TabIndex = 58
        Me.lblWebDomain.Text = "lblWebDomain"
        Me.lblWebDomain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLocationCodeTitle
        '
        Me.lblLocationCodeTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocationCodeTitle.Location = New System.Drawing.Point(0, 38)
        Me.lblLocationCodeTitle.Name = "lblLocationCodeTitle"
        Me.lblLocationCodeTitle.Size = New System.Drawing.Size(379, 18)
        Me.lblLocationCodeTitle.TabIndex = 57
        Me.lblLocationCodeTitle.Text = "Location Code"
        Me.lblLocationCodeTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 162)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 22)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(379, 22)
        Me.StatusStrip1.TabIndex = 59
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'frmLocationOnDomain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(379, 184)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblWebDomain)
        Me.Controls.Add(Me.lblLocationCodeTitle)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.chkShowLocation)
        Me.Controls.Add(Me.txtSEOName)
        Me.Controls.Add(Me.lblSEONameTitle)
        Me.Controls.Add(Me.lblLocationCode)
        Me.Controls.Add(Me.lblWebDomainTitle)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLocationOnDomain"
        Me.Text = "Obretro Web Content Manager -Location On Domain-"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkShowLocation As System.Windows.Forms.CheckBox
    Friend WithEvents txtSEOName As System.Windows.Forms.TextBox
    Friend WithEvents lblSEONameTitle As System.Windows.Forms.Label
    Friend WithEvents lblLocationCode As System.Windows.Forms.Label
    Friend WithEvents lblWebDomainTitle As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblWebDomain As System.Windows.Forms.Label
    Friend WithEvents lblLocationCodeTitle As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class
