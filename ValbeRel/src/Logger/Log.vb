Namespace Logger
Friend Class Log
    Private _FileDir As String
    Private _DebugLog As Boolean
    Private _FileName As String

    Friend Sub New(ByVal fileDirectory As String, ByVal filename As String, ByVal debuglog As Boolean)
        _FileDir = fileDirectory
        _FileName = filename
        _DebugLog = debuglog
    End Sub

    Friend ReadOnly Property FilePath() As String
        Get
            ' Format with "00" leaves the four-digit year whole and pads month and day to two
            ' digits. This gives a yyyyMMdd prefix, so each day writes to a new file.
            Return _FileDir & "\" & Format(Now().Year, "00") & Format(Now().Month, "00") & Format(Now().Day, "00") & _FileName & ".LOG"
        End Get
    End Property

    Friend ReadOnly Property isDebugLog() As Boolean
        Get
            Return _DebugLog
        End Get
    End Property
End Class
End Namespace
