<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLocationContent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLocationContent))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblLocationCode = New System.Windows.Forms.Label
        Me.txtLocationName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblLanguage = New System.Windows.Forms.Label
        Me.lblWebDomain = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPageTitle = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtHeader = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtHeaderDescription = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtMetaKeywords = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtMetaContent = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtAltTag = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtAddressLine1 = New System.Windows.Forms.TextBox
        Me.txtAddressLine2 = New System.Windows.Forms.TextBox
        Me.txtAddressLine3 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtAboutLocation = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 18)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "Location Code"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(80, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(320, 18)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Location Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLocationCode
        '
        Me.lblLocationCode.BackColor = System.Drawing.Color.White
        Me.lblLocationCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLocationCode.Location = New System.Drawing.Point(0, 18)
        Me.lblLocationCode.Name = "lblLocationCode"
        Me.lblLocationCode.Size = New System.Drawing.Size(80, 20)
        Me.lblLocationCode.TabIndex = 1
        Me.lblLocationCode.Text = "lblLocationCode"
        Me.lblLocationCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLocationName
        '
        Me.txtLocationName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLocationName.Location = New System.Drawing.Point(80, 18)
        Me.txtLocationName.MaxLength = 100
        Me.txtLocationName.Name = "txtLocationName"
        Me.txtLocationName.Size = New System.Drawing.Size(320, 20)
        Me.txtLocationName.TabIndex = 2
        Me.txtLocationName.Text = "txtLocationName"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(0, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 18)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "Language "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(200, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 18)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "Web Domain"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLanguage
        '
        Me.lblLanguage.BackColor = System.Drawing.Color.White
        Me.lblLanguage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLanguage.Location = New System.Drawing.Point(0, 56)
        Me.lblLanguage.Name = "lblLanguage"
        Me.lblLanguage.Size = New System.Drawing.Size(200, 20)
        Me.lblLanguage.TabIndex = 3
        Me.lblLanguage.Text = "lblLanguage"
        Me.lblLanguage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWebDomain
        '
        Me.lblWebDomain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWebDomain.BackColor = System.Drawing.Color.White
        Me.lblWebDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWebDomain.Location = New System.Drawing.Point(200, 56)
        Me.lblWebDomain.Name = "lblWebDomain"
        Me.lblWebDomain.Size = New System.Drawing.Size(200, 20)
        Me.lblWebDomain.TabIndex = 4
        Me.lblWebDomain.Text = "lblWebDomain"
        Me.lblWebDomain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(0, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(400, 18)
        Me.Label5.TabIndex = 104
        Me.Label5.Text = "Page Title"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPageTitle
        '
        Me.txtPageTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPageTitle.Location = New System.Drawing.Point(0, 94)
        Me.txtPageTitle.MaxLength = 100
        Me.txtPageTitle.Name = "txtPageTitle"
        Me.txtPageTitle.Size = New System.Drawing.Size(400, 20)
        Me.txtPageTitle.TabIndex = 5
        Me.txtPageTitle.Text = "txtPageTitle"
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(0, 114)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 18)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "H1 Header"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHeader
        '
        Me.txtHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHeader.Location = New System.Drawing.Point(0, 132)
        Me.txtHeader.MaxLength = 100
        Me.txtHeader.Name = "txtHeader"
        Me.txtHeader.Size = New System.Drawing.Size(400, 20)
        Me.txtHeader.TabIndex = 6
        Me.txtHeader.Text = "txtHeader"
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(0, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 18)
        Me.Label7.TabIndex = 106
        Me.Label7.Text = "Header Description"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHeaderDescription
        '
        Me.txtHeaderDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHeaderDescription.Location = New System.Drawing.Point(0, 170)
        Me.txtHeaderDescription.MaxLength = 500
        Me.txtHeaderDescription.Multiline = True
        Me.txtHeaderDescription.Name = "txtHeaderDescription"
        Me.txtHeaderDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHeaderDescription.Size = New System.Drawing.Size(400, 50)
        Me.txtHeaderDescription.TabIndex = 7
        Me.txtHeaderDescription.Text = "txtHeaderDescription"
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Location = New System.Drawing.Point(0, 220)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 18)
        Me.Label8.TabIndex = 107
        Me.Label8.Text = "Meta Keywords"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMetaKeywords
        '
        Me.txtMetaKeywords.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMetaKeywords.Location = New System.Drawing.Point(0, 238)
        Me.txtMetaKeywords.MaxLength = 500
        Me.txtMetaKeywords.Multiline = True
        Me.txtMetaKeywords.Name = "txtMetaKeywords"
        Me.txtMetaKeywords.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMetaKeywords.Size = New System.Drawing.Size(400, 50)
        Me.txtMetaKeywords.TabIndex = 8
        Me.txtMetaKeywords.Text = "txtMetaKeywords"
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Location = New System.Drawing.Point(0, 288)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(400, 18)
        Me.Label9.TabIndex = 108
        Me.Label9.Text = "MetaContent"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMetaContent
        '
        Me.txtMetaContent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMetaContent.Location = New System.Drawing.Point(0, 306)
        Me.txtMetaContent.MaxLength = 1000
        Me.txtMetaContent.Multiline = True
        Me.txtMetaContent.Name = "txtMetaContent"
        Me.txtMetaContent.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMetaContent.Size = New System.Drawing.Size(400, 50)
        Me.txtMetaContent.TabIndex = 9
        Me.txtMetaContent.Text = "txtMetaContent"
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(0, 356)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(400, 18)
        Me.Label10.TabIndex = 109
        Me.Label10.Text = "Alt Tag"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAltTag
        '
        Me.txtAltTag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAltTag.Location = New System.Drawing.Point(0, 374)
        Me.txtAltTag.MaxLength = 500
        Me.txtAltTag.Name = "txtAltTag"
        Me.txtAltTag.Size = New System.Drawing.Size(400, 20)
        Me.txtAltTag.TabIndex = 10
        Me.txtAltTag.Text = "txtAltTag"
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(0, 394)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(400, 18)
        Me.Label11.TabIndex = 110
        Me.Label11.Text = "Address"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAddressLine1
        '
        Me.txtAddressLine1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddressLine1.Location = New System.Drawing.Point(0, 412)
        Me.txtAddressLine1.MaxLength = 100
        Me.txtAddressLine1.Name = "txtAddressLine1"
        Me.txtAddressLine1.Size = New System.Drawing.Size(400, 20)
        Me.txtAddressLine1.TabIndex = 11
        Me.txtAddressLine1.Text = "txtAddressLine1"
        '
        'txtAddressLine2
        '
        Me.txtAddressLine2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddressLine2.Location = New System.Drawing.Point(0, 432)
        Me.txtAddressLine2.MaxLength = 100
        Me.txtAddressLine2.Name = "txtAddressLine2"
        Me.txtAddressLine2.Size = New System.Drawing.Size(400, 20)
        Me.txtAddressLine2.TabIndex = 12
        Me.txtAddressLine2.Text = "txtAddressLine2"
        '
        'txtAddressLine3
        '
        Me.txtAddressLine3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddressLine3.Location = New System.Drawing.Point(0, 452)
        Me.txtAddressLine3.MaxLength = 100
        Me.txtAddressLine3.Name = "txtAddressLine3"
        Me.txtAddressLine3.Size = New System.Drawing.Size(400, 20)
        Me.txtAddressLine3.TabIndex = 13
        Me.txtAddressLine3.Text = "txtAddressLine3"
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(0, 472)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(400, 18)
        Me.Label12.TabIndex = 111
        Me.Label12.Text = "About Location"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAboutLocation
        '
        Me.txtAboutLocation.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAboutLocation.Location = New System.Drawing.Point(0, 490)
        Me.txtAboutLocation.MaxLength = 2000
        Me.txtAboutLocation.Multiline = True
        Me.txtAboutLocation.Name = "txtAboutLocation"
        Me.txtAboutLocation.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAboutLocation.Size = New System.Drawing.Size(400, 110)
        Me.txtAboutLocation.TabIndex = 14
        Me.txtAboutLocation.Text = "txtAboutLocation"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(192, 606)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(99, 25)
        Me.btnOK.TabIndex = 15
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(297, 606)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 25)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 628)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(400, 22)
        Me.StatusStrip1.TabIndex = 112
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'frmLocationContent
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(400, 650)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtAboutLocation)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtAddressLine3)
        Me.Controls.Add(Me.txtAddressLine2)
        Me.Controls.Add(Me.txtAddressLine1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtAltTag)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtMetaContent)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtMetaKeywords)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtHeaderDescription)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtHeader)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPageTitle)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblWebDomain)
        Me.Controls.Add(Me.lblLanguage)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtLocationName)
        Me.Controls.Add(Me.lblLocationCode)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLocationContent"
        Me.Text = "Obretro Web Content Manager -Location Content-"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblLocationCode As System.Windows.Forms.Label
    Friend WithEvents txtLocationName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblLanguage As System.Windows.Forms.Label
    Friend WithEvents lblWebDomain As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPageTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtHeader As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtHeaderDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtMetaKeywords As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtMetaContent As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtAltTag As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAddressLine3 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtAboutLocation As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class
