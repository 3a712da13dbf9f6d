#Region "Imports"
Imports System.Configuration
Imports System.IO
Imports System.Xml
Imports ValbeRel.Logger

#End Region

Namespace Log
''' <summary>
''' Builds per-user folders under USERPROFILE and keeps the last login username in an XML file
''' there. It also appends error and debug text to a dated log file under My
''' Documents\&lt;AppName&gt;.
''' </summary>
Public Class UserProfile

#Region "Private Members"

#Region "Profile Constants"
    Private Const MY_DOCUMENT_PATH As String = "\My Documents\"
    ''' <summary>
    ''' Appended directly to the USERPROFILE value, so the leading backslash is the separator
    ''' between them.
    ''' </summary>
    Private Const PROFILE_APPDATA_PATH = "\Application Data\Obretro"

    Private Const PROFILEDIR = "\PROFILE\"
    Private _AppName As String
#End Region

#Region "Login Info Constants"
    Private Const LOGININFOFILENAME = "LoginInfo.xml"

    Private Const tbl_UserInfo = "tbl_UserInfo"
    Private Const col_LastUsername = "LastUsername"
    Private Const col_LastLoginSiteID = "LastLoginSiteID"
#End Region

#Region "Log Constants"
    Private _LogFileName As String
    Private _IsDebugOn As Boolean
    Private _LogWriter As Logger.Log
#End Region
#End Region

#Region "Public properties"

    Private ReadOnly Property MyAppName() As String
        Get
            Return _AppName
        End Get
    End Property

    Private ReadOnly Property UserProfileDir() As String
        Get
            Return Environment.GetEnvironmentVariable("USERPROFILE")
        End Get
    End Property

    Public Property LastLoginUsername() As String
        Get
            Try
                ' Any failure returns an empty string, such as a missing table, no row, or an
                ' unreadable file. Because GetLogInInfoXML seeds a missing file, the first read
                ' returns "obretro".
                Return GetLogInInfoXML().Tables(tbl_UserInfo).Rows(0).Item(col_LastUsername)
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
        Set(ByVal value As String)
            ' Loading first ensures the file and row exist, since GetLogInInfoXML creates them
            ' when absent.
            Dim ds As DataSet = GetLogInInfoXML()
            Try
                ds.Tables(tbl_UserInfo).Rows(0).Item(col_LastUsername) = value
                ' Rewrites the whole DataSet with its schema. The empty Catch means the caller
                ' gets no sign that saving failed.
                ds.WriteXml(UserAppDataFile.FullName, XmlWriteMode.WriteSchema)
            Catch ex As Exception
            Finally
                If ds IsNot Nothing Then
                    ds.Dispose()
                End If
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Each read creates the folder if it is missing, so callers never need to check for it.
    ''' </summary>
    Private ReadOnly Property UserObretroDataDirectory() As DirectoryInfo
        Get
            Dim dirPath As String = UserProfileDir & PROFILE_APPDATA_PATH & "\"
            If Not Directory.Exists(dirPath) Then
                Directory.CreateDirectory(dirPath)
            End If
            Return New DirectoryInfo(dirPath)
        End Get
    End Property

    Private ReadOnly Property UserAppDataDirectory() As DirectoryInfo
        Get
            ' The DirectoryInfo was built from a path ending in "\", so the app name can be
            ' appended with no separator, giving ...\Obretro\<AppName>.
            Dim sAppDataDirectory As String = UserObretroDataDirectory.FullName & MyAppName
            If Not Directory.Exists(sAppDataDirectory) Then
                Directory.CreateDirectory(sAppDataDirectory)
            End If
            Return New DirectoryInfo(sAppDataDirectory)
        End Get
    End Property

    Private ReadOnly Property UserAppDataFile() As FileInfo
        Get
            ' Reading this property creates both the Obretro and app folders, even when only
            ' existence is being checked.
            Dim sAppDataFilePath As String = UserAppDataDirectory.FullName & "\" & LOGININFOFILENAME
            Return New FileInfo(sAppDataFilePath)
        End Get
    End Property

    Public ReadOnly Property UserMyDocumentDir() As String
        Get
            Dim dir As DirectoryInfo = New DirectoryInfo(UserProfileDir & MY_DOCUMENT_PATH)
            If Not dir.Exists Then
                dir.Create()
            End If

            Return dir.FullName
        End Get
    End Property

    Public ReadOnly Property DefaultLogFileDirPath() As String
        Get
            ' The log folder is My Documents\<AppName>, created on demand; MyLog passes it to the
            ' Log constructor.
            Dim dir As DirectoryInfo = New DirectoryInfo(UserMyDocumentDir & "\" & MyAppName)
            If Not dir.Exists Then
                dir.Create()
            End If

            Return dir.FullName
        End Get
    End Property
#End Region

#Region "Public Functions"

#Region "New"

    Public Sub New(ByVal AppName As String)
        _AppName = AppName
    End Sub
#End Region

#Region "Login Records"
    Private Function GetLogInInfoXML() As DataSet
        Dim ds As New DataSet("LogInInfo")

        ' An existing file is loaded as is, without checking for the table or row; the
        ' LastLoginUsername getter catches that case.
        If UserAppDataFile.Exists Then
            ds.ReadXml(UserAppDataFile.FullName)
            Return ds
        Else
            ' With no file, seeds a one-row table holding the default username "obretro" and an
            ' empty site ID, and saves it.
            Dim dt As New DataTable(tbl_UserInfo)
            dt.Columns.Add(New DataColumn(col_LastUsername))
            dt.Columns.Add(New DataColumn(col_LastLoginSiteID))
            ds.Tables.Add(dt)

            Dim dr As DataRow = dt.NewRow
            dr.Item(col_LastUsername) = "obretro"
            dr.Item(col_LastLoginSiteID) = String.Empty
            dt.Rows.Add(dr)

            ds.WriteXml(UserAppDataFile.FullName)
            Return ds
        End If

    End Function
#End Region

#Region "Log"

#Region "Log Records"
    Private ReadOnly Property LogFileName() As String
        Get
            ' Cached after the first read. A missing or empty LogFileName setting falls back to
            ' the application name given to the constructor.
            If _LogFileName Is Nothing Then
                _LogFileName = ConfigurationManager.AppSettings("LogFileName")
                If String.IsNullOrEmpty(_LogFileName) Then
                    _LogFileName = MyAppName
                End If
            End If
            Return _LogFileName
        End Get
    End Property

    Private ReadOnly Property IsDebugOn() As Boolean
        Get
            If ConfigurationManager.AppSettings("DebugLog") Is Nothing Then
                Return False
            Else
                ' Read on every call and converted implicitly to Boolean. "True" or "1" gives
                ' True, while text that cannot convert throws.
                Return ConfigurationManager.AppSettings("DebugLog")
            End If
        End Get
    End Property

    Private ReadOnly Property MyLog() As Logger.Log
        Get
            If _LogWriter Is Nothing Then
                ' Created once, so the debug flag is fixed at that moment. The dated file path is
                ' still recomputed by Log on every write.
                _LogWriter = New Logger.Log(DefaultLogFileDirPath, LogFileName, IsDebugOn)
            End If
            Return _LogWriter
        End Get
    End Property

    Public Sub WriteErrLog(ByVal Message As String)
        Dim fi As FileInfo
        Dim sw As StreamWriter = Nothing

        Try
            fi = New FileInfo(MyLog.FilePath)
            ' AppendText creates the file if it is missing. Any exception propagates to the caller
            ' after Finally closes the writer.
            sw = fi.AppendText()
            sw.WriteLine(Now & vbCrLf & Message & vbCrLf)
        Finally
            If sw IsNot Nothing Then
                sw.Close()
            End If
        End Try
    End Sub

    Public Sub WriteDebugLog(ByVal Message As String)
        Dim fi As FileInfo
        Dim sw As StreamWriter

        ' Writes only when the debug flag was true when MyLog was first created.
        If MyLog.isDebugLog Then
            sw = Nothing
            Try
                fi = New FileInfo(MyLog.FilePath)
                If Not fi.Exists Then
                    fi.Create().Dispose()
                End If
                sw = fi.AppendText()
                sw.WriteLine("DebugLog: " & Now & vbCrLf & Message & vbCrLf)
            Finally
                If Not sw Is Nothing Then
                    sw.Close()
                End If
            End Try
        End If
    End Sub
#End Region
#End Region

#End Region

End Class
End Namespace
