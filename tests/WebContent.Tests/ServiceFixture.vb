Imports System.Windows.Forms

' What the tests that run against the services (scripts/services.sh start) share.
Public Module TestServices

    ' The editor's state after its sign-in: a WebContentSystem signed in as the seeded admin, in Globals.theSystem.
    Public Function SignedInSystem() As WebContentLib.WebContentSystem
        Dim sys As New WebContentLib.WebContentSystem
        Assert.True(sys.Login("admin", "admin"))
        WebContentWINUI.Globals.theSystem = sys
        Return sys
    End Function

    Public Function Unique(ByVal prefix As String) As String
        Return prefix & "-" & Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    ' The one row of the view with the given text in the given column (within its own filter).
    Public Function Find(ByVal view As DataView, ByVal column As String, ByVal text As Object) As DataRowView
        view.RowFilter = If(view.RowFilter = "", "", "(" & view.RowFilter & ") AND ") & column & " = '" & CStr(text) & "'"
        Assert.Equal(1, view.Count)
        Return view(0)
    End Function

    ' OK on an accepted entry: the window writes it and closes itself.
    Public Sub Accept(ByVal f As Form, ByVal ok As Button)
        ok.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    ' A rejected entry leaves the window open with the reason in its status bar.
    Public Sub AssertRejected(ByVal f As Form, ByVal status As ToolStripStatusLabel, ByVal message As String)
        Assert.False(f.IsDisposed)
        Assert.Equal(message, status.Text)
        f.Dispose()
    End Sub

End Module
