<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModule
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmModule))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.dgModuleOnDomain = New System.Windows.Forms.DataGridView()
        Me.DomainCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.URL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Included = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.bsModuleOnDomain = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblModuleOnDomain = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblModuleID = New System.Windows.Forms.Label()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.dgModuleOnDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsModuleOnDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(352, 388)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(180, 25)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(166, 388)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(180, 25)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtName
        '
        Me.txtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.Location = New System.Drawing.Point(135, 18)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(397, 20)
        Me.txtName.TabIndex = 1
        Me.txtName.Text = "txtName"
        '
        'txtDescription
        '
        Me.txtDescription.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescription.Location = New System.Drawing.Point(0, 56)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(533, 35)
        Me.txtDescription.TabIndex = 2
        Me.txtDescription.Text = "txtDescription"
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(0, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(533, 18)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(135, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(397, 18)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Module Name"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 416)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(532, 20)
        Me.StatusStrip1.TabIndex = 38
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 15)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'dgModuleOnDomain
        '
        Me.dgModuleOnDomain.AllowUserToAddRows = False
        Me.dgModuleOnDomain.AllowUserToDeleteRows = False
        Me.dgModuleOnDomain.AllowUserToResizeColumns = False
        Me.dgModuleOnDomain.AllowUserToResizeRows = False
        Me.dgModuleOnDomain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgModuleOnDomain.AutoGenerateColumns = False
        Me.dgModuleOnDomain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgModuleOnDomain.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DomainCode, Me.URL, Me.Included})
        Me.dgModuleOnDomain.DataSource = Me.bsModuleOnDomain
        Me.dgModuleOnDomain.Location = New System.Drawing.Point(0, 109)
        Me.dgModuleOnDomain.MultiSelect = False
        Me.dgModuleOnDomain.Name = "dgModuleOnDomain"
        Me.dgModuleOnDomain.Size = New System.Drawing.Size(533, 272)
        Me.dgModuleOnDomain.TabIndex = 88
        '
        'DomainCode
        '
        Me.DomainCode.DataPropertyName = "DomainCode"
        Me.DomainCode.HeaderText = "Domain Code"
        Me.DomainCode.Name = "DomainCode"
        Me.DomainCode.ReadOnly = True
        Me.DomainCode.Width = 150
        '
        'URL
        '
        Me.URL.DataPropertyName = "URL"
        Me.URL.HeaderText = "URL"
        Me.URL.Name = "URL"
        Me.URL.ReadOnly = True
        Me.URL.Width = 200
        '
        'Included
        '
        Me.Included.DataPropertyName = "Included"
        Me.Included.FalseValue = "False"
        Me.Included.HeaderText = "Included"
        Me.Included.Name = "Included"
        Me.Included.TrueValue = "True"
        '
        'lblModuleOnDomain
        '
        Me.lblModuleOnDomain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblModuleOnDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblModuleOnDomain.Location = New System.Drawing.Point(0, 91)
        Me.lblModuleOnDomain.Name = "lblModuleOnDomain"
        Me.lblModuleOnDomain.Size = New System.Drawing.Size(532, 18)
        Me.lblModuleOnDomain.TabIndex = 89
        Me.lblModuleOnDomain.Text = "Module On Domain"
        Me.lblModuleOnDomain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 18)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "Module ID"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblModuleID
        '
        Me.lblModuleID.BackColor = System.Drawing.Color.White
        Me.lblModuleID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblModuleID.Location = New System.Drawing.Point(0, 18)
        Me.lblModuleID.Name = "lblModuleID"
        Me.lblModuleID.Size = New System.Drawing.Size(135, 20)
        Me.lblModuleID.TabIndex = 91
        Me.lblModuleID.Text = "Module ID"
        Me.lblModuleID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmModule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(532, 436)
        Me.Controls.Add(Me.lblModuleID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblModuleOnDomain)
        Me.Controls.Add(Me.dgModuleOnDomain)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmModule"
        Me.Text = "Obretro Web Content Manager -Module Details-"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.dgModuleOnDomain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsModuleOnDomain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dgModuleOnDomain As System.Windows.Forms.DataGridView
    Friend WithEvents bsModuleOnDomain As System.Windows.Forms.BindingSource
    Friend WithEvents lblModuleOnDomain As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblModuleID As System.Windows.Forms.Label
    Friend WithEvents DomainCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents URL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Included As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
