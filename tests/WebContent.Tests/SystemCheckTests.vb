Imports System.IO
Imports System.Linq
Imports WebContentLib

' The sign-in's checks of this machine (frmLogin.CheckOS and doDiagnostics) through WebContentSystem,
' which asks ValbeRel's SystemDiagnostic and so the System.Management stand-in. The screen is the
' Xvfb screen of the test command (1280x1024). WebContentSystem itself needs the running services
' (scripts/services.sh start), as frmLogin's does.
Public Class SystemCheckTests

    <Fact>
    Public Sub OSIsSupported()
        Assert.Equal("OS Version: Microsoft Windows XP Professional", New WebContentSystem().CheckOS())
    End Sub

    <Fact>
    Public Sub MemoryPassesUpToThisMachinesAndFailsAbove()
        Dim kb As Decimal = CDec(File.ReadAllLines("/proc/meminfo").First(Function(l) l.StartsWith("MemTotal:")).Split(" "c).Where(Function(w) w <> "")(1))
        Dim mb As Decimal = Math.Ceiling(kb / 1024)
        Dim sys As New WebContentSystem
        Assert.Equal(mb & "MB total memory (Requires 420MB)", sys.CheckMemory(420D))
        sys.CheckMemory(mb)
        Assert.Throws(Of Exception)(Function() sys.CheckMemory(mb + 1))
    End Sub

    <Fact>
    Public Sub DiskSpacePassesBelowAndFailsAboveThisMachines()
        Dim sys As New WebContentSystem
        Assert.EndsWith(" MB available disk space (Requires 200MB free disk space.)", sys.CheckFreeDiskSpace(200D))
        ' More than all fixed disks together hold.
        Dim total As Decimal = DriveInfo.GetDrives().Where(Function(d) d.DriveType = DriveType.Fixed AndAlso d.IsReady).Sum(Function(d) CDec(d.TotalSize)) / 1024 / 1024
        Assert.Throws(Of Exception)(Function() sys.CheckFreeDiskSpace(Math.Ceiling(total) + 1))
    End Sub

    <Fact>
    Public Sub ResolutionOfTheXvfbScreen()
        Dim sys As New WebContentSystem
        Assert.Equal("1280x1024 display detected", sys.CheckResolution(1024, 768))
        sys.CheckResolution(1280, 1024)
        Assert.Throws(Of Exception)(Function() sys.CheckResolution(1281, 768))
        Assert.Throws(Of Exception)(Function() sys.CheckResolution(1024, 1025))
    End Sub

End Class
