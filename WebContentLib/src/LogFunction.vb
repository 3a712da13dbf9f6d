' Appends exception text to a per-day error log whose folder comes from the ErrorLogPath
' application setting, creating the folder and file when missing.
Imports System
Imports System.IO

Imports System.Configuration

Public Class LogFunction

    Private Shared ReadOnly Property LogPathDir() As DirectoryInfo
        Get
            Dim p As New DirectoryInfo(ConfigurationManager.AppSettings("ErrorLogPath"))
            If Not p.Exists Then
                p.Create()
            End If
            Return p
        End Get
    End Property

    Private Shared ReadOnly Property LogFile() As FileInfo
        Get
            ' The name is the current date as yyyyMMdd followed by ErrLog.LOG, so each day gets a
            ' new file.
            Dim F As New FileInfo(LogPathDir.FullName & "\" & Format(Now, "yyyyMMdd") & "ErrLog.LOG")
            If Not F.Exists Then
                ' Create returns an open stream, closed at once so the file is free for
                ' AppendText.
                F.Create().Close()
            End If
            Return F
        End Get
    End Property
    Public Shared Sub WriteErrLog(ByVal Err As Exception)
        Dim sw As StreamWriter = Nothing
        Try
            sw = LogFile.AppendText
            sw.WriteLine(Now.ToString & vbCrLf & vbCrLf & Err.ToString)
            sw.WriteLine("")
            sw.Flush()
            sw.Close()

        Catch ex As Exception
            If sw IsNot Nothing Then
                Try
                    sw.Dispose()
                Catch
                End Try
            End If
            ' Any failure while resolving the folder, opening or writing, including a missing
            ' setting, rethrows the exception being logged rather than the logging error.
            Throw Err
        End Try
    End Sub
End Class
