<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCountryContent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCountryContent))
        Me.lblCountryCode = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtContent = New System.Windows.Forms.RichTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblLang = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPageTitle = New System.Windows.Forms.TextBox()
        Me.txtMetaContent = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtMetaKeywords = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCountryName = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtLinkDescription = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtAltTag = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtTitleTag = New System.Windows.Forms.TextBox()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCountryCode
        '
        Me.lblCountryCode.BackColor = System.Drawing.Color.White
        Me.lblCountryCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCountryCode.Location = New System.Drawing.Point(0, 18)
        Me.lblCountryCode.Name = "lblCountryCode"
        Me.lblCountryCode.Size = New System.Drawing.Size(80, 20)
        Me.lblCountryCode.TabIndex = 4
        Me.lblCountryCode.Text = "lblCountryCode"
        Me.lblCountryCode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(296, 592)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 24)
        Me.btnCancel.TabIndex = 24
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(192, 592)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 24)
        Me.btnOK.TabIndex = 23
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtContent
        '
        Me.txtContent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtContent.Location = New System.Drawing.Point(0, 310)
        Me.txtContent.MaxLength = 1000
        Me.txtContent.Name = "txtContent"
        Me.txtContent.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txtContent.Size = New System.Drawing.Size(400, 100)
        Me.txtContent.TabIndex = 5
        Me.txtContent.Text = "rtxtContent"
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(0, 292)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 18)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Banner Content"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 18)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Country Code"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(80, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 18)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Country Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 620)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(400, 20)
        Me.StatusStrip1.TabIndex = 29
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 15)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'Label3
        '
        Me.Label3.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(304, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 18)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Language "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLang
        '
        Me.lblLang.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.lblLang.BackColor = System.Drawing.Color.White
        Me.lblLang.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLang.Location = New System.Drawing.Point(304, 18)
        Me.lblLang.Name = "lblLang"
        Me.lblLang.Size = New System.Drawing.Size(96, 20)
        Me.lblLang.TabIndex = 30
        Me.lblLang.Text = "lblLang"
        Me.lblLang.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(0, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 18)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Page Title"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPageTitle
        '
        Me.txtPageTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPageTitle.Location = New System.Drawing.Point(0, 56)
        Me.txtPageTitle.MaxLength = 100
        Me.txtPageTitle.Multiline = True
        Me.txtPageTitle.Name = "txtPageTitle"
        Me.txtPageTitle.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPageTitle.Size = New System.Drawing.Size(400, 50)
        Me.txtPageTitle.TabIndex = 2
        Me.txtPageTitle.Text = "txtPageTitle"
        '
        'txtMetaContent
        '
        Me.txtMetaContent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMetaContent.Location = New System.Drawing.Point(0, 192)
        Me.txtMetaContent.MaxLength = 1000
        Me.txtMetaContent.Multiline = True
        Me.txtMetaContent.Name = "txtMetaContent"
        Me.txtMetaContent.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMetaContent.Size = New System.Drawing.Size(400, 100)
        Me.txtMetaContent.TabIndex = 4
        Me.txtMetaContent.Text = "txtMetaContent"
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(0, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 18)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "Meta Keywords"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMetaKeywords
        '
        Me.txtMetaKeywords.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMetaKeywords.Location = New System.Drawing.Point(0, 124)
        Me.txtMetaKeywords.MaxLength = 500
        Me.txtMetaKeywords.Multiline = True
        Me.txtMetaKeywords.Name = "txtMetaKeywords"
        Me.txtMetaKeywords.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMetaKeywords.Size = New System.Drawing.Size(400, 50)
        Me.txtMetaKeywords.TabIndex = 3
        Me.txtMetaKeywords.Text = "txtMetaKeywords"
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(0, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 18)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "MetaContent"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCountryName
        '
        Me.txtCountryName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCountryName.Location = New System.Drawing.Point(80, 18)
        Me.txtCountryName.Name = "txtCountryName"
        Me.txtCountryName.Size = New System.Drawing.Size(224, 20)
        Me.txtCountryName.TabIndex = 1
        Me.txtCountryName.Text = "txtCountryName"
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(0, 410)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 18)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "Link Description"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLinkDescription
        '
        Me.txtLinkDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLinkDescription.Location = New System.Drawing.Point(0, 428)
        Me.txtLinkDescription.MaxLength = 100
        Me.txtLinkDescription.Multiline = True
        Me.txtLinkDescription.Name = "txtLinkDescription"
        Me.txtLinkDescription.Size = New System.Drawing.Size(400, 35)
        Me.txtLinkDescription.TabIndex = 6
        Me.txtLinkDescription.Text = "txtLinkDescription"
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(0, 463)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(400, 18)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Alt Tag"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAltTag
        '
        Me.txtAltTag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAltTag.Location = New System.Drawing.Point(0, 481)
        Me.txtAltTag.MaxLength = 500
        Me.txtAltTag.Multiline = True
        Me.txtAltTag.Name = "txtAltTag"
        Me.txtAltTag.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAltTag.Size = New System.Drawing.Size(400, 50)
        Me.txtAltTag.TabIndex = 7
        Me.txtAltTag.Text = "txtAltTag"
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(0, 531)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(400, 18)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "Title Tag"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTitleTag
        '
        Me.txtTitleTag.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleTag.Location = New System.Drawing.Point(0, 549)
        Me.txtTitleTag.MaxLength = 100
        Me.txtTitleTag.Multiline = True
        Me.txtTitleTag.Name = "txtTitleTag"
        Me.txtTitleTag.Size = New System.Drawing.Size(400, 35)
        Me.txtTitleTag.TabIndex = 8
        Me.txtTitleTag.Text = "txtTitleTag"
        '
        'frmCountryContent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 640)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtTitleTag)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtAltTag)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtLinkDescription)
        Me.Controls.Add(Me.txtCountryName)
        Me.Controls.Add(Me.txtMetaKeywords)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtMetaContent)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPageTitle)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblLang)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtContent)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblCountryCode)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCountryContent"
        Me.Text = "Obretro Web Content Manager -Country Content  -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCountryCode As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtContent As System.Windows.Forms.RichTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblLang As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPageTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtMetaContent As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMetaKeywords As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCountryName As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtLinkDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtAltTag As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtTitleTag As System.Windows.Forms.TextBox
End Class
