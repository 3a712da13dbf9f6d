' The editor's state after its sign-in, for the tests that run against the services
' (scripts/services.sh start): a WebContentSystem signed in as the seeded admin, in Globals.theSystem.
Public Module TestServices

    Public Function SignedInSystem() As WebContentLib.WebContentSystem
        Dim sys As New WebContentLib.WebContentSystem
        Assert.True(sys.Login("admin", "admin"))
        WebContentWINUI.Globals.theSystem = sys
        Return sys
    End Function

End Module
