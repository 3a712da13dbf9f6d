' Runs a modal login dialog that checks the local machine and the version before it sends
' credentials to the web service. Pressing OK runs a fixed chain: field validation, the OS check,
' environment diagnostics, the version check, and then the login call on theSystem. Each check
' writes progress lines to the status box through LoadTextLine, and any exception from theSystem
' counts as a failure. On a failure the chain stops and ResetLoginForm prepares the form for
' another try. On success it stores the user in CurrentUser and sets DialogResult to OK.
Imports WebContentLib

Public Class frmLogin
    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    '' Method:      Display Log In
    '' Date:        Nov 7 2008
    '' Purpose :    To Display the Login Dialog
    '' Update:      Nov 22 2011
    ''              - Remember last login username
    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    Friend Sub ShowLogin()
        'set last login user name
        txtUsername.Text = MyUserProfile.LastLoginUsername
        '-resets
        txtPassword.Text = String.Empty
        rtxtStatus.Text = String.Empty

        'ProgressBar
        Me.ProgressBar1.Visible = True
        ' Value is set before Minimum, but 1 already lies inside the default 0 to 100 range, so
        ' this order does not throw.
        Me.ProgressBar1.Value = 1
        Me.ProgressBar1.Minimum = 1
        Me.ProgressBar1.Maximum = 100
        Me.ProgressBar1.Step = 1

        Me.ShowDialog()
        'modified - nov 22 2011
        txtUsername.SelectAll()
        txtUsername.Focus()
    End Sub

    Private ReadOnly Property Username() As String
        Get
            ' Trimmed, so "  bob " is sent as "bob"; ValidateEntry uses the same trim, so
            ' whitespace-only input never gets this far.
            Return txtUsername.Text.Trim
        End Get
    End Property

    Private ReadOnly Property Password() As String
        Get
            ' The password is trimmed too, so leading or trailing spaces are never part of the
            ' credential sent to Login.
            Return txtPassword.Text.Trim
        End Get
    End Property

    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    '' Method:      Cancel function
    '' Date:        Nov 7 2008
    '' Purpose :    Cancels all the activities and functions in this form
    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel lets the code that opened the dialog tell a user abort apart from the OK set on a
        ' successful login.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub


    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    '' Method:      Login to CMS
    '' Date:        Nov 7 2008
    '' Purpose :    To validate and check the username and password given
    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim isProductionDebug As Boolean

        ' Each step can exit early, so later steps run only when every earlier one has passed.
        If ValidateEntry() = False Then
            Exit Sub
        Else

            ' AndAlso short-circuits, so when CheckOS fails no diagnostics run and no network
            ' calls are made.
            If CheckOS() = True AndAlso CheckEnvironment() = True Then
            Else
                ResetLoginForm()
                Exit Sub
            End If

            ' The flag is assigned True right here, so the version check runs on every login
            ' attempt.
            isProductionDebug = True
            If isProductionDebug Then
                If CheckVersion() = False Then
                    ResetLoginForm()
                    Exit Sub
                End If
            End If

            LoadTextLine("Login to Obretro CMS...", True)

            Try
                ' The Finally block restores the cursor on every path, including the Exit Sub
                ' calls inside Try and Catch.
                If theSystem.Login(Username, Password) = True Then
                    LoadTextLine("Login to Obretro CMS - OK -", True)

                    'save profile
                    MyUserProfile.LastLoginUsername = txtUsername.Text.Trim.ToLower

                    CurrentUser = theSystem.GetCMSUser(txtUsername.Text.Trim)
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Else
                    LoadTextLine("Login to Obretro CMS - Failed -", True)
                    LoadTextLine("Username or password was invalid.", False)
                    MessageBox.Show("Invalid username or password. Failed to login to CMS" & vbCrLf + _
                                "Please verify username and password or contact your local support team", "Invalid username or " + _
                                 "password", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ResetLoginForm()
                    Exit Sub
                End If
            Catch ex As Exception
                LoadTextLine("Login to Obretro CMS - Failed -", True)
                Globals.LogErr(ex.ToString)
                MessageBox.Show("An error occured during the login process." & vbCrLf + _
                                "Please contact your local support team for more details", "Failed to Login", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ResetLoginForm()
                Exit Sub
            Finally
                Me.Cursor = Cursors.Default
            End Try

            ' Reached only on success, because both failure paths exit before this point.
            Me.Close()
        End If
    End Sub

    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    '' Method:      About
    '' Date:        Nov 20 2008
    '' Purpose :    Displays the frmAbout form
    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        ' A new About form is created on each click and shown modeless, so several can be open
        ' alongside the login dialog.
        Dim frmAbt As New frmAbout

        frmAbt.Show()
    End Sub

    Private Function CheckOS() As Boolean
        Try
            LoadTextLine("Checking Operating System version...")
            ' The string returned by the check is shown as a status line. A failure shows up only
            ' as an exception, and the handler below turns it into False.
            LoadTextLine(theSystem.CheckOS, True)

        Catch ex As Exception
            LoadTextLine(ex.Message)
            MessageBox.Show("Information1: " & ex.Message, "OS Not Supported", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Return False
        End Try

        Return True
    End Function

    Private Function CheckEnvironment() As Boolean
        '-first diagnostic
        Try
            ' The catches go from most to least specific, so a missing file or a network error
            ' gets its own dialog title, and anything else falls to the general handler.
            doDiagnostics()
        Catch ex As System.IO.FileNotFoundException
            MessageBox.Show("Information: " & ex.Message, "Missing Config File", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ResetLoginForm()
            Return False
        Catch ex As System.Net.WebException
            MessageBox.Show("Information: " & ex.Message, "Network Error", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ResetLoginForm()
            Return False
        Catch ex As Exception
            LoadTextLine("Checking Environment -Failed-")
            MessageBox.Show("Information: " & ex.Message, "Error in initialising CMS", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            ResetLoginForm()
            Return False
        End Try

        Return True
    End Function

    Private Sub doDiagnostics()
        ' Every check runs in order on the UI thread, and the first exception skips the rest. For
        ' example, a failed internet check stops the run before the web service, memory, disk and
        ' resolution checks. The thresholds are literals here, so changing a requirement means
        ' editing these arguments.
        Me.rtxtStatus.Focus()

        LoadTextLine("Checking Minimum Requirements on Local Settings...")

        LoadTextLine("Checking Internet Connection...")
        LoadTextLine(theSystem.CheckInternetConnection)

        LoadTextLine("Checking Connection to CMS Web Service")
        LoadTextLine(theSystem.CheckCMSWebService, True)

        LoadTextLine("Checking Total Memory...")
        LoadTextLine(theSystem.CheckMemory(420D))

        LoadTextLine("Checking Available Disk Space...")
        LoadTextLine(theSystem.CheckFreeDiskSpace(200D))

        LoadTextLine("Checking Resolution Size...")
        LoadTextLine(theSystem.CheckResolution(1024, 768))

        LoadTextLine("Checking Local Settings -Successfully Completed-")

        Exit Sub
    End Sub

    Private Function CheckVersion() As Boolean
        Try
            LoadTextLine("Checking CMS Client Version...", True)
            ' Any exception from CheckVersion is read as a newer version being available, whatever
            ' its cause.
            LoadTextLine(theSystem.CheckVersion(Application.StartupPath), True)

        Catch ex As Exception
            MessageBox.Show("Information: " & ex.Message, "Newer version of CMS is now available", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

            If MessageBox.Show("Newer version of CMS is now available" + vbCrLf + "Do you want to install it now?", "New CMS Version Available", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                ' Shell starts the updater from the application's base directory without waiting
                ' for it, and the login form is then closed with a Cancel result.
                Shell(AppDomain.CurrentDomain.BaseDirectory & "MELDATIXUpdate.exe", AppWinStyle.NormalFocus)
                Me.Hide()
                Me.Close()
                Me.DialogResult = DialogResult.Cancel
            Else
                LoadTextLine(ex.Message)
                ResetLoginForm()
            End If

            ' Both branches fall through here and return False, so btnOK_Click resets the form and
            ' stops the login.
            LoadTextLine(ex.Message)
            Return False
        End Try

        Return True
    End Function

    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    '' Method:      Load Text Line
    '' Date:        May 26 2009
    '' Purpose :    Appends a line to the status box
    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    Private Sub LoadTextLine(ByVal msg As String, Optional ByVal LogEvents As Boolean = False)
        ' Each message becomes its own line with a " - " prefix. Refresh repaints right away,
        ' because the blocking checks would otherwise hold back painting until the handler
        ' returns.
        Me.rtxtStatus.AppendText(" - " & msg & vbCrLf)
        Me.rtxtStatus.Refresh()
        Me.rtxtStatus.ScrollToCaret()
    End Sub

    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    '' Method:      Reset The login Form
    '' Date:        Jan 7 2010
    '' Purpose :    Resets The login Form
    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    Private Sub ResetLoginForm()
        ' Returns the bar to its minimum so the next attempt starts from the beginning. The
        ' entered password is kept.
        Me.ProgressBar1.Value = 1

        Me.txtUsername.SelectAll()
        ' Selecting the whole username lets the user retype it straight away.
        Me.txtUsername.Focus()

        Me.Cursor = Cursors.Default
    End Sub

    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    '' Method:      Password Get Focus
    '' Date:        Nov 18 2010
    '' Purpose :    Select all in Password when focused
    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    Private Sub txtPassword_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.GotFocus
        ' Selecting the whole password means typing replaces the old entry instead of adding to
        ' it.
        Me.txtPassword.SelectAll()
    End Sub

    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    '' Method:      Validate Entries in Login Form
    '' Date:        Nov 21 2009
    '' Purpose :    Check for Valid entries in the Login Form
    ''-------------------------------------------------------------------------------------------------'
    ''-------------------------------------------------------------------------------------------------'
    Private Function ValidateEntry() As Boolean

        ' The username is checked first, so when both fields are blank only the username message
        ' is shown and focus goes to that field.
        If txtUsername.Text.Trim.Length = 0 Then
            LoadTextLine("Username cannot be blank")
            Me.txtUsername.Focus()
            Return False
        ElseIf txtPassword.Text.Trim.Length = 0 Then
            LoadTextLine("Password cannot be blank")
            Me.txtPassword.Focus()
            Return False
        End If

        Return True
    End Function

End Class
