<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCityOnDomain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCityOnDomain))
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblLanguage = New System.Windows.Forms.Label
        Me.lblCityCode = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtLinkDescription = New System.Windows.Forms.TextBox
        Me.lblLinkDescription = New System.Windows.Forms.Label
        Me.lblOfficeType = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.lblWebDomain = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(160, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 18)
        Me.Label4.TabIndex = 67
        Me.Label4.Text = "Language "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLanguage
        '
        Me.lblLanguage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLanguage.BackColor = System.Drawing.Color.White
        Me.lblLanguage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLanguage.Location = New System.Drawing.Point(160, 56)
        Me.lblLanguage.Name = "lblLanguage"
        Me.lblLanguage.Size = New System.Drawing.Size(160, 20)
        Me.lblLanguage.TabIndex = 66
        Me.lblLanguage.Text = "lblLanguage"
        Me.lblLanguage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCityCode
        '
        Me.lblCityCode.BackColor = System.Drawing.Color.White
        Me.lblCityCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCityCode.Location = New System.Drawing.Point(0, 56)
        Me.lblCityCode.Name = "lblCityCode"
        Me.lblCityCode.Size = New System.Drawing.Size(160, 20)
        Me.lblCityCode.TabIndex = 64
        Me.lblCityCode.Text = "lblCityCode"
        Me.lblCityCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 18)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Web Domain"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(160, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 18)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "Office Type"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLinkDescription
        '
        Me.txtLinkDescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLinkDescription.Location = New System.Drawing.Point(0, 94)
        Me.txtLinkDescription.Multiline = True
        Me.txtLinkDescription.Name = "txtLinkDescription"
        Me.txtLinkDescription.Size = New System.Drawing.Size(320, 20)
        Me.txtLinkDescription.TabIndex = 69
        Me.txtLinkDescription.Text = "txtLinkDescription"
        '
        'lblLinkDescription
        '
        Me.lblLinkDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLinkDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLinkDescription.Location = New System.Drawing.Point(0, 76)
        Me.lblLinkDescription.Name = "lblLinkDescription"
        Me.lblLinkDescription.Size = New System.Drawing.Size(320, 18)
        Me.lblLinkDescription.TabIndex = 68
        Me.lblLinkDescription.Text = "Link Description"
        Me.lblLinkDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOfficeType
        '
        Me.lblOfficeType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOfficeType.BackColor = System.Drawing.Color.White
        Me.lblOfficeType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOfficeType.Location = New System.Drawing.Point(160, 18)
        Me.lblOfficeType.Name = "lblOfficeType"
        Me.lblOfficeType.Size = New System.Drawing.Size(160, 20)
        Me.lblOfficeType.TabIndex = 70
        Me.lblOfficeType.Text = "lblOfficeType"
        Me.lblOfficeType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(225, 120)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 25)
        Me.btnCancel.TabIndex = 72
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(121, 120)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 25)
        Me.btnOK.TabIndex = 71
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 148)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(320, 20)
        Me.StatusStrip1.TabIndex = 73
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 15)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'lblWebDomain
        '
        Me.lblWebDomain.BackColor = System.Drawing.Color.White
        Me.lblWebDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWebDomain.Location = New System.Drawing.Point(0, 18)
        Me.lblWebDomain.Name = "lblWebDomain"
        Me.lblWebDomain.Size = New System.Drawing.Size(160, 20)
        Me.lblWebDomain.TabIndex = 74
        Me.lblWebDomain.Text = "lblWebDomain"
        Me.lblWebDomain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(0, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 18)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "City Code"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmCityOnDomain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 168)
        Me.Controls.Add(Me.lblWebDomain)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblOfficeType)
        Me.Controls.Add(Me.txtLinkDescription)
        Me.Controls.Add(Me.lblLinkDescription)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblLanguage)
        Me.Controls.Add(Me.lblCityCode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCityOnDomain"
        Me.Text = "Obretro Web Content Manager -City On Domain-"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblLanguage As System.Windows.Forms.Label
    Friend WithEvents lblCityCode As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtLinkDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblLinkDescription As System.Windows.Forms.Label
    Friend WithEvents lblOfficeType As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblWebDomain As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
