Option Compare Text

Imports System.Data.OleDb.OleDbType
Imports System.Math
Imports System.Data.DataTable
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Public Class MDImain
    Inherits System.Windows.Forms.Form

#Region "MDImain Events"

    Private Sub MDImain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any bad or partial saved value is skipped line by line, so a corrupt setting leaves the
        ' default size instead of stopping the load.
        On Error Resume Next    'If Window size not set for first time, ignore error and use default

        Text = "Labbie " & gProgVer & " - " & VB6.Format(gProgDate, "dd mmmm yyyy")
        '''' FIND AND STORE THE PATH WHERE THE LABBIE EXE EXISTS
        HelpFile = My.Application.Info.DirectoryPath & "\Help\Labbie.chm"
        'Remove searchterm "\bin\Debug" fromm Filepath
        HelpFile = Replace(HelpFile, "\bin\Debug\", "\", 1, -1, CompareMethod.Text)

        '''' AS NO DATABASE DOCUMENTS ARE OPEN WHEN THE MDImain FORM LOADS (mnuViewWindowArrange.Enabled FALSE)
        '''' THEN WE MUST ALSO HAVE NO DOCUMENTS OPEN, THEREFORE:
        mnuViewResetColumnWidths.Enabled = False

        ErrMsg = "Setting Previous Window Size in Sub MDImain_Load"
        ' The setting holds Top, Left, Height and Width separated by commas, read in that order,
        ' so these four reads must stay in this sequence. A missing setting returns "" and keeps
        ' the designer size.
        tmp = GetSetting("Labbie", Me.Name, "WindowSize", "")
        If tmp > "" Then
            Top = Val(Parse(tmp, ","))
            Left = Val(Parse(tmp, ","))
            Height = Val(Parse(tmp, ","))
            Width = Val(tmp)
        End If

        ErrMsg = "Setting Previous Window State in Sub MDImain_Load"
        ' With no saved state, the window opens Maximized.
        WindowState = CInt(GetSetting("Labbie", Me.Name, "WindowState", CStr(FormWindowState.Maximized)))
    End Sub

    Private Sub MDImain_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        On Error GoTo L1

        Cursor.Current = Cursors.WaitCursor
        ErrMsg = "Showing Main 1 - Get Debug Setting"
        StatusBarSet(ErrMsg)
        'Main could be reached from Close
        ' (in which case it should Shows LogOff Form then
        ' return to here) or by Open Database from Labbie
        ' or by Labbie change database e.g. during development
        gDebug = CInt(GetSetting("Labbie", "Settings", "Debug", "0"))
        Call LogMessage(1, "Starting Labbie: Debug = " & gDebug)

        ErrMsg = "Showing Main 2 - Get Settings"
        StatusBarSet(ErrMsg)
        mnuToolsSpellAuto.Checked = CBool(GetSetting("Labbie", "Settings", "AutoSpell", "True"))

        ErrMsg = "Showing Main 3 - Checking for Program Updates"
        StatusBarSet(ErrMsg)
        CheckForUpdate()

        ErrMsg = "Showing Main 4 - Call OpenAndCheckBackend to Open Database"
        StatusBarSet(ErrMsg)
        LogMessage(3, ErrMsg)
        ' If no backend opens, login, toolbar setup and the start form are all skipped. L0 still
        ' restores the cursor.
        BackendOpen = OpenAndCheckBackend()
        If Not BackendOpen Then
            GoTo L0
        End If

        ErrMsg = "Showing Main 5 - Show Login Dialog"
        StatusBarSet(ErrMsg)
        ' NB Need to set position as it only shows large icon end bottom of screen
        frmLogin.ShowDialog()   ' Show Login Dialog

        ErrMsg = "Showing Main 1 - Customising ToolStrip" 'Called if Tag applied
        StatusBarSet(ErrMsg)
        With chkApproved
            .Text = "Approved?"
            .BackColor = Color.Transparent
        End With
        With chkRejected
            .Text = "Rejected?"
            .BackColor = Color.Transparent
        End With
        Dim ctltchkApproved As New ToolStripControlHost(chkApproved)
        Dim ctltchkRejected As New ToolStripControlHost(chkRejected)
        ' These are fixed positions, so the ToolStrip must already hold at least ten items. A
        ' shorter strip makes Insert throw, which jumps to L1 and skips the start form.
        ToolStrip.Items.Insert(10, ctltchkApproved)
        ToolStrip.Items.Insert(11, ctltchkRejected)

        DisableToolBarButtons()     'Needs to be after ToolBar is expanded to Full or buttons go blank
        CustomiseMenus()        'Called if Tag applied

        ' Users with a negative level get no start form.
        If gUsrLvl >= 0 Then
            ErrMsg = "Showing Main 5 - Show Startup Form"
            StatusBarSet(ErrMsg)
            SQL = "SELECT StartForm FROM Users WHERE UserID = " & gUserID
            ' 0 is the fallback passed in case the user has no StartForm value.
            Dim startform As Integer = LookupInt(SQL, 0)
            StartUpForm(startform)
        End If

L0:
        Cursor.Current = Cursors.Default
        ErrMsg = "Showing Main 9 - Exit"
        StatusBarSet("Labbie is Ready")
        Exit Sub

L1:
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        If SplashIsOnTop Then
            frmSplash.NotOnTop()
        End If
        MsgBox(ErrMsg, MsgBoxStyle.Information, "Error in Sub MDImain_Shown in " & Name)
        Resume L0
        Resume
    End Sub

    Private Sub MDImain_KeyDown(ByVal sender As System.Object, _
                ByVal e As System.Windows.Forms.KeyEventArgs) _
                Handles Me.KeyDown
        ' Later tests override earlier ones: Shift gives 5, Ctrl 20, both 100, and Alt gives 999
        ' whatever else is held.
        MoveBy = 1
        If e.Shift = True Then MoveBy = 5
        If e.Control = True Then MoveBy = 20
        If e.Shift And e.Control = True Then MoveBy = 100
        If e.Alt Then MoveBy = 999
    End Sub

    Private Sub MDImain_KeyUp(ByVal sender As System.Object, _
                    ByVal e As System.Windows.Forms.KeyEventArgs) _
                    Handles Me.KeyUp
        ' Any key release drops the step back to 1, even while another modifier is still held.
        MoveBy = 1
    End Sub

    Public Sub DisableToolBarButtons()
        ' This also disables Preview and hides Invoice Now, which EnableToolBarButtons never
        ' touches, so callers must set those two themselves.
        EnableToolBarButtons(False, False, False)
        tsbPreview.Enabled = False
        tsbInvoiceNow.Visible = False
    End Sub

    ''' <summary>
    ''' Print also governs fax, email and search. Navig shows the navigation items. The separator
    ''' shows only when both navigation and approval items are visible.
    ''' </summary>
    Public Sub EnableToolBarButtons(ByVal Print As Boolean, ByVal Navig As Boolean, ByVal Appro As Boolean)
        tsbPrintButton.Enabled = Print
        mnuFilePrint.Enabled = Print
        tsbFaxButton.Enabled = Print
        tsbEmailButton.Enabled = Print
        tsbSearch.Enabled = Print
        tsbMoveBack.Visible = Navig
        tsbMoveNext.Visible = Navig
        tslblPosition.Visible = Navig
        tslblTellTale.Visible = Navig
        tssepSeparator2.Visible = Navig And Appro
        tslblReason.Visible = Appro
        tstxtReason.Visible = Appro
        tsbReason.Visible = Appro
        chkApproved.Visible = Appro
        chkRejected.Visible = Appro
    End Sub


    ''' <summary>
    ''' This handles Click rather than CheckedChanged, so setting Checked from code does not call
    ''' ApproveReject again.
    ''' </summary>
    Private Sub Refreshed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkApproved.Click
        frmReports.AnyReport.ApproveReject()
    End Sub

    Private Sub Rejected(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRejected.CheckStateChanged
        '''' THIS IS CALLED FROM THE ABOVE ApproveReject SUB AND
        '''' CAN NOT BE CALLED DIRECTLY FROM ANY chkRejected.CheckStateChanged()EVENT AS THERE IS NO FORM
    End Sub

#End Region

#Region "Labbie MDImain Menu Events"
    Private Sub MDImain_FormClosing(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Cancel keeps the program open and skips log-off and saving.
        If MsgBox("Are you sure you want to Exit?", _
                    MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, _
                    "Quit Labbie?") = MsgBoxResult.Cancel Then
            e.Cancel = True
            Exit Sub
        Else
            ' From here, a failure in logging off or closing the connection does not block the
            ' exit, and the window state is still saved.
            On Error Resume Next
            LogUserOff()
            Ad.Close()
            Ad = Nothing
            Msg = "Debug=" & gDebug & ". Closed Database " & DBPathFile & " for " & gCompany
            LogMessage(0, Msg)
            SaveWindowState(Me, "", 1)
        End If
    End Sub

    Private Sub ShowNewForm(ByVal eventSender As System.Object, _
    ByVal eventArgs As System.EventArgs) Handles mnuWindNew.Click, mnuFileNew.Click
        Dim frmChild As Form = New Form()
        frmChild.MdiParent = Me
        ' The counter is only ever increased here, so window titles keep counting up for the whole
        ' session.
        m_ChildFormNumber += 1
        frmChild.Text = "Window " & m_ChildFormNumber
        frmChild.Show()
    End Sub
#End Region

#Region "Labbie MDIain File Menu Events"

    Private Sub mnuFileOpen_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles mnuFileOpen.Click
        On Error GoTo L1

        ' mnuFileOpen is replaved by mnuDatabase - Manage Databases

        Dim OFD As New OpenFileDialog

        If BackendOpen Then     'already connected to backend so log off first
            Msg = "You are currently using back-end Database:"
            Msg = Msg & vbLf & DBPathFile
            Msg = Msg & vbLf
            Msg = Msg & vbLf & "Only one active database is licensed per company."
            Msg = Msg & vbLf
            Msg = Msg & vbLf & "Do you really want to open a different database?"
            ' Cancel leaves the current backend open and the user logged on.
            If MsgBoxResult.Cancel = MsgBox(Msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Open A Different Database?") Then Exit Sub
            LogUserOff()    'Close Backend properly
        End If

        ErrMsg = "mnuFileOpen_Click 1 - Save Dummy Setting"
        SaveSetting("Labbie", "Settings", "BackEndDB", "??? ASK ???")   'Allows OpenDatabase process to work if not selected on form

        ErrMsg = "mnuFileOpen_Click 2 - Call OpenAndCheckBackend, Open Database"
        BackendOpen = OpenAndCheckBackend()     'New File if called on New User
        If BackendOpen Then
            frmLogin.ShowDialog()   ' Show Login Dialog
            CustomiseMenus()

            'Always use the chart specified by the User
            SQL = "SELECT StartForm FROM Users WHERE UserID = " & gUserID
            Dim startform As Integer = LookupInt(SQL, 0)
            StartUpForm(startform)
        Else
            DeleteSetting("Labbie", "Settings", "BackEndDB")    'Remove Dummy Setting Created to disable backend dialog from opening
        End If

' Both the success path and the error path end here so the cursor is always reset.
L0:
        Cursor.Current = Cursors.Default
        ErrMsg = "MDIForm_Load 10 - Exit"
        Exit Sub

L1:
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        If SplashIsOnTop Then
            frmSplash.NotOnTop()
        End If
        MsgBox(ErrMsg, MsgBoxStyle.Information, "Error in Sub mnuFileOpen_Click in " & Name)
        Resume L0
        Resume
    End Sub

    Private Sub mnuFileSaveAs_Click(sender As System.Object, e As System.EventArgs) Handles mnuFileSaveAs.Click
        Dim SFD As New SaveFileDialog
        SFD.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' The first entry lists *.mdb and *.SQL$ together. The second shows all files.
        SFD.Filter = "Database Files (*.mdb;*.SQL$)|*.mdb;*.SQL$|All Files (*.*)|*.*"
        Dim result As DialogResult = SFD.ShowDialog(Me)
        If result = Windows.Forms.DialogResult.OK Then
            Dim fName As String = SFD.FileName
        End If
    End Sub

#End Region


End Class
