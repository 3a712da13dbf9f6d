#Region "Imports"
Imports System.IO
Imports System.Configuration
Imports System.Windows.Forms
#End Region

#Region "LogWriter.vb"
Namespace Logger
''' <summary>
''' Process-wide logger shared by all callers. The Log is created lazily by the first ErrLog or
''' DebugLog call, or eagerly by Init.
''' </summary>
Public Module LogWriter
    Private _MyLog As Log

    Private _LogFilePath As String
    Private _LogFileName As String
    Private _IsDebugOn As Boolean

    Private ReadOnly Property MyLog() As Log
        Get
            If _MyLog Is Nothing Then
                _MyLog = New Log(LogFilePath, LogFileName, IsDebugOn)
            End If
            Return _MyLog
        End Get
    End Property

    Private ReadOnly Property LogFilePath() As String
        Get
            If _LogFilePath Is Nothing Then
                ' Uses the LogFileDir setting, or a LOG folder under the application base
                ' directory. The folder is created once, on the first read.
                _LogFilePath = ConfigurationManager.AppSettings("LogFileDir")
                If String.IsNullOrEmpty(_LogFilePath) Then
                    _LogFilePath = AppDomain.CurrentDomain.BaseDirectory & "LOG\"
                End If
                If Directory.Exists(_LogFilePath) = False Then
                    Directory.CreateDirectory(_LogFilePath)
                End If
            End If
            Return _LogFilePath
        End Get
    End Property

    Private ReadOnly Property LogFileName() As String
        Get
            If _LogFileName Is Nothing Then
                _LogFileName = ConfigurationManager.AppSettings("LogFileName")
                If String.IsNullOrEmpty(_LogFileName) Then
                    ' With no LogFileName setting, the product name from the assembly is used as
                    ' the file name.
                    _LogFileName = Application.ProductName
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
                Return ConfigurationManager.AppSettings("DebugLog")
            End If
        End Get
    End Property

    Public Sub Init()
        ' Replaces the cached Log, but the directory and file name are already cached from their
        ' first read. Only the debug flag is read fresh here.
        _MyLog = New Log(LogFilePath, LogFileName, IsDebugOn)
    End Sub

    Public Sub ErrLog(ByVal Message As String)
        Dim fi As FileInfo
        Dim sw As StreamWriter = Nothing

        Try
            fi = New FileInfo(MyLog.FilePath)
            ' Each entry is the timestamp, the message and a blank line. Exceptions reach the
            ' caller after the writer is closed.
            sw = fi.AppendText()
            sw.WriteLine(Now & vbCrLf & Message & vbCrLf)
        Finally
            If sw IsNot Nothing Then
                sw.Close()
            End If
        End Try
    End Sub

    Public Sub DebugLog(ByVal Message As String)
        Dim fi As FileInfo
        Dim sw As StreamWriter

        ' The debug flag is the one captured when the Log was created; AppendText creates the file
        ' if needed.
        If MyLog.isDebugLog Then
            sw = Nothing
            Try
                fi = New FileInfo(MyLog.FilePath)
                sw = fi.AppendText()
                sw.WriteLine("DebugLog: " & Now & vbCrLf & Message & vbCrLf)
            Finally
                If Not sw Is Nothing Then
                    sw.Close()
                End If
            End Try
        End If
    End Sub

End Module
End Namespace
#End Region
