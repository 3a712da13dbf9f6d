Imports WebContentLib

''' <summary>
''' State shared by every window of the editor, and its start: the sign-in dialog first, then
''' the MDI main window when the sign-in succeeds.
''' </summary>
Module Globals
    Friend theSystem As WebContentSystem
    Friend CurrentUser As CMSUser
    Friend MyUserProfile As ValbeRel.Log.UserProfile

    ''' <summary>
    ''' Appends the message to the editor's error log (LogFileDir, LogFileName in app.config).
    ''' </summary>
    Friend Sub LogErr(ByVal Message As String)
        ValbeRel.Logger.LogWriter.ErrLog(Message)
    End Sub

    <STAThread()> _
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        MyUserProfile = New ValbeRel.Log.UserProfile(Application.ProductName)
        theSystem = New WebContentSystem

        Dim frm As New frmLogin
        frm.ShowLogin()
        ' Cancel (or closing the dialog) ends the program.
        If frm.DialogResult = DialogResult.OK Then
            Application.Run(New frmMain)
        End If
    End Sub
End Module
