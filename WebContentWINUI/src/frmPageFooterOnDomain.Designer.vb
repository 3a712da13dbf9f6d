<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPageFooterOnDomain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPageFooterOnDomain))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.txtLinkDescription = New System.Windows.Forms.TextBox
        Me.lblLinkDescription = New System.Windows.Forms.Label
        Me.lblPageDescription = New System.Windows.Forms.Label
        Me.lblPage = New System.Windows.Forms.Label
        Me.txtLinkTag = New System.Windows.Forms.TextBox
        Me.lblLinkTag = New System.Windows.Forms.Label
        Me.lblDomain = New System.Windows.Forms.Label
        Me.cboWebDomain = New System.Windows.Forms.ComboBox
        Me.txtLinkURL = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboIndex = New System.Windows.Forms.ComboBox
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 220)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(500, 20)
        Me.StatusStrip1.TabIndex = 90
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 15)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(404, 191)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 26)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(303, 191)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 26)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtLinkDescription
        '
        Me.txtLinkDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLinkDescription.Location = New System.Drawing.Point(0, 94)
        Me.txtLinkDescription.Multiline = True
        Me.txtLinkDescription.Name = "txtLinkDescription"
        Me.txtLinkDescription.Size = New System.Drawing.Size(500, 35)
        Me.txtLinkDescription.TabIndex = 4
        Me.txtLinkDescription.Text = "txtLinkDescription"
        '
        'lblLinkDescription
        '
        Me.lblLinkDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLinkDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLinkDescription.Location = New System.Drawing.Point(0, 76)
        Me.lblLinkDescription.Name = "lblLinkDescription"
        Me.lblLinkDescription.Size = New System.Drawing.Size(500, 18)
        Me.lblLinkDescription.TabIndex = 86
        Me.lblLinkDescription.Text = "Link Description"
        Me.lblLinkDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPageDescription
        '
        Me.lblPageDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPageDescription.BackColor = System.Drawing.Color.White
        Me.lblPageDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPageDescription.Location = New System.Drawing.Point(0, 18)
        Me.lblPageDescription.Name = "lblPageDescription"
        Me.lblPageDescription.Size = New System.Drawing.Size(306, 20)
        Me.lblPageDescription.TabIndex = 81
        Me.lblPageDescription.Text = "lblPageDescription"
        Me.lblPageDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPage
        '
        Me.lblPage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPage.Location = New System.Drawing.Point(0, 0)
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Size = New System.Drawing.Size(306, 18)
        Me.lblPage.TabIndex = 83
        Me.lblPage.Text = "Page"
        Me.lblPage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLinkTag
        '
        Me.txtLinkTag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLinkTag.Location = New System.Drawing.Point(0, 147)
        Me.txtLinkTag.Multiline = True
        Me.txtLinkTag.Name = "txtLinkTag"
        Me.txtLinkTag.Size = New System.Drawing.Size(500, 35)
        Me.txtLinkTag.TabIndex = 5
        Me.txtLinkTag.Text = "txtLinkTag"
        '
        'lblLinkTag
        '
        Me.lblLinkTag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLinkTag.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLinkTag.Location = New System.Drawing.Point(0, 129)
        Me.lblLinkTag.Name = "lblLinkTag"
        Me.lblLinkTag.Size = New System.Drawing.Size(500, 18)
        Me.lblLinkTag.TabIndex = 91
        Me.lblLinkTag.Text = "Link Tag"
        Me.lblLinkTag.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDomain
        '
        Me.lblDomain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDomain.Location = New System.Drawing.Point(303, 0)
        Me.lblDomain.Name = "lblDomain"
        Me.lblDomain.Size = New System.Drawing.Size(197, 18)
        Me.lblDomain.TabIndex = 94
        Me.lblDomain.Text = "Domain"
        Me.lblDomain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboWebDomain
        '
        Me.cboWebDomain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboWebDomain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWebDomain.FormattingEnabled = True
        Me.cboWebDomain.Location = New System.Drawing.Point(303, 18)
        Me.cboWebDomain.Name = "cboWebDomain"
        Me.cboWebDomain.Size = New System.Drawing.Size(197, 21)
        Me.cboWebDomain.TabIndex = 1
        '
        'txtLinkURL
        '
        Me.txtLinkURL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLinkURL.Location = New System.Drawing.Point(1, 56)
        Me.txtLinkURL.Multiline = True
        Me.txtLinkURL.Name = "txtLinkURL"
        Me.txtLinkURL.Size = New System.Drawing.Size(305, 20)
        Me.txtLinkURL.TabIndex = 2
        Me.txtLinkURL.Text = "txtLinkUrl"
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(306, 18)
        Me.Label1.TabIndex = 98
        Me.Label1.Text = "Link URL"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(303, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(197, 18)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "Index"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboIndex
        '
        Me.cboIndex.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboIndex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIndex.FormattingEnabled = True
        Me.cboIndex.Location = New System.Drawing.Point(303, 56)
        Me.cboIndex.Name = "cboIndex"
        Me.cboIndex.Size = New System.Drawing.Size(197, 21)
        Me.cboIndex.TabIndex = 101
        '
        'frmPageFooterOnDomain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 240)
        Me.Controls.Add(Me.cboIndex)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtLinkURL)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboWebDomain)
        Me.Controls.Add(Me.lblDomain)
        Me.Controls.Add(Me.txtLinkTag)
        Me.Controls.Add(Me.lblLinkTag)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtLinkDescription)
        Me.Controls.Add(Me.lblLinkDescription)
        Me.Controls.Add(Me.lblPageDescription)
        Me.Controls.Add(Me.lblPage)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPageFooterOnDomain"
        Me.Text = "Obretro Web Content Manager -Page Footer On Domain-"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtLinkDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblLinkDescription As System.Windows.Forms.Label
    Friend WithEvents lblPageDescription As System.Windows.Forms.Label
    Friend WithEvents lblPage As System.Windows.Forms.Label
    Friend WithEvents txtLinkTag As System.Windows.Forms.TextBox
    Friend WithEvents lblLinkTag As System.Windows.Forms.Label
    Friend WithEvents lblDomain As System.Windows.Forms.Label
    Friend WithEvents cboWebDomain As System.Windows.Forms.ComboBox
    Friend WithEvents txtLinkURL As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboIndex As System.Windows.Forms.ComboBox
End Class
