Option Compare Text

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

''' <summary>
''' Login form. It fills the user list from the Users table, checks the password, expiry and licence
''' count, and records the login against this PC and user. It can also switch to a view for changing
''' the password.
''' </summary>
Friend Class frmLogin
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds True (-1 in a Short) while the login frame is shown and False while the new-password
    ''' frame is shown; cmdOK_Click and cmdCancel_Click branch on it.
    ''' </summary>
    Dim LoggingIn As Short
    ''' <summary>
    ''' Shared text for message boxes; Form_Load also reuses it for lookup results and for the list
    ''' of users beyond the licence count.
    ''' </summary>
    Dim Msg As String
    Dim Pwd As String
    ''' <summary>
    ''' Title for message and error boxes; PasswordOK and cmdOK_Click overwrite it with the current
    ''' step so a failure can be labelled.
    ''' </summary>
    Dim Hed As String
    ''' <summary>
    ''' Settings section, taken from the form's Name, under which the last user name is saved on
    ''' close and read back on load.
    ''' </summary>
    Dim Section As String
    ''' <summary>
    ''' Set True on load and cleared only after a successful login or password change.
    ''' </summary>
    Dim Cancelled As Short

    ''' <summary>
    ''' Runs on every activation, so each time the form comes forward it is put on top and the
    ''' password box gets focus; any focus error is ignored.
    ''' </summary>
    Private Sub frmLogin_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

        On Error Resume Next

        Me.TopMost = True

        txtPassword.Focus()

    End Sub

    Private Sub frmLogin_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        On Error GoTo L1

        Dim ErrNum As String
        Dim RS As ADODB.Recordset
        Dim UserName As String
        Dim CheckSQL As String
        Dim InsertSQL As String

        Dim ErrLvl As Integer

        ErrLvl = 0
        ' Each gErrPoint assignment followed by ErrBreak records the step reached, so the L1
        ' handler can report the last step before a failure.
        gErrPoint = "After Opening Database" : ErrBreak()

        ' Enable resets the form to the login view and clears the password before the user list is
        ' loaded.
        Me.Enable()

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        MDImain.StatusBar1.Items(2).Text = "Please Enter Your Password."

        Me.Text = "Login to " & gCompany

        Section = Me.Name

        LoggingIn = True 'to check whether a password is changed.

        ' 4260 twips is 284 pixels at the usual 15 twips per pixel.
        Me.Width = VB6.TwipsToPixelsX(4260)

        Me.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(Me.Width)) / 2)

        Cancelled = True

        ' OK stays off until txtPassword_TextChanged sees a non-blank password.
        cmdOK.Enabled = False

        gErrPoint = "Creating SQL$" : ErrBreak()

        CheckSQL = "SELECT UserName, Password, [Level], Permission"
        CheckSQL = CheckSQL & " FROM Users"
        CheckSQL = CheckSQL & " ORDER BY UserName"

        RS = New ADODB.Recordset
        ' The query text itself becomes the step marker, so a failing Open shows the SQL in the
        ' error message.
        gErrPoint = CheckSQL : ErrBreak()

        RS.Open(CheckSQL, Ad, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)

        gErrPoint = "After Opening ADODB.Recordset" : ErrBreak()

        '2 problems here: if both are equal, no fields may be returned
        '                insufficient records returned for cboUserName list

        On Error Resume Next
        ' With errors resumed, a MoveFirst failure only sets Err, and the code below inspects it
        ' instead of jumping to L1. Errors in the other branch and in the level-5 check stay
        ' ignored until the handler is reset before the list is filled.
        RS.MoveFirst()

        ' On error 3021 the code seeds a level-5 Administrator row with ALL permission. It then
        ' reopens the query so the list has a row to read.
        If Err.Number = 3021 Then

            'Object crashed IF the wildcard, etc may be in there or IF the user list needs to contain an Admin user.

            On Error GoTo L1

            RS.Close()

            InsertSQL = "INSERT INTO Users ([UserName], [Password], [Level], [Permission])"
            InsertSQL = InsertSQL & " VALUES ('Administrator', 'labbie', 5, 'ALL')"

            Ad.Execute(InsertSQL)

            ' For any DBType other than "S" a wildcard is fetched; an empty result only shows a
            ' critical message and loading carries on.
            If DBType <> "S" Then
                Star = GetWildCard()

                If Star = "" Then
                    Msg = "This machine is not able to handle Access WildCards, therefore Labbie cannot run."
                    Msg = Msg & vbLf & "Please contact support@vendor.example for assistance."

                    MsgBox(Msg, MsgBoxStyle.Critical, "WildCards not accepted")
                End If
            End If

            ' The first recordset was closed before the insert, so it is opened again to include
            ' the new user.
            RS.Open(CheckSQL, Ad, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)

            RS.MoveFirst()

        ElseIf DBType <> "S" Then

            'see if system prepared wildcard
            Star = GetSetting("Labbie", "Settings", "WildCard")
            ' A wildcard already saved in settings is reused; GetWildCard runs only when none is
            ' stored.
            If Star = "" Then
                Star = GetWildCard()
                If Star = "" Then
                    Msg = "This machine is not able to handle Access WildCards, therefore Labbie cannot run."
                    Msg = Msg & vbLf & "Please contact support@vendor.example for assistance."

                    MsgBox(Msg, MsgBoxStyle.Critical, "WildCards not accepted")
                End If
            End If

        End If

        ' Whichever branch ran above, at least one level-5 user must exist. If none does, an
        ' existing Administrator row is promoted to level 5; otherwise a new one is inserted.
        CheckSQL = "SELECT UserName FROM Users WHERE [Level]=5"
        Msg = LookupString(CheckSQL)

        If Msg = "" Then

            'write into Users table:
            CheckSQL = "SELECT UserName FROM Users WHERE UserName='Administrator'"
            Msg = LookupString(CheckSQL)

            ' Msg > "" is a non-empty test on the looked-up name.
            If Msg > "" Then

                CheckSQL = "UPDATE Users SET [Level]=5 WHERE UserName='Administrator'"
                Ad.Execute(CheckSQL)

            Else

                InsertSQL = "INSERT INTO Users ([UserName], [Password], [Level], [Permission])"
                InsertSQL = InsertSQL & " VALUES ('Administrator', 'labbie', 5, 'ALL')"

                Ad.Execute(InsertSQL)

            End If

            ' The recordset is reopened so the loop below sees the promoted or inserted row.
            RS.Close()
            RS.Open("SELECT UserName, Password, [Level], Permission FROM Users ORDER BY UserName", Ad, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)

        End If

        ' From here any failure, such as a missing Users table or field, goes to L1 and ends the
        ' program.
        On Error GoTo L1 'maybe not a Users table???

        cboUserName.Items.Clear()

        Dim N As Integer
        Msg = ""

        With RS

            While Not .EOF

                UserName = CStr(.Fields("UserName").Value) : gErrPoint = "User " & N + 1 & ": " & UserName : ErrBreak()

                ' Example with gLicencedUsers = 2 and rows Ann (0), Bob (5), Cy (1), Di (0) in
                ' name order. N becomes 1, 1, 2, 3, so Ann, Bob and Cy are listed. Di, reached
                ' with N = 3, is collected in Msg instead.
                If .Fields("Level").Value < 5 Then
                    'only normal users are counted here so Administrators will always be able to log in.
                    N = N + 1
                End If

                If N > gLicencedUsers Then
                    Msg = Msg & vbLf & UserName
                Else
                    cboUserName.Items.Add(UserName)
                End If

                .MoveNext()

            End While
            .Close()
        End With

        'show last logged in user
        InsertSQL = GetSetting("Labbie", Section, "UserName")
        ' Shows the name that frmLogin_FormClosed saved under the same Section on the last close
        ' with a selected user.
        cboUserName.Text = InsertSQL

        If SplashIsOnTop = True Then frmSplash.NotOnTop()

        If Msg > "" Then

            gErrPoint = "Short User Licences message: " & N & "/" & gLicencedUsers : ErrBreak()

            Msg = "Not enough Licences for the following users:" & Msg

            Msg = Msg & vbLf
            ' N now holds the count of all users below level 5. With 3 such users and 2 licences,
            ' the message asks for 3 licences or 1 user fewer.
            Msg = Msg & vbLf & "Please increase Licences to " & N
            Msg = Msg & vbLf & "or decrease users by " & N - gLicencedUsers & "."

            MsgBox(Msg, vbExclamation, gLicencedUsers & " User Licences!")

        End If

        gErrPoint = "SetWindowPos frmLogin TOPMOST" : ErrBreak()
        ' The local SetWindowPos uses only hWnd and hWndInsertAfter, so this just sets TopMost on
        ' this form.
        SetWindowPos(Me.Handle.ToInt32, HWND_TOPMOST, 0, 0, 0, 0, -1) 'Make frmLogin Top Most

        gErrPoint = "CentreForm frmLogin" : ErrBreak()

        ' CentreForm replaces the Left set above and also sets Top, centring on the working area
        ' of the screen that holds the form.
        CentreForm((Me))

        On Error Resume Next
        ' Any failure here is ignored, so missing company details never stop the login.
        GetCompanyDetails() 'display company name and office phone/fax number

        Me.Cursor = System.Windows.Forms.Cursors.Default
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

L0:
        gErrPoint = "Exit Login Sub Form_Load" : ErrBreak()

        ' RS was already closed after the loop, so any error from closing it again is ignored.
        On Error Resume Next
        RS.Close()
        RS = Nothing

        Exit Sub

L1:
        ErrNum = "Error" & Err.Number & " in Sub Form_Load" & vbLf & ErrorToString()

        ' This error number is reported with the read-only hint and the database path; every other
        ' error shows the last step marker.
        If Err.Number = -2147467259 Then
            gErrPoint = ErrNum & vbLf & vbLf & "The database may be read only, please change '" & DBPathFile & "' to read/write."
        Else
            gErrPoint = ErrNum & vbLf & vbLf & gErrPoint
        End If

        If SplashIsLoaded Then frmSplash.Close()

        On Error Resume Next

        ' After the message, Resume L4 clears the error and jumps to the cleanup below.
        MsgBox(gErrPoint, vbCritical, "Fatal Error in Login!  Program will be Aborted!")
        Resume L4
        Resume

        Select Case MsgBox(gErrPoint, vbAbortRetryIgnore + MsgBoxStyle.Question, "Error in Sub Form_Load in " & Me.Name)
            Case MsgBoxResult.Abort
                Resume L0
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select

L4:
        On Error Resume Next
        ' The Ad object is closed and released, and End then stops the whole application, so a
        ' load failure never leaves the login open.
        Ad.Close()
        Ad = Nothing

        End

    End Sub

    Private Sub frmLogin_KeyDown(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = eventArgs.KeyCode
        ' Modifier keys sit above bit 16 of KeyData, so dividing by &H10000 maps Shift to 1,
        ' Control to 2 and Alt to 4.
        Dim Shift As Short = eventArgs.KeyData \ &H10000

        'calls the HTMLHelp Object dll


        Dim Topic As String
        ' F1 opens the login topic through ShowHelp.
        If KeyCode = System.Windows.Forms.Keys.F1 Then
            Topic = "::/03.02 Login.htm"
            ShowHelp((Me), Topic)
        End If

    End Sub

    Private Sub frmLogin_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        On Error GoTo L1

        ' The last user name is saved only when a list item is selected; GetListItem keeps only
        ' the text before any tab.
        Section = Me.Name

        'save last logged in username:
        If cboUserName.SelectedIndex > -1 Then SaveSetting("Labbie", Section, "UserName", GetListItem(cboUserName.Text, ""))

        ' Runs on every close, so the main menu is rebuilt after a login, a password change or a
        ' cancel alike.
        MDImain.SetMainMenu()

        If SplashIsLoaded Then frmSplash.Close()

L0:
        ErrMsg = ""

        Exit Sub


L1:
        Hed = "Error in Sub frmLogin_FormClosed in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, vbExclamation, Hed)
        ' Any error is shown once and then the handler jumps to L0, so closing always completes.
        Resume L0
        Resume

    End Sub


    Private Sub cboUserName_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboUserName.SelectedIndexChanged

    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        'allow exit if no password present on form:

        gUsrLvl = -1 : gSecurity = ""

        ' In login mode, Cancel logs the cancellation, clears the status bar user, disables menus,
        ' sets gUserID to -1 and closes. In password-change mode it only returns to the login
        ' view.
        If LoggingIn <> False Then

            LogSetStatus(1, "Login Cancelled - No User.", 0)

            MDImain.StatusBar1.Items(2).Text = "Not Logged In  "
            MDImain.StatusBar1.Items(3).Text = ""
            MDImain.EnableMenus(False)

            gUserID = -1

            Me.Close()

        Else

            'cancel changing password
            LoggingIn = True
            cmdChangePwd.Visible = True

            fraLogin.Visible = True
            fraNewPwd.Visible = False

            ' The round trip through a user scale of 0 to 7774.47 over 552 pixels gives back a
            ' pixel value, so fraLogin takes the left position of fraNewPwd.
            fraLogin.Left = VB6.ToPixelsUserX(VB6.FromPixelsUserX(fraNewPwd.Left, 0, 7774.47, 552), 0, 7774.47, 552)

            txtPassword.Focus()

            txtNewPwd.TabStop = False
            txtCfmPswd.TabStop = False
            txtPassword.TabStop = True
            cboUserName.TabStop = True

            ' cmdChangePwd_Click enabled OK, so it is turned off again when the login password box
            ' is empty.
            If txtPassword.Text = "" Then
                cmdOK.Enabled = False
            End If

        End If

    End Sub


    Private Sub cmdChangePwd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdChangePwd.Click

        ' The current password must pass PasswordOK first, which also sets the user level and
        ' status bar as a normal login does.
        If PasswordOK() = True Then
            LoggingIn = False
            cmdChangePwd.Visible = False
            fraLogin.Visible = False
            fraNewPwd.Visible = True

            ' The same scale round trip places fraNewPwd where fraLogin was.
            fraNewPwd.Left = VB6.ToPixelsUserX(VB6.FromPixelsUserX(fraLogin.Left, 0, 7774.47, 552), 0, 7774.47, 552)

            ' OK now submits the new password, because LoggingIn is False.
            cmdOK.Enabled = True

            txtNewPwd.Focus()

            txtNewPwd.TabStop = True
            txtCfmPswd.TabStop = True
            txtPassword.TabStop = False
            cboUserName.TabStop = False

        End If

    End Sub

    ''' <summary>
    ''' Called from Form_Load to put the form in login mode with an empty password and both login
    ''' fields in the tab order.
    ''' </summary>
    Public Sub Enable()

        fraNewPwd.Visible = False
        fraLogin.Visible = True

        fraLogin.Left = VB6.ToPixelsUserX(VB6.FromPixelsUserX(fraLogin.Left, 0, 7774.47, 552), 0, 7774.47, 552)

        txtNewPwd.TabStop = False
        txtCfmPswd.TabStop = False
        txtPassword.TabStop = True
        cboUserName.TabStop = True
        cmdOK.Enabled = True

        txtPassword.Text = ""
        txtPassword.Visible = True
        cboUserName.Visible = True

        cmdChangePwd.Visible = True
    End Sub


    ''' <summary>
    ''' Checks the selected user's password against the Users table and, on a match, sets gUsrLvl,
    ''' gUserID and the status bar. It returns False with a message for no selection, an expired
    ''' program or a wrong password. It has no error handler, so a failing query goes to the
    ''' caller's handler.
    ''' </summary>
    Function PasswordOK() As Boolean

        Dim UserName As String
        Dim SQL As String
        Dim Res As String
        Dim ExpMsg As String


        Hed = "Function PasswordOK"

        If cboUserName.SelectedIndex < 0 Then
            MsgBox("Please choose a User Name.")
            PasswordOK = False
        Else

            Hed = "Get Password and Security"
            gUser = cboUserName.Text

            Dim RS As New ADODB.Recordset

            Dim CorrPwd As String

            SQL = "SELECT UserID, Password, [Level], Permission FROM Users"
            SQL = SQL & " WHERE UserName='" & SQLQuotes(gUser) & "'"

            RS.Open(SQL, Ad, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
            ' MoveFirst fails when no row matches the name.
            RS.MoveFirst()

            CorrPwd = CStr(RS.Fields("Password").Value)

            ' The expiry date is checked before the password, so after expiry even a correct
            ' password is refused.
            If Today > gExpiryDt Then

                PasswordOK = False
                ExpMsg = "This version of the program has expired."
                ExpMsg = ExpMsg & vbLf & "Please Cancel Login and then, under the Help menu,"
                ExpMsg = ExpMsg & vbLf & "click 'Check for Updates > Now'.  Thank You."
                ExpMsg = ExpMsg & vbLf
                ExpMsg = ExpMsg & vbLf & "If your company does manual Updates, look for a newer Setup.Zip on folder Labbie\Setup."
                ExpMsg = ExpMsg & vbLf & "If there isn't one, ask your supplier or visit www.vendor.example/labbie.htm"
                ExpMsg = ExpMsg & vbLf
                ExpMsg = ExpMsg & vbLf & "Check: Is today " & VB6.Format(Today, "dd mmmm yyyy") & "? If not, please correct this PC's date."


                MsgBox(ExpMsg, MsgBoxStyle.Critical, "Labbie " & gProgVer & " of " & VB6.Format(gProgDate, "dd mmmm yyyy") & " has Expired!")

            Else

                ' Under Option Compare Text this comparison ignores letter case, so "Secret"
                ' matches "SECRET".
                If txtPassword.Text = CorrPwd Then

                    PasswordOK = True
                    LogSetStatus(1, "Logged in successfully.", 0)

                    ' A null Level gives level -1 and leaves gUserID as it was.
                    If IsDBNull(RS.Fields("Level").Value) = True Then

                        gUsrLvl = -1
                        gSecurity = "Invalid Security"

                    Else

                        gUsrLvl = RS.Fields("Level").Value
                        gUserID = RS.Fields("UserID").Value

                        Hed = "Set Status Bar with Access Level"
                        Select Case gUsrLvl

                            Case 0
                                MDImain.StatusBar1.Items(3).Text = "User"
                            Case 1
                                MDImain.StatusBar1.Items(3).Text = "Full Data User"
                            Case 2
                                MDImain.StatusBar1.Items(3).Text = "Supervisor"
                            Case 3
                                MDImain.StatusBar1.Items(3).Text = "Owner"
                            Case 4
                                MDImain.StatusBar1.Items(3).Text = "Developer"
                            Case 5
                                MDImain.StatusBar1.Items(3).Text = "Administrator"
                            Case Else
                                MDImain.StatusBar1.Items(3).Text = CStr(gUsrLvl) & "  "
                        End Select

                    End If

                    MDImain.StatusBar1.Items(2).Text = gUser & "  "

                    ' Today > expiry minus 6 days means the warning shows from five days before
                    ' expiry through the expiry day itself, six days in all. From the next day the
                    ' check above refuses the login.
                    If Today > gExpiryDt.AddDays(-6) Then

                        ExpMsg = "This version of the program will expire on " & VB6.Format(gExpiryDt, "dd MMMM yyyy.")
                        ExpMsg = ExpMsg & vbLf & "In the Help menu, click 'Check for Updates > Now'."
                        ExpMsg = ExpMsg & vbLf
                        ExpMsg = ExpMsg & vbLf & "If you still get this message after updating and restarting, please notify the Developers."

                        MsgBox(ExpMsg, vbExclamation, "Warning: Program will Expire soon!")

                    End If

                Else

                    ExpMsg = "Invalid Password, try again!"

                    MsgBox(ExpMsg, vbInformation, "Login")
                    txtPassword.Focus()

                    PasswordOK = False
                    ' Clearing the password box also disables OK through txtPassword_TextChanged.
                    txtPassword.Text = ""
                    gUsrLvl = -1 : gSecurity = "Bad Password"

                End If

            End If

            RS.Close()
            RS = Nothing

        End If

        ' Runs on every path, keeping the form visible after any message box.
        Me.Show()

    End Function

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click

        On Error GoTo L1

        Dim SQL As String

        Dim i As Integer
        Dim Res As String
        Dim PC As String

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' False means the new-password frame is showing, which is reached only after PasswordOK
        ' passed in cmdChangePwd_Click.
        If LoggingIn = False Then

            Hed = "Changing Password"

            ' Both fields are trimmed first, so "  abc  " counts as 3 characters and is refused.
            txtNewPwd.Text = Trim(txtNewPwd.Text)
            txtCfmPswd.Text = Trim(txtCfmPswd.Text)

            If Len(txtNewPwd.Text) < 5 Then
                Msg = "Password Must be at least 5 Characters Long!"
                Msg = Msg & vbLf & "Please try again."
                MsgBox(Msg, vbInformation, "Change Password")
                txtCfmPswd.Text = ""
            ElseIf txtNewPwd.Text = txtCfmPswd.Text Then
                gUser = cboUserName.Text
                SQL = "UPDATE Users SET [Password]='" & SQLQuotes(txtNewPwd.Text) & "'"
                SQL = SQL & " WHERE UserName='" & SQLQuotes(gUser) & "'"
                Ad.Execute(SQL)

                Cancelled = False

                LogSetStatus(1, "Password Changed and Logged in successfully.", 0)

                ' This path closes the form without the PC and Users bookkeeping done for a normal
                ' login below.
                Me.Close()
            Else
                Msg = "Password and Confirmation are not the same."
                Msg = Msg & vbLf & "Please try again."
                MsgBox(Msg, vbInformation, "Change Password")
                txtCfmPswd.Text = ""
            End If
        Else

            If PasswordOK() = True Then

                MDImain.EnableMenus(True)

                cmdOK.Enabled = False

                Hed = "Getting PC Name"

                PC = GetPCName(cboUserName.Text)

                ' PC is quoted for SQL once here and reused in every statement below.
                PC = SQLQuotes((PC))

                i = 7 'Version

                gUser = cboUserName.Text

                ' i is set to 7 just above, so this block runs on every successful login.
                If i = 7 Then

                    'Check for Updates First:
                    Hed = "Check for PC Record"
                    SQL = "SELECT PC FROM Updates WHERE PC='" & PC & "'"

                    ' A PC with no Updates row gets one holding its version and date before the
                    ' update check; an existing row is updated after the check.
                    If LookupString(SQL) = "" Then

                        'create PC record:
                        Hed = "Create PC Record"
                        SQL = "INSERT INTO Updates ([FrontEnd], [PC], [Busy?], [LoggedOn], [User]"
                        SQL = SQL & ", [Version], [VerDate]"
                        SQL = SQL & ") VALUES ('Labbie','" & PC & "',1," & EngDate(Now, 1, 1)
                        SQL = SQL & ",'" & SQLQuotes(gUser) & "'"
                        SQL = SQL & ",'" & gProgVer & "',"
                        SQL = SQL & EngDate(gProgDate, 0, 1)
                        SQL = SQL & ")"

                        Ad.Execute(SQL)

                        CheckForUpdates()

                    Else '(try to) update date record

                        '======================================================================
                        'this next method purposely left in as this was the set up that worked
                        'best over the longest time.
                        CheckForUpdates()
                        '======================================================================

                        Hed = "Update PC record"

                        SQL = "SELECT VerDate FROM Updates WHERE PC='" & PC & "'"
                        Dim VerDate As Date
                        VerDate = LookupDate(SQL)

                        SQL = "UPDATE Updates SET [Busy?]=True, [LoggedOn]=" & EngDate(Now, 1, 1)
                        SQL = SQL & ", [User] = '" & SQLQuotes(gUser) & "'"

                        SQL = SQL & ", [Version]='" & Replace(gProgVer, "Version ", "", , , CompareMethod.Text) & "', [VerDate]=" & EngDate(gProgDate, 0, 1) 'Version and program date

                        ' Updated is stamped only when the program date stored for this PC differs
                        ' from gProgDate.
                        If VerDate <> gProgDate Then
                            SQL = SQL & ", [Updated]=" & EngDate(Now, 1, 1)
                        End If

                        SQL = SQL & " WHERE [PC] = '" & PC & "'"

                        Ad.Execute(SQL)

                    End If

                    ' Doubled single quotes in PC are turned back into single ones for the log
                    ' text.
                    LogMessage(False, gUser & " Logged ON on " & Replace(PC, "''", "'", , , CompareMethod.Text))

                    ' Marks the user online with the time and PC of this login.
                    SQL = "UPDATE Users SET [Online?]=True, LoggedOn=" & EngDate(Now, 1, 1)
                    SQL = SQL & ", [PC] = '" & PC & "'"
                    SQL = SQL & " WHERE UserName='" & SQLQuotes(gUser) & "'"

                    Ad.Execute(SQL)

                End If

                txtPassword.Clear()

                Cancelled = False

                Me.Close()
            End If

        End If

        ' Runs after both branches, whether or not the login or change succeeded.
        If chkMaximize.Checked = True Then

            MDImain.WindowState = System.Windows.Forms.FormWindowState.Maximized

            On Error Resume Next
            ' Deleting the saved window size can raise when none exists, so only that error is
            ' ignored before L1 is restored.
            DeleteSetting("Labbie", "MDImain", "WindowSize")
            On Error GoTo L1

        End If

L0:
        On Error Resume Next
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        Exit Sub

L1:
        Hed = "Set time reminder interval"

        Hed = "Unload frmLogin"

        ' The box title ends with "Unload frmLogin", since Hed is overwritten just before. Abort
        ' goes to L0 to reset the cursor, Retry re-runs the failing statement, and Ignore
        ' continues with the next one.
        Hed = "Error in Sub cmdOK_Click on frmLogin " + Hed
        Select Case MsgBox("Error " & Err.Number & vbLf & ErrorToString(), vbAbortRetryIgnore + MsgBoxStyle.Question, Hed)
            Case MsgBoxResult.Abort
                Resume L0
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
            Case Else
                System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                Exit Sub
        End Select

    End Sub

    Private Sub txtPassword_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPassword.TextChanged
        'stop cancelled logins
        If Trim(txtPassword.Text) = "" Then
            ' A password of only spaces counts as blank, though PasswordOK compares the untrimmed
            ' text.
            cmdOK.Enabled = False
        Else
            cmdOK.Enabled = True
        End If
    End Sub

    Private Sub frmLogin_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate

    End Sub


    ''' <summary>
    ''' Step text logged by ErrBreak and shown in Form_Load's fatal error message.
    ''' </summary>
    Dim gErrPoint As String
    Private Const HWND_TOPMOST As Integer = -1

    ''' <summary>
    ''' Puts the window with the handle hWnd above all other windows when hWndInsertAfter is
    ''' HWND_TOPMOST (else takes it off top), as the Windows call of this name does; the position
    ''' and size stay as they are.
    ''' </summary>
    Private Sub SetWindowPos(ByVal hWnd As Integer, ByVal hWndInsertAfter As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer)
        ' Control.FromHandle returns Nothing for a handle that is not a control of this
        ' application, and then nothing changes.
        Dim frm As Form = TryCast(Control.FromHandle(New IntPtr(hWnd)), Form)
        If frm IsNot Nothing Then frm.TopMost = (hWndInsertAfter = HWND_TOPMOST)
    End Sub

    Private Sub CentreForm(ByVal frm As Form)
        Dim Area As System.Drawing.Rectangle = Screen.FromControl(frm).WorkingArea
        ' Integer division centres the form. For example, a working area 1920 wide starting at 0
        ' and a 284 pixel form give Left = (1920 - 284) \ 2 = 818.
        frm.Left = Area.Left + (Area.Width - frm.Width) \ 2
        frm.Top = Area.Top + (Area.Height - frm.Height) \ 2
    End Sub

    ''' <summary>True while the splash screen is still open.</summary>
    Private ReadOnly Property SplashIsLoaded() As Boolean
        Get
            ' True when any open form is a frmSplash.
            Return Application.OpenForms.OfType(Of frmSplash)().Any()
        End Get
    End Property

    ''' <summary>Logs the step the login has reached (gErrPoint) when debugging at level 3 or more.</summary>
    Private Sub ErrBreak()
        ' Nothing is logged below debug level 3.
        If gDebug >= 3 Then LogMessage(3, "Login: " & gErrPoint)
    End Sub

    ''' <summary>The name in a list item, without any further columns after a tab.</summary>
    Private Function GetListItem(ByVal Item As String, ByVal IfEmpty As String) As String
        If Item = "" Then Return IfEmpty
        ' Split returns the whole string when there is no tab, so "Ann" stays "Ann" and "Ann" tab
        ' "Admin" becomes "Ann".
        Return Split(Item, vbTab)(0)
    End Function

    Private Sub CheckForUpdates()
        ' Forwards to MDImain.CheckForUpdate.
        MDImain.CheckForUpdate()
    End Sub
End Class
