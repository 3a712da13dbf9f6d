' Stand-in for Windows' WMI (System.Management) on this machine. Mono's System.Management throws
' NotImplementedException from ManagementObjectSearcher.Get(), so ValbeRel builds against this
' assembly instead. It answers only what ValbeRel.Utils.SystemDiagnostic queries:
' Win32_OperatingSystem, Win32_ComputerSystem, Win32_LogicalDisk, Win32_Processor and Win32_BIOS.
' The figures are this machine's (memory from /proc/meminfo, disks from DriveInfo, computer,
' domain and user names from Environment, processor from /proc/cpuinfo, BIOS and maker from
' /sys/class/dmi/id where present). The operating system is reported as the Windows XP
' Professional SP3 host the CMS supports.

Namespace System.Management

    ''' <summary>
    ''' Query text is matched by one regular expression and answered from the Win32 module's
    ''' instances, so only a FROM class with one optional equality WHERE is understood, unlike
    ''' System.Management, which passes full WQL to WMI.
    ''' </summary>
    Public Class ObjectQuery
        Private _QueryString As String

        Public Sub New(ByVal query As String)
            _QueryString = query
        End Sub

        Public ReadOnly Property QueryString() As String
            Get
                Return _QueryString
            End Get
        End Property
    End Class

    Public Class ManagementObjectSearcher
        Private _Query As ObjectQuery

        Public Sub New(ByVal queryString As String)
            Me.New(New ObjectQuery(queryString))
        End Sub

        Public Sub New(ByVal query As ObjectQuery)
            _Query = query
        End Sub

        ' Understands "SELECT ... FROM <class> [WHERE <property>=<value>]".
        Public Function [Get]() As ManagementObjectCollection
            Dim m As Match = Regex.Match(_Query.QueryString, _
                "\bfrom\s+(\w+)(?:\s+where\s+(\w+)\s*=\s*'?([^']*?)'?\s*)?$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New ArgumentException("Invalid query: " & _Query.QueryString)
            Dim found As New List(Of ManagementObject)
            For Each mo As ManagementObject In Win32.Instances(m.Groups(1).Value)
                If Not m.Groups(2).Success OrElse String.Equals(Convert.ToString(mo(m.Groups(2).Value)), _
                        m.Groups(3).Value, StringComparison.OrdinalIgnoreCase) Then
                    found.Add(mo)
                End If
            Next
            Return New ManagementObjectCollection(found)
        End Function
    End Class

    ''' <summary>
    ''' This collection is only enumerable, while the library's collection also has Count and CopyTo
    ''' and is disposable.
    ''' </summary>
    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private _Items As List(Of ManagementObject)

        Friend Sub New(ByVal items As List(Of ManagementObject))
            _Items = items
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _Items.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        Private _Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public Property Item(ByVal propertyName As String) As Object
            Get
                ' A property this stub did not set throws ArgumentException, where
                ' System.Management throws ManagementException with a not-found code.
                If Not _Properties.ContainsKey(propertyName) Then
                    Throw New ArgumentException("Not found: " & propertyName)
                End If
                Return _Properties(propertyName)
            End Get
            Set(ByVal value As Object)
                _Properties(propertyName) = value
            End Set
        End Property
    End Class

    ' The Win32 classes, filled from this machine.
    Friend Module Win32

        Friend Function Instances(ByVal className As String) As List(Of ManagementObject)
            Dim list As New List(Of ManagementObject)
            Dim mo As ManagementObject
            Select Case className.ToLowerInvariant()
                Case "win32_operatingsystem"
                    Dim mem As Dictionary(Of String, ULong) = MemInfo()
                    mo = New ManagementObject()
                    mo("Name") = "Microsoft Windows XP Professional|C:\WINDOWS|\Device\Harddisk0\Partition1"
                    mo("Version") = "5.1.2600"
                    mo("CSDVersion") = "Service Pack 3"
                    mo("CSName") = Environment.MachineName.ToUpperInvariant()
                    mo("WindowsDirectory") = "C:\WINDOWS"
                    mo("FreePhysicalMemory") = mem("MemAvailable")
                    mo("TotalVirtualMemorySize") = mem("MemTotal") + mem("SwapTotal")
                    mo("FreeVirtualMemory") = mem("MemAvailable") + mem("SwapFree")
                    list.Add(mo)
                Case "win32_computersystem"
                    mo = New ManagementObject()
                    mo("Manufacturer") = Dmi("sys_vendor")
                    mo("Model") = Dmi("product_name")
                    mo("SystemType") = "X86-based PC"
                    mo("TotalPhysicalMemory") = MemInfo()("MemTotal") * 1024UL
                    mo("UserName") = Environment.UserDomainName & "\" & Environment.UserName
                    mo("Domain") = Environment.UserDomainName
                    list.Add(mo)
                Case "win32_logicaldisk"
                    For Each d As DriveInfo In DriveInfo.GetDrives()
                        mo = New ManagementObject()
                        mo("DriveType") = CInt(d.DriveType)
                        mo("FreeSpace") = Nothing
                        mo("Size") = Nothing
                        If d.IsReady Then
                            mo("FreeSpace") = CULng(d.TotalFreeSpace)
                            mo("Size") = CULng(d.TotalSize)
                        End If
                        list.Add(mo)
                    Next
                Case "win32_processor"
                    For Each line As String In File.ReadAllLines("/proc/cpuinfo")
                        If line.StartsWith("model name") Then
                            mo = New ManagementObject()
                            mo("Name") = line.Substring(line.IndexOf(":"c) + 1).Trim()
                            list.Add(mo)
                        End If
                    Next
                Case "win32_bios"
                    Dim versions As New List(Of String)
                    For Each f As String In New String() {"bios_vendor", "bios_version"}
                        If Dmi(f) <> String.Empty Then versions.Add(Dmi(f))
                    Next
                    mo = New ManagementObject()
                    mo("BIOSVersion") = versions.ToArray()
                    list.Add(mo)
                Case Else
                    Throw New NotSupportedException("Invalid class " & className)
            End Select
            Return list
        End Function

        ' /proc/meminfo figures in kilobytes, as WMI reports memory.
        Private Function MemInfo() As Dictionary(Of String, ULong)
            Dim mem As New Dictionary(Of String, ULong)
            For Each line As String In File.ReadAllLines("/proc/meminfo")
                Dim m As Match = Regex.Match(line, "^(\w+):\s+(\d+)")
                If m.Success Then mem(m.Groups(1).Value) = ULong.Parse(m.Groups(2).Value)
            Next
            Return mem
        End Function

        Private Function Dmi(ByVal name As String) As String
            Dim path As String = "/sys/class/dmi/id/" & name
            If File.Exists(path) Then Return File.ReadAllText(path).Trim()
            Return String.Empty
        End Function
    End Module

End Namespace
