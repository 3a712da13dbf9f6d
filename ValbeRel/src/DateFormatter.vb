''' <summary>
''' This class handles date conversion
''' </summary>
''' <remarks>
''' This is created because IDEA has limitation for formatting
''' single/double digit date (e.g. 8-October-2010)
''' </remarks>
Public Module DateFormatter

    ''' <summary>
    ''' This function is used to convert DateTime data into Mysql format
    ''' </summary>
    ''' <param name="val">DateTime to be converted</param>
    ''' <returns>String with Mysql format</returns>
    Public Function ParseDate(ByVal val As DateTime) As String
        val = val.Date
        Return "'" & val.Year & "-" & Format(val.Month, "00") & "-" & Format(val.Day, "00") & " " _
                        & AddZero(Hour(val)) & ":" & AddZero(Minute(val)) & ":" & AddZero(Second(val)) & "." & AddZero(val.Millisecond, 3) & "'"
    End Function

    ''' <summary>
    ''' This function is to fill the given string with zero digits in front up to
    ''' given length.
    ''' 
    ''' e.g
    ''' Input  : AddZero("1", 2)
    ''' Output : "01"
    ''' </summary>
    ''' <param name="str">string to be filled</param>
    ''' <param name="DestLength">Length of destination string</param>
    ''' <returns>String with given length</returns>
    ''' <remarks>String will be unchanged if the length of given value is 
    ''' greater than length</remarks>
    Private Function AddZero(ByVal str As String, Optional ByVal DestLength As Integer = 2) As String
        Return str.PadLeft(DestLength, "0")
    End Function
End Module
