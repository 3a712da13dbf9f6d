<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCityContent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCityContent))
        Me.txtCityName = New System.Windows.Forms.TextBox
        Me.txtMetaKeywords = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtMetaContent = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPageTitle = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblLang = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.rtxtCityBanner = New System.Windows.Forms.RichTextBox
        Me.lblCityCode = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtFooterDescription = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtTitleTag = New System.Windows.Forms.TextBox
        Me.txtH1Tag = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblMainContent = New System.Windows.Forms.Label
        Me.txtMainContent = New System.Windows.Forms.TextBox
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCityName
        '
        Me.txtCityName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCityName.Location = New System.Drawing.Point(80, 18)
        Me.txtCityName.MaxLength = 50
        Me.txtCityName.Name = "txtCityName"
        Me.txtCityName.Size = New System.Drawing.Size(220, 20)
        Me.txtCityName.TabIndex = 1
        Me.txtCityName.Text = "txtCityName"
        '
        'txtMetaKeywords
        '
        Me.txtMetaKeywords.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMetaKeywords.Location = New System.Drawing.Point(0, 109)
        Me.txtMetaKeywords.MaxLength = 500
        Me.txtMetaKeywords.Multiline = True
        Me.txtMetaKeywords.Name = "txtMetaKeywords"
        Me.txtMetaKeywords.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMetaKeywords.Size = New System.Drawing.Size(396, 50)
        Me.txtMetaKeywords.TabIndex = 3
        Me.txtMetaKeywords.Text = "txtMetaKeywords"
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(0, 159)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(396, 18)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "MetaContent"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMetaContent
        '
        Me.txtMetaContent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMetaContent.Location = New System.Drawing.Point(0, 177)
        Me.txtMetaContent.MaxLength = 1000
        Me.txtMetaContent.Multiline = True
        Me.txtMetaContent.Name = "txtMetaContent"
        Me.txtMetaContent.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMetaContent.Size = New System.Drawing.Size(396, 100)
        Me.txtMetaContent.TabIndex = 4
        Me.txtMetaContent.Text = "txtMetaContent"
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(0, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(396, 18)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Meta Keywords"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPageTitle
        '
        Me.txtPageTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPageTitle.Location = New System.Drawing.Point(0, 56)
        Me.txtPageTitle.MaxLength = 100
        Me.txtPageTitle.Multiline = True
        Me.txtPageTitle.Name = "txtPageTitle"
        Me.txtPageTitle.Size = New System.Drawing.Size(396, 35)
        Me.txtPageTitle.TabIndex = 2
        Me.txtPageTitle.Text = "txtPageTitle"
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(0, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(396, 18)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "Page Title"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(300, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 18)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Language "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLang
        '
        Me.lblLang.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLang.BackColor = System.Drawing.Color.White
        Me.lblLang.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLang.Location = New System.Drawing.Point(300, 18)
        Me.lblLang.Name = "lblLang"
        Me.lblLang.Size = New System.Drawing.Size(96, 20)
        Me.lblLang.TabIndex = 48
        Me.lblLang.Text = "lblLang"
        Me.lblLang.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(296, 716)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 24)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(190, 716)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 24)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'rtxtCityBanner
        '
        Me.rtxtCityBanner.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtxtCityBanner.Location = New System.Drawing.Point(0, 353)
        Me.rtxtCityBanner.MaxLength = 1000
        Me.rtxtCityBanner.Name = "rtxtCityBanner"
        Me.rtxtCityBanner.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.rtxtCityBanner.Size = New System.Drawing.Size(396, 100)
        Me.rtxtCityBanner.TabIndex = 6
        Me.rtxtCityBanner.Text = "rtxtCityBanner"
        '
        'lblCityCode
        '
        Me.lblCityCode.BackColor = System.Drawing.Color.White
        Me.lblCityCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCityCode.Location = New System.Drawing.Point(0, 19)
        Me.lblCityCode.Name = "lblCityCode"
        Me.lblCityCode.Size = New System.Drawing.Size(80, 20)
        Me.lblCityCode.TabIndex = 40
        Me.lblCityCode.Text = "lblCityCode"
        Me.lblCityCode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(0, 335)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(396, 18)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = "Banner Content"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 745)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(398, 20)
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
        Me.Label1.Location = New System.Drawing.Point(80, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 18)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "City Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 18)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "City Code"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(0, 453)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(396, 18)
        Me.Label8.TabIndex = 58
        Me.Label8.Text = "Description in Footer"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFooterDescription
        '
        Me.txtFooterDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFooterDescription.Location = New System.Drawing.Point(0, 471)
        Me.txtFooterDescription.MaxLength = 100
        Me.txtFooterDescription.Multiline = True
        Me.txtFooterDescription.Name = "txtFooterDescription"
        Me.txtFooterDescription.Size = New System.Drawing.Size(396, 35)
        Me.txtFooterDescription.TabIndex = 7
        Me.txtFooterDescription.Text = "txtFooterDescription"
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(0, 506)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(396, 18)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Title Tag"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTitleTag
        '
        Me.txtTitleTag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTitleTag.Location = New System.Drawing.Point(0, 524)
        Me.txtTitleTag.MaxLength = 100
        Me.txtTitleTag.Multiline = True
        Me.txtTitleTag.Name = "txtTitleTag"
        Me.txtTitleTag.Size = New System.Drawing.Size(396, 35)
        Me.txtTitleTag.TabIndex = 8
        Me.txtTitleTag.Text = "txtTitleTag"
        '
        'txtH1Tag
        '
        Me.txtH1Tag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtH1Tag.Location = New System.Drawing.Point(0, 295)
        Me.txtH1Tag.MaxLength = 100
        Me.txtH1Tag.Multiline = True
        Me.txtH1Tag.Name = "txtH1Tag"
        Me.txtH1Tag.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtH1Tag.Size = New System.Drawing.Size(396, 40)
        Me.txtH1Tag.TabIndex = 5
        Me.txtH1Tag.Text = "txtH1Tag"
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(0, 277)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(396, 18)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "H1 Tag"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMainContent
        '
        Me.lblMainContent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMainContent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMainContent.Location = New System.Drawing.Point(0, 559)
        Me.lblMainContent.Name = "lblMainContent"
        Me.lblMainContent.Size = New System.Drawing.Size(396, 18)
        Me.lblMainContent.TabIndex = 64
        Me.lblMainContent.Text = "Main Content"
        Me.lblMainContent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMainContent
        '
        Me.txtMainContent.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMainContent.Location = New System.Drawing.Point(0, 577)
        Me.txtMainContent.MaxLength = 3000
        Me.txtMainContent.Multiline = True
        Me.txtMainContent.Name = "txtMainContent"
        Me.txtMainContent.Size = New System.Drawing.Size(396, 134)
        Me.txtMainContent.TabIndex = 9
        Me.txtMainContent.Text = "txtMainContent"
        '
        'frmCityContent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(398, 765)
        Me.Controls.Add(Me.lblMainContent)
        Me.Controls.Add(Me.txtMainContent)
        Me.Controls.Add(Me.txtH1Tag)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtTitleTag)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtFooterDescription)
        Me.Controls.Add(Me.txtCityName)
        Me.Controls.Add(Me.txtMetaKeywords)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtMetaContent)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPageTitle)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblLang)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.rtxtCityBanner)
        Me.Controls.Add(Me.lblCityCode)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCityContent"
        Me.Text = "Obretro Web Content Manager - City Content -"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCityName As System.Windows.Forms.TextBox
    Friend WithEvents txtMetaKeywords As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtMetaContent As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPageTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblLang As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents rtxtCityBanner As System.Windows.Forms.RichTextBox
    Friend WithEvents lblCityCode As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtFooterDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtTitleTag As System.Windows.Forms.TextBox
    Friend WithEvents txtH1Tag As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblMainContent As System.Windows.Forms.Label
    Friend WithEvents txtMainContent As System.Windows.Forms.TextBox

End Class
