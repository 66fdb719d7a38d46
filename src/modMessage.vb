''' <summary>
''' The status bar of MDImain and the program's log file (Help > View Log, Help > Limit Log).
''' A message is logged when its level is 0 or does not exceed the debugging level gDebug.
''' </summary>
Module modMessage

    ''' <summary>
    ''' Sets gLogFile beside the back-end database (Labbie.log in its folder; the program folder
    ''' while none is open), gLogFil0 as the previous file kept when the limit is reached, and
    ''' gLogFileLimit (Kilobytes, 0 = no limit) from the settings.
    ''' </summary>
    Public Sub LogFileSetup()
        Dim Folder As String = Left(DBPathFile & "", InStrRev(Replace(DBPathFile & "", "/", "\"), "\"))
        If Folder = "" Then Folder = My.Application.Info.DirectoryPath & "\"
        gLogFile = Folder & "Labbie.log"
        gLogFil0 = Folder & "Labbie.log.old"
        gLogFileLimit = Val(GetSetting("Labbie", "Settings", "LogFileLimit", "0"))
    End Sub

    ''' <summary>
    ''' Appends a dated line with the user to the log file. Level 0 (or False) always writes;
    ''' higher levels only while gDebug is at least that level. Over the size limit, the log is
    ''' kept as gLogFil0 and a new one is started.
    ''' </summary>
    Public Sub LogMessage(ByVal Level As Integer, ByVal Message As String)
        If Level > 0 And Level > gDebug Then Exit Sub
        If gLogFile = "" Then LogFileSetup()
        If gLogFileLimit > 0 AndAlso IO.File.Exists(gLogFile) AndAlso FileLen(gLogFile) > gLogFileLimit * 1024& Then
            If IO.File.Exists(gLogFil0) Then IO.File.Delete(gLogFil0)
            IO.File.Move(gLogFile, gLogFil0)
        End If
        IO.File.AppendAllText(gLogFile, Format(Now, "yyyy-MM-dd HH:mm:ss") & vbTab & gUser & vbTab & Level & vbTab & Message & vbCrLf)
    End Sub

    ''' <summary>
    ''' Shows the message on the status bar and logs it at the given level; level 9 only sets the
    ''' status bar (LogSetStatus(9, "") clears it). Callers pass a third argument, always 0.
    ''' </summary>
    Public Sub LogSetStatus(ByVal Level As Integer, ByVal Message As String, Optional ByVal Unused As Integer = 0)
        StatusBarSet(Message)
        If Level < 9 Then LogMessage(Level, Message)
    End Sub

    ''' <summary>The main status text of MDImain; logged at debugging level 3.</summary>
    Public Sub StatusBarSet(ByVal Message As String)
        If Not MDImain.IsHandleCreated Then Exit Sub
        MDImain.ToolStripStatusLabel.Text = Message
        MDImain.StatusBar1.Refresh()
        If gDebug >= 3 And Message > "" Then LogMessage(3, Message)
    End Sub

    ''' <summary>Status of a completed action: on the status bar and logged at level 2.</summary>
    Public Sub SetStatus(ByVal Message As String)
        StatusBarSet(Message)
        LogMessage(2, Message)
    End Sub

    ''' <summary>
    ''' Undoes what login set: this PC's Updates row is no longer busy and the user is no longer
    ''' online, both with the time of logging off.
    ''' </summary>
    Public Sub LogUserOff()
        If gUser = "" Or Ad Is Nothing Then Exit Sub
        Dim Cmd As New ADODB.Command
        Cmd.ActiveConnection = Ad
        Cmd.CommandText = "UPDATE Updates SET [Busy?]=False, LoggedOff=? WHERE PC=?"
        Cmd.Execute(, New Object() {Now, GetPCName(gUser)})
        Cmd.CommandText = "UPDATE Users SET [Online?]=False, LoggedOff=? WHERE UserName=?"
        Cmd.Execute(, New Object() {Now, gUser})
        LogMessage(0, gUser & " Logged OFF on " & GetPCName(gUser))
    End Sub

End Module
