<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCMSUser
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCMSUser))
        Me.lblUserNameTitle = New System.Windows.Forms.Label
        Me.lblFirstNameTitle = New System.Windows.Forms.Label
        Me.lblLastNameTitle = New System.Windows.Forms.Label
        Me.cboSecurityGroup = New System.Windows.Forms.ComboBox
        Me.lblSecurityGroup = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.chkAccessible = New System.Windows.Forms.CheckBox
        Me.lblUserName = New System.Windows.Forms.Label
        Me.lblLastName = New System.Windows.Forms.Label
        Me.lblFirstName = New System.Windows.Forms.Label
        Me.lblUserOnDomain = New System.Windows.Forms.Label
        Me.dgUserOnDomain = New System.Windows.Forms.DataGridView
        Me.DomainCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.URL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Accessible = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.bsUserOnDomain = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.btnSearch = New System.Windows.Forms.Button
        CType(Me.dgUserOnDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsUserOnDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUserNameTitle
        '
        Me.lblUserNameTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUserNameTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUserNameTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblUserNameTitle.Name = "lblUserNameTitle"
        Me.lblUserNameTitle.Size = New System.Drawing.Size(436, 18)
        Me.lblUserNameTitle.TabIndex = 57
        Me.lblUserNameTitle.Text = "User Name"
        '
        'lblFirstNameTitle
        '
        Me.lblFirstNameTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstNameTitle.Location = New System.Drawing.Point(0, 38)
        Me.lblFirstNameTitle.Name = "lblFirstNameTitle"
        Me.lblFirstNameTitle.Size = New System.Drawing.Size(218, 18)
        Me.lblFirstNameTitle.TabIndex = 59
        Me.lblFirstNameTitle.Text = "First Name"
        '
        'lblLastNameTitle
        '
        Me.lblLastNameTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLastNameTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLastNameTitle.Location = New System.Drawing.Point(218, 38)
        Me.lblLastNameTitle.Name = "lblLastNameTitle"
        Me.lblLastNameTitle.Size = New System.Drawing.Size(218, 18)
        Me.lblLastNameTitle.TabIndex = 61
        Me.lblLastNameTitle.Text = "Last Name"
        '
        'cboSecurityGroup
        '
        Me.cboSecurityGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboSecurityGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSecurityGroup.FormattingEnabled = True
        Me.cboSecurityGroup.Location = New System.Drawing.Point(0, 94)
        Me.cboSecurityGroup.Name = "cboSecurityGroup"
        Me.cboSecurityGroup.Size = New System.Drawing.Size(436, 21)
        Me.cboSecurityGroup.TabIndex = 63
        '
        'lblSecurityGroup
        '
        Me.lblSecurityGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSecurityGroup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSecurityGroup.Location = New System.Drawing.Point(0, 76)
        Me.lblSecurityGroup.Name = "lblSecurityGroup"
        Me.lblSecurityGroup.Size = New System.Drawing.Size(436, 18)
        Me.lblSecurityGroup.TabIndex = 64
        Me.lblSecurityGroup.Text = "Secruity Group"
        Me.lblSecurityGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(342, 601)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 26)
        Me.btnCancel.TabIndex = 66
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(238, 601)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(95, 26)
        Me.btnOK.TabIndex = 65
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'chkAccessible
        '
        Me.chkAccessible.AutoSize = True
        Me.chkAccessible.Location = New System.Drawing.Point(0, 121)
        Me.chkAccessible.Name = "chkAccessible"
        Me.chkAccessible.Size = New System.Drawing.Size(115, 17)
        Me.chkAccessible.TabIndex = 67
        Me.chkAccessible.Text = "Accessible to CMS"
        Me.chkAccessible.UseVisualStyleBackColor = True
        '
        'lblUserName
        '
        Me.lblUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUserName.BackColor = System.Drawing.Color.White
        Me.lblUserName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUserName.Location = New System.Drawing.Point(0, 18)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(363, 20)
        Me.lblUserName.TabIndex = 68
        Me.lblUserName.Text = "First Name"
        '
        'lblLastName
        '
        Me.lblLastName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLastName.BackColor = System.Drawing.Color.White
        Me.lblLastName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLastName.Location = New System.Drawing.Point(218, 56)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(218, 20)
        Me.lblLastName.TabIndex = 70
        Me.lblLastName.Text = "First Name"
        '
        'lblFirstName
        '
        Me.lblFirstName.BackColor = System.Drawing.Color.White
        Me.lblFirstName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFirstName.Location = New System.Drawing.Point(0, 56)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(218, 20)
        Me.lblFirstName.TabIndex = 69
        Me.lblFirstName.Text = "First Name"
        '
        'lblUserOnDomain
        '
        Me.lblUserOnDomain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUserOnDomain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblUserOnDomain.Location = New System.Drawing.Point(0, 150)
        Me.lblUserOnDomain.Name = "lblUserOnDomain"
        Me.lblUserOnDomain.Size = New System.Drawing.Size(437, 22)
        Me.lblUserOnDomain.TabIndex = 91
        Me.lblUserOnDomain.Text = "User On Domain"
        Me.lblUserOnDomain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgUserOnDomain
        '
        Me.dgUserOnDomain.AllowUserToAddRows = False
        Me.dgUserOnDomain.AllowUserToDeleteRows = False
        Me.dgUserOnDomain.AllowUserToResizeColumns = False
        Me.dgUserOnDomain.AllowUserToResizeRows = False
        Me.dgUserOnDomain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgUserOnDomain.AutoGenerateColumns = False
        Me.dgUserOnDomain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgUserOnDomain.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DomainCode, Me.URL, Me.Accessible})
        Me.dgUserOnDomain.DataSource = Me.bsUserOnDomain
        Me.dgUserOnDomain.Location = New System.Drawing.Point(0, 172)
        Me.dgUserOnDomain.MultiSelect = False
        Me.dgUserOnDomain.Name = "dgUserOnDomain"
        Me.dgUserOnDomain.Size = New System.Drawing.Size(437, 409)
        Me.dgUserOnDomain.TabIndex = 90
        '
        'DomainCode
        '
        Me.DomainCode.DataPropertyName = "DomainCode"
        Me.DomainCode.HeaderText = "Domain Code"
        Me.DomainCode.Name = "DomainCode"
        Me.DomainCode.ReadOnly = True
        '
        'URL
        '
        Me.URL.DataPropertyName = "URL"
        Me.URL.HeaderText = "URL"
        Me.URL.Name = "URL"
        Me.URL.ReadOnly = True
        Me.URL.Width = 200
        '
        'Accessible
        '
        Me.Accessible.DataPropertyName = "Accessible"
        Me.Accessible.FalseValue = "False"
        Me.Accessible.HeaderText = "Accessible"
        Me.Accessible.Name = "Accessible"
        Me.Accessible.TrueValue = "True"
        Me.Accessible.Width = 75
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 630)
        Me.StatusStrip1.MaximumSize = New System.Drawing.Size(0, 20)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(437, 20)
        Me.StatusStrip1.TabIndex = 92
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 15)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(362, 18)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 20)
        Me.btnSearch.TabIndex = 93
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'frmCMSUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 650)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblUserOnDomain)
        Me.Controls.Add(Me.dgUserOnDomain)
        Me.Controls.Add(Me.lblLastName)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.chkAccessible)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.cboSecurityGroup)
        Me.Controls.Add(Me.lblSecurityGroup)
        Me.Controls.Add(Me.lblLastNameTitle)
        Me.Controls.Add(Me.lblFirstNameTitle)
        Me.Controls.Add(Me.lblUserNameTitle)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCMSUser"
        Me.Text = "Obretro Web Content Manager -User-"
        CType(Me.dgUserOnDomain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsUserOnDomain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblUserNameTitle As System.Windows.Forms.Label
    Friend WithEvents lblFirstNameTitle As System.Windows.Forms.Label
    Friend WithEvents lblLastNameTitle As System.Windows.Forms.Label
    Friend WithEvents cboSecurityGroup As System.Windows.Forms.ComboBox
    Friend WithEvents lblSecurityGroup As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents chkAccessible As System.Windows.Forms.CheckBox
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents lblUserOnDomain As System.Windows.Forms.Label
    Friend WithEvents dgUserOnDomain As System.Windows.Forms.DataGridView
    Friend WithEvents DomainCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents URL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Accessible As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents bsUserOnDomain As System.Windows.Forms.BindingSource
    Friend WithEvents btnSearch As System.Windows.Forms.Button
End Class
