' Gathers hardware and operating-system details through WMI queries and exposes them as read-only
' properties, plus checks that compare the machine against minimum requirements. The constructor
' runs the operating-system, computer-system and fixed-disk queries up front, while BIOS and
' processor data are queried only when their properties are first read. Each loader caches its
' results in string fields and reuses one shared management-object field as its loop variable. The
' Check functions return a descriptive message on success and throw an exception describing the
' shortfall otherwise.
Option Strict On
Option Explicit On 

Namespace Utils
	Public Class SystemDiagnostic
		''' <summary>
		''' Searchers are kept after a query; SystemType and the processor properties test them to
		''' decide whether their query has already run.
		''' </summary>
		Private objOS As Management.ManagementObjectSearcher
		Private objCS As Management.ManagementObjectSearcher
		Private objBIOS As Management.ManagementObjectSearcher
		Private objProc As Management.ManagementObjectSearcher
		Private objMgmt As Management.ManagementObject
		Private _BIOSName As String
		Private _LogOnUser As String
		Private _Manufacturer As String
		Private _Model As String
		''' <summary>
		''' Numbers are held as text in differing units: physical memory and disk sizes are stored
		''' in MB, while free and virtual memory stay in KB as WMI reports them.
		''' </summary>
		Private _TotalPhysicalMemory As String
		Private _SystemType As String
		Private _ComputerName As String
		Private _DomainName As String
		Private _AvailablePhysicalMemory As String
		Private _AvailableFreeVirtualMemory As String
		Private _OSName As String
		Private _OSProductName As String
		Private _OSVersion As String
		Private _PatitionInfo As String
		Private _ServicePack As String
		Private _TotalVirtualMemory As String
		Private _WindowsDir As String
		Private _ProcFamilyName As String
		Private _ProcName As String
		Private _TotalFreeDiskSpace As String
		Private _TotalDiskSpace As String

		Public ReadOnly Property BIOSName() As String
			Get
				' A null field means the BIOS query has not run; the first read fills it and later
				' reads return the cached text.
				If _BIOSName Is Nothing Then LoadWin32_BIOS()
				Try
					BIOSName = _BIOSName
				Catch ex As Exception
					BIOSName = "Unknown"
				End Try
			End Get
		End Property

		Public ReadOnly Property LogOnUser() As String
			Get
				' LogOnUser, Manufacturer, Model and TotalPhysicalMemory query
				' Win32_ComputerSystem again only if their field is still null after construction.
				If _LogOnUser Is Nothing Then LoadComputerSystem()
				LogOnUser = _LogOnUser
			End Get
		End Property

		Public ReadOnly Property Manufacturer() As String
			Get
				If _Manufacturer Is Nothing Then LoadComputerSystem()
				Manufacturer = _Manufacturer
			End Get
		End Property

		Public ReadOnly Property Model() As String
			Get
				If _Model Is Nothing Then LoadComputerSystem()
				Model = _Model
			End Get
		End Property

		Public ReadOnly Property TotalPhysicalMemory() As Integer
			Get
				If _TotalPhysicalMemory Is Nothing Then LoadComputerSystem()
				' The field already holds whole megabytes, so CInt only parses the text, e.g.
				' "8192" becomes 8192.
				TotalPhysicalMemory = CInt(_TotalPhysicalMemory)
			End Get
		End Property

		Public ReadOnly Property SystemType() As String
			Get
				If objCS Is Nothing Then LoadComputerSystem()
				SystemType = _SystemType
			End Get
		End Property

		Public ReadOnly Property DefaultLanguageName() As String
			Get
				' Language, time zone, locale and resolution are read live on every call rather
				' than cached.
				DefaultLanguageName = Globalization.CultureInfo.CurrentCulture.DisplayName
			End Get
		End Property

		Public ReadOnly Property TimeZoneName() As String
			Get
				TimeZoneName = TimeZone.CurrentTimeZone.StandardName()
			End Get
		End Property

		Public ReadOnly Property LocaleName() As String
			Get
				LocaleName = Globalization.RegionInfo.CurrentRegion.DisplayName
			End Get
		End Property

		Public ReadOnly Property ResolusionSize() As String
			Get
				' Uses an upper-case X, e.g. "1920X1080", unlike the lower-case form returned by
				' CheckResolution.
				ResolusionSize = CStr(Windows.Forms.Screen.PrimaryScreen.Bounds.Width) & _
				"X" & CStr(Windows.Forms.Screen.PrimaryScreen.Bounds.Height)
			End Get
		End Property

		Public ReadOnly Property ComputerName() As String
			Get
				' Getters without a load check return whatever the constructor's loaders stored
				' and never query again.
				ComputerName = _ComputerName
			End Get
		End Property

		Public ReadOnly Property DomainName() As String
			Get
				DomainName = _DomainName
			End Get
		End Property

		Public ReadOnly Property AvailablePhysicalMemory() As String
			Get
				' FreePhysicalMemory is in kilobytes, so dividing by 1024 and rounding up gives
				' MB: 1500 KB gives 1.46, returned as "2". Val reads the leading number and yields
				' 0 for a null or non-numeric field.
				AvailablePhysicalMemory = CStr(Math.Ceiling(Val(_AvailablePhysicalMemory) / 1024))
			End Get
		End Property

		Public ReadOnly Property AvailbleVirtualMemory() As String
			Get
				AvailbleVirtualMemory = CStr(Math.Ceiling(Val(_AvailableFreeVirtualMemory) / 1024))
			End Get
		End Property

		Public ReadOnly Property OsName() As String
			Get
				OsName = _OSName
			End Get
		End Property

		Public ReadOnly Property OsProductName() As String
			Get
				OsProductName = _OSName
			End Get
		End Property

		Public ReadOnly Property OSVersion() As String
			Get
				OSVersion = _OSVersion
			End Get
		End Property

		Public ReadOnly Property PatitionInfo() As String
			Get
				PatitionInfo = _PatitionInfo
			End Get
		End Property

		Public ReadOnly Property ServicePack() As String
			Get
				' CSDVersion is null when no service pack is installed; CStr keeps that null and
				' this getter turns it into an empty string.
				If _ServicePack Is Nothing Then
					ServicePack = String.Empty
				Else
					ServicePack = _ServicePack
				End If
			End Get
		End Property

		Public ReadOnly Property TotalVirtualMemory() As Integer
			Get
				' Rounds down where the free-memory properties round up, e.g. 3000 KB gives 2.93
				' and returns 2.
				TotalVirtualMemory = CInt(Math.Floor(CDbl(_TotalVirtualMemory) / 1024))
			End Get
		End Property

		Public ReadOnly Property WindowsDirectory() As String
			Get
				WindowsDirectory = _WindowsDir
			End Get
		End Property

		Public ReadOnly Property ProcessorFamilyName() As String
			Get
				' Tests the searcher rather than a field, so the processor query runs at most once
				' even if it leaves a field null.
				If objProc Is Nothing Then LoadWin32_Processor()
				ProcessorFamilyName = _ProcFamilyName
			End Get
		End Property

		Public ReadOnly Property ProcessorName() As String
			Get
				If objProc Is Nothing Then LoadWin32_Processor()
				ProcessorName = _ProcName
			End Get
		End Property

		Public ReadOnly Property TotalFreeDiskSpace() As String
			Get
				TotalFreeDiskSpace = _TotalFreeDiskSpace
			End Get
		End Property

		Public ReadOnly Property TotalDiskSpace() As String
			Get
				TotalDiskSpace = _TotalDiskSpace
			End Get
		End Property

		'====================================
		'§  Constructor
		'====================================
		Public Sub New()
			' These three loaders fill the fields that the getters without a load check return;
			' BIOS and processor data are left for their properties to load on demand.
			Me.LoadOperatingSystem()
			Me.LoadComputerSystem()
			Me.LoadSystemLocalDisk()
		End Sub

#Region "Load latest information from Win32 Api"

#Region "Load Windows Processor"

		'====================================
		'§  Load Win32_Processor information
		'====================================

		Private Sub LoadWin32_Processor()
			objProc = New Management.ManagementObjectSearcher("SELECT * FROM Win32_Processor")
			' With several processors each iteration overwrites the name, so the last one returned
			' is kept; LTrim removes any leading spaces.
			For Each objMgmt In objProc.Get()
				_ProcName = LTrim(CType(objMgmt.Item("Name"), String))
			Next
		End Sub

#End Region

#Region "Load Windows BIOS from Win32 API"

		'=================================
		'§  Load Win32_Bios information
		'=================================

		Private Sub LoadWin32_BIOS()
			objBIOS = New Management.ManagementObjectSearcher("SELECT * FROM Win32_BIOS")
			For Each objMgmt In objBIOS.Get()
				' BIOSVersion is a string array; each entry is appended after a space, starting
				' from null, so versions A and B give " A B" with a leading space.
				For Each strBIOSVer As String In CType(objMgmt.Item("BIOSVersion"), String())
					_BIOSName &= " " & strBIOSVer
				Next
			Next
		End Sub

#End Region

#Region "Load Information from Win32_ComputerSystem"

		'=================================
		'§  Load Win32_ComputerSystem 
		'    Information
		'=================================

		Private Sub LoadComputerSystem()

			objCS = New Management.ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
			For Each objMgmt In objCS.Get()
				_Manufacturer = objMgmt.Item("manufacturer").ToString
				_Model = objMgmt.Item("model").ToString
				_SystemType = objMgmt.Item("systemtype").ToString
				' Bytes are converted to MB and rounded up: 8589934592 bytes gives 8192, stored as
				' "8192".
				_TotalPhysicalMemory = CStr(Math.Ceiling(CDec(objMgmt.Item("totalphysicalmemory").ToString) / 1024 / 1024))
				' The other fields call ToString and need a value present; Convert.ToString turns
				' a missing user name into an empty string instead of throwing.
				_LogOnUser = Convert.ToString(objMgmt.Item("Username"))
				_DomainName = objMgmt.Item("Domain").ToString
			Next

		End Sub

#End Region

#Region "Load Win32_OperatingSystem"

		'=============================
		'§  Load Win32_OperatingSystem
		'    Information
		'=============================

		Private Sub LoadOperatingSystem()
			Dim Li() As String
			objOS = New Management.ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
			For Each objMgmt In objOS.Get()
				' The name property has the form product|Windows directory|boot partition device,
				' so index 0 is the product name and index 2 the partition.
				Li = Split(objMgmt.Item("name").ToString, "|")
				_OSName = Li(0)
				_PatitionInfo = Li(2)
				_OSVersion = objMgmt.Item("version").ToString
				_ServicePack = CStr(objMgmt.Item("CSDVersion"))
				_ComputerName = objMgmt.Item("csname").ToString
				_WindowsDir = objMgmt.Item("windowsdirectory").ToString
				' These memory values come in kilobytes and are stored unconverted; the properties
				' divide them later.
				_AvailablePhysicalMemory = objMgmt.Item("FreePhysicalMemory").ToString
				_TotalVirtualMemory = objMgmt.Item("TotalVirtualMemorySize").ToString
				_AvailableFreeVirtualMemory = objMgmt.Item("FreeVirtualMemory").ToString
			Next
		End Sub

#End Region

#End Region

#Region "Load Disks Function"

		Private Sub LoadSystemLocalDisk()
			' DriveType 3 restricts the query to local fixed disks.
			Dim objMoq As Management.ObjectQuery = _
			New Management.ObjectQuery( _
				"select FreeSpace,Size from Win32_LogicalDisk where DriveType=3")
			Dim objMos As New Management.ManagementObjectSearcher(objMoq)
			Dim objMoc As Management.ManagementObjectCollection = objMos.Get()
			Dim objMo As Management.ManagementObject

			' Each disk overwrites both fields, so only the sizes of the last disk enumerated
			' remain, in MB rounded up; e.g. 1073741825 bytes gives "1025".
			For Each objMo In objMoc
				_TotalFreeDiskSpace = CStr(Math.Ceiling(CDbl(objMo("FreeSpace").ToString) / 1024 / 1024))
				_TotalDiskSpace = CStr(Math.Ceiling(CDbl(objMo("Size").ToString) / 1024 / 1024))
			Next
		End Sub

#End Region

#Region "CheckProcedureType"

		'=================================
		'§  Function to check Internet
		'    Connection
		'=================================

		Public Function CheckInternetConnection(ByVal TargetSiteURL As String) As String
			Try

				Dim l_URL As String = TargetSiteURL
				Dim myWebReq As Net.WebRequest
				Dim myWebResp As Net.WebResponse

				' Any failure, including a malformed address rejected by the Uri constructor,
				' lands in the catch; a successful response is closed at once to release the
				' connection.
				myWebReq = Net.WebRequest.Create(New Uri(l_URL))
				myWebResp = myWebReq.GetResponse
				myWebResp.Close()
				Return "Internet Connection has been found-"

			Catch ex As Exception
				' Rethrows as a WebException with ConnectFailure status, carrying only the
				' original message text plus support advice; the original exception is not
				' attached as the inner exception.
				Throw New Net.WebException(ex.Message & vbCrLf & "Please contact your local support team.", Net.WebExceptionStatus.ConnectFailure)
			End Try

		End Function

#End Region

#Region "Check Screen Resolution"

		'==================================================
		'§  Function CheckResolution
		'    default VGA resolution is 640x480
		'==================================================

		Public Function CheckResolution(ByVal Width As Integer, ByVal Height As Integer) As String

			' Fails if either dimension is below the minimum; equal sizes pass. With a 1024x768
			' screen and 800x600 required it returns "1024x768 display detected".
			If System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width < Width Or _
			 System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height < Height Then
				Throw New Exception(Windows.Forms.Screen.PrimaryScreen.Bounds.Width & " x " & _
					Windows.Forms.Screen.PrimaryScreen.Bounds.Height _
					& " display detected, O.T.I.I.S requires at least " & Width & " x " & _
					Height & " resolution")
			Else
				Return CStr(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) & "x" & _
				CStr(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) & " display detected"
			End If
		End Function

#End Region

#Region "Check system Memory"

		'================================================
		'§ Function CheckMemory
		'   This function check the hardware system memory
		'================================================

		Public Function CheckMemory(ByVal RequiredMB As Decimal) As String

			' TotalPhysicalMemory is already whole MB, so Ceiling leaves it unchanged; a value
			' equal to RequiredMB passes, e.g. 4096 against 512 returns "4096MB total memory
			' (Requires 512MB)".
			If Math.Ceiling(CDec(TotalPhysicalMemory)) < RequiredMB Then
				Throw New Exception(Math.Ceiling(CDec(TotalPhysicalMemory)) & "MB total memory (MELDATIX requires at least " & RequiredMB & "MB physical memory)")
			Else
				Return Math.Ceiling(CDec(TotalPhysicalMemory)) & _
				"MB total memory (Requires " & RequiredMB & "MB)"
			End If
		End Function

#End Region

#Region "Check Disk Space"

		'================================================
		'§ Function CheckFreeDiskSpace
		'   this function check the computer harddrive
		'================================================

		Public Function CheckFreeDiskSpace(ByVal RequiredSpace As Decimal) As String
			' Compares against the free space of the last fixed disk the loader enumerated, in MB;
			' e.g. "1025" against 2048 throws.
			If CDec(TotalFreeDiskSpace) < RequiredSpace Then
				Throw New Exception(TotalFreeDiskSpace & " MB available disk space, MELDATIX requires at least " & _
									RequiredSpace & "MB free disk space.")
			Else
				Return TotalFreeDiskSpace & _
				" MB available disk space (Requires " & RequiredSpace & "MB free disk space.)"
			End If
		End Function


#End Region

	End Class

End Namespace
