Imports System.Linq
Imports System.Windows.Forms
Imports WebContentLib
Imports WebContentWINUI

' The editor's jobs (WebContentWINUI) through its own code, against the running services
' (scripts/services.sh start): the sign-in as frmLogin makes it, the main window's menu for a
' security group, and a domain change and a save from the main window.
<Collection("WinForms")>
Public Class EditorTests

    ' The start's state after a sign-in as 'admin' (seed: security group 1), with the user moved to
    ' SecurityGroupID in memory as frmCMSUser would; then the main window as the start opens it.
    Private Shared Function OpenMainWindow(ByVal SecurityGroupID As Integer) As frmMain
        WebContentWINUI.Globals.theSystem = New WebContentSystem
        WebContentWINUI.Globals.CurrentUser = WebContentWINUI.Globals.theSystem.GetCMSUser("admin")
        WebContentWINUI.Globals.CurrentUser.SecurityGroupID = SecurityGroupID
        Dim main As New frmMain
        main.Show()
        Return main
    End Function

    <Fact>
    Public Sub SignInGivesTheCMSUser()
        Dim sys As New WebContentSystem
        Assert.True(sys.Login("admin", "admin"))
        Assert.Equal(1, sys.GetCMSUser("admin").SecurityGroupID)
    End Sub

    <Fact>
    Public Sub SignInFailsForWrongOrBlankPassword()
        Dim sys As New WebContentSystem
        Assert.False(sys.Login("admin", "wrong"))
        Assert.False(sys.Login("admin", ""))
    End Sub

    <Fact>
    Public Sub RestrictedGroupGetsOnlyItsMenus()
        ' Seed group 2 holds the Content and Location menus and their second-level entries.
        Dim main As frmMain = OpenMainWindow(2)
        Try
            Dim names As String() = main.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray()
            Assert.Equal(New String() {"&File", "Content", "Location", "&Window"}, names)
            Dim content As ToolStripMenuItem = CType(main.MenuStrip1.Items(1), ToolStripMenuItem)
            Assert.Equal(10, content.DropDownItems.Count)
            Assert.True(content.DropDownItems.Cast(Of ToolStripItem).First(Function(i) i.Text = "Page Content").Enabled)
        Finally
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub DomainChangeAndSaveFromMainWindow()
        Dim main As frmMain = OpenMainWindow(1)
        Dim name As String = "editor-" & Guid.NewGuid().ToString("N")
        Try
            main.cboWebDomain.SelectedIndex = 1
            Dim sys As WebContentSystem = WebContentWINUI.Globals.theSystem
            Assert.Equal(2, sys.CurrentDomain.DomainCode)
            sys.AddFixedMetaData(sys.CurrentDomain, name, "saved from the main window")
            Assert.True(main.SaveChanges())

            Dim again As New WebContentSystem
            again.CurrentDomain = CType(again.WebDomainList(1), WebDomain)
            Dim view As DataView = again.GetAllFixedMetaData(again.CurrentDomain)
            view.RowFilter &= " AND Name = '" & name & "'"
            Assert.Equal(1, view.Count)
        Finally
            main.Dispose()
        End Try
    End Sub

End Class
