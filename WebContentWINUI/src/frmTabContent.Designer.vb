<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTabContent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTabContent))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtTabContentTabName = New System.Windows.Forms.TextBox
        Me.lblTabContentName = New System.Windows.Forms.Label
        Me.laltblTabContentContents = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblLanguage = New System.Windows.Forms.Label
        Me.lblTab = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtTabContent = New System.Windows.Forms.TextBox
        Me.chkContentIncluded = New System.Windows.Forms.CheckBox
        Me.chkShowTabContent = New System.Windows.Forms.CheckBox
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 384)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(660, 20)
        Me.StatusStrip1.TabIndex = 29
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 15)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'txtTabContentTabName
        '
        Me.txtTabContentTabName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTabContentTabName.Location = New System.Drawing.Point(0, 56)
        Me.txtTabContentTabName.Multiline = True
        Me.txtTabContentTabName.Name = "txtTabContentTabName"
        Me.txtTabContentTabName.Size = New System.Drawing.Size(660, 50)
        Me.txtTabContentTabName.TabIndex = 1
        Me.txtTabContentTabName.Text = "txtTabName"
        '
        'lblTabContentName
        '
        Me.lblTabContentName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTabContentName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTabContentName.Location = New System.Drawing.Point(0, 38)
        Me.lblTabContentName.Name = "lblTabContentName"
        Me.lblTabContentName.Size = New System.Drawing.Size(660, 18)
        Me.lblTabContentName.TabIndex = 42
        Me.lblTabContentName.Text = "Tab Name"
        Me.lblTabContentName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'laltblTabContentContents
        '
        Me.laltblTabContentContents.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.laltblTabContentContents.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.laltblTabContentContents.Location = New System.Drawing.Point(0, 96)
        Me.laltblTabContentContents.Name = "laltblTabContentContents"
        Me.laltblTabContentContents.Size = New System.Drawing.Size(660, 18)
        Me.laltblTabContentContents.TabIndex = 47
        Me.laltblTabContentContents.Text = "Content"
        Me.laltblTabContentContents.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(570, 356)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(469, 356)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 25)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(337, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(323, 18)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "Language "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLanguage
        '
        Me.lblLanguage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLanguage.BackColor = System.Drawing.Color.White
        Me.lblLanguage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLanguage.Location = New System.Drawing.Point(337, 18)
        Me.lblLanguage.Name = "lblLanguage"
        Me.lblLanguage.Size = New System.Drawing.Size(323, 20)
        Me.lblLanguage.TabIndex = 60
        Me.lblLanguage.Text = "lblLanguage"
        Me.lblLanguage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTab
        '
        Me.lblTab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTab.BackColor = System.Drawing.Color.White
        Me.lblTab.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTab.Location = New System.Drawing.Point(0, 18)
        Me.lblTab.Name = "lblTab"
        Me.lblTab.Size = New System.Drawing.Size(339, 20)
        Me.lblTab.TabIndex = 57
        Me.lblTab.Text = "lblTab"
        Me.lblTab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(339, 18)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Tab"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTabContent
        '
        Me.txtTabContent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTabContent.Location = New System.Drawing.Point(0, 114)
        Me.txtTabContent.Multiline = True
        Me.txtTabContent.Name = "txtTabContent"
        Me.txtTabContent.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTabContent.Size = New System.Drawing.Size(660, 150)
        Me.txtTabContent.TabIndex = 2
        Me.txtTabContent.Text = "txtTabContent"
        '
        'chkContentIncluded
        '
        Me.chkContentIncluded.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkContentIncluded.AutoSize = True
        Me.chkContentIncluded.Location = New System.Drawing.Point(0, 341)
        Me.chkContentIncluded.Name = "chkContentIncluded"
        Me.chkContentIncluded.Size = New System.Drawing.Size(107, 17)
        Me.chkContentIncluded.TabIndex = 3
        Me.chkContentIncluded.Text = "Content Included"
        Me.chkContentIncluded.UseVisualStyleBackColor = True
        '
        'chkShowTabContent
        '
        Me.chkShowTabContent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkShowTabContent.AutoSize = True
        Me.chkShowTabContent.Location = New System.Drawing.Point(138, 341)
        Me.chkShowTabContent.Name = "chkShowTabContent"
        Me.chkShowTabContent.Size = New System.Drawing.Size(115, 17)
        Me.chkShowTabContent.TabIndex = 62
        Me.chkShowTabContent.Text = "Show Tab Content"
        Me.chkShowTabContent.UseVisualStyleBackColor = True
        '
        'frmTabContent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 404)
        Me.Controls.Add(Me.chkShowTabContent)
        Me.Controls.Add(Me.chkContentIncluded)
        Me.Controls.Add(Me.txtTabContent)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblLanguage)
        Me.Controls.Add(Me.lblTab)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.laltblTabContentContents)
        Me.Controls.Add(Me.txtTabContentTabName)
        Me.Controls.Add(Me.lblTabContentName)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTabContent"
        Me.Text = "Obretro Web Content Manager -Tab Content-"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtTabContentTabName As System.Windows.Forms.TextBox
    Friend WithEvents lblTabContentName As System.Windows.Forms.Label
    Friend WithEvents laltblTabContentContents As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblLanguage As System.Windows.Forms.Label
    Friend WithEvents lblTab As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTabContent As System.Windows.Forms.TextBox
    Friend WithEvents chkContentIncluded As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowTabContent As System.Windows.Forms.CheckBox
End Class
