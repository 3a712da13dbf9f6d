''' <summary>
''' Shows the program's name and version (frmLogin's About button).
''' </summary>
Public Class frmAbout

    ''' <summary>
    ''' Every label is filled from the running assembly's attributes when the form loads, so the
    ''' text follows AssemblyInfo.
    ''' </summary>
    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & Application.ProductName
        Me.lblProductName.Text = Application.ProductName
        Me.lblVersion.Text = "Version " & Application.ProductVersion
        Me.lblCompany.Text = Application.CompanyName
    End Sub

    ''' <summary>
    ''' Closing is the only action, since the form edits nothing.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
