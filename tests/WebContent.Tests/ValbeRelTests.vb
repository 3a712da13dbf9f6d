Imports System.Collections.Generic
Imports System.Configuration
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports ValbeRel
Imports ValbeRel.CustomControl
Imports ValbeRel.CustomControl.DataGridFormat
Imports ValbeRel.Encryption

' ValbeRel's jobs. The forms run under Xvfb; this class shares the "WinForms" collection so that
' no two form tests run at once.
<Collection("WinForms")>
Public Class ValbeRelTests

    <Fact>
    Public Sub EncryptDecryptRoundTrip()
        ' Only the round trip is checked: the cipher must differ from "secret" and decrypt back to
        ' it. Its form is not fixed by the test.
        Dim cipher As String = MELDATIXEncryption.Encrypt("secret")
        Assert.NotEqual("secret", cipher)
        Assert.Equal("secret", MELDATIXEncryption.Decrypt(cipher))
    End Sub

    <Fact>
    Public Sub ParseDateGivesSqlDateLiteral()
        ' A date with no time part becomes midnight with milliseconds, quoted as a SQL literal.
        Assert.Equal("'2010-10-08 00:00:00.000'", DateFormatter.ParseDate(New DateTime(2010, 10, 8)))
    End Sub

    <Fact>
    Public Sub NewPasswordHasLengthAndLettersOrBang()
        Dim pwd As String = Utils.SrvPassword.GenerateNewPassword(12)
        ' Exactly 12 characters, each an ASCII letter or "!".
        Assert.Matches("^[A-Za-z!]{12}$", pwd)
    End Sub

    ''' <summary>
    ''' Each row gives one pattern, a string it must match and one it must not. For example,
    ''' REGEX_CREDITCARDNUMBER accepts a capitalised name and rejects a 16-digit number, so the code
    ''' treats it as a card-holder name pattern.
    ''' </summary>
    <Theory>
    <InlineData(SRV_REGEX.REGEX_EMAIL, "john.smith@example.com", "john.smith@@example")>
    <InlineData(SRV_REGEX.REGEX_USERNAME, "user01", "user_01")>
    <InlineData(SRV_REGEX.REGEX_PHONE, "0312345678", "03-1234-5678")>
    <InlineData(SRV_REGEX.REGEX_MOBILE, "09012345678", "090 1234 5678")>
    <InlineData(SRV_REGEX.REGEX_FIRSTNAME, "John", "123")>
    <InlineData(SRV_REGEX.REGEX_LASTNAME, "Smith", "42")>
    <InlineData(SRV_REGEX.REGEX_POSTCODE, "100-0001", "ABC")>
    <InlineData(SRV_REGEX.REGEX_COMPANYJP, "カブシキガイシャ", "Company Ltd")>
    <InlineData(SRV_REGEX.REGEX_CREDITCARDNUMBER, "JOHN SMITH", "4111111111111111")>
    Public Sub RegexAcceptsGoodAndRejectsBad(pattern As String, good As String, bad As String)
        Assert.Matches(pattern, good)
        Assert.DoesNotMatch(pattern, bad)
    End Sub

    <Fact>
    Public Sub DataGridFormatRaisesSetCellFormatAndPaintsWithItsBrush()
        Dim table As New DataTable("T")
        table.Columns.Add("Name")
        table.Columns.Add("Pic")
        table.Rows.Add("a")
        table.Rows.Add("b")
        Dim col As New DataGridFormattableTextBoxColumn(0) With {.MappingName = "Name", .Width = 100}
        Dim style As New DataGridTableStyle() With {.MappingName = "T"}
        style.GridColumnStyles.Add(col)
        ' No SetCellImageFormat handler: the image column's cells keep ImageIndex -1 and show only text.
        style.GridColumnStyles.Add(New DataGridFormattableImageColumn(1) With {.MappingName = "Pic", .Width = 50})
        Dim rows As New List(Of Integer)
        ' The handler records every row it is asked to format and gives only row 1 a yellow back
        ' brush. Row 0 keeps the default, so a yellow pixel in row 1 proves the brush was used.
        AddHandler col.SetCellFormat, Sub(s, e)
                                          rows.Add(e.Row)
                                          If e.Row = 1 Then e.BackBrush = Brushes.Yellow
                                      End Sub
        Using f As New Form(), grid As New DataGrid() With {.Dock = DockStyle.Fill}
            grid.TableStyles.Add(style)
            grid.DataSource = table
            f.Controls.Add(grid)
            f.Show()
            ' Showing the form and pumping messages lets the grid lay out its rows. GetCellBounds
            ' below then returns real cell positions.
            Application.DoEvents()
            Dim bmp As New Bitmap(grid.Width, grid.Height)
            grid.DrawToBitmap(bmp, New Rectangle(0, 0, grid.Width, grid.Height))
            ' This is row 1, column 0. The pixel is taken 3 pixels in from the cell's bottom-right
            ' corner, clear of the border and of the text drawn from the left.
            Dim cell As Rectangle = grid.GetCellBounds(1, 0)
            Assert.Contains(0, rows)
            Assert.Contains(1, rows)
            Assert.Equal(Color.Yellow.ToArgb(), bmp.GetPixel(cell.Right - 3, cell.Bottom - 3).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub LogWriterWritesItsFile()
        Dim msg As String = "ValbeRel log " & Guid.NewGuid().ToString()
        Logger.LogWriter.ErrLog(msg)
        Dim dir As String = ConfigurationManager.AppSettings("LogFileDir")
        ' This falls back to a LOG folder under the application base when the LogFileDir setting
        ' is absent or empty.
        If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory & "LOG"
        Dim found As Boolean = False
        ' Log files are matched by today's date as a yyyyMMdd prefix with a .LOG extension. The
        ' GUID in the message makes any match this test's own.
        For Each path As String In Directory.GetFiles(dir, Format(Now, "yyyyMMdd") & "*.LOG")
            If File.ReadAllText(path).Contains(msg) Then found = True
        Next
        Assert.True(found)
    End Sub

    <Fact>
    Public Sub ActivityBarRunsOnAFormAndStops()
        Using f As New Form()
            Dim bar As New ActivityBar() With {.BlockWidth = 40, .Speed = 30}
            f.Controls.Add(bar)
            f.Show()
            bar.Start()
            ' The block reaches the right end and turns back.
            Dim until As DateTime = Now.AddSeconds(10)
            ' The wait is bounded by a 10-second deadline. DoEvents keeps the form's message loop
            ' running so the bar can move while the test waits.
            While Not bar.DoesReverse AndAlso Now < until
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            End While
            Assert.True(bar.DoesReverse)
            bar.StopActivity()
            ' Stopped, it no longer reaches the left end to turn again.
            until = Now.AddSeconds(1.5)
            While Now < until
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            End While
            Assert.True(bar.DoesReverse)
        End Using
    End Sub

    <Fact>
    Public Sub UserProfileRemembersLastUserName()
        Dim name As String = "user" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim first As New Log.UserProfile("ValbeRelTests")
        first.LastLoginUsername = name
        ' A second UserProfile with the same name must read back the user name the first one
        ' stored.
        Assert.Equal(name, New Log.UserProfile("ValbeRelTests").LastLoginUsername)
    End Sub

End Class
