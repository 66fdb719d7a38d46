' Locates, opens and upgrades the back-end database through the shared ADO connection Ad. The back
' end is either an Access .mdb file or a SQL Server database named in a small .sql text file.
' OpenAndCheckBackend drives the sequence: OpenBackEnd finds a path from the command line, the
' registry or a file dialog; OpenDatabase builds the connection string and dialect tokens from
' GetDBType; AddAnyNewFields walks Setup.DBVersion forward one numbered upgrade at a time. The
' routines share globals such as DBPathFile, DBType, gDBVersion, SQL, Msg and ErrMsg, so each step
' relies on the one before having set them. Other routines create SQL Server databases from
' scripts, add test tables, build INSERT text, count records and compact Access files.
Option Compare Text

Imports System.Data.SqlClient
Imports ADODB
Imports JRO
Imports Microsoft.VisualBasic.Compatibility

''' <summary>
''' Every routine here is Public in a Module, so callers anywhere in the program reach them
''' unqualified. The module-level fields below are program-wide state, not per-instance data.
''' </summary>
Module modDatabase
    ''' <summary>
    ''' Ad is the single ADO connection that every lookup, upgrade statement and Execute call in
    ''' this module goes through. OpenDatabase replaces it with a new connection object on every
    ''' call, so code holding the old object keeps a connection that is no longer the current one.
    ''' </summary>
    Public BackendOpen As Boolean, Ad As Connection
    ''' <summary>
    ''' Schema version of the open back end, read from Setup.DBVersion by AddAnyNewFields. 0 means
    ''' the column was missing or empty. The upgrade chain raises it one step at a time up to 30 and
    ''' writes each new value back to Setup.
    ''' </summary>
    Public gDBVersion As Integer = 0
    ''' <summary>
    ''' DBType is "S" for a SQL Server descriptor file and "A" for anything else; GetDBType sets it
    ''' from the extension of DBPathFile. SQLServer and SQLDatabase keep the names GetSQLConnection
    ''' finally used, after any corrections typed by the user.
    ''' </summary>
    Public DBType As String, SQLServer As String, SQLDatabase As String
    ''' <summary>
    ''' Display format for dates: day without a leading zero, abbreviated month name and four-digit
    ''' year. FilDtFmt below adds hours and minutes, where hh is the 12-hour clock in .NET format
    ''' strings.
    ''' </summary>
    Public Const FilDaFmt As String = "d MMM yyyy"
    Public Const FilDtFmt As String = "d MMM yyyy hh:mm"
    ''' <summary>
    ''' Format string for date-time literals in SQL text, chosen by OpenDatabase. The backslash
    ''' escapes the delimiter, so formatting wraps the value in # for Access or in single quotes for
    ''' SQL Server.
    ''' </summary>
    Public SQLDtFmt As String
    ''' <summary>
    ''' DBPathFile is the full path of the current back-end file; the open, dialog and recursion
    ''' paths below rewrite it. gDBLocked is True when Setup.NewDB names a newer database. ConStr is
    ''' the last connection string built, and DBShortcut holds the path passed on the command line,
    ''' if any.
    ''' </summary>
    Public DBPathFile As String, gDBLocked As Boolean, ConStr As String, DBShortcut As String
    ''' <summary>
    ''' Dialect tokens for hand-built SQL, set together in OpenDatabase: date delimiter, string
    ''' concatenation operator and LIKE wildcard. Query code can use them to write one statement for
    ''' both back ends.
    ''' </summary>
    Public Hash As String, Concat As String, Star As String
    Public Conn As SqlConnection

    ''' <summary>
    ''' Returns False only when OpenBackEnd cannot open any back end. Otherwise it upgrades the
    ''' schema, then checks whether Setup points to a newer database, and returns True even when the
    ''' user declines to switch.
    ''' </summary>
    Public Function OpenAndCheckBackend() As Boolean
        Dim ANS As String, DBLock As String
        Conn = New SqlConnection("Server = dbserver.example\SERVER02 ;database = BraverenLabbie ;Trusted_Connection = yes")
        On Error GoTo ErrHandler

        OpenAndCheckBackend = True
        ' The colon after Then starts a block If on the same line, a form used throughout this
        ' module. The block still runs to the matching Else or End If below.
        If OpenBackEnd() = False Then : ANS = "You cannot run Labbie until you select a valid Back-end."
            MsgBox(ANS, vbInformation, "Back-end not Located")
            OpenAndCheckBackend = False
        Else
            ' ErrMsg is a shared breadcrumb naming the current step. Handlers in other routines
            ' append it to their error text, and it is cleared on the normal exit path below.
            ErrMsg = "mnuFileOpen_Click 2 - Call AddAnyNewFields"
            ' Upgrades run before the lock check because the NewDB column read next is only added
            ' by the version 28 upgrade. On an older database the SELECT that follows would
            ' otherwise fail.
            Call AddAnyNewFields()

            ErrMsg = "Checking for Locked (OLD) database"
            SQL = "SELECT NewDB FROM Setup"
            ' An empty result means this is the current database; any other value is the file name
            ' of the newer database.
            DBLock = LookupString(SQL)
            If DBLock = "" Then : gDBLocked = False
            Else : gDBLocked = True
                ' NewDB holds only a file name, which is placed in the folder of the current file.
                ' PathOf("D:\Lab\Old.mdb") gives "D:\Lab\", so a value of New.mdb becomes
                ' "D:\Lab\New.mdb".
                DBLock = PathOf(DBPathFile) & DBLock
                ANS = "This NOT the newest database."
                ANS = ANS & vbLf
                ANS = ANS & vbLf & "The OLD database you have opened contains previous years' data."
                ANS = ANS & vbLf & "No NEW batches, cubes, jobs or samples can be registered in this old Database,"
                ANS = ANS & " but some results could still be added for already-registered cubes and samples."
                ANS = ANS & vbLf
                ANS = ANS & vbLf & "The database for the current year is:"
                ANS = ANS & vbLf & DBLock
                ANS = ANS & vbLf & "Would you like to Open this New Database instead?"
                ' The default button is No, so pressing Enter keeps the old database open with
                ' gDBLocked left True.
                If MsgBox(ANS, vbYesNo + vbQuestion + vbDefaultButton2, "A Newer Labbie Database Exists: Open it?") = vbYes Then
                    DBPathFile = DBLock
                    SaveSetting("Labbie", "Settings", "BackEndDB", DBLock)
                    ' The recursive call repeats the whole open, upgrade and lock check on the new
                    ' path, so a chain of databases that each point to a newer one is followed one
                    ' prompt at a time. The inner result is discarded, and this call still returns
                    ' True.
                    OpenAndCheckBackend()
                End If
            End If
            OpenAndCheckBackend = True
        End If
        ErrMsg = "mnuFileOpen_Click 3 - Call CheckedLicence"
        ErrMsg = ""
        Exit Function

' Abort leaves through outFunc with the last assigned result, which is True from the start unless
' it was already set False. Retry re-executes the failing statement and Ignore skips it.
ErrHandler: 'User-defined error handler.
        If SplashIsOnTop Then frmSplash.NotOnTop()
        ANS = "Error in Function OpenAndCheckBackend in modDatabase" : Hed = gProgNam & ANS & "frmLogin"
        Select Case MsgBox(ErrorToString(), vbQuestion + vbAbortRetryIgnore, Hed)
            Case vbAbort : Resume outFunc
            Case vbRetry : Resume
            Case vbIgnore : Resume Next
        End Select
outFunc:
    End Function

    ''' <summary>
    ''' Returns True only after OpenDatabase succeeds on some path. Cancel on the dialog, No to
    ''' trying again, or a failed direct open returns False, and No in the shortcut case ends the
    ''' process.
    ''' </summary>
    Public Function OpenBackEnd() As Boolean
        ' This Subroutine uses the Setting BackEndDB. If this is "??? ASK ???", 
        ' else it opens the database located by this path. Then an attempt is made
        ' to open the previous database, or Appl.Path (usually LabbieV4\AppliLabbie).
        ' If there is no database in the same place as Labbie, then it uses 
        ' Windows Dialog Box to locate the database.
        ' If the database is not valid (it must contain a Setup table, it is refused.
        ' If the an invalid database is opened succesfully, it is closed.
        ' If a valid database is opened it becomes the BackendDB and is registered
        ' in the Registry as BackEndDB. It will be opened as default next time.
        Dim dlgFile As New OpenFileDialog, DBPath As String, ANS As String
        On Error GoTo ErrHandler

        ' The wait cursor is restored at outFunc, which every exit path passes through except the
        ' ones that end the process.
        Cursor.Current = Cursors.WaitCursor
        Call LogMessage(2, "OpenBackEnd > ")
        ' Despite its name, DBPath holds the registry section "Settings" used by GetSetting and
        ' SaveSetting in this routine.
        DBPath = "Settings"

        ErrMsg = "GetSetting Settings, BackEndDB"
        OpenBackEnd = False
        ' The command line, minus the marker text UpgradeComplete, is taken as a back-end path.
        ' For example, a quoted path followed by UpgradeComplete becomes just the quoted path, and
        ' the next line strips the quotes.
        DBShortcut = Trim(Replace(Interaction.Command(), "UpgradeComplete", "", 1, -1, CompareMethod.Text))
        ' With no command-line path, the saved registry value is used; a file on the P: drive is
        ' the default when nothing has been saved yet.
        If DBShortcut > "" Then : DBPathFile = Trim(Replace(DBShortcut, """", "", 1, -1, CompareMethod.Text))
        Else : DBPathFile = GetSetting("Labbie", DBPath, "BackEndDB", "P:\Labbie.mdb")
        End If

        ErrMsg = "Dir " & DBPathFile
        ' The procedure tries to change to the file's drive and folder with errors suppressed, so
        ' an unreachable drive or folder does not stop it. The Dir test below then decides whether
        ' the file exists.
        tmp = PathOf(DBPathFile)
        On Error Resume Next : ChDrive(tmp)
        ChDir(tmp)
        On Error GoTo ErrHandler
        ' Dir returns the file name when the file exists and an empty string otherwise. A found
        ' file is opened directly; a missing one leads to the warnings and the file dialog below.
        tmp = Trim(Dir(DBPathFile))
        If tmp > "" Then
            ErrMsg = "OpenDatabase " & DBPathFile
            ' This branch has no dialog fallback. If OpenDatabase fails on an existing file,
            ' OpenBackEnd returns False and OpenAndCheckBackend reports it.
            OpenBackEnd = OpenDatabase()
        Else
            On Error Resume Next
            If SplashIsOnTop Then frmSplash.NotOnTop()
            On Error GoTo ErrHandler
            ' A bad shortcut path gets its own warning. No ends the process at once with End; Yes
            ' carries on to the dialog and leaves the shortcut unchanged.
            If DBShortcut > "" Then
                ANS = "Can't find the Back-end database " & vbLf & DBPathFile & vbLf & "specified in your Desktop Shortcut." & vbLf
                ANS = ANS & vbLf & "Please correct the Shortcut." & vbLf
                ANS = ANS & vbLf & "Would you like to find another database and make it your Default?"
                ANS = ANS & vbLf & "(this will not correct the Shortcut)"
                ANS = ANS & vbLf & "If you click NO, Labbie will close."
                If MsgBoxResult.No = MsgBox(ANS, vbCritical + vbYesNo + vbDefaultButton2, "Bad Back-end Path in Shortcut!") Then
                    End
                End If
            ElseIf DBPathFile <> "??? ASK ???" Then
                ' A registry value of "??? ASK ???" skips this warning, so the dialog opens
                ' straight away.
                ANS = gProgNam & " Can't find the Back-end database" & vbLf & DBPathFile & vbLf
                ANS = ANS & vbLf & "In the next dialog box, you must locate 'Labbie.mdb' or an equivalent .MDB file in order to use this program."
                MsgBox(ANS, vbExclamation, "Database not found!")
            End If

            ErrMsg = "Setting Dialog Title"
            dlgFile.Title = "Labbie Backend"
            ErrMsg = "Setting Dialog Default Ext"
            dlgFile.DefaultExt = "mdb"
            ' The dialog starts in the folder of the last path when there is one, otherwise in the
            ' program folder, showing .mdb files.
            If DBPathFile > "" Then
                ErrMsg = "Setting dlgFile.FileName = PathOF$(DBPathFile$)"
                dlgFile.FileName = PathOf(DBPathFile) & "*.mdb"
            Else
                ErrMsg = "Setting dlgFile.FileName = App.Path"
                dlgFile.FileName = My.Application.Info.DirectoryPath & "\*.mdb"
            End If
            ErrMsg = "Setting flgFile.Filter"
            dlgFile.Filter = "Labbie Access Backend (*.MDB)|*.MDB|Labbie SQL Connection (*.SQL$)|*.SQL$|All Files (*.*)|*.*"
            ErrMsg = "Setting dlgFile.flags"
            dlgFile.ShowReadOnly = 0
            dlgFile.CheckFileExists = True
            dlgFile.CheckPathExists = True
            ErrMsg = "Setting cancel Error = True"
            ' Jumping into the loop first re-validates DBPathFile. The file was not found above,
            ' so the loop blanks the path, and the next pass goes to TryAgain, which shows the
            ' dialog.
            GoTo CheckPath
TryAgain:
            ErrMsg = "Show Dialog"
            ' Cancel shows a short message and leaves through outFunc with the result still False.
            Select Case dlgFile.ShowDialog
                Case DialogResult.Cancel : MsgBox("Cancelled!") : GoTo outFunc
            End Select
            ErrMsg = "Setting DBPathFile$ = dlgFile.FileName"
            DBPathFile = dlgFile.FileName
            ' An empty name leads to a Try-again prompt. No exits with False; Yes falls into
            ' CheckPath, whose empty-path test jumps back to TryAgain.
            If DBPathFile = "" Then
                ErrMsg = "Back-End not selected on Dialog"
                ANS = "Sorry, you must locate either Labbie.mdb or "
                ANS = ANS & "BraverenLabbie.sql to open the database."
                ANS = ANS & vbLf & "Would you like to try again?"
                If MsgBoxResult.No = MsgBox(ANS, vbYesNo + vbQuestion, "Try again?") Then GoTo outFunc
            End If
CheckPath:
            ' Each pass accepts DBPathFile only if the file exists and OpenDatabase succeeds.
            ' Otherwise the path is blanked and the next pass returns to the dialog, so the loop
            ' ends only with a non-empty path that opened.
            Do
                If DBPathFile = "" Then : GoTo TryAgain
                ElseIf Dir(DBPathFile) > "" Then
                    If DBPathFile > "" Then
                        ' This turns off error trapping for the rest of the procedure. Failures
                        ' inside OpenDatabase, SaveSetting and the logging below no longer reach
                        ' ErrHandler.
                        On Error Resume Next
                        If OpenDatabase() Then
                        Else : DBPathFile = ""
                        End If
                    End If
                Else : DBPathFile = ""
                End If
            Loop Until DBPathFile > ""
            ' The chosen file becomes the registry default, so the next start opens it without a
            ' dialog.
            OpenBackEnd = True
            ErrMsg = "SaveSetting " & DBPath & ", BackEndDB, " & DBPathFile
            SaveSetting("Labbie", DBPath, "BackEndDB", DBPathFile)
            gLogFile = ""
        End If
outFunc:
        ErrMsg = "Exit Function"
        ' Logs the result and the path on every exit through outFunc.
        Call LogMessage(2, "OpenBackEnd < " & OpenBackEnd & " " & DBPathFile)
        Cursor.Current = Cursors.Default
        Exit Function

ErrHandler:
        If Err.Number = 52 Then : DBPathFile = ErrorToString() : Resume
        End If
        If SplashIsOnTop Then frmSplash.NotOnTop()
        ANS = "Error " & Err.Number & vbLf & ErrorToString() & vbLf & "on " & ErrMsg
        Hed = gProgNam & " Error in Function OpenBackEnd on modDatabase"
        ' The same three-way choice as the other handlers; the Else case re-runs the failing
        ' statement.
        Select Case MsgBox(ANS, vbQuestion + vbAbortRetryIgnore, Hed)
            Case vbAbort : Resume outFunc 'Resume with next statement.
            Case vbRetry : Resume    'Resume with statement that produced the error.
            Case vbIgnore : Resume Next  'Resume with next statement.
            Case Else : Resume
        End Select
    End Function
    ''' <summary>
    ''' Builds a connection string for the back-end type, opens Ad and sets the dialect tokens and
    ''' SQL Server session options. It then reads the company name from Setup and makes sure an
    ''' Administrator user exists. The result becomes True only when execution reaches the
    ''' assignment after the Setup lookup.
    ''' </summary>
    Public Function OpenDatabase() As Boolean
        ' The handler sets gChangedProvider when the user types a new provider, so the provider is
        ' saved to the registry only after the retried Open succeeds.
        Dim ANS As String = "", gChangedProvider = False
        On Error GoTo ErrHandler

        ErrMsg = "Set Ad = New ADODB.Connection"
        ' A fresh connection object is made on each call; the previous Ad is not closed here.
        Ad = New ConnectionClass
        ErrMsg = "Setting Ad.ConnectionString"
        ' DBType must be set before the branch below chooses the connection string.
        GetDBType()
        If DBType = "S" Then
            ' This call must come after the creation of Ad above, because GetSQLConnection sets
            ' Ad.CursorLocation. It may prompt for server and database names and rewrite the .sql
            ' file.
            ConStr = GetSQLConnection()
            ' SQL Server tokens: single-quoted dates, + for concatenation and % as the wildcard.
            ' The backslash in SQLDtFmt makes the quote appear literally around the formatted
            ' value.
            Hash = "'" : Concat = "+" : Star = "%" : SQLDtFmt = "\'d MMM yyyy hh:mm\'"
        Else
            ANS = "Provider=Microsoft.Jet.OLEDB.4.0"
            ' A provider saved in the registry overrides the Jet 4.0 default. ANS keeps the
            ' provider string so the handler can show and edit it.
            ANS = GetSetting("Labbie", "Settings", "Provider", ANS)
            ConStr = ANS & "; Data Source=" & DBPathFile
            ConStr = ConStr & "; Persist Security Info=False"
            ' Access tokens: # around dates, & for concatenation and * as the wildcard.
            Hash = "#" : Concat = "&" : Star = "*" : SQLDtFmt = "\#d MMM yyyy hh:mm\#"
        End If
        Ad.ConnectionString = ConStr

        ErrMsg = "Ad.Open " & DBPathFile
        ' The flag is reset just before Open. The handler may set it True and Resume, which
        ' re-runs Ad.Open with the new string; the next statement then saves the provider.
        gChangedProvider = False
        Ad.Open()

        If gChangedProvider Then : SaveSetting("Labbie", "Settings", "Provider", ANS)
        End If
        If DBType = "S" Then
            ' SET DATEFORMAT dmy makes SQL Server read day-first date strings, in line with the
            ' day-month formats above. CONCAT_NULL_YIELDS_NULL OFF makes 'a' + NULL give 'a',
            ' which matches how Access treats & with Null.
            Ad.Execute("SET DATEFORMAT dmy")
            Ad.Execute("SET CONCAT_NULL_YIELDS_NULL OFF")
        End If

        ErrMsg = "Check Company Name in " & DBPathFile
        ' This lookup doubles as the validity test. A database without a Setup table raises an
        ' error whose text contains "cannot find the input table", and the handler turns that into
        ' a Bad Database message and a False result.
        gCompany = LookupString("SELECT Company FROM Setup")

        OpenDatabase = True
        Msg = "Debug=" & gDebug & ". Opened Database " & DBPathFile & " for " & gCompany
        Call LogSetStatus(0, Msg, 0)
        ' The main window caption shows the program version and the company read above.
        MDImain.Text = "Labbie " & gProgVer & " - " & gCompany
        ErrMsg = "Function CheckAdmin"
        ' Runs on every successful open, so a database whose Administrator row was deleted gets it
        ' back.
        Call CheckAdmin()
outFunc:
        ErrMsg = "Exit Function"
        Call LogMessage(2, "OpenDatabase < " & OpenDatabase & " " & DBPathFile)
        Exit Function

ErrHandler:
        Msg = ErrorToString()
        If Err.Number = 52 Then : DBPathFile = ErrorToString() : Resume
        ElseIf Err.Number = -2147217843 And InStr(ConStr, "") > 0 Then
            ConStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DBPathFile
            ConStr = ConStr & ";Persist Security Info=False"
            ConStr = ConStr & ";Jet OLEDB:Database Password=<DB_PASSWORD>"
            Ad.ConnectionString = ConStr : Resume
        End If
        ' Ad is closed so the invalid file is not left open, and the function exits with False.
        If InStr(Msg, "cannot find the input table") Then
            Ad.Close()
            Msg = DBPathFile & vbLf & "is not a Labbie Database.  Please try Again."
            MsgBox(Msg, vbCritical, "Bad Database!")
            Resume outFunc 'Resume with next statement.
        End If
        Hed = "Error in Function OpenDatabase on modDatabase"
        Msg = "Error " & Err.Number & ": " & ErrorToString() & vbLf & "on " & ErrMsg
        ' Messages that mention the provider get extra text offering Retry to change it, and the
        ' current provider string is shown from ANS.
        If InStr(Msg, "Provider") Then
            Msg = Msg & vbLf
            Msg = Msg & vbLf & "Choose Retry to Change Provider, currently:"
            Msg = Msg & vbLf & ANS
        End If 'Instr
        Select Case MsgBox(Msg, vbQuestion + vbAbortRetryIgnore, Hed)
            Case vbAbort : Resume outFunc 'Resume with next statement.
            ' On Retry for a provider error, the user is asked for a provider string, and an ACE
            ' suggestion is placed on the clipboard. An empty answer, which InputBox also returns
            ' on Cancel, retries unchanged. Otherwise the connection string is rebuilt, the change
            ' is flagged, and the failing statement is re-run.
            Case vbRetry : If InStr(Msg, "Provider") Then
                    Msg = "What is the New Provider?"
                    Msg = Msg & vbLf
                    Msg = Msg & vbLf & "for 64-bit, Try: (using Ctrl+V)"
                    Msg = Msg & vbLf & "Provider=Microsoft.ACE.OLEDB.12.0"
                    My.Computer.Clipboard.SetText("Provider=Microsoft.ACE.OLEDB.12.0")
                    ANS = InputBox(Msg, Hed, ANS)
                    If ANS = "" Then : Resume
                    End If
                    ConStr = ANS & "; Data Source=" & DBPathFile
                    ConStr = ConStr & "; Persist Security Info=False"
                    Ad.ConnectionString = ConStr : gChangedProvider = True
                End If
                Resume    'Resume with statement that produced the error.
            Case vbIgnore : Resume Next  'Resume with next statement.
            Case Else : Resume    'Resume with statement that produced the error.
        End Select
    End Function

    ''' <summary>
    ''' DBType is decided by the last four characters of the path only. Option Compare Text makes
    ''' the test ignore case, so "D:\Lab\Data.SQL" gives "S", while .mdb, .accdb or a path with no
    ''' extension gives "A".
    ''' </summary>
    Public Sub GetDBType(Optional ByRef Relink = Nothing)
        Dim tmp As String, ANS As String
        On Error GoTo ErrHandler

        tmp = Right(DBPathFile, 4)
        If tmp = ".sql" Then : DBType = "S"
        Else : DBType = "A"
        End If
        On Error Resume Next

outFunc:
        Exit Sub

ErrHandler:
        ANS = ErrorToString()
        If SplashIsOnTop Then frmSplash.NotOnTop()
        Hed = gProgNam & "Error in Sub GetDBType in modDatabase"
        MsgBox(ANS, vbInformation, Hed)
        Resume outFunc    ' Resume with next statement.
        Resume    ' Resume with the statement that caused the error.

    End Sub

    ''' <summary>
    ''' Finds which LIKE wildcard the back end honours by matching every user name with '*' and then
    ''' with '%'. The first pattern that returns a row wins and is saved in the registry. If neither
    ''' matches, for example with an empty Users table, the result is an empty string and nothing is
    ''' saved.
    ''' </summary>
    Public Function GetWildCard() As String
        Dim tmp As String, Qry As String
        Dim ANS As String = ""

        ' After OpenDatabase has run CheckAdmin, Users holds at least one row, so an empty result
        ' here means the pattern did not match.
        Qry = "SELECT UserName FROM Users WHERE UserName Like '*'"
        tmp = LookupString(Qry)
        If tmp = "" Then
            Qry = "SELECT UserName FROM Users WHERE UserName Like '%'"
            tmp = LookupString(Qry)
            If tmp > "" Then
                ANS = "%"
                SaveSetting("Labbie", "Settings", "WildCard", ANS)
            End If
        Else
            ANS = "*"
            SaveSetting("Labbie", "Settings", "WildCard", ANS)
        End If
        GetWildCard = ANS
    End Function

    ''' <summary>
    ''' Scans back from the last character to the nearest \ or /. "C:\Lab\Data.mdb" gives
    ''' "Data.mdb"; a string with no separator is returned whole, and one ending in a separator
    ''' gives an empty string.
    ''' </summary>
    Public Function FileOf(ByVal MyPath As String) As String
        'Returns the File at the End of the Path, after the last \ (or /, as Mono's file dialog gives)
        Dim i As Integer

        i = Len(MyPath)
        ' AndAlso stops the test at i = 0, so Mid is never called with a zero start position,
        ' which it rejects.
        Do While i > 0 AndAlso InStr("\/", Mid(MyPath, i, 1)) = 0
            i = i - 1
        Loop
        FileOf = Mid(MyPath, i + 1)
    End Function
    ''' <summary>
    ''' The result keeps the separator: "C:\Lab\Data.mdb" gives "C:\Lab\", which is why callers
    ''' append a bare file name to it. The scan starts one character before the end, so a trailing
    ''' separator is ignored and "C:\Lab\" gives "C:\". A path with no separator after its first
    ''' character gives an empty string.
    ''' </summary>
    Public Function PathOf(ByVal MyPath As String) As String
        'Returns the Path at the Beginning of the File, ending just BEFORE the last \ (or /)
        Dim i As Integer, myFile As String

        i = Len(MyPath) - 1
        Do While i > 1 And InStr("\/", Mid(MyPath, i, 1)) = 0
            i = i - 1
        Loop
        myFile = ""
        If i > 1 Then : myFile = Left(MyPath, i)
        End If
        PathOf = myFile
    End Function

    ''' <summary>
    ''' A .sql back-end file is either a descriptor or a creation script. A descriptor has a
    ''' "[Server]" first line, the server name, and later a "[Database]" line followed by the
    ''' database name; any other first line marks a script that CreateSQLDatabase runs. Either way
    ''' the names are checked interactively, the file is rewritten as a descriptor when they
    ''' changed, and an SSPI connection string for them is returned.
    ''' </summary>
    Public Function GetSQLConnection() As String
        Dim tmp As String = "", tmp2, ANS As String
        Dim gDBServer As String = "", gDBName As String = ""

        tmp2 = ""
        ' CreateSQLDatabase uses file number 1 on the same file, so both branches close it before
        ' any call that could reopen it.
        FileOpen(1, DBPathFile, OpenMode.Input)
        tmp = LineInput(1)
        If tmp = "[Server]" Then
            tmp = LineInput(1) : gDBServer = tmp
            ' Only a line equal to "[Database]" is recognised, and the line after it is taken as
            ' the name. If the marker appears more than once the last one wins; without it the
            ' name stays empty.
            Do While Not EOF(1)
                tmp = LineInput(1)
                If tmp = "[Database]" Then
                    tmp = LineInput(1) : gDBName = tmp
                End If
            Loop
            FileClose(1)
            ' The original names are kept so the rewrite test below can detect changes made by
            ' CheckServer and CheckDatabase, which update their ByRef arguments.
            tmp2 = gDBServer
            tmp = gDBName
            Call CheckServer(gDBServer)
            Call CheckDatabase(gDBServer, gDBName)
        Else
            FileClose(1)
            ' A script file leads here. If creation is cancelled or fails, the process ends.
            If Not CreateSQLDatabase(gDBServer, gDBName) Then : Call EndTheProgram()
            End If
        End If
        ' After a script has run, the saved first line and the empty server never match the new
        ' names, so the script file is overwritten with a descriptor and later opens take the
        ' first branch. Under Option Compare Text, a change in letter case alone does not trigger
        ' a rewrite.
        If tmp2 <> gDBServer Or tmp <> gDBName Then
            FileOpen(1, DBPathFile, OpenMode.Output)
            PrintLine(1, "[Server]")
            PrintLine(1, gDBServer)
            PrintLine(1, "")
            PrintLine(1, "[Database]")
            PrintLine(1, gDBName)
            FileClose(1)
        End If

        ' Windows integrated security is used, so no user name or password is stored in the file
        ' or in the string.
        tmp = "Provider=SQLOLEDB.1;Integrated Security=SSPI;"
        tmp = tmp & "Persist Security Info=False;"
        tmp = tmp & "Initial Catalog=" & gDBName & ";"
        tmp = tmp & "Data Source=" & gDBServer

        ' 2 is ADO's adUseServer cursor location. It is set on the new connection before
        ' OpenDatabase applies the connection string.
        Ad.CursorLocation = 2

        GetSQLConnection = tmp
        ' On the path shown, these are set after the connection string is built; the handler
        ' clears them.
        SQLServer = gDBServer
        SQLDatabase = gDBName

outFunc:
        On Error Resume Next
        Exit Function

ErrHandler:
        GetSQLConnection = False
        SQLServer = "" : SQLDatabase = ""
        ANS = "Error " & Err.Number & vbLf & ErrorToString()
        If SplashIsOnTop Then frmSplash.NotOnTop()
        Hed = gProgNam & " Error in Function GetSQLConnection in modDatabase"
        MsgBox(ANS, vbCritical, Hed)
        Resume outFunc
    End Function

    ''' <summary>
    ''' Keeps asking for a server name until SQLServerExists succeeds, and the corrected name flows
    ''' back through ByRef. An empty answer, Cancel included, ends the process. SQLServerExists
    ''' reports most failures itself, so an error box usually comes before each prompt.
    ''' </summary>
    Public Sub CheckServer(ByRef svrName As String)
        Do Until SQLServerExists(svrName)
            Msg = "The server you specified could not be found."
            Msg = Msg & vbLf & "Please specify the SQL$ server to use:"
            svrName = InputBox(Msg, "Server Name", svrName)
            If svrName = "" Then : Call EndTheProgram()
            End If
        Loop
    End Sub
    ''' <summary>
    ''' The same loop for the database name on the given server; the server name is not asked again.
    ''' </summary>
    Public Sub CheckDatabase(ByRef svrName As String, ByRef dbName As String)
        Do Until SQLDatabaseExists(svrName, dbName)
            Msg = "The database you specified could not be found."
            Msg = Msg & vbLf & "Please specify the SQL$ Database to use:"
            dbName = InputBox(Msg, "Database Name", dbName)
            If dbName = "" Then : Call EndTheProgram()
            End If
        Loop
    End Sub
    ''' <summary>
    ''' Returns True when the name is free or the user confirms the overwrite. Returns False on
    ''' Cancel, on a declined second confirmation, or when the name is cleared. This function only
    ''' decides and drops nothing itself. Yes followed by Yes leaves the loop with True; No asks for
    ''' a new name, and the loop tests that one.
    ''' </summary>
    Public Function CheckDatabaseNew(ByRef svrName As String, ByRef dbName As String) As Boolean
        Do While SQLDatabaseExists(svrName, dbName)
            Msg = "The database you specified already exists."
            Msg = Msg & vbLf & "Do you wish to overwrite it?"
            Msg = Msg & vbLf & "Yes" & vbTab & "= Overwrite " & dbName & " on " & svrName
            Msg = Msg & vbLf & "No" & vbTab & "= Specify new database name"
            Msg = Msg & vbLf & "Cancel" & vbTab & "= Don't create new database,"
            Msg = Msg & vbLf & vbTab & "    connect to existing" & dbName
            Dim ShAns As Integer = MsgBox(Msg, vbYesNoCancel + vbQuestion, "Overwrite Database: " & dbName)
            Select Case ShAns
                Case vbCancel : Return False
                Case vbNo : Msg = "Please specify a different database name."
                    dbName = InputBox(Msg, "Database Name", dbName)
                    If dbName = "" Then : Return False
                    End If
                Case Else : Msg = "Are you sure you want to overwrite " & dbName & "?"
                    Msg = Msg & vbLf & "This will delete all existing data."
                    Msg = Msg & vbLf & "This cannot be undone!"
                    ' Any answer except No on the second confirmation counts as agreement and
                    ' exits the loop.
                    If MsgBoxResult.No <> MsgBox(Msg, vbYesNo + vbCritical, "Overwrite Database: " & dbName) Then Exit Do
                    Return False
            End Select
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Makes sure a user named Administrator exists. If not, it inserts one with UserID 0, level 5,
    ''' ALL permission and a default password written in the statement; an existing row of that name
    ''' is left unchanged.
    ''' </summary>
    Public Sub CheckAdmin()
        Dim ans As String, SQL As String

        SQL = "SELECT UserName FROM Users WHERE UserName='Administrator'"
        ans = LookupString(SQL)      ' Get Administrator's Level, Database Conversion requires High User
        If ans = "" Then
            SQL = "INSERT INTO Users ([UserID], [UserName], [Password], [Level], [Permission])"
            SQL = SQL & " VALUES (0, 'Administrator', 'labbie', 5, 'ALL')"
            Ad.Execute(SQL)
        End If
    End Sub
    Public Function SQLServerExists(ByRef svrName As String) As Boolean
        'This will return or set a value to true or false depending on whether or not the sql$ server exists.
        Dim ConObj As ADODB.Connection = New ADODB.ConnectionClass(), tmp As Object, SQL As String
        Dim rsADO As New ADODB.RecordsetClass()

        '***For parameter information, search in the ADO documentation for the Connection object, 
        '***and also search for information regarding the recordset and command object, 
        '***as they each have their own parameter names, but some are duplicated.
        On Error GoTo ErrHandler
        Cursor.Current = Cursors.WaitCursor
        SQLServerExists = True
        ' DoEvents lets pending window messages, such as the cursor change, be handled before the
        ' Open call blocks.
        Application.DoEvents()
        tmp = "Provider=SQLOLEDB.1;Integrated Security=SSPI;"
        tmp = tmp & "Persist Security Info=False;"
        tmp = tmp & "Initial Catalog='master';"
        tmp = tmp & "Data Source="
        tmp = tmp & svrName

        ConObj.Open(tmp)
        SQL = "SELECT @@VERSION"
        ' The two 3s are ADO's static cursor type and optimistic lock type.
        rsADO.Open(SQL, ConObj, 3, 3)
        If rsADO.State = 1 Then : rsADO.MoveFirst()
        End If
        SQL = rsADO.Fields(0).Value
        rsADO.Close()
        ' The version text after the first hyphen is parsed with Val, which stops at the first
        ' character it cannot read. "8.00.2039 ..." gives 8; Mid from position 6 gives "2039 ...",
        ' and Val of that is 2039, which passes the build test. Text starting "9.00" gives 9,
        ' which matches neither test and falls through to CloseDBself with True.
        SQL = Trim(Mid(SQL, InStr(SQL, "-") + 1))
        If Val(SQL) = 8 Then
            SQL = Mid(SQL, 6)
            If Val(SQL) < 760 Then
                SQLServerExists = False
                SQL = "The SQL$ Server service pack you are running is prior to Service Pack 3." & vbLf & vbLf
                SQL = SQL & "Please apply SQL$ Server Service Pack 3 or later." & vbLf & vbLf
                SQL = SQL & "The program will now close"
                MsgBox(SQL, vbCritical, "Service Pack 3 Required")
                GoTo CloseDB
            Else
                GoTo CloseDBself
            End If
        ElseIf Val(SQL) < 8 Then
            SQL = "This product is designed for SQL$ Server 2000 and above." & vbLf & vbLf
            SQL = SQL & "Please install SQL$ Server 2000 with Service Pack 3 or later and try again."
            MsgBox(SQL, vbCritical, "SQL$ Server 2000 Required")
            GoTo CloseDB
        End If
' Reached on success, after an error and after a passing build. Errors are ignored here so cleanup
' always completes.
CloseDBself:
        On Error Resume Next
        If rsADO.State = 1 Then : rsADO.Close()
        End If
        ConObj.Close()
        ConObj = Nothing
        ConObj.dispose()
        Exit Function

ErrHandler: 'svrName$ Server does not exist
        SQLServerExists = False
        ErrNo = Err.Number
        Msg = "Error " & Err.Number & vbLf & ErrorToString()
        If SplashIsOnTop Then : frmSplash.NotOnTop()
        End If
        ' An error with this number is not shown, but the result is still False, so CheckServer
        ' prompts for another name.
        If ErrNo <> -2147467259 Then    '-2147467259 = Timeout
            Hed = gProgNam & " Error in Function SQLServerExists in modDatabase"
            MsgBox(Msg, vbCritical, Hed)
        End If
        ' After the error box, cleanup releases the connection before returning False.
        Resume CloseDBself
        Resume
' Reached only by GoTo for a rejected server version: the shared connection Ad is closed and the
' process ends.
CloseDB:
        Ad.Close()
        EndTheProgram()
    End Function
    ''' <summary>
    ''' Connects to master the same way as SQLServerExists and looks the name up in the server's
    ''' list of databases. A missing name or any error gives False.
    ''' </summary>
    Public Function SQLDatabaseExists(ByRef svrName As String, ByRef dbName As String) As Boolean
        'This is a more simple but the slowest way to check to see if a database
        'exists on the sql$ server.
        Dim ConObj As ADODB.Connection = New ADODB.ConnectionClass(), SQL As String, tmp As Object
        Dim rsADO As New ADODB.RecordsetClass()

        '***For parameter information, search in the ADO documentation for the Connection object, 
        '***and also search for information regarding the recordset and command object, 
        '***as they each have their own parameter names, but some are duplicated.
        On Error GoTo ErrHandler
        Cursor.Current = Cursors.WaitCursor
        SQLDatabaseExists = True
        Application.DoEvents()

        tmp = "Provider=SQLOLEDB.1;Integrated Security=SSPI;"
        tmp = tmp & "Persist Security Info=False;"
        tmp = tmp & "Initial Catalog='master';"
        tmp = tmp & "Data Source="
        tmp = tmp & svrName

        ' Single quotes are doubled, so a name such as Lab's becomes 'Lab''s' inside the literal
        ' instead of ending it.
        SQL = "SELECT name FROM master.dbo.sysdatabases WHERE name = '" & Replace(dbName, "'", "''") & "'"
        ConObj.Open(tmp)
        ' A static cursor with a read-only lock, which is enough for a single existence check.
        rsADO.Open(SQL, ConObj, 3, 1)

        ' EOF right after Open means the query returned no row.
        If rsADO.EOF Then : SQLDatabaseExists = False
        End If
' Reached on both success and error; Resume Next lets cleanup finish even when the recordset never
' opened.
CloseDB:
        On Error Resume Next
        rsADO.Close()
        rsADO = Nothing
        ConObj.Close()
        ConObj = Nothing
        Exit Function
ErrHandler: 'svrName$ Server does not exist
        SQLDatabaseExists = False
        Msg = "Error " & Err.Number & vbLf & ErrorToString()
        If SplashIsOnTop Then : frmSplash.NotOnTop()
        End If
        Hed = gProgNam & " Error in Function SQLDatabaseExists in modDatabase"
        MsgBox(Msg, vbCritical, Hed)
        Resume CloseDB
    End Function

    ''' <summary>
    ''' Asks for a server and a new database name, confirms any overwrite, then runs the script in
    ''' DBPathFile against master batch by batch. A batch ends at each line reading GO, and the
    ''' token DatabaseName in the batch is replaced by the chosen name. Comment-start lines are
    ''' dropped, and FILENAME lines are rewritten so the data and log files sit beside the master
    ''' database files. The ByRef arguments return the final names to GetSQLConnection.
    ''' </summary>
    Public Function CreateSQLDatabase(ByRef svrName As String, ByRef dbName As String) As Boolean
        Dim ConObj As ADODB.Connection = New ADODB.ConnectionClass, Msg As String, tmp As Integer
        Dim ConStr As String, SQL As String, line As String
        Dim FileNames As String, rsADO As New ADODB.RecordsetClass()
        On Error GoTo ErrHandler

        FileNames = ""
        CreateSQLDatabase = True
        Msg = "Please specify the name of the SQL$ Server to use:"
        If SplashIsOnTop Then : frmSplash.NotOnTop()
        End If
        svrName = InputBox(Msg, "Server Name", "")
        ' An empty server name, Cancel included, returns False without reading the file.
        If svrName = "" Then : CreateSQLDatabase = False : GoTo outFunc
        End If

        CheckServer(svrName)

        Msg = "Please specify the name of the SQL Database to create:"
        dbName = InputBox(Msg, "SQL Database to create?", "LabbieSQL")
        If dbName = "" Then : CreateSQLDatabase = False : GoTo outFunc
        End If
        ' False here covers Cancel and a declined overwrite; the script is not run.
        If Not CheckDatabaseNew(svrName, dbName) Then : CreateSQLDatabase = False : GoTo outFunc
        End If

        Application.DoEvents()
        ConStr = "Provider=SQLOLEDB.1;Integrated Security=SSPI;Persist Security Info=False;Initial Catalog=master;Data Source=" & svrName
        ConObj.ConnectionString = ConStr
        ConObj.Open()
        FileOpen(1, DBPathFile, OpenMode.Input)
        SQL = ""
        Do While Not EOF(1)
            line = LineInput(1)
            ' A batch is executed only when a line equal to GO is met, in any letter case under
            ' Option Compare Text. Any text after the last GO is never executed.
            If line = "GO" Then
                ' Replace ignores case here, so any spelling of DatabaseName in the batch becomes
                ' the chosen name.
                SQL = Replace(SQL, "DatabaseName", dbName, 1, -1, CompareMethod.Text)
                ConObj.Execute(SQL)
                SQL = ""
            ElseIf line = "" Then
                SQL = SQL & line
            ElseIf InStr(line, "/*") = 1 Or InStr(line, "'") = 1 Or InStr(line, "*/") = 1 Then
            ElseIf InStr(line, "FILENAME") Then
                If FileNames = "" Then
                    ' The master file path is read once and cached in FileNames. When that file is
                    ' named master.mdf, cutting its last ten characters leaves the folder:
                    ' "C:\SQL\Data\master.mdf" gives "C:\SQL\Data\".
                    rsADO.Open("SELECT filename FROM master.dbo.sysdatabases WHERE name = 'master'", ConObj, 3, 1)
                    rsADO.MoveFirst()
                    FileNames = Left(rsADO.Fields(0).Value, Len(rsADO.Fields(0).Value) - 10)
                    rsADO.Close()
                    rsADO = Nothing
                End If
                If InStr(line, ".mdf") Then
                    ' With that folder and a database name of LabSQL, the line becomes FILENAME =
                    ' 'C:\SQL\Data\LabSQLData.mdf' followed by a comma. A FILENAME line naming
                    ' neither .mdf nor .ldf is dropped.
                    SQL = SQL & " FILENAME = '" & FileNames & dbName & "Data.mdf'," & vbNewLine
                ElseIf InStr(line, ".ldf") Then
                    SQL = SQL & " FILENAME = '" & FileNames & dbName & "Log.ldf'," & vbNewLine
                End If
            Else
                SQL = SQL & line & vbNewLine
            End If
        Loop
' Every exit, Abort from the handler included, closes file 1 so GetSQLConnection can reopen the
' same file for writing.
outFunc:
        On Error Resume Next
        FileClose(1)
        Exit Function
ErrHandler: 'svrName$ Server does not exist
        CreateSQLDatabase = False
        tmp = Err.Number : Msg = "Error " & Err.Number & vbLf & ErrorToString()
        If SplashIsOnTop Then : frmSplash.NotOnTop()
        End If
        ' For this error number, the raw error text is replaced by a message saying the database
        ' is in use.
        If tmp = -2147217900 Then
            Msg = "The " & dbName & " database cannot be overwritten at this time"
            Msg = Msg & vbLf & "as it is currently in use. Please make sure all connections"
            Msg = Msg & vbLf & "to the database are closed and then try again."
        End If
        Hed = "Error in Function CreateSQLDatabase in modDatabase"
        Select Case MsgBox(Msg, vbAbortRetryIgnore + vbQuestion, Hed)
            Case vbAbort : Resume outFunc
            Case vbRetry : Resume
            Case vbIgnore : Resume Next
        End Select
    End Function

    ''' <summary>
    ''' Reads Setup.DBVersion and applies each numbered upgrade in order. Every block tests for one
    ''' exact version and leaves gDBVersion one higher, so a single call carries a database from any
    ''' older version through every later block; version 5, for example, runs the blocks for 6 up to
    ''' 30.
    ''' </summary>
    Public Sub AddAnyNewFields()     ' == FOR Access Only! ==
        'This function assumes that the user wants to change to the new version, 
        'whether it be higher or lower.  Changing to a higher version requires
        'changing the Table Structure , so the high user wants to change.
        'Changing to a lower version only adds an extra field(s) and the new
        'low user version will still be able to access the current database.
        'The issue of DBLocked may need to be addressed here when LabbieVx.y+, 
        'can lock and unlock Update$D.mdb
        On Error GoTo ErrHandler

        ErrMsg = "Checking DBVersion"
        SQL = "SELECT DBVersion FROM Setup"
        ' If the DBVersion column itself is missing, the handler at the end recognises this exact
        ' SQL text and turns the failure into version 0.
        gDBVersion = LookupInt(SQL, 0)

' Initially we were checking the number of columns in the Setup table.
' But when the Setup tables was moved from SyndLabBase.mdb to LabbieBase.mdb
' with 50 columns already created, it mislead the 'AddAnyNewFields' procedure.
' Now a New Permanent Record is added (as long as the Setup Table exists)
' with DBVerstion = 0 or Null. If this is zero, then the first update runs,
' to create the structure needed for the rest of the updates.
' from here, each new column needs to be added.
' The code should be designed so that as soon as a new field is added to the
' current table, the current DBVersion is updated.  Checking for null first.
        If gDBVersion < 1 Then
            ErrMsg = "Upgrading Database to Version 1"
            SQL = "ALTER TABLE Setup ADD COLUMN [DBVersion] INTEGER"
            Ad.Execute(SQL)
            SQL = "UPDATE Setup SET DBVersion=1"
            Ad.Execute(SQL)
            ' This batch adds 2 new columns to the CubeBatches table
            SQL = "ALTER TABLE CubeBatches ADD COLUMN [Printed?] BIT"
            Ad.Execute(SQL)
            SQL = "UPDATE CubeBatches SET [Printed?]=True WHERE BatchID IN"
            SQL = SQL & " (SELECT DISTINCT BatchID FROM Cubes WHERE LabTester Is Null)"
            ' Sets Printed? for every batch that has at least one cube with no LabTester; other
            ' batches keep the new column empty.
            Ad.Execute(SQL) 'This is kind of a kludge to update batches
            gDBVersion = 1
        End If

        ' From here each block starts only at its exact version and ends by storing the next one.
        ' Blocks must stay in ascending order, and a new block must test the value the previous
        ' block leaves.
        If gDBVersion = 1 Then : ' Upgrade to Version 2
            ErrMsg = "Upgrading Database to Version 2"
            ' This batch adds 3 new fields to CubeBatches Table.
            SQL = "ALTER TABLE CubeBatches ADD COLUMN RefYour TEXT(40), RefOur TEXT(40)"
            ' Errors are ignored only for this ALTER, so columns that already exist do not stop
            ' the upgrade; trapping is re-armed before the next statement.
            On Error Resume Next
            Ad.Execute(SQL)
            On Error GoTo ErrHandler
            ' Using Date NOT Time for added Reference Field
            SQL = "ALTER TABLE CubeBatches ADD COLUMN [BatchDate] DATE"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Projects ADD COLUMN [ProjectDate] DATE"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Projects ADD COLUMN [ProjectRef] Text(20)"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Cubes ADD COLUMN [CubeDate] DATE"
            Ad.Execute(SQL)

            ' Each new Setup setting is added, then given its starting value by a separate UPDATE,
            ' because an added column is Null for existing rows.
            SQL = "ALTER TABLE SetUp ADD COLUMN [ClientRefNoOfLetters] INTEGER"
            Ad.Execute(SQL)
            SQL = "UPDATE Setup SET ClientRefNoOfLetters=3"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE SetUp ADD COLUMN [ClientRefNoOfNumbers] INTEGER"
            Ad.Execute(SQL)
            SQL = "UPDATE Setup SET ClientRefNoOfNumbers=3"
            Ad.Execute(SQL)

            SQL = "ALTER TABLE SetUp ADD COLUMN [ProjectRef] Text(40)"
            Ad.Execute(SQL)
            SQL = "UPDATE SetUp SET ProjectRef='CCC-##'"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE SetUp ADD COLUMN [BatchRef] Text(40)"
            Ad.Execute(SQL)
            SQL = "UPDATE SetUp SET BatchRef='9223/PPP/###/YY'"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE SetUp ADD COLUMN [CubeRef] Text(40)"
            Ad.Execute(SQL)
            SQL = "UPDATE SetUp SET CubeRef='YY/00000'"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE SetUp ADD COLUMN [SampleRef] Text(40)"
            Ad.Execute(SQL)
            SQL = "UPDATE SetUp SET SampleRef='YY/A001'"
            Ad.Execute(SQL)

            SQL = "ALTER TABLE SetUp ADD COLUMN [ProjResetEvery] INTEGER"
            Ad.Execute(SQL)
            SQL = "UPDATE SetUp SET ProjResetEvery=1"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE SetUp ADD COLUMN [BatResetEvery] INTEGER"
            Ad.Execute(SQL)
            SQL = "UPDATE SetUp SET BatResetEvery=1"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE SetUp ADD COLUMN [CubeResetEvery] INTEGER"
            Ad.Execute(SQL)
            SQL = "UPDATE Setup SET [CubeResetEvery]=1"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE SetUp ADD COLUMN [SampleResetEvery] INTEGER"
            Ad.Execute(SQL)
            SQL = "UPDATE SetUp SET SampleResetEvery=3"
            Ad.Execute(SQL)

            SQL = "ALTER TABLE Users ADD COLUMN PC TEXT(40), [Online?] BIT, LoggedOn DATE, LoggedOff DATE"
            Ad.Execute(SQL)

            SQL = "UPDATE Setup SET DBVersion=2"
            Ad.Execute(SQL)
            gDBVersion = 2

            ' Shown once per completed upgrade, so a database several versions behind shows one
            ' box per step.
            Msg = "Successfully Changed Database to Version " & gDBVersion
            MsgBox(Msg, vbInformation, "Database Upgraded")
        End If

        If gDBVersion = 2 Then : 'Upgrade to Version 3
            ErrMsg = "Upgrading Database to Version 3"
            ' Foreign-key constraints are dropped before the tables they involve, because a table
            ' still referenced by a constraint cannot be dropped. The DROP TABLE statements
            ' discard existing invoice and price rows.
            SQL = "ALTER TABLE Invoices drop constraint ClientsInvoices"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CubeBatches drop constraint InvoicesCubeBatches"
            Ad.Execute(SQL)
            SQL = "DROP TABLE Invoices"
            Ad.Execute(SQL)
            SQL = "CREATE TABLE Invoices (InvNo  AUTOINCREMENT, PRIMARY KEY (InvNo), RefOur Text(40), PastelNo Text(20),"
            SQL = SQL & " [Select?] Bit, ClientIX Text(8), ProjectNo Integer, DateFirst date, DateLast date, DateSent date,"
            SQL = SQL & " TotalExcl Currency, VATRate Single, VATAmt Currency,"
            SQL = SQL & " PaymentNote Text(80), OurBank Text(100), InvoiceNote Text(250),"
            SQL = SQL & " ModifiedBy Text(24), ModifiedOn date)"
            Ad.Execute(SQL)
            SQL = "CREATE TABLE InvoiceItems (InvID" & " " & "AUTOINCREMENT, PRIMARY KEY (InvID), InvNo Integer, BatchID Integer,"
            SQL = SQL & " PrIX Text(10), Description Text(250), Unit Text(10), Qty Single, Rate Currency,"
            SQL = SQL & " ModifiedBy Text(24), ModifiedOn date)"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE ClientPrices drop constraint PricesClientPrices"
            Ad.Execute(SQL)
            SQL = "DROP TABLE Prices"
            Ad.Execute(SQL)
            SQL = "CREATE TABLE Prices (PrIX Text(10), Test Text(20), TestCode Text(30), Description Text(250), Unit Text(10), Rate Currency, BillingCode Text(8), ModifiedBy Text(24), ModifiedOn date, PRIMARY KEY (PrIX))"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE ClientPrices DROP constraint ClientsClientPrices"
            Ad.Execute(SQL)
            SQL = "DROP TABLE ClientPrices"
            Ad.Execute(SQL)
            SQL = "CREATE TABLE ProjectPrices (PrIX Text(10), ClientIX Text(8), ProjectNo Integer, Rate Currency, BillFor Text(20), ModifiedBy Text(24), ModifiedOn date, PRIMARY KEY (PrIX, ClientIX, ProjectNo))"
            Ad.Execute(SQL)
            ' New foreign keys are added only after both sides exist. InvoiceItems links to Prices
            ' and Invoices; ProjectPrices and Invoices link to Projects with cascading updates and
            ' deletes.
            SQL = "ALTER TABLE InvoiceItems ADD CONSTRAINT FK_InvoiceItemsPrices FOREIGN KEY (PrIX) REFERENCES Prices(PrIX); "
            Ad.Execute(SQL)
            SQL = "ALTER TABLE InvoiceItems ADD CONSTRAINT FK_InvoicesInvoiceItems FOREIGN KEY (InvNo) REFERENCES Invoices(InvNo) "
            Ad.Execute(SQL)
            SQL = "ALTER TABLE ProjectPrices ADD CONSTRAINT FK_Project_ProjectPrices FOREIGN KEY (ClientIX, ProjectNo) REFERENCES Projects (ClientIX, ProjectNo) ON UPDATE CASCADE ON DELETE CASCADE"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Invoices ADD CONSTRAINT FK_Projects_Invoices FOREIGN KEY (ClientIX, ProjectNo) REFERENCES Projects (ClientIX, ProjectNo) ON UPDATE CASCADE ON DELETE CASCADE"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE ProjectPrices ADD CONSTRAINT FK_ProjectPricesPrices FOREIGN KEY (PrIX) REFERENCES Prices(PrIX)"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Cubes ADD COLUMN [Size2] Double"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CubeBatches ADD COLUMN ApprovingID Integer"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CubeBatches ADD COLUMN [Approved?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CubeBatches ADD COLUMN [Rejected?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CubeBatches ADD COLUMN [WhyRejected] Text(255)"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CubeBatches ADD COLUMN [Note] Text(255)"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CubeBatches ADD COLUMN [ResultByPost?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CubeBatches ADD COLUMN [EMailed?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CubeBatches ADD COLUMN [Faxed?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CubeBatches ADD COLUMN [PrintedPost?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CubeBatches ADD COLUMN [PrintedPickUp?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CubeBatches ADD COLUMN [LastDays] Integer"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CubeBatches ADD COLUMN [LastkN] Single"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CubeBatches ADD COLUMN [InvNo] Integer"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Projects ADD COLUMN [ResultByEmail?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Projects ADD COLUMN [ResultByFax?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Projects ADD COLUMN [ResultByPost?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Projects ADD COLUMN [ResultByPickUp?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Clients ADD COLUMN [Blocked?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Users ADD COLUMN [Signature] Image"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Users ADD COLUMN [SignText] Text(80)"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Users ADD COLUMN [StartUp] Text(50)"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Users ADD COLUMN [Warn1?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Users ADD COLUMN [Warn2?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Users ADD COLUMN [AllowDel?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Users ADD COLUMN [AllowEntry?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Users ADD COLUMN [AllowFin?] Bit"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Updates ADD COLUMN [MailMax] Integer"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Updates ADD COLUMN [FaxPrinter] Text(80)"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Updates ADD COLUMN [FaxType] Text(20)"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE SetUp ADD COLUMN [ServerAdd] Text(50)"
            Ad.Execute(SQL)
            SQL = "UPDATE Setup SET DBVersion=3"
            Ad.Execute(SQL)
            gDBVersion = 3
            Msg = "Successfully Changed Database to Version " & gDBVersion
            MsgBox(Msg, vbInformation, "Database Upgraded")
        End If

        If gDBVersion = 3 Then
            'Upgrade to Version 4
            ErrMsg = "Upgrading Database to Version 4"
            ' Re-declares SignText with the same size it was given in the version 3 upgrade.
            SQL = "ALTER TABLE Users ALTER COLUMN [SignText] Text(80)"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Projects ADD COLUMN [Email] Text(100)"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Projects ADD COLUMN [Fax] Text(15)"
            Ad.Execute(SQL)
            SQL = "UPDATE Setup SET DBVersion=4"
            Ad.Execute(SQL)
            gDBVersion = 4
            Msg = "Successfully Changed Database to Version " & gDBVersion
            MsgBox(Msg, vbInformation, "Database Upgraded")
        End If
        If gDBVersion = 4 Then
            'Upgrade to Version 5
            ErrMsg = "Upgrading Database to Version 5"
            SQL = "ALTER TABLE Users ADD COLUMN [TellTale] Byte"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Users ADD COLUMN [SetCubeRpt] Byte"
            Ad.Execute(SQL)
            SQL = "UPDATE Setup SET DBVersion=5"
            Ad.Execute(SQL)
            gDBVersion = 5
            Msg = "Successfully Changed Database to Version " & gDBVersion
            MsgBox(Msg, vbInformation, "Database Upgraded")
        End If

        If gDBVersion = 5 Then
            'Upgrade to Version 6
            ErrMsg = "Upgrading Database to Version 6"
            SQL = "ALTER TABLE SetUp ADD COLUMN [RemarksCubes] Memo"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE SetUp ADD COLUMN [HtHeader] Integer"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE SetUp ADD COLUMN [HtFooter] Integer"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE SetUp ADD COLUMN [SetCubeRpt] Byte"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE SetUp ADD COLUMN [EmailToFax] Text(50)"
            Ad.Execute(SQL)
            ' The new report setting starts at 1.
            SQL = "UPDATE Setup SET [SetCubeRpt]=1" 'Yes=Print Report
            Ad.Execute(SQL)
            SQL = "UPDATE Setup SET DBVersion=6"
            Ad.Execute(SQL)
            gDBVersion = 6
            Msg = "Successfully Changed Database to Version " & gDBVersion
            MsgBox(Msg, vbInformation, "Database Upgraded")
        End If

        If gDBVersion = 6 Then
            'Upgrade to Version 7
            ErrMsg = "Upgrading Database to Version 7"
            SQL = "ALTER TABLE SetUp ADD COLUMN [Path] Text(250)"
            SQL = SQL & ", [Key1] Text(80)"
            SQL = SQL & ", [Key2] Text(80)"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Users ADD COLUMN [SenderADD] Text(80)"
            SQL = SQL & ", [emailCC] Text(80)"
            SQL = SQL & ", [emailBCC] Text(80)"
            SQL = SQL & ", [emailSig] Memo"
            SQL = SQL & ", [DeliReports] Byte"
            SQL = SQL & ", [FaxPrinter] Byte"
            SQL = SQL & ", [emailToFax] Text(80)"
            SQL = SQL & ", [AddCvrSheet?] Bit"
            SQL = SQL & ", [StartForm] Integer"
            SQL = SQL & ", [SignHt] Integer"
            SQL = SQL & ", [SignWid] Integer"
            SQL = SQL & ", [ElectronicRpt] Byte" 'Moved from SetUp for each User
            SQL = SQL & ", [PrintedRpt] Byte"
            SQL = SQL & ", [FileCopyRpt] Byte"
            Ad.Execute(SQL)
            ' EmailToFax was added to SetUp by the version 6 upgrade; it is removed here after the
            ' per-user column of the same name is added above.
            SQL = "ALTER TABLE SetUp DROP COLUMN [EmailToFax]"
            Ad.Execute(SQL)
            SQL = "UPDATE Setup SET DBVersion=7"
            Ad.Execute(SQL)
            gDBVersion = 7
            Msg = "Successfully Changed Database to Version " & gDBVersion
            MsgBox(Msg, vbInformation, "Database Upgraded")
        End If

        If gDBVersion = 7 Then
            'Upgrade to Version 8
            ErrMsg = "Upgrading Database to Version 8"
            SQL = "ALTER TABLE InvoiceItems ADD COLUMN [CastOn] DATE, [ReceivedOn] DATE, [ReportedOn] DATE"
            Ad.Execute(SQL)
            SQL = "UPDATE Setup SET DBVersion=8"
            Ad.Execute(SQL)
            gDBVersion = 8
            Msg = "Successfully Upgraded Database to Version " & gDBVersion
            MsgBox(Msg, vbInformation, "Database Upgraded")
        End If

        If gDBVersion = 8 Then
            'Upgrade to Version 9
            ErrMsg = "Upgrading Database to Version 9"
            SQL = "ALTER TABLE InvoiceItems ADD COLUMN OurRef TEXT(40)"
            Ad.Execute(SQL)
            SQL = "UPDATE Setup SET DBVersion=9"
            Ad.Execute(SQL)
            gDBVersion = 9
            Msg = "Successfully Upgraded Database to Version " & gDBVersion
            MsgBox(Msg, vbInformation, "Database Upgraded")
        End If

        If gDBVersion = 9 Then
            ErrMsg = "Upgrading Database to Version 10"  '2011.03.09
            StatusBarSet(ErrMsg)
            SQL = "ALTER TABLE CubePressChecks ADD COLUMN Press_1200 double, Press_1300 double, Press_1400 double,"
            SQL = SQL & " Press_1500 double, Press_1600 double, Press_1700 double, Press_1800 double"
            Ad.Execute(SQL)

            SQL = "ALTER TABLE Setup ADD COLUMN JobRef TEXT(40),"
            ' The vbTab between column name and type serves as whitespace in the DDL.
            SQL = SQL & " JobResetEvery" & vbTab & "INTEGER, TypeRefs TEXT(80)"
            Ad.Execute(SQL)
            ' The new Job reference settings start as copies of the batch reference settings.
            SQL = "UPDATE Setup SET JobRef=BatchRef, JobResetEvery=BatResetEvery"
            Ad.Execute(SQL)

            SQL = "ALTER TABLE Prices ADD COLUMN JobType" & vbTab & "INTEGER"
            Ad.Execute(SQL)

            ' Here gDBVersion is set before the UPDATE. From version 11 on, the increment and the
            ' write move into UpdateDBVersion.
            gDBVersion = 10 : SQL = "UPDATE Setup SET DBVersion=" & gDBVersion
            Ad.Execute(SQL)
            Msg = "Successfully Upgraded Database to Version " & gDBVersion
            MsgBox(Msg, vbInformation, "Database Upgraded")
        End If

        ' Re-arms the same handler; trapping is unchanged from the top of the routine.
        On Error GoTo ErrHandler
        If gDBVersion = 10 Then : ErrMsg = "Upgrading Database to Version 11"  '2011.04.14
            StatusBarSet(ErrMsg)
            SQL = "ALTER TABLE Setup ADD COLUMN CoID" & vbTab & "INTEGER"
            Ad.Execute(SQL)
            SQL = "UPDATE Setup SET CoID=1"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Clients ADD COLUMN CoID" & vbTab & "INTEGER DEFAULT 1"
            Ad.Execute(SQL)
            SQL = "UPDATE Clients SET CoID=1"
            Ad.Execute(SQL)

            ' UpdateDBVersion adds one and writes the result, so gDBVersion becomes 11 here, and
            ' the next block tests for exactly that.
            UpdateDBVersion()
        End If

        If gDBVersion = 11 Then : ErrMsg = "Upgrading Database to Version 12"  '2011.09.12
            StatusBarSet(ErrMsg)
            SQL = "ALTER TABLE Clients ADD COLUMN ClientNo" & vbTab & "INTEGER"
            Ad.Execute(SQL)
            UpdateDBVersion()
        End If

        If gDBVersion = 12 Then
            ErrMsg = "Upgrading Database to Version 13"  '2012.01.10
            StatusBarSet(ErrMsg)
            ' True makes AddTestTables create missing test tables without asking; if they already
            ' exist, it applies its column checks instead.
            AddTestTables(True)

            SQL = "ALTER TABLE InvoiceItems ADD COLUMN JobID" & vbTab & "INTEGER"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE InvoiceItems ADD CONSTRAINT FK_JobsInvoiceItems FOREIGN KEY (JobID)"
            SQL = SQL & " REFERENCES Jobs(JobID) ON DELETE CASCADE ON UPDATE CASCADE"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If

        If gDBVersion = 13 Then : ErrMsg = "Upgrading Database to Version 14"  '2012.03.14
            StatusBarSet(ErrMsg)
            ' Every existing job gets JobType 1, and below every existing invoice gets 0, before
            ' asphalt jobs are introduced.
            SQL = "UPDATE Jobs SET JobType=1"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Invoices ADD COLUMN JobType INTEGER"
            Ad.Execute(SQL)
            SQL = "UPDATE Invoices SET JobType=0"
            Ad.Execute(SQL)

            ' Also need to set References for Asphalt Jobs and Samples
            SQL = "ALTER TABLE Setup ADD COLUMN [AsphaltRef] nvarchar(40), [AsphaltReset] Byte"
            Ad.Execute(SQL)

            ErrMsg = "Upgrading Database to Version 14: Adding Asphalt Tables"
            StatusBarSet(ErrMsg)
            AddAsphaltTables1()

            ErrMsg = "Upgrading Database to Version 14: Converting CemPerc to Text"
            StatusBarSet(ErrMsg)
            ' CemPerc becomes Text(30) by way of a temporary column: copy into Tmp, drop CemPerc,
            ' re-add it as text, copy back, drop Tmp. Dropping before the first copy would lose
            ' the values.
            SQL = "ALTER TABLE Samples ADD COLUMN Tmp Text(30)"
            Ad.Execute(SQL)
            SQL = "UPDATE Samples SET Tmp=CemPerc"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Samples DROP CemPerc"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Samples ADD COLUMN CemPerc Text(30)"
            Ad.Execute(SQL)
            SQL = "UPDATE Samples SET CemPerc=Tmp"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Samples DROP Tmp"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If

        If gDBVersion = 14 Then
            ErrMsg = "Upgrading Database to Version 15: Adding Asphalt Tests Table"
            StatusBarSet(ErrMsg)
            AddAsphaltTables2()

            UpdateDBVersion()
        End If

        If gDBVersion = 15 Then
            ErrMsg = "Upgrading Database to Version 16: Replacing Asphalt Sieve Table"
            StatusBarSet(ErrMsg)
            AddAsphaltTables3()

            UpdateDBVersion()
        End If

        If gDBVersion = 16 Then
            ErrMsg = "Upgrading Database to Version 17: Adding Asphalt Sieve Method"
            StatusBarSet(ErrMsg)
            SQL = "ALTER TABLE AsphaltSieve ADD COLUMN [Method] Byte"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If
        If gDBVersion = 17 Then
            ' OKtoChange returns False only when the user picks Ignore. Exit Sub then leaves this
            ' upgrade and all later ones for the next open, with gDBVersion still 17.
            If OKtoChange(Action:="Update the Table Structure") = False Then Exit Sub
            ErrMsg = "Upgrading Database to Version 18: Adding RefNumbers table"
            StatusBarSet(ErrMsg)
            SQL = "CREATE TABLE RefNumbers (RefID AUTOINCREMENT, PRIMARY KEY (RefID),"
            SQL = SQL & " RefName TEXT(40), RefFormat TEXT(80), ResetAt Byte,"
            SQL = SQL & " [Cube?] YesNo, [Soil?] YesNo, [Aggr?] YesNo, [Asph?] YesNo,"
            SQL = SQL & " [Bitu?] YesNo, [Rubb?] YesNo, [Core?] YesNo, [Othr?] YesNo,"
            SQL = SQL & " InCentre Integer)"
            Ad.Execute(SQL)

            ErrMsg = "Upgrading Database to Version 18: Adding Soils Cost Centre to RefNumbers table"
            ' The three INSERTs below seed RefNumbers from each Setup row: Soils Cost Centre from
            ' the Job settings, Soil Tests from the Sample settings and Other Tests from the
            ' Asphalt settings. The last two get InCentre = 1.
            SQL = "INSERT INTO RefNumbers (RefName, RefFormat, ResetAt)"
            SQL = SQL & " SELECT 'Soils Cost Centre', JobRef, JobResetEvery FROM Setup"
            Ad.Execute(SQL)

            ErrMsg = "Upgrading Database to Version 18: Adding Soil Tests to RefNumbers table"
            SQL = "INSERT INTO RefNumbers (RefName, RefFormat, ResetAt, [Soil?], InCentre)"
            SQL = SQL & " SELECT 'Soil Tests', SampleRef, SampleResetEvery, Yes, 1 FROM Setup"
            Ad.Execute(SQL)

            ErrMsg = "Upgrading Database to Version 18: Adding Other Tests to RefNumbers table"
            SQL = "INSERT INTO RefNumbers (RefName, RefFormat, ResetAt, [Asph?], InCentre)"
            SQL = SQL & " SELECT 'Other Tests', AsphaltRef, AsphaltReset, Yes, 1 FROM Setup"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If
        If gDBVersion = 18 Then
            If OKtoChange(Action:="Update the Table Structure") = False Then Exit Sub
            ErrMsg = "Upgrading Database to Version 19"
            StatusBarSet(ErrMsg)
            ErrMsg = "Upgrading Database to Version 19: Adding fields to Jobs table"
            SQL = "ALTER TABLE Jobs ADD COLUMN Created Date, CreatedBy Text(30), Edited Date, EditedBy Text(30)"
            Ad.Execute(SQL)

            ErrMsg = "Upgrading Database to Version 19: Adding fields to CubeBatches table"
            SQL = "ALTER TABLE CubeBatches ADD COLUMN Created Date, CreatedBy Text(30), Edited Date, EditedBy Text(30)"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If
        If gDBVersion = 19 Then
            ErrMsg = "Upgrading Database to Version 20"
            StatusBarSet(ErrMsg)
            ' Clients left without a CoID after the version 11 step are given 1.
            SQL = "UPDATE Clients SET CoID=1 WHERE CoID Is Null"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If

        If gDBVersion = 20 Then
            If OKtoChange(Action:="Update the Table Structure") = False Then Exit Sub
            ErrMsg = "Upgrading Database to Version 21"
            StatusBarSet(ErrMsg)
            ' The old HolID key is removed, constraints first and then the column, and Holidate
            ' becomes the primary key, so each date can appear only once.
            SQL = "ALTER TABLE [Holidays] DROP CONSTRAINT [HolID]"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE [Holidays] DROP CONSTRAINT [PrimaryKey]"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE [Holidays] DROP COLUMN [HolID]"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Holidays ADD CONSTRAINT PrimaryKey PRIMARY KEY (Holidate)"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If

        If gDBVersion = 21 Then
            If OKtoChange(Action:="Update the Table Structure") = False Then Exit Sub
            ErrMsg = "Upgrading Database to Version 22"
            StatusBarSet(ErrMsg)
            SQL = "ALTER TABLE Classifications ADD COLUMN ACV INTEGER, SandEq INTEGER"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If

        If gDBVersion = 22 Then
            If OKtoChange(Action:="Update the Table Structure") = False Then Exit Sub
            ErrMsg = "Upgrading Database to Version 23"
            StatusBarSet(ErrMsg)
            SQL = "ALTER TABLE Setup ADD COLUMN RemarksSoil Memo, RemarksAsphalt Memo"
            Ad.Execute(SQL)
            ' The remarks text is a single quoted literal spread over several lines joined with
            ' vbNewLine; an apostrophe added inside it would end the literal early.
            SQL = "UPDATE Setup SET RemarksSoil='REMARKS:"
            SQL = SQL & vbNewLine & "Opinions & Interpretations are not included in our schedule of Accreditation."
            SQL = SQL & vbNewLine & "SANAS Accredited Laboratory No T0296"
            SQL = SQL & vbNewLine & "The samples were subjected to analysis according to TMH1."
            SQL = SQL & vbNewLine & "The results reported relate only to the samples tested."
            SQL = SQL & vbNewLine & "Further use of the above information is not the responsibility or liability of Brisaria."
            SQL = SQL & vbNewLine & "Documents may only be reproduced or published in their full context.'"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If

        If gDBVersion = 23 Then
            If OKtoChange(Action:="Update the Table Structure") = False Then Exit Sub
            ErrMsg = "Upgrading Database to Version 24"
            StatusBarSet(ErrMsg)

            SQL = "ALTER TABLE [Mech] ADD COLUMN GM SINGLE"
            Ad.Execute(SQL)
            ' Mech.GM takes the GM of the Sieve row with the same SampleIX; Mech rows without a
            ' matching Sieve row keep an empty GM.
            SQL = "UPDATE Mech INNER JOIN Sieve ON Mech.SampleIX = Sieve.SampleIX SET Mech.GM = [Sieve.GM]"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If

        If gDBVersion = 24 Then
            If OKtoChange(Action:="Update the Table Structure") = False Then Exit Sub
            ErrMsg = "Upgrading Database to Version 25"
            StatusBarSet(ErrMsg)
            SQL = "ALTER TABLE [Jobs] ADD COLUMN RefID Number"
            Ad.Execute(SQL)
            ' RefID keeps the old JobType, then JobType is recalculated from the RefNumbers flags.
            ' The updates run Othr (8), then Asph (4), then Soil (2), so a reference row with
            ' several flags ends with the last one applied: Soil and Asph both set gives 2. Jobs
            ' whose RefID matches no flagged row keep the old JobType.
            SQL = "UPDATE Jobs SET Jobs.RefID=Jobs.JobType"
            Ad.Execute(SQL)
            SQL = "UPDATE Jobs, RefNumbers SET Jobs.JobType = 8 WHERE"
            SQL = SQL & " (([Jobs].[RefID]=[RefNumbers].[RefID] AND [RefNumbers].[Othr?]=True))"
            Ad.Execute(SQL)
            SQL = "UPDATE Jobs, RefNumbers SET Jobs.JobType = 4 WHERE"
            SQL = SQL & " (([Jobs].[RefID]=[RefNumbers].[RefID] AND [RefNumbers].[Asph?]=True))"
            Ad.Execute(SQL)
            SQL = "UPDATE Jobs, RefNumbers SET Jobs.JobType = 2 WHERE"
            SQL = SQL & " (([Jobs].[RefID]=[RefNumbers].[RefID] AND [RefNumbers].[Soil?]=True))"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If

        If gDBVersion = 25 Then
            If OKtoChange(Action:="Update the Table Structure") = False Then Exit Sub
            ErrMsg = "Upgrading Database to Version 26"
            StatusBarSet(ErrMsg)

            ' Adds the DCP tables, then extra columns to UCS, Classifications and CBR.
            AddTestTables4()

            SQL = "ALTER TABLE UCS ADD ITS1 Single, ITS2 Single, ITSComp1 Single,ITSComp2 Single"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Classifications ADD ReqTRH14 Text(12),ReqCOLTO Text(20),"
            SQL = SQL & "RockType Byte, Rockgroup Byte, DurMillIndex Single, Pass425xDMI Single"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE CBR ADD pH Single"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If

        If gDBVersion = 26 Then
            If OKtoChange(Action:="Update the Table Structure") = False Then Exit Sub
            ErrMsg = "Upgrading Database to Version 27"
            StatusBarSet(ErrMsg)
            ' Notes is dropped before FootNotes is added, so its contents are not carried over.
            SQL = "ALTER TABLE Classifications DROP Notes"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Classifications ADD FootNotes Memo"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If

        If gDBVersion = 27 Then
            If OKtoChange(Action:="Update the Table Structure") = False Then Exit Sub
            ErrMsg = "Upgrading Database to Version 28"
            StatusBarSet(ErrMsg)
            ' NewDB, added here, is the column OpenAndCheckBackend reads for its newer-database
            ' check.
            SQL = "ALTER TABLE Setup ADD NewDB Text(80), Licence1 Text(250), Licence2 Text(250),"
            SQL = SQL & " Licence3 Text(250), Licence4 Text(250), Licence5 Text(250)"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If

        If gDBVersion = 28 Then
            If OKtoChange(Action:="Update the Table Structure") = False Then Exit Sub
            ErrMsg = "Upgrading Database to Version 29"
            StatusBarSet(ErrMsg)
            SQL = "ALTER TABLE Prices ADD PrIXnew Text(10), RateNew Currency, [Delete?] BIT"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If

        If gDBVersion = 29 Then
            If OKtoChange(Action:="Update the Table Structure") = False Then Exit Sub
            ErrMsg = "Upgrading Database to Version 30"
            StatusBarSet(ErrMsg)
            ' RefID is rebuilt as an Integer from the current JobType values and linked to
            ' RefNumbers with cascading updates. JobType is then recalculated with the same flag
            ' order as in the version 25 step.
            SQL = "ALTER TABLE Jobs DROP COLUMN RefID"  'Multiple Constraints with RefNumbers. Only one Drop is allowed
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Jobs ADD RefID INTEGER"
            Ad.Execute(SQL)
            SQL = "UPDATE Jobs SET RefID=JobType"
            Ad.Execute(SQL)
            SQL = "ALTER TABLE Jobs ADD CONSTRAINT FK_RefID FOREIGN KEY (RefID) REFERENCES RefNumbers"
            SQL = SQL & " ON UPDATE CASCADE"
            Ad.Execute(SQL)
            SQL = "UPDATE Jobs, RefNumbers SET Jobs.JobType=8 WHERE "
            SQL = SQL & "[Jobs].[RefID]=[RefNumbers].[RefID] AND [RefNumbers].[Othr?]=True"
            Ad.Execute(SQL)
            SQL = "UPDATE Jobs, RefNumbers SET Jobs.JobType=4 WHERE "
            SQL = SQL & "[Jobs].[RefID]=[RefNumbers].[RefID] AND [RefNumbers].[Asph?]=True"
            Ad.Execute(SQL)
            SQL = "UPDATE Jobs, RefNumbers SET Jobs.JobType=2 WHERE "
            SQL = SQL & "[Jobs].[RefID]=[RefNumbers].[RefID] AND [RefNumbers].[Soil?]=True"
            Ad.Execute(SQL)

            UpdateDBVersion()
        End If

        ' 30 is the newest version this routine produces. A database at exactly 30 passes
        ' silently; a higher number only triggers a warning and changes nothing.
        If gDBVersion > 30 Then 'do Not change to a later version, use Help > Check for updates
            Msg = "The Database is in Version " & gDBVersion
            Msg = Msg & vbLf & "which is newer than this version of Labbie supports!"
            Msg = Msg & vbLf & "Unpredictable errors may occur if you enter or view data!"
            Msg = Msg & vbLf
            Msg = Msg & vbLf & "Please Update Labbie to the latest version:"
            Msg = Msg & vbLf & "If you have an Internet connection use  Help > Check for Updates > Now,"
            Msg = Msg & vbLf & "otherwise ask your IT Person to update off line."
            MsgBox(Msg, vbCritical, "WARNING: Database Upgraded by Another User!")
        End If
outFunc:
        On Error Resume Next
        Exit Sub

ErrHandler:
        ' A failure with this error number on the DBVersion probe, and only on that statement
        ' since the SQL text is compared, marks an unversioned database. gDBVersion becomes 0 and
        ' Resume Next moves on, so the first upgrade block runs.
        If Err.Number = -2147217904 And SQL = "SELECT DBVersion FROM Setup" Then
            gDBVersion = 0
        Else
            ErrMsg = ErrorToString() & vbLf & "Error " & Err.Number & vbLf & ErrMsg
            If SplashIsOnTop Then frmSplash.NotOnTop()
            Hed = gProgNam & " Error in Sub AddAnyNewFields in modDatabase"
            Select Case MsgBox(ErrMsg, vbQuestion + vbAbortRetryIgnore, Hed)
                Case vbAbort : Resume outFunc    ' Resume with next statement.
                Case vbRetry : Resume    ' Resume with the statement that caused the error.
                Case vbIgnore : Resume Next    ' Resume with next statement.
            End Select
        End If
        ' Also reached when the message box returns none of the three choices; execution continues
        ' with the next statement.
        Resume Next
    End Sub
    ''' <summary>
    ''' Checks for other sessions and asks the user to log them off. Returns True when at most one
    ''' busy entry remains or on the fifth check. Returns False on Ignore or after an error, and
    ''' Abort ends the process. Three Retries bring increasingly firm messages, and the fourth
    ''' message offers an override; Retry then makes cnt 5, which returns True after the check
    ''' without another message.
    ''' </summary>
    Public Function OKtoChange(Optional Action As String = "Update the Table Structure") As Boolean
        Dim cnt As Long = 0, Cnt2 As Integer
CheckAgain:
        On Error GoTo ErrHandler

        cnt = cnt + 1
        Call LogSetStatus(1, "Function OKtoChange", 0)
        Msg = WhosOn(Cnt2)
        ' Up to one busy entry is tolerated, so a single logged-on session does not block the
        ' change.
        If Cnt2 <= 1 Or cnt > 4 Then : OKtoChange = True : Exit Function
        End If
        Msg = "It seems that " & Msg
        Msg = Msg & vbLf
        Msg = Msg & vbLf & "Please log these Users off so that Labbie can " & Action & "!"
        Msg = Msg & vbLf & "If a listed person is not actually logged on, log them on and off again to clear the entry."
        Msg = Msg & vbLf
        Select Case cnt
            Case 1 : Msg = Msg & vbLf & "Then Click 'Retry'."
            Case 2 : Msg = Msg & vbLf & "Then Click 'Retry' to check again."
            Case 3 : Msg = Msg & vbLf & "Click 'Retry' to check again or get the option to override."
            Case Else : Msg = Msg & vbLf & "Click 'Retry' to Override and proceed Anyway, ONLY if you are sure no-one else is logged on!"
        End Select
        Msg = Msg & vbLf & "To quit Labbie and try again later, Abort."
        ' The Ignore hint is added only for the default action, a structure change.
        If Action = "Update the Table Structure" Then : Msg = Msg & vbLf & "If all else fails, Ignore (you may experience errors until the database is upgraded)."
        End If
        If SplashIsOnTop Then : frmSplash.NotOnTop()
        End If
        Select Case MsgBox(Msg, vbExclamation + vbAbortRetryIgnore, "Log off Other Users to " & Action & "!")
            ' Abort logs this user off, closes and releases Ad with errors ignored, and ends the
            ' process.
            Case vbAbort : On Error Resume Next : LogUserOff() : Ad.Close() : Ad = Nothing
                Call EndTheProgram()
                End
            Case vbRetry : GoTo CheckAgain
            Case vbIgnore : OKtoChange = False
            ' Any other result returns the default False.
            Case Else : GoTo NextOut
        End Select
NextOut:
        Exit Function
ErrHandler:
        Msg = "Error " & Err.Number & vbLf & ErrorToString()
        If SplashIsOnTop Then : frmSplash.NotOnTop()
        End If
        Hed = gProgNam & " Error in Function OKtoChange in modDatabase"
        MsgBox(Msg, vbCritical, Hed)
        ' After an error the result stays False.
        Resume NextOut
    End Function

    ''' <summary>
    ''' Clears the busy flag of entries older than two days, then lists the remaining busy entries
    ''' by user, PC and logon time in logon order, and returns their count through Cnt. This PC's
    ''' name gets a [THIS PC] tag, and each comma in the list becomes a line break.
    ''' </summary>
    Public Function WhosOn(ByRef Cnt As Integer) As String
        On Error GoTo ErrHandler

        SQL = "UPDATE Updates SET [Busy?]=False"
        ' The cut-off is two days before today, formatted by EngDate; stale entries then stop
        ' counting toward OKtoChange's limit.
        SQL = SQL & " WHERE LoggedOn<" & EngDate(Today.AddDays(-2), 0, 1)
        Ad.Execute(SQL)

        Ms2 = GetPCName("")
        ' The & concatenation in this query is Access syntax.
        SQL = "SELECT [User]&' on '&[PC]&' since '& LoggedOn FROM Updates"
        SQL = SQL & " WHERE [Busy?]=True ORDER BY LoggedOn"
        WhosOn = ListValues(SQL)
        SQL = "SELECT Count([User]) FROM Updates WHERE [Busy?]=True"
        ' The count comes from a separate query, so Cnt and the listed text are two separate
        ' reads.
        Cnt = LookupValue(SQL, 0)

        WhosOn = Replace(WhosOn, Ms2, Ms2 & " [THIS PC]")
        WhosOn = "The following users are logged onto Labbie: " & vbLf & vbLf & Replace(WhosOn, ",", vbLf)
outFunc:
        Exit Function
ErrHandler:
        MsgBox(ErrorToString(), vbExclamation, "Error in Function WhosOn$ in modDatabase")
        Resume outFunc
        Resume
    End Function

    ''' <summary>
    ''' Called at the end of each upgrade block from version 11 on. It adds one to gDBVersion,
    ''' writes the value to every Setup row, tells the user and logs the step.
    ''' </summary>
    Public Sub UpdateDBVersion()
        gDBVersion += 1
        SQL = "UPDATE Setup SET DBVersion=" & gDBVersion
        Ad.Execute(SQL)
        Msg = "Upgraded Database to Version " & gDBVersion
        MsgBox(Msg, vbInformation, "Database Upgraded")
        Call LogMessage(0, Msg)
    End Sub

    ''' <summary>
    ''' Creates the first asphalt tables and the Components pairing table. Each per-sample table
    ''' uses SampleIX as primary key with a cascading link to Samples, so deleting or renaming a
    ''' sample carries through. Components pairs two price codes, both linked to Prices with
    ''' cascades.
    ''' </summary>
    Public Sub AddAsphaltTables1()
        SQL = "CREATE TABLE AsphaltBinder ([SampleIX] nvarchar (12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE,"
        SQL = SQL & " [PrIX] nvarchar (10), [Tube] nvarchar (20),"
        SQL = SQL & " [Tester] nvarchar (20), [TestDate] Date,"
        SQL = SQL & " [MassSampA] Real, [MassSampB] Real, [MassTubeC] Real,"
        SQL = SQL & " [MassTubeD] Real, [PercBinder] Real)"
        Ad.Execute(SQL)
        SQL = "CREATE TABLE AsphaltSieve ([SampleIX] nvarchar (12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE,"
        SQL = SQL & " [PrIX] nvarchar (10), [Tester] nvarchar (20), [TestDate] Date, [SieveSerialNo]"
        Ad.Execute(SQL)
        SQL = "CREATE TABLE AsphaltTests ([SampleIX] nvarchar (12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE,"
        SQL = SQL & " [PrIX] nvarchar (10), [TestDate] Date, [TesterBRD] nvarchar (20), [MassDry1] Real,"
        SQL = SQL & " [SerialBath25] nvarchar (20))"
        Ad.Execute(SQL)
        SQL = "CREATE TABLE Components ([PrIX] nvarchar (10),"
        SQL = SQL & " [PrIX2] nvarchar (10), PRIMARY KEY (PrIX,PrIX2))"
        Ad.Execute(SQL)
        SQL = "ALTER TABLE Components ADD CONSTRAINT FK_PrIX FOREIGN KEY (PrIX) REFERENCES Prices"
        SQL = SQL & " ON DELETE CASCADE ON UPDATE CASCADE"
        Ad.Execute(SQL)
        SQL = "ALTER TABLE Components ADD CONSTRAINT FK_PrIX2 FOREIGN KEY (PrIX2) REFERENCES Prices"
        SQL = SQL & " ON DELETE CASCADE ON UPDATE CASCADE"
        Ad.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Drops AsphaltTests and recreates it with columns for up to six specimens per measurement;
    ''' rows in the old table are lost.
    ''' </summary>
    Public Sub AddAsphaltTables2()
        SQL = "DROP TABLE AsphaltTests"
        Ad.Execute(SQL)
        SQL = "CREATE TABLE AsphaltTests ([SampleIX] nvarchar(12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE,"
        SQL = SQL & " [PrIX] nvarchar(10), [TestDate] Date, [TesterBRD] nvarchar(20), [MassDry1] Real,"
        SQL = SQL & " [MassDry2] Real, [MassDry3] Real, [MassDry4] Real, [MassDry5] Real,"
        SQL = SQL & " [MassDry6] Real, [MassWet1] Real, [MassWet2] Real, [MassWet3] Real,"
        SQL = SQL & " [MassWet4] Real, [MassWet5] Real, [MassWet6] Real, [MassSubm1] Real,"
        SQL = SQL & " [MassSubm2] Real, [MassSubm3] Real, [MassSubm4] Real, [MassSubm5] Real,"
        SQL = SQL & " [MassSubm6] Real, [BRD] Real, [TesterMarsh] nvarchar(20), [Group1]"
        SQL = SQL & " Byte, [Group2] Byte, [Group3] Byte, [Group4] Byte, [Group5] Byte,"
        SQL = SQL & " [Group6] Byte, [Height1] Real, [Height2] Real, [Height3] Real,"
        SQL = SQL & " [Height4] Real, [Height5] Real, [Height6] Real, [Corr1] Real, [Corr2]"
        SQL = SQL & " Real, [Corr3] Real, [Corr4] Real, [Corr5] Real, [Corr6] Real, [SDial1]"
        SQL = SQL & " Real, [SDial2] Real, [SDial3] Real, [SDial4] Real, [SDial5] Real,"
        SQL = SQL & " [SDial6] Real, [LoadKN1] Real, [LoadKN2] Real, [LoadKN3] Real,"
        SQL = SQL & " [LoadKN4] Real, [LoadKN5] Real, [LoadKN6] Real, [Flow1] Real, [Flow2]"
        SQL = SQL & " Real, [Flow3] Real, [Flow4] Real, [Flow5] Real, [Flow6] Real,"
        SQL = SQL & " [StabFlow1] Real, [StabFlow2] Real, [StabS1] Real, [StabS2] Real,"
        SQL = SQL & " [ImmIdxC5] Real, [TesterRice] nvarchar(20), [MassA] Real, [MassB]"
        SQL = SQL & " Real, [MassC] Real, [MassD] Real, [MassX] Real, [VolY] Real, [MTRD]"
        SQL = SQL & " Real, [Voids] Real, [TesterITS] nvarchar(20), [LoadP] Real, [Length]"
        SQL = SQL & " Real, [Diam] Real, [ITS] Real, [SerialScale] nvarchar(20),"
        SQL = SQL & " [SerialHammer] nvarchar(20), [SerialVernier] nvarchar(20),"
        SQL = SQL & " [SerialMould1] nvarchar(20), [SerialMould2] nvarchar(20),"
        SQL = SQL & " [SerialMould3] nvarchar(20), [SerialMould4] nvarchar(20),"
        SQL = SQL & " [SerialMould5] nvarchar(20), [SerialMould6] nvarchar(20),"
        SQL = SQL & " [SerialPress] nvarchar(20), [SerialMarshall] nvarchar(20),"
        SQL = SQL & " [SerialITS] nvarchar(20), [SerialBath60] nvarchar(20), [SerialBath25] nvarchar(20))"
        Ad.Execute(SQL)
    End Sub

    ''' <summary>
    ''' Replaces AsphaltSieve with one retained and one passing column per sieve size, then adds
    ''' tester and date columns to AsphaltBinder. The old sieve rows are lost.
    ''' </summary>
    Public Sub AddAsphaltTables3()
        ErrMsg = "Upgrading Database to Version 16: Replacing Asphalt Sieve Table"
        SQL = "DROP TABLE AsphaltSieve"
        Ad.Execute(SQL)
        SQL = "CREATE TABLE AsphaltSieve ([SampleIX] nvarchar (12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE,"
        SQL = SQL & " [PrIX] nvarchar (10), [Tester] nvarchar (20), [TestDate] Date, [SieveSerialNo]"
        SQL = SQL & " nvarchar (20), [TotMass] Real, [Ret26500] Real, [Ret19000]"
        SQL = SQL & " Real, [Ret13200] Real, [Ret09500] Real, [Ret06700]"
        SQL = SQL & " Real, [Ret04750] Real, [Ret02360] Real, [Ret01180]"
        SQL = SQL & " Real, [Ret00600] Real, [Ret00300] Real, [Ret00150]"
        SQL = SQL & " Real, [Ret00075] Real, [RetPan] Real, [Pass26500] Real,"
        SQL = SQL & " [Pass19000] Real, [Pass13200] Real, [Pass09500] Real, [Pass06700]"
        SQL = SQL & " Real, [Pass04750] Real, [Pass02360] Real, [Pass01180] Real,"
        SQL = SQL & " [Pass00600] Real, [Pass00300] Real, [Pass00150] Real, [Pass00075] Real)"
        Ad.Execute(SQL)
        SQL = "ALTER TABLE AsphaltBinder ADD [Tester] nvarchar (20), [TestDate] Date"
        Ad.Execute(SQL)
    End Sub
    ''' <summary>
    ''' Creates calibration-check tables for a press and a thermometer, each with a ChkID column but
    ''' no declared primary key.
    ''' </summary>
    Public Sub AddAsphaltTables4()
        SQL = "CREATE TABLE CheckMarshallPress ([ChkID] Int, [DateTime] Date,"
        SQL = SQL & " [SerialNo] nvarchar (20), [Checker] nvarchar (30), [Press_10] Float,"
        SQL = SQL & " [Press_20] Float, [Press_30] Float, [Press_40] Float, [Press_50]"
        SQL = SQL & " Float, [Press_60] Float, [Press_70] Float, [Press_80] Float,"
        SQL = SQL & " [Press_90] Float, [Press_100] Float)"
        Ad.Execute(SQL)

        SQL = "CREATE TABLE CheckThermometer ([ChkID] Int, [DateTime] Date,"
        SQL = SQL & " [Checker] nvarchar (30), [SerialNo] nvarchar (20), [SerialNoRef]"
        SQL = SQL & " nvarchar (20), [Temper] Int, [TempeRef] Int, [OK?] Byte)"
        Ad.Execute(SQL)
    End Sub
    ''' <summary>
    ''' Probes for the Jobs table. When it is missing, creates the core and per-test tables, asking
    ''' first unless Force is set. When it exists, runs a series of probe-and-patch steps that bring
    ''' older test tables up to the current layout. Returns False only when the user cancels
    ''' creation.
    ''' </summary>
    Public Function AddTestTables(Optional Force As Boolean = False) As Boolean
        'Returns T/F: According to success of Updating tables
        On Error Resume Next
        ErrMsg = "Checking Tests Tables"
        SQL = "SELECT MIN([JobID]) FROM Jobs"
        Msg = LookupString(SQL)
        ' ErrorToString gives the text of the error trapped by Resume Next above, and that text is
        ' tested below for the missing-table message.
        Msg = ErrorToString()
        On Error GoTo ErrHandler

        If InStr(Msg, "cannot find the input table") Then   'the table doesn't exist
            Msg = "The Data Tables for Tests do not exist yet."
            Msg = Msg & vbLf & "Create them now?"
            Msg = Msg & vbLf & "(Click Cancel to close the Form)"
            ' 1 is the value of OK, so Force behaves as if the user had clicked OK.
            If Force Then : I = 1
            Else : I = MsgBox(Msg, vbOKCancel + vbQuestion, "Create Table for this Form?")
            End If
            If I = vbCancel Then
                AddTestTables = False
            Else : AddTestTables1() : AddTestTables2() : AddTestTables = True
            End If
        Else
            AddTestTables = True
            SQL = "SELECT Crush FROM Classifications"
            ' Each step below selects a column that only the newer layout has. An error other than
            ' 3021 means the column or table is missing, and the patch beneath runs; no error, or
            ' 3021, leaves it alone. Trapping is re-armed before each patch.
            On Error Resume Next
            tmp = LookupString(SQL)
            If Err.Number <> 0 And Err.Number <> 3021 Then
                On Error GoTo ErrHandler
                ErrMsg = "Dropping old Tests Tables"
                Call StatusBarSet("Dropping old tables")
                ' All test tables are dropped, each child before the tables it references, then
                ' AddTestTables2 rebuilds them; their rows are lost.
                SQL = "DROP TABLE Sieve" : Ad.Execute(SQL)
                SQL = "DROP TABLE Mech" : Ad.Execute(SQL)
                SQL = "DROP TABLE HydroTimes" : Ad.Execute(SQL)
                SQL = "DROP TABLE Hydro" : Ad.Execute(SQL)
                SQL = "DROP TABLE Atterberg" : Ad.Execute(SQL)
                SQL = "DROP TABLE MODdata" : Ad.Execute(SQL)
                SQL = "DROP TABLE MODs" : Ad.Execute(SQL)
                SQL = "DROP TABLE CBR" : Ad.Execute(SQL)
                SQL = "DROP TABLE UCS" : Ad.Execute(SQL)
                SQL = "DROP TABLE Classifications" : Ad.Execute(SQL)
                SQL = "DROP TABLE FieldData" : Ad.Execute(SQL)
                SQL = "DROP TABLE GenResults" : Ad.Execute(SQL)
                AddTestTables2()
            End If
            SQL = "SELECT Tick FROM ProjectPrices"
            On Error Resume Next
            tmp = LookupString(SQL)
            If Err.Number <> 0 And Err.Number <> 3021 Then
                On Error GoTo ErrHandler
                ' The five constraints are dropped and recreated with cascading deletes and
                ' updates, then the Tick column is added.
                SQL = "ALTER TABLE Jobs DROP CONSTRAINT FK_JobsProjects"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE Samples DROP CONSTRAINT FK_Jobs"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE SampleTests DROP CONSTRAINT FK_SampleTests"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE GenFields DROP CONSTRAINT FK_Prices"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE GenResults DROP CONSTRAINT FK_GenResults"
                Ad.Execute(SQL)

                SQL = "ALTER TABLE Jobs ADD CONSTRAINT FK_JobsProjects FOREIGN KEY (ClientIX,ProjectNo) REFERENCES Projects(ClientIX,ProjectNo)"
                SQL = SQL & " ON DELETE CASCADE ON UPDATE CASCADE"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE Samples ADD CONSTRAINT FK_Jobs FOREIGN KEY (JobID) REFERENCES Jobs"
                SQL = SQL & " ON DELETE CASCADE ON UPDATE CASCADE"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE SampleTests ADD CONSTRAINT FK_SampleTests FOREIGN KEY (SampleIX) REFERENCES Samples"
                SQL = SQL & " ON DELETE CASCADE ON UPDATE CASCADE"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE GenFields ADD CONSTRAINT FK_Prices FOREIGN KEY (PrIX) REFERENCES Prices"
                SQL = SQL & " ON DELETE CASCADE ON UPDATE CASCADE"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE GenResults ADD CONSTRAINT FK_GenResults FOREIGN KEY (SampleIX) REFERENCES Samples"
                SQL = SQL & " ON DELETE CASCADE ON UPDATE CASCADE"
                Ad.Execute(SQL)

                ErrMsg = "Adding Checkbox to ProjectPrices Table"
                SQL = "ALTER TABLE ProjectPrices ADD COLUMN [Tick] Byte"
                StatusBarSet(SQL)
                Ad.Execute(SQL)
            End If
            SQL = "SELECT DateMade FROM Samples"
            On Error Resume Next
            tmp = LookupString(SQL)
            If Err.Number <> 0 And Err.Number <> 3021 Then
                On Error GoTo ErrHandler
                ErrMsg = "Replacing Fields in Samples Table"
                StatusBarSet(ErrMsg)
                SQL = "ALTER TABLE Samples ADD COLUMN [DateMade] Date"
                Ad.Execute(SQL)
                ' DateDone is copied into DateMade before DateDone is dropped.
                SQL = "UPDATE Samples SET [DateMade]=DateDone"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE Samples DROP DateDone"
                Ad.Execute(SQL)
            End If
            SQL = "SELECT Method FROM Sieve"
            On Error Resume Next
            tmp = LookupString(SQL)
            If Err.Number <> 0 And Err.Number <> 3021 Then
                On Error GoTo ErrHandler
                ErrMsg = "Adding Fields in Sieve Table"
                StatusBarSet(ErrMsg)
                SQL = "ALTER TABLE Sieve ADD COLUMN [Method] Byte"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE Atterberg DROP [LL], [PI], [LS]"
                Ad.Execute(SQL)
                ' Dropping MC may fail when the column is absent; only that one error is ignored.
                On Error Resume Next
                SQL = "ALTER TABLE Atterberg DROP [MC]"
                Ad.Execute(SQL)
                On Error GoTo ErrHandler
                SQL = "ALTER TABLE Atterberg ADD COLUMN [PL] Single,"
                SQL = SQL & " [LL] Text(6), [PI] Text(6), [LS] Text(6))"
                Ad.Execute(SQL)
            End If
            SQL = "SELECT GraphType FROM Sieve"
            On Error Resume Next
            tmp = LookupString(SQL)
            If Err.Number <> 0 And Err.Number <> 3021 Then
                On Error GoTo ErrHandler
                ErrMsg = "Adding Graph Field in Sieve Table"
                StatusBarSet(ErrMsg)
                SQL = "ALTER TABLE Sieve ADD COLUMN [GraphType] Byte, [Graph] Image"
                Ad.Execute(SQL)
            End If
            SQL = "SELECT MDD FROM MODs"
            On Error Resume Next
            tmp = LookupString(SQL)
            If Err.Number <> 0 And Err.Number <> 3021 Then
                On Error GoTo ErrHandler
                ErrMsg = "Adding MODs Table"
                StatusBarSet(ErrMsg)
                SQL = "DROP TABLE MODdata"
                Ad.Execute(SQL)
                ' MODdata and the old Mod table are dropped and recreated as MODs and MODdata with
                ' the MDD column; previous rows are lost.
                SQL = "DROP TABLE Mod"
                Ad.Execute(SQL)
                SQL = "CREATE TABLE MODs ([SampleIX] Text(12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE,"
                SQL = SQL & " [PrIX] Text(10), [Tester] Text(20), [TestDate] Date, [NatStab] Text(1), [Description] Text(80),"
                SQL = SQL & " [CompEffort] Text(20), [GuessMC] Single, [GuessDD] Single, [MDD] Single,"
                SQL = SQL & " [OMC] Single)"
                Ad.Execute(SQL)
                SQL = "CREATE TABLE MODdata ([SampleIX] Text(12) REFERENCES MODs(SampleIX) ON DELETE CASCADE ON UPDATE CASCADE,"
                StatusBarSet(SQL)
                SQL = SQL & " [PercWater] Single, PRIMARY KEY ([SampleIX],[PercWater]), [Use?] YesNo,"
                SQL = SQL & " [Mould] Text(8), [MassMould] Single, [MassMouldWet] Single, [MassWet] Single,"
                SQL = SQL & " [MouldVol] Single, [WetDens] Single, [TinNo] Text(8), [MassTinWet] Single,"
                SQL = SQL & " [MassTinDry] Single, [MassTin] Single, [MC] Single, [HygroM] Single, [Use4Avg?] YesNo,"
                SQL = SQL & " [HygroCorr] Single, [Moist] Single, [DryDens] Single)"
                Ad.Execute(SQL)
            End If
            SQL = "SELECT Pas00020 FROM Atterberg"
            On Error Resume Next
            tmp = LookupString(SQL)
            If Err.Number <> 0 And Err.Number <> 3021 Then
                On Error GoTo ErrHandler
                ErrMsg = "Adding Graph Fields in Atterberg & MODs Tables"
                StatusBarSet(ErrMsg)
                SQL = "ALTER TABLE Atterberg ADD COLUMN [Pas00020] Single, [ExpanChart] Image"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE MODs ADD COLUMN [MDDChart] Image"
                Ad.Execute(SQL)
            End If
            SQL = "SELECT WhyNotOK FROM Samples"
            On Error Resume Next
            tmp = LookupString(SQL)
            If Err.Number <> 0 And Err.Number <> 3021 Then
                On Error GoTo ErrHandler
                ErrMsg = "Changing Fields in Samples Table"
                StatusBarSet(ErrMsg)
                ' Road is re-created through Condition as a holder. Condition takes the Road
                ' values, the old Road and Temp columns go, and a wider Road and new columns are
                ' added. The values come back and Condition is dropped, so its own earlier
                ' contents are not kept.
                SQL = "UPDATE Samples SET Condition=Road"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE Samples DROP Road, Temp"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE Samples ADD COLUMN [Road] Text(160), [OK2Test?] Byte,"
                SQL = SQL & " [WhyNotOK] Text(40), [TempC] Byte"
                Ad.Execute(SQL)
                SQL = "UPDATE Samples SET Road=Condition"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE Samples DROP Condition"
                Ad.Execute(SQL)
            End If
            SQL = "SELECT Hydrometer FROM Hydro"
            On Error Resume Next
            tmp = LookupString(SQL)
            If Err.Number <> 0 And Err.Number <> 3021 Then
                On Error GoTo ErrHandler
                ErrMsg = "Changing Fields in Hydro Table"
                StatusBarSet(ErrMsg)
                SQL = "ALTER TABLE Hydro DROP MenisCorr, ZeroCorr"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE Hydro ADD COLUMN [Hydrometer] Text(20),"
                SQL = SQL & " [Cylinder] Text(20), [Correction] Single"
                Ad.Execute(SQL)
                ' HydroCurves rows are linked to HydroCorrections by the hydrometer and cylinder
                ' pair, with cascades.
                SQL = "CREATE TABLE HydroCorrections ([Hydrometer] Text(20), [Cylinder] Text(20),"
                StatusBarSet(SQL)
                SQL = SQL & " PRIMARY KEY (Hydrometer,Cylinder), [Correction] Single,"
                SQL = SQL & " [Tester] Text(20), [TestDate] Date)"
                Ad.Execute(SQL)
                SQL = "CREATE TABLE HydroCurves ([HyCurID] AUTOINCREMENT, PRIMARY KEY (HyCurID),"
                StatusBarSet(SQL)
                SQL = SQL & " [Hydrometer] Text(20), [Cylinder] Text(20),"
                SQL = SQL & " [Temper] Single, [HydReading] Single)"
                Ad.Execute(SQL)
                SQL = "ALTER TABLE HydroCurves ADD CONSTRAINT FK_HydroCorrec FOREIGN KEY (Hydrometer,Cylinder)"
                SQL = SQL & " REFERENCES HydroCorrections ON DELETE CASCADE ON UPDATE CASCADE"
                Ad.Execute(SQL)
            End If
        End If

outFunc:
        On Error Resume Next
        Exit Function

ErrHandler:
        ErrMsg = ErrorToString() & vbLf & "Error " & Err.Number & vbLf & ErrMsg
        ' The failing statement is appended to the message when SQL holds one.
        If SQL > "" Then
            ErrMsg = ErrMsg & vbLf & SQL
        End If
        If SplashIsOnTop Then : frmSplash.NotOnTop()
        End If
        Hed = gProgNam & " Error in Function AddTestTables in modDatabase"
        Select Case MsgBox(ErrMsg, vbQuestion + vbAbortRetryIgnore, Hed)
            Case vbAbort : Resume outFunc    ' Resume with next statement.
            Case vbRetry : Resume    ' Resume with the statement that caused the error.
            Case vbIgnore : Resume Next    ' Resume with next statement.
            Case Else : Resume Next
        End Select

    End Function

    ''' <summary>
    ''' Creates the core job and sample tables, then their links: Jobs to Projects, Samples to Jobs,
    ''' SampleTests to Samples and GenFields to Prices, all cascading. The tables are created before
    ''' the constraints so each referenced table exists.
    ''' </summary>
    Public Sub AddTestTables1()
        ErrMsg = "Adding Tests Tables"

        SQL = "CREATE TABLE Jobs ([JobID] AUTOINCREMENT, PRIMARY KEY (JobID), [ClientIX] Text(8), [ProjectNo] Long,"
        ' The status bar shows the first fragment of each statement, before the rest is appended.
        StatusBarSet(SQL)
        SQL = SQL & " [JobType] Integer, [JobNo] Long, [RefYour] Text(40), [RefOur] Text(40),"
        SQL = SQL & " [JobDate] Date, [DateOnSite] Date, [DateGotSamples] Date, [DateReported]"
        SQL = SQL & " Date, [Position] Text(250), [Weather] Text(80), [Temp] Long, [km] Integer,"
        SQL = SQL & " [SampledBy] Text(80), [DeliveredBy] Text(80), [Other] Text(80), [EngSpec]"
        SQL = SQL & " Text(80), [Subcont] Text(80), [SeeTest?] YesNo, [SubconOK?] YesNo,"
        SQL = SQL & " [ResultByFax?] YesNo, [ResultPickup?] YesNo, [ResultByEMail?] YesNo,"
        SQL = SQL & " [ResultByPost?] YesNo, [EMailed?] YesNo, [Faxed?] YesNo, [PrintedPost?]"
        SQL = SQL & " YesNo, [PrintedPickUp?] YesNo, [Printed?] YesNo, [Chargeable?] YesNo,"
        SQL = SQL & " [ApprovingID] Long, [Approved?] YesNo, [Rejected?] YesNo, [WhyRejected] Text(255),"
        SQL = SQL & " [Note] Text(255), [DateSignedOut] Date, [SignedOutBy] Text(50),"
        SQL = SQL & " Diagram OLEObject, [InvoiceNo] Text(20), [InvNo] Long)"
        Ad.Execute(SQL)

        SQL = "CREATE TABLE Samples ([SampleIX] Text(12), PRIMARY KEY (SampleIX), [JobID] Long, [ClientRef] Text(80),"
        StatusBarSet(SQL)
        SQL = SQL & " [CH] Text(80), [Layer] Text(80), [Description] Text(250), [CemMixType] Text(40),"
        SQL = SQL & " [LabSite] Byte, [TruckNo] Text(40), [Lane] Text(40), [DateMade] Date,"
        SQL = SQL & " [Road] Text(160), [OK2Test?] Byte, [WhyNotOK] Text(80), [TempC] Byte, [CemPerc] Text(30))"
        Ad.Execute(SQL)

        SQL = "CREATE TABLE SampleTests ([SampleIX] Text(12), [PrIX] Text(10), PRIMARY KEY (SampleIX,PrIX))"
        StatusBarSet(SQL)
        Ad.Execute(SQL)

        SQL = "CREATE TABLE GenFields ([PrIX] Text(10), PRIMARY KEY (PrIX), [Num1Name] Text(40), [Num2Name]"
        StatusBarSet(SQL)
        SQL = SQL & " Text(40), [Num3Name] Text(40), [Num4Name] Text(40), [Num5Name] Text(40),"
        SQL = SQL & " [Num6Name] Text(40), [Num7Name] Text(40), [Num8Name] Text(40), [Text1Name]"
        SQL = SQL & " Text(40), [Text2Name] Text(40), [Text3Name] Text(40), [Text4Name] Text(40))"
        Ad.Execute(SQL)

        SQL = "CREATE TABLE LookupTins ([TinNo] Text(8), PRIMARY KEY (TinNo), [Mass] Single)"
        StatusBarSet(SQL)
        Ad.Execute(SQL)

        SQL = "CREATE TABLE LookupMoulds ([MouldNo] Text(8), PRIMARY KEY (MouldNo), [Mass] Integer,"
        StatusBarSet(SQL)
        SQL = SQL & " [Volume] Integer, [SoakWt] Integer, [TestType] Text(12))"
        Ad.Execute(SQL)

        SQL = "CREATE TABLE Dictionary ([Right] Text(20), [Wrong] Text(20), PRIMARY KEY ([Right],Wrong))"
        StatusBarSet(SQL)
        Ad.Execute(SQL)

        SQL = "ALTER TABLE Jobs ADD CONSTRAINT FK_JobsProjects FOREIGN KEY (ClientIX,ProjectNo) REFERENCES Projects(ClientIX,ProjectNo)"
        SQL = SQL & "  ON DELETE CASCADE ON UPDATE CASCADE"
        Ad.Execute(SQL)
        SQL = "ALTER TABLE Samples ADD CONSTRAINT FK_Jobs FOREIGN KEY (JobID) REFERENCES Jobs"
        SQL = SQL & "  ON DELETE CASCADE ON UPDATE CASCADE"
        Ad.Execute(SQL)
        SQL = "ALTER TABLE SampleTests ADD CONSTRAINT FK_SampleTests FOREIGN KEY (SampleIX) REFERENCES Samples"
        SQL = SQL & "  ON DELETE CASCADE ON UPDATE CASCADE"
        Ad.Execute(SQL)
        SQL = "ALTER TABLE GenFields ADD CONSTRAINT FK_Prices FOREIGN KEY (PrIX) REFERENCES Prices"
        SQL = SQL & "  ON DELETE CASCADE ON UPDATE CASCADE"
        Ad.Execute(SQL)

        ErrMsg = "Adding Checkbox to ProjectPrices Table"
        SQL = "ALTER TABLE ProjectPrices ADD COLUMN [Tick] Byte"
        StatusBarSet(SQL)
    End Sub
    ''' <summary>
    ''' Creates one result table per test, each keyed by SampleIX and linked to Samples with
    ''' cascades. Detail tables such as HydroTimes, MODdata and HydroCurves come after the tables
    ''' they reference.
    ''' </summary>
    Public Sub AddTestTables2()
        ErrMsg = "Adding New Tests Tables - Part 2"
        SQL = "CREATE TABLE Sieve ([SampleIX] Text(12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE,"
        StatusBarSet(SQL)
        SQL = SQL & " [PrIX] Text(10), [Tester] Text(20), [TestDate] Date, [TotMass] Single, [Method] Byte,"
        SQL = SQL & " [Ret75000] Single, [Ret63000] Single, [Ret53000] Single, [Ret37500] Single,"
        SQL = SQL & " [Ret26500] Single, [Ret19000] Single, [Ret13200] Single, [Ret04750] Single,"
        SQL = SQL & " [Ret02000] Single, [Ret00425] Single, [Ret00075] Single, [RetPan] Single,"
        SQL = SQL & " [Pass75000] Single, [Pass63000] Single, [Pass53000] Single,"
        SQL = SQL & " [Pass37500] Single, [Pass26500] Single, [Pass19000] Single,"
        SQL = SQL & " [Pass13200] Single, [Pass04750] Single, [Pass02000] Single,"
        SQL = SQL & " [Pass00425] Single, [Pass00075] Single, [GM] Single)"
        Ad.Execute(SQL)
        SQL = "CREATE TABLE Mech ([SampleIX] Text(12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE, [PrIX] Text(10),"
        StatusBarSet(SQL)
        SQL = SQL & "  [Tester] Text(20), [TestDate] Date, [Ret00425] Single, [Ret00250] Single,"
        SQL = SQL & " [Ret00150] Single, [Ret00075] Single, [RetPan] Single, [Pass02000] Single,"
        SQL = SQL & " [Pass00425] Single, [Pass00250] Single, [Pass00150] Single, [Pass00075] Single)"
        Ad.Execute(SQL)
        SQL = "CREATE TABLE Hydro ([SampleIX] Text(12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE, [PrIX] Text(10),"
        StatusBarSet(SQL)
        SQL = SQL & " [Tester] Text(20), [TestDate] Date, [TinNo] Text(10), [MassTinAirDry] Single,"
        SQL = SQL & " [MassTinOvenDry] Single, [MassTin] Single, [SpecGrav] Single,"
        SQL = SQL & " [HygroMF] Single, [AirDryMass] Single,"
        SQL = SQL & " [OvenDryMass] Single, [GSCcorrec] Single,"
        SQL = SQL & " [Hydrometer] Text(20), [Cylinder] Text(20), [Correction] Single"
        SQL = SQL & " [Pass00600] Single, [Pass00500] Single, [Pass00260] Single,"
        SQL = SQL & " [Pass00150] Single, [Pass00100] Single, [Pass00074] Single,"
        SQL = SQL & " [Pass00050] Single, [Pass00036] Single, [Pass00020] Single, [Pass00015] Single)"
        Ad.Execute(SQL)

        ' Hydrometer readings are keyed by sample and reading time, so each time appears once per
        ' sample.
        SQL = "CREATE TABLE HydroTimes ([SampleIX] Text(12) REFERENCES Hydro(SampleIX) ON DELETE CASCADE ON UPDATE CASCADE,"
        SQL = SQL & " [TimeRead] Single, PRIMARY KEY (SampleIX,TimeRead),"
        StatusBarSet(SQL)
        SQL = SQL & " [HydRead] Single, [TempRead] Single, [Diamm] Single, [PercFiner] Single)"
        Ad.Execute(SQL)
        SQL = "CREATE TABLE HydroCorrections ([Hydrometer]" & vbTab & "Text(20), [Cylinder]" & vbTab & "Text(20),"
        StatusBarSet(SQL)
        SQL = SQL & " PRIMARY KEY (Hydrometer,Cylinder), [Correction] Single,"
        SQL = SQL & " [Tester] Text(20), [TestDate] Date)"
        Ad.Execute(SQL)
        SQL = "CREATE TABLE HydroCurves ([HyCurID] AUTOINCREMENT, PRIMARY KEY (HyCurID),"
        StatusBarSet(SQL)
        SQL = SQL & " [Hydrometer] Text(20), [Cylinder] Text(20),"
        SQL = SQL & " [Temper] Single, [HydReading] Single)"
        Ad.Execute(SQL)
        SQL = "ALTER TABLE HydroCurves ADD CONSTRAINT FK_HydroCorrec FOREIGN KEY (Hydrometer,Cylinder)"
        SQL = SQL & " REFERENCES HydroCorrections ON DELETE CASCADE ON UPDATE CASCADE"
        Ad.Execute(SQL)

        SQL = "CREATE TABLE Atterberg ([SampleIX] Text(12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE,"
        StatusBarSet(SQL)
        SQL = SQL & " [PrIX] Text(10), [Tester] Text(20), [TestDate] Date,"
        SQL = SQL & " [LL1TinNo] Text(8), [LL1MassWet] Single, [LL1MassDry] Single, [LL1MassTin] Single, [LL1NoTaps] Single,"
        SQL = SQL & " [LL2TinNo] Text(8), [LL2MassWet] Single, [LL2MassDry] Single, [LL2MassTin] Single, [LL2NoTaps] Single,"
        SQL = SQL & " [LL3TinNo] Text(8), [LL3MassWet] Single, [LL3MassDry] Single, [LL3MassTin] Single, [LL3NoTaps] Single,"
        SQL = SQL & " [PI1TinNo] Text(8), [PI1MassWet] Single, [PI1MassDry] Single, [PI1MassTin] Single, [PI1NoTaps] Single,"
        SQL = SQL & " [PI2TinNo] Text(8), [PI2MassWet] Single, [PI2MassDry] Single, [PI2MassTin] Single, [PI2NoTaps] Single,"
        SQL = SQL & " [LS1TinNo] Single, [LS1Shrink] Single, [LS2TinNo] Single, [LS2Shrink] Single,"
        SQL = SQL & " [LS3TinNo] Single, [LS3Shrink] Single, [LL1pt] Single,"
        SQL = SQL & " [PL] Single, [LL] Text(6), [PI] Text(6), [LS] Text(6),"
        SQL = SQL & " [Pas00020] Single, [ExpanChart] Image)"
        Ad.Execute(SQL)

        SQL = "CREATE TABLE MODs ([SampleIX] Text(12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE,"
        StatusBarSet(SQL)
        SQL = SQL & " [PrIX] Text(10), [Tester] Text(20), [TestDate] Date, [NatStab] Text(1), [Description] Text(80),"
        SQL = SQL & " [CompEffort] Text(20), [GuessMC] Single, [GuessDD] Single, [MDD] Single,"
        SQL = SQL & " [OMC] Single, [MDDChart] Image)"
        Ad.Execute(SQL)
        SQL = "CREATE TABLE MODdata ([SampleIX] Text(12) REFERENCES MODs(SampleIX) ON DELETE CASCADE ON UPDATE CASCADE,"
        StatusBarSet(SQL)
        SQL = SQL & " [PercWater] Single, PRIMARY KEY ([SampleIX],[PercWater]), [Use?] YesNo,"
        SQL = SQL & " [Mould] Text(8), [MassMould] Single, [MassMouldWet] Single, [MassWet] Single,"
        SQL = SQL & " [MouldVol] Single, [WetDens] Single, [TinNo] Text(8), [MassTinWet] Single,"
        SQL = SQL & " [MassTinDry] Single, [MassTin] Single, [MC] Single, [HygroM] Single, [Use4Avg?] YesNo,"
        SQL = SQL & " [HygroCorr] Single, [Moist] Single, [DryDens] Single)"
        Ad.Execute(SQL)

        SQL = "CREATE TABLE CBR ([SampleIX] Text(12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE,"
        StatusBarSet(SQL)
        SQL = SQL & " [PrIX] Text(10), [Tester] Text(20), [TestDate] Date, [MDD] Single, [OMC] Single,"
        SQL = SQL & " [TinNo1] Text(8), [MassTinWet1] Single, [MassTinDry1]"
        SQL = SQL & " Single, [MassTin1] Single, [MC1] Single, [TinNo2] Text(8), [MassTinWet2]"
        SQL = SQL & " Single, [MassTinDry2] Single, [MassTin2] Single, [MC2] Single, [AMC]"
        SQL = SQL & " Single, [Mould1] Text(8), [MassMouldWet1] Single, [StartSwell1] Single,"
        SQL = SQL & " [FinalSwell1] Single, [MassMould1] Single, [MassWet1] Single, [MouldVol1]"
        SQL = SQL & " Single, [WetDens1] Single, [DryDens1] Single, [PercComp1] Single,"
        SQL = SQL & " [PercSwell1] Single, [Mould2] Text(8), [MassMouldWet2] Single, [StartSwell2]"
        SQL = SQL & " Single, [FinalSwell2] Single, [MassMould2] Single, [MassWet2] Single,"
        SQL = SQL & " [MouldVol2] Single, [WetDens2] Single, [DryDens2] Single, [PercComp2] Single,"
        SQL = SQL & " [PercSwell2] Single, [Mould3] Text(8), [MassMouldWet3] Single, [StartSwell3]"
        SQL = SQL & " Single, [FinalSwell3] Single, [MassMould3] Single, [MassWet3] Single,"
        SQL = SQL & " [MouldVol3] Single, [WetDens3] Single, [DryDens3] Single, [PercComp3] Single,"
        SQL = SQL & " [PercSwell3] Single, [PenMod063] Single, [PenMod127] Single, [PenMod190]"
        SQL = SQL & " Single, [PenMod254] Single, [PenMod317] Single, [PenMod381] Single,"
        SQL = SQL & " [PenMod444] Single, [PenMod508] Single, [PenMod571] Single, [PenMod635]"
        SQL = SQL & " Single, [PenMod698] Single, [PenMod762] Single, [PenMod825] Single,"
        SQL = SQL & " [PenMod889] Single, [PenMod952] Single, [PenNRB063] Single, [PenNRB127]"
        SQL = SQL & " Single, [PenNRB190] Single, [PenNRB254] Single, [PenNRB317] Single,"
        SQL = SQL & " [PenNRB381] Single, [PenNRB444] Single, [PenNRB508] Single, [PenNRB571]"
        SQL = SQL & " Single, [PenNRB635] Single, [PenNRB698] Single, [PenNRB762] Single,"
        SQL = SQL & " [PenNRB825] Single, [PenNRB889] Single, [PenNRB952] Single, [PenProc063]"
        SQL = SQL & " Single, [PenProc127] Single, [PenProc190] Single, [PenProc254] Single,"
        SQL = SQL & " [PenProc317] Single, [PenProc381] Single, [PenProc444] Single, [PenProc508]"
        SQL = SQL & " Single, [PenProc571] Single, [PenProc635] Single, [PenProc698] Single,"
        SQL = SQL & " [PenProc762] Single, [PenProc825] Single, [PenProc889] Single, [PenProc952]"
        SQL = SQL & " Single, [ModXint] Single, [ModSlope] Single, [ModUse] Byte, [NRBXint] Single,"
        SQL = SQL & " [NRBSlope] Single, [NRBUse] Byte, [ProcXint] Single, [ProcSlope] Single,"
        SQL = SQL & " [ProcUse] Byte, [Method] Byte, [CBRMod] Single, [CBRNRB] Single, [CBRProc] Single,"
        SQL = SQL & " [CBR100] Single, [CBR98] Single, [CBR97] Single,"
        SQL = SQL & " [CBR95] Single, [CBR93] Single, [CBR90] Single, [Swell] Single)"
        Ad.Execute(SQL)

        SQL = "CREATE TABLE UCS ([SampleIX] Text(12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE,"
        StatusBarSet(SQL)
        SQL = SQL & " [PrIX] Text(10), [Tester] Text(20), [TestDate] Date, [UCS1] Single, [UCS2] Single, [UCS3] Single, [UCS4] Single,"
        SQL = SQL & " [Comp1] Single, [Comp2] Single, [Comp3] Single, [Comp4] Single, [UCS100]"
        SQL = SQL & " Single, [UCS98] Single, [UCS97] Single, [UCS95] Single, [UCS93] Single,"
        SQL = SQL & " [UCS90] Single)"
        Ad.Execute(SQL)

        SQL = "CREATE TABLE Classifications ([SampleIX] Text(12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE,"
        StatusBarSet(SQL)
        SQL = SQL & " [FACT] Single, [Flakiness] Single, [AASHTO] Text(12), [Unified] Text(12), [TRH14]"
        SQL = SQL & " Text(12), [COLTO] Text(12), [Crush] Text(10), [Notes] Text(200), [TRH14Why] Text(200), [COLTOWhy] Text(200))"
        Ad.Execute(SQL)

        SQL = "CREATE TABLE FieldData ([SampleIX] Text(12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE,"
        StatusBarSet(SQL)
        SQL = SQL & " [PrIX] Text(10), [Tester] Text(20), [TestDate] Date, [WetDens] Single, [DryDens] Single,"
        SQL = SQL & " [Moist] Single, [MDD] Single, [OMC] Single, [Compact] Single)"
        Ad.Execute(SQL)

        SQL = "CREATE TABLE GenResults ([GenrID] AUTOINCREMENT, PRIMARY KEY (GenrID), [SampleIX] Text(12), [PrIX] Text(10),"
        StatusBarSet(SQL)
        SQL = SQL & " [Tester] Text(20), [TestDate] Date, [Num1] Single, [Num2] Single, [Num3] Single,"
        SQL = SQL & " [Num4] Single, [Num5] Single, [Num6] Single, [Num7] Single, [Num8] Single,"
        SQL = SQL & " [Text1] Text(80), [Text2] Text(80), [Text3] Text(80), [Text4] Text(80),"
        SQL = SQL & " [Comment] Text(250))"
        Ad.Execute(SQL)
        ' GenResults is linked to both Samples and Prices after the table is created.
        SQL = "ALTER TABLE GenResults ADD CONSTRAINT FK_GenSamples FOREIGN KEY (SampleIX) REFERENCES Samples"
        SQL = SQL & " ON DELETE CASCADE ON UPDATE CASCADE"
        Ad.Execute(SQL)
        SQL = "ALTER TABLE GenResults ADD CONSTRAINT FK_GenPrices FOREIGN KEY (PrIX) REFERENCES Prices"
        SQL = SQL & " ON DELETE CASCADE ON UPDATE CASCADE"
        Ad.Execute(SQL)
    End Sub
    ''' <summary>
    ''' Creates the DCP test and reading tables. Readings are keyed by sample and cumulative blow
    ''' count and are deleted along with their test.
    ''' </summary>
    Public Sub AddTestTables4()
        SQL = "CREATE TABLE DCPTests ([SampleIX] Text(12) PRIMARY KEY REFERENCES Samples ON DELETE CASCADE ON UPDATE CASCADE,"
        StatusBarSet(SQL)
        SQL = SQL & " [PrIX] Text(10), [Tester] Text(20), [TestDate] Date, [DCPType] Text(20),"
        SQL = SQL & " [NoBlows] Single, [StartDepth] Single, [DCPChart] OLEObject)"
        Ad.Execute(SQL)
        SQL = "CREATE TABLE DCPReadings ([SampleIX] Text(12) REFERENCES DCPTests ON DELETE CASCADE ON UPDATE CASCADE,"
        StatusBarSet(SQL)
        SQL = SQL & " [TotalBlows] Single, PRIMARY KEY ([SampleIX],[TotalBlows]),"
        SQL = SQL & " [Reading] Single, [mmDepth] Decimal, [IncrDepth] Single, [mmPerBlow] Single,"
        SQL = SQL & " [CBR] Text(8), [UCS] Single)"
        Ad.Execute(SQL)
    End Sub

    ''' <summary>
    ''' The read-only counterpart of AddTestTables' first probe. When Jobs is missing, it tells the
    ''' user where the tables are created and returns False; otherwise it returns True.
    ''' </summary>
    Public Function CheckTestTables() As Boolean
        'Returns T/F: According to Tests Tables exists
        On Error Resume Next
        ErrMsg = "Checking Tests Tables"
        SQL = "SELECT MIN([JobID]) FROM Jobs"
        Msg = LookupString(SQL)
        Msg = ErrorToString()
        On Error GoTo ErrHandler

        If InStr(Msg, "cannot find the input table") Then   'the table doesn't exist
            Msg = "The Data Tables for Tests do not exist yet."
            Msg = Msg & vbLf & "To create them, go to 'Soil Tests > Register Samples'"
            MsgBox(Msg, vbExclamation, "Tables for Tests do not exist yet!")
            CheckTestTables = False
        Else : CheckTestTables = True
        End If

outFunc:
        On Error Resume Next
        Exit Function

ErrHandler:
        ErrMsg = ErrorToString() & vbLf & "Error " & Err.Number & vbLf & ErrMsg
        If SQL > "" Then : ErrMsg = ErrMsg & vbLf & SQL
        End If
        If SplashIsOnTop Then : frmSplash.NotOnTop()
        End If
        Hed = gProgNam & " Error in Function CheckTestTables in modDatabase"
        Select Case MsgBox(ErrMsg, vbQuestion + vbAbortRetryIgnore, Hed)
            Case vbAbort : Resume outFunc    ' Resume with next statement.
            Case vbRetry : Resume    ' Resume with the statement that caused the error.
            Case vbIgnore : Resume Next    ' Resume with next statement.
            Case Else : Resume Next
        End Select

    End Function

    ''' <summary>
    ''' Only shows a not-available message.
    ''' </summary>
    Public Sub CreateDatabase()
        Sorry("CreateDatabase not available yet!")
    End Sub

    ''' <summary>
    ''' Turns gSep-separated Field=Value pairs into an INSERT tail such as " (F1,F2) VALUES
    ''' (V1,V2)"; the default separator is the backspace character. In the missing-separator dialog,
    ''' Abort returns "ABORT!" and Ignore an empty string, for the caller to test. Retry carries on
    ''' and treats the text as a single pair.
    ''' </summary>
    Public Function MakeInsertSQL(ByVal SQL As String, Optional ByVal gSep As String = vbBack) As String
        'modLogin.scFindChangeCriteria() uses gSep to make SQL statements
        Dim tmp As String, NameOfField As String, ValueOfField As String
        Dim MissingSeparator As Integer

        If InStr(SQL, gSep) = 0 Then
            tmp = "NO Separator '" & gSep & "' in SQL$ Input " & SQL
            MissingSeparator = -1
            Call LogMessage(MissingSeparator, "PROGRAM ERROR in Function MakeInsertSQL$: " & tmp)
            'we need a messagebox with combination of Abort, Retry, Ignore.
            tmp = "Missing field(s), or PROGRAM ERROR:" & vbLf & tmp
            tmp = tmp & vbLf
            tmp = tmp & vbLf & "Abort" & vbTab & "= Cancel Import"
            tmp = tmp & vbLf & "Retry" & vbTab & "= Save without missing Fields"
            tmp = tmp & vbLf & "Ignore" & vbTab & "= Skip Line."
            Select Case MsgBox(tmp, vbCritical + vbAbortRetryIgnore, "Labbie Problem  in Function MakeInsertSQL")
                Case vbAbort : MakeInsertSQL = "ABORT!" : Exit Function
                Case vbIgnore : MakeInsertSQL = "" : Exit Function
            End Select
        End If
        NameOfField = ""
        ValueOfField = ""
        ' A leading separator is removed so the first pair is not empty.
        If Left(SQL, 1) = gSep Then : SQL = Mid(SQL, 2)
        End If
        ' Each pass takes one pair off the front of SQL and splits it at its first =. With "|" as
        ' separator, Name='A'|Qty=3 collects names ",Name,Qty" and values ",'A',3", and Mid below
        ' cuts the leading commas. The loop ends only as Parse consumes SQL.
        Do While SQL > ""
            tmp = Parse(SQL, gSep)                 ' Get Field = "Value" (up to gSep)
            NameOfField = NameOfField & "," & Parse(tmp, "=") ' Get Field (up to SQL$ =)
            ValueOfField = ValueOfField & "," & tmp        ' Get Value (what's left)
        Loop
        MakeInsertSQL = " (" & Mid(NameOfField, 2) & ") VALUES (" & Mid(ValueOfField, 2) & ")"
    End Function

    ''' <summary>
    ''' Builds a multi-line summary of record counts, appending the filter Whe to each query. The
    ''' Projects count is left out when the filter mentions ProjectNo.
    ''' </summary>
    Public Function Statistics(ByVal Whe As String) As String
        On Error GoTo ErrHandler

        Dim ANS As String = ""
        Cursor.Current = Cursors.WaitCursor
        ' A leading space is added so Whe joins the table name cleanly.
        If Left(Whe, 1) <> " " Then : Whe = " " & Whe
        End If
        If InStr(Whe, "ProjectNo") = 0 Then
            SQL = "SELECT Count(ProjectNo) FROM Projects" & Whe
            ANS = vbLf & Plural(LookupInt(SQL, 0), "Project", "") & " with"
        End If
        SQL = "SELECT Count(InvNo) FROM Invoices" & Whe
        J = LookupInt(SQL, 0)
        ANS = ANS & vbLf & Plural(J, "Invoice", "") & " containing "
        SQL = "SELECT Count(InvNo) FROM InvoiceItems WHERE InvNo IN (SELECT InvNo FROM Invoices" & Whe & ")"
        ANS = ANS & Plural(LookupInt(SQL, 0), "Line", "") & ","
        SQL = "SELECT Count(ProjectNo) FROM CubeBatches" & Whe
        ANS = ANS & vbLf & Plural(LookupInt(SQL, 0), "Cube Batch", "Cube Batches") & " containing"
        SQL = "SELECT Count(Cubes.CubeIX) FROM CubeBatches INNER JOIN Cubes ON CubeBatches.BatchID = Cubes.BatchID" & Whe
        ANS = ANS & vbLf & Plural(LookupInt(SQL, 0), "Cube", "") & ", of which "
        ' The tested-cube count reuses the join query and appends AND, so Whe must already hold a
        ' WHERE clause for this statement to be valid.
        SQL = SQL & " AND Cubes.Load Is Not Null"
        ANS = ANS & LookupInt(SQL, 0) & " have been tested, and"

        SQL = "SELECT Count(ProjectNo) FROM Jobs" & Whe
        ' Errors are ignored while counting jobs, so a database without the Jobs table gets a
        ' notice instead of a sample count.
        On Error Resume Next
        ANS = ANS & vbLf & Plural(LookupInt(SQL, 0), "Other Job", "") & " containing "
        If Err.Number = 0 Then
            On Error GoTo ErrHandler
            SQL = "SELECT Count(Samples.SampleIX) FROM Jobs INNER JOIN Samples ON Jobs.JobID = Samples.JobID" & Whe
            ANS = ANS & Plural(LookupInt(SQL, 0), "Sample", "") & "."
        Else
            ANS = ANS & vbLf & "No Jobs or Samples tables."
        End If

outFunc:
        Statistics = ANS
        Cursor.Current = Cursors.Default
        Exit Function

ErrHandler:
        MsgBox(ErrorToString(), vbExclamation, "Error in Function Statistics in module Database")
        Resume outFunc
        Resume
    End Function
    ''' <summary>
    ''' End stops the process at once, without running further form or cleanup code.
    ''' </summary>
    Public Sub EndTheProgram()
        End
    End Sub

    ''' <summary>
    ''' Compacts an Access file with the JRO engine. With PathTo given, it writes the compacted copy
    ''' there and leaves the source alone. With PathTo empty, it compacts into a timestamped .CPY
    ''' beside the source, keeps the source as a .BAK and puts the copy in its place. Returns True
    ''' only when every step finishes.
    ''' </summary>
    Public Function CompactRepairDatabase(ByVal PathFrom As String, ByVal PathTo As String, ByVal bSilent As Boolean) As Boolean
        Dim JE As JetEngine, PathFromBAK As String, Msg As String
        Dim bManaged As Boolean = False

        On Error GoTo ErrHandler
        CompactRepairDatabase = False

        On Error GoTo ErrHandler
        If PathTo = "" Then
            bManaged = True
            ' The suffix uses VB6 format codes, where nn is minutes: two-digit year, month and
            ' day, then hours, minutes and seconds. Any leftover file with that name is deleted
            ' first.
            PathTo = PathFrom & VB6.Format(Now(), "-yymmdd-hhnnss") & ".CPY"
            On Error Resume Next : Kill(PathTo)
            On Error GoTo ErrHandler
        End If

        Msg = "Compacting " & PathFrom
        If Not bManaged Then : Msg = Msg & " into " & PathTo
        End If
        Call LogSetStatus(0, Msg, 0)
        JE = New JetEngine
        JE.CompactDatabase("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & PathFrom,
                           "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & PathTo & ";Jet OLEDB:Engine Type=5")
        If bManaged Then
            ' ".MDB" in the path becomes ".BAK"; if the result holds no ".BAK", the suffix is
            ' appended to the whole name instead. "D:\Lab\Data.MDB" gives "D:\Lab\Data.BAK".
            PathFromBAK = Replace(PathFrom, ".MDB", ".BAK")
            If InStr(PathFromBAK, ".BAK") = 0 Then : PathFromBAK = PathFrom & ".BAK"
            End If
            ' The old backup is deleted first, with errors ignored when there is none, so the
            ' rename can use its name. The two renames run in this order, so if the second fails
            ' the source remains only under its .BAK name.
            On Error Resume Next : Kill(PathFromBAK)
            On Error GoTo ErrHandler
            Rename(PathFrom, PathFromBAK)
            Rename(PathTo, PathFrom)
            Msg = "Compacted " & vbTab & PathFrom & vbLf & "with Backup " & vbTab & PathFromBAK
        Else
            Msg = "Compacted " & vbTab & PathFrom & vbLf & vbLf & "into " & vbTab & PathTo
        End If
        If Not bSilent Then : MsgBox(Msg, vbInformation, "Finished Compacting Database!")
        End If

        ' Tabs and line breaks are removed so the log entry fits on one line.
        Msg = Replace(Replace(Msg, vbTab, ""), vbLf, " ")
        Call LogSetStatus(0, Msg, 0)
        CompactRepairDatabase = True

outFunc:
        Cursor.Current = Cursors.Default
        Exit Function

ErrHandler:
        MsgBox(ErrorToString(), vbExclamation, "Error in Sub CompactRepairDatabase in module Database")
        ' Any error shows its text and returns False.
        Resume outFunc
        Resume
    End Function
End Module
