<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPageContent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPageContent))
        Me.txtMetaKeywords = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtMetaContent = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPageTitle = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblLanguage = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.lblPageID = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtHeaderDescription = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtLinkText = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtPostBackURL = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtSEOName = New System.Windows.Forms.TextBox
        Me.lblFooterDescription = New System.Windows.Forms.Label
        Me.txtFooterDescription = New System.Windows.Forms.TextBox
        Me.txtPageContentDesc = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblWebDomain = New System.Windows.Forms.Label
        Me.lblPage = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMetaKeywords
        '
        Me.txtMetaKeywords.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMetaKeywords.Location = New System.Drawing.Point(0, 215)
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
        Me.Label7.Location = New System.Drawing.Point(0, 265)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 18)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "MetaContent"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMetaContent
        '
        Me.txtMetaContent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMetaContent.Location = New System.Drawing.Point(0, 283)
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
        Me.Label5.Location = New System.Drawing.Point(0, 197)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 18)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Meta Keywords"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPageTitle
        '
        Me.txtPageTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPageTitle.Location = New System.Drawing.Point(0, 147)
        Me.txtPageTitle.Multiline = True
        Me.txtPageTitle.Name = "txtPageTitle"
        Me.txtPageTitle.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPageTitle.Size = New System.Drawing.Size(400, 50)
        Me.txtPageTitle.TabIndex = 2
        Me.txtPageTitle.Text = "txtPageTitle"
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(0, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 18)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "Page Title"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(199, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 18)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Web Domain"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLanguage
        '
        Me.lblLanguage.BackColor = System.Drawing.Color.White
        Me.lblLanguage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLanguage.Location = New System.Drawing.Point(0, 56)
        Me.lblLanguage.Name = "lblLanguage"
        Me.lblLanguage.Size = New System.Drawing.Size(200, 20)
        Me.lblLanguage.TabIndex = 48
        Me.lblLanguage.Text = "lblLanguage"
        Me.lblLanguage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(303, 670)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 24)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(199, 670)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 24)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblPageID
        '
        Me.lblPageID.BackColor = System.Drawing.Color.White
        Me.lblPageID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPageID.Location = New System.Drawing.Point(0, 18)
        Me.lblPageID.Name = "lblPageID"
        Me.lblPageID.Size = New System.Drawing.Size(200, 20)
        Me.lblPageID.TabIndex = 40
        Me.lblPageID.Text = "lblPageID"
        Me.lblPageID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 697)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(400, 20)
        Me.StatusStrip1.TabIndex = 47
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 15)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(400, 18)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Page Conent Description"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 18)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Page ID"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(0, 383)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 18)
        Me.Label8.TabIndex = 60
        Me.Label8.Text = "Text in Header"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHeaderDescription
        '
        Me.txtHeaderDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHeaderDescription.Location = New System.Drawing.Point(0, 401)
        Me.txtHeaderDescription.Multiline = True
        Me.txtHeaderDescription.Name = "txtHeaderDescription"
        Me.txtHeaderDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHeaderDescription.Size = New System.Drawing.Size(400, 50)
        Me.txtHeaderDescription.TabIndex = 5
        Me.txtHeaderDescription.Text = "txtHeaderDescription"
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(0, 451)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 18)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Navigation Text"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLinkText
        '
        Me.txtLinkText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLinkText.Location = New System.Drawing.Point(0, 469)
        Me.txtLinkText.Multiline = True
        Me.txtLinkText.Name = "txtLinkText"
        Me.txtLinkText.Size = New System.Drawing.Size(400, 35)
        Me.txtLinkText.TabIndex = 6
        Me.txtLinkText.Text = "txtLinktext"
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(0, 557)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(400, 18)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "PostBack URL"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPostBackURL
        '
        Me.txtPostBackURL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPostBackURL.Location = New System.Drawing.Point(0, 575)
        Me.txtPostBackURL.Multiline = True
        Me.txtPostBackURL.Name = "txtPostBackURL"
        Me.txtPostBackURL.Size = New System.Drawing.Size(400, 35)
        Me.txtPostBackURL.TabIndex = 8
        Me.txtPostBackURL.Text = "txtPostBackURL"
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(0, 504)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(400, 18)
        Me.Label10.TabIndex = 64
        Me.Label10.Text = "SEO Name"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSEOName
        '
        Me.txtSEOName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSEOName.Location = New System.Drawing.Point(0, 522)
        Me.txtSEOName.Multiline = True
        Me.txtSEOName.Name = "txtSEOName"
        Me.txtSEOName.Size = New System.Drawing.Size(400, 35)
        Me.txtSEOName.TabIndex = 7
        Me.txtSEOName.Text = "txtSEOName"
        '
        'lblFooterDescription
        '
        Me.lblFooterDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFooterDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFooterDescription.Location = New System.Drawing.Point(0, 610)
        Me.lblFooterDescription.Name = "lblFooterDescription"
        Me.lblFooterDescription.Size = New System.Drawing.Size(400, 18)
        Me.lblFooterDescription.TabIndex = 68
        Me.lblFooterDescription.Text = "Footer Description"
        Me.lblFooterDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFooterDescription
        '
        Me.txtFooterDescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFooterDescription.Location = New System.Drawing.Point(0, 628)
        Me.txtFooterDescription.Multiline = True
        Me.txtFooterDescription.Name = "txtFooterDescription"
        Me.txtFooterDescription.Size = New System.Drawing.Size(400, 35)
        Me.txtFooterDescription.TabIndex = 9
        Me.txtFooterDescription.Text = "txtFooterDescription"
        '
        'txtPageContentDesc
        '
        Me.txtPageContentDesc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPageContentDesc.Location = New System.Drawing.Point(0, 94)
        Me.txtPageContentDesc.Multiline = True
        Me.txtPageContentDesc.Name = "txtPageContentDesc"
        Me.txtPageContentDesc.Size = New System.Drawing.Size(400, 35)
        Me.txtPageContentDesc.TabIndex = 1
        Me.txtPageContentDesc.Text = "txtPageContentDesc"
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(0, 38)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 18)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "Language "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWebDomain
        '
        Me.lblWebDomain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWebDomain.BackColor = System.Drawing.Color.White
        Me.lblWebDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWebDomain.Location = New System.Drawing.Point(199, 56)
        Me.lblWebDomain.Name = "lblWebDomain"
        Me.lblWebDomain.Size = New System.Drawing.Size(200, 20)
        Me.lblWebDomain.TabIndex = 71
        Me.lblWebDomain.Text = "lblWebDomain"
        Me.lblWebDomain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPage
        '
        Me.lblPage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPage.BackColor = System.Drawing.Color.White
        Me.lblPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPage.Location = New System.Drawing.Point(199, 18)
        Me.lblPage.Name = "lblPage"
        Me.lblPage.Size = New System.Drawing.Size(200, 20)
        Me.lblPage.TabIndex = 69
        Me.lblPage.Text = "lblPageName"
        Me.lblPage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(200, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(200, 18)
        Me.Label14.TabIndex = 70
        Me.Label14.Text = "Page Name"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmPageContent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 717)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblWebDomain)
        Me.Controls.Add(Me.lblPage)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtPageContentDesc)
        Me.Controls.Add(Me.lblFooterDescription)
        Me.Controls.Add(Me.txtFooterDescription)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtPostBackURL)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtSEOName)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtLinkText)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtHeaderDescription)
        Me.Controls.Add(Me.txtMetaKeywords)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtMetaContent)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPageTitle)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblLanguage)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblPageID)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPageContent"
        Me.Text = "Obretro Web Content Manager -Page Content -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMetaKeywords As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtMetaContent As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPageTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblLanguage As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblPageID As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtHeaderDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtLinkText As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPostBackURL As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtSEOName As System.Windows.Forms.TextBox
    Friend WithEvents lblFooterDescription As System.Windows.Forms.Label
    Friend WithEvents txtFooterDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtPageContentDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblWebDomain As System.Windows.Forms.Label
    Friend WithEvents lblPage As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
