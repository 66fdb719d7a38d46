' Menu and toolbar handlers for the main MDI window: they open child forms, set up report
' searches, manage logging and debug settings, and check for ClickOnce updates. Most report items
' set the shared gSearch, gSearchType and gReportType (and sometimes gWhere), then create a new
' frmReports.AnyReport and pass it to ShowChildForm or ShowChildFormSearch. The shared values must
' be assigned before the form is shown. Toolbar buttons act on whichever report instance
' frmReports.AnyReport currently holds. Settings are written under "Labbie"/"Settings" with
' SaveSetting: CheckForUpdate reads UpdateInterval and UpdateChecked, and UpdateApplication writes
' UpdateChecked.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Public Class MDImain
    Inherits System.Windows.Forms.Form

    Private Sub mnuReportPress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportPress.Click

        ' The three shared report values are set before the report form is created and shown, so
        ' they are already in place when it opens; the other report items below follow the same
        ' order.
        gSearch = "Search - rptpressVer1"
        gSearchType = "rptpressVer1"
        gReportType = "rptpressVer1"
        ' Each click replaces the shared AnyReport with a new instance; the next, back and invoice
        ' toolbar buttons later act on this latest one.
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Verification of press Report"

        ShowChildForm(Me, frmReports.AnyReport)

    End Sub

    Private Sub mnuCubeBatches_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCubeCubeBatches.Click

        ' The Crystal flag is cleared before the batch search form opens; the title and last
        ' arguments are passed empty.
        gbCrystalReport = False
        ShowChildFormSearch(Me, New frmCubesBatches, "", "CubeBatches", "")

    End Sub


    Private Sub mnuReportChartTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportChartTemp.Click

        gSearch = "Search - rptCubeCure1"
        gSearchType = "rptCubeCure1"
        gReportType = "rptCubeCure1"
        frmReports.AnyReport = New frmReports

        frmReports.AnyReport.Text = "Verification of Cube Progress Report"

        ShowChildForm(Me, frmReports.AnyReport)


    End Sub

    Private Sub mnuOtherSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOtherSearch.Click

        ' Uses the same register form as the asphalt search but with its own title and the
        ' "ViewOther 0:8" view argument.
        ShowChildFormSearch(Me, New frmSampleRegister, "Search - Other Sample Register", "JobSamples", "ViewOther 0:8")


    End Sub

    Private Sub mnuReportChartHumid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportChartHumid.Click

        gSearch = "Search - rptCHumidG1"
        gSearchType = "rptCHumidG1"
        gReportType = "rptCHumidG1"
        frmReports.AnyReport = New frmReports

        frmReports.AnyReport.Text = "Verification of Humidity Report"

        ShowChildForm(Me, frmReports.AnyReport)


    End Sub

    Private Sub mnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelp.Click
        ' The log file is set up lazily the first time the Help menu opens, so gLogFileLimit and
        ' gLogFil0 are ready before the log items under it are used.
        If gLogFile = "" Then LogFileSetup()

        ' A limit of 0 means unlimited, so the check mark shows only while a size limit is active.
        mnuHelpLogLimit.Checked = gLogFileLimit > 0

    End Sub

    Public Sub mnuHelpDebug_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpDebug.Click
        SetDebugLevel()
    End Sub
    ''' <summary>
    ''' The prompt is prefilled with the current gDebug. Val keeps only the leading number, so "3"
    ''' gives 3 and "abc" gives 0; values outside 0 to 4 are not rejected. With CancelOK True,
    ''' Cancel (empty input) leaves the level unchanged. With False, empty input becomes 0 and turns
    ''' debugging off.
    ''' </summary>
    Public Sub SetDebugLevel(ByVal Optional CancelOK As Boolean = True)
        Msg = "What Level of Logging do you want?"
        Msg = Msg & vbLf & "0 = NO Debugging,"
        Msg = Msg & vbLf & "1 = Vital messages,"
        Msg = Msg & vbLf & "2 = Most messages,"
        Msg = Msg & vbLf & "3 = All messages,"
        Msg = Msg & vbLf & "4 = All Replication Lines too."
        Msg = InputBox(Msg, "Debugging Level", gDebug)
        If Msg = "" And CancelOK Then Exit Sub
        gDebug = Val(Msg)
        ' Any nonzero level counts as True here, so even level 1 logs the new setting.
        If gDebug Then
            LogMessage(1, "# DEBUGGING Setting = " & gDebug)
        Else
            ' Failure to log the "off" message must not stop the setting from being saved; Resume
            ' Next stays in force for the rest of the sub.
            On Error Resume Next
            LogMessage(1, "# DEBUGGING OFF")
        End If
        SaveSetting("Labbie", "Settings", "Debug", gDebug)
        ' For example, level 2 gives "Debug (Level 2)" with a check mark, and level 0 gives plain
        ' "Debug" unchecked.
        mnuHelpDebug.Text = "Debug" & IIf(gDebug > 0, " (Level " & gDebug & ")", "")
        mnuHelpDebug.Checked = gDebug > 0
    End Sub

    Private Sub mnuHelpMore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpMore.Click
        ' Help Info
        Dim Website As String = "www.vendor.example/labbie.htm"

        ' Any failure while building or showing the message goes to ErrHand, which shows the error
        ' text and leaves through ExitSub.
        On Error GoTo ErrHand

        Msg = "Version: " & vbTab & gProgVer & " - " & VB6.Format(gProgDate, "dd MMM yyyy") & vbLf

        Msg &= vbLf & "My.Application.Info.Version " & My.Application.Info.Version.ToString

        ' My.Application.Deployment throws when the application was not installed by ClickOnce, so
        ' its version is read only inside this test.
        If My.Application.IsNetworkDeployed Then
            Msg &= vbLf & "My.Application.Deployment.CurrentVersion "
            Msg &= My.Application.Deployment.CurrentVersion.ToString
        Else
            Msg &= vbLf & "Application is not Network-Deployed."
        End If


        Msg &= vbLf & "Expiry Date: " & vbTab & VB6.Format(gExpiryDt, "dd MMM yyyy") & vbLf
        Msg &= vbLf & "Database: " & vbTab & DBPathFile

        Msg &= vbLf & "Connection: " & vbTab & ConStr

        Msg &= vbLf & "User: " & gUser & vbTab & "PC: " & GetPCName(gUser) & vbLf

        Msg &= vbLf & "Help File: " & vbTab & HelpFile & vbLf

        Msg &= vbLf & "Developed by Contoso Systems"
        Msg &= vbLf & "Development Team: Alex Smith, Jordan Lee, Sam Taylor and Chris Brown."

        Msg &= vbLf
        Msg &= vbLf & "For licensing, administration and accounts enquiries, e-mail: info@vendor.example"
        Msg &= vbLf & "For technical support, e-mail: support@vendor.example"
        Msg &= vbLf & "For updates see the web site: " & Website
        Msg &= vbLf & "(Press Ctrl+Insert to copy this message to the Clipboard)"

        tmp = "Labbie System and Support"

        If gDebug Then LogMessage(1, "mnuHelpInfo_Click")

        Msg &= vbLf & vbLf & "Go to Web Site now?"

        ' DefaultButton2 makes No the default, so pressing Enter closes the box without choosing
        ' Yes.
        If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, tmp) Then
        End If

ExitSub:
        Exit Sub
ErrHand:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Information, "Error in Sub mnuHelpMore_Click on " & Me.Name)
        Resume ExitSub
        Resume
    End Sub

    Private Sub mnuHelpLogLimit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpLogLimit.Click

        If gLogFile = "" Then LogFileSetup()

        ' The prompt shows the name of the kept previous log file, gLogFil0, which LogFileSetup
        ' above has prepared.
        Dim LogSize As String
        LogSize = "Limit Log File Size to how many Kilobytes?"
        LogSize &= vbLf & "Previous file is kept as" & vbLf & gLogFil0
        LogSize &= vbLf & vbLf & "(0 = Do not limit size.)"

        LogSize = InputBox(LogSize, "Limit Log File Size?", gLogFileLimit)
        ' IsNumeric rejects Cancel (empty input) and non-numeric text, so both leave the limit
        ' unchanged. "0" is accepted and clears the check mark; "500" sets a 500 KB limit.
        If IsNumeric(LogSize) Then
            gLogFileLimit = Val(LogSize)
            SaveSetting("Labbie", "Settings", "LogFileLimit", gLogFileLimit)
            mnuHelpLogLimit.Checked = gLogFileLimit > 0
        End If

    End Sub

    Private Sub mnuHelpLogView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpLogView.Click
        ' The path is wrapped in quotes so a log path containing spaces still reaches Notepad as
        ' one argument.
        Shell("Notepad """ & gLogFile & """", AppWinStyle.NormalFocus)
    End Sub

    Public Sub mnuHelpWhatsNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpWhatsNew.Click

        On Error GoTo ErrHand

        ' If HelpFile cannot be opened, the handler adds its name to the error text so the user
        ' can see which file failed.
        Help.ShowHelp(Me, HelpFile, "/01.04 What's New.htm")

ExitSub:
        Exit Sub
ErrHand:
        Hed = "Error in Sub mnuHelpWhatsNew_Click in " & Me.Name
        ErrMsg = ErrorToString() & vbLf & vbLf & HelpFile & " could not be opened."
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, Hed)
        Resume ExitSub
    End Sub

    Private Sub mnuHelpWhosOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpWhosOn.Click

        Dim Who As Integer

        On Error GoTo ErrHand

        ' Each OK runs WhosOn again and shows the refreshed list; only Cancel, or an error, leaves
        ' the loop.
        Hed = "Who's On Labbie? - Check Again?"
OnceMore:  ' ******** Step 1  **************
        Msg = WhosOn(Who)
        If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.OkCancel, Hed) = MsgBoxResult.Cancel Then GoTo ExitSub
        GoTo OnceMore

ExitSub:
        Exit Sub
ErrHand:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub mnuHelpWhosOn_Click on " & Me.Name)
        Resume ExitSub
        Resume
    End Sub

    Private Sub mnuHelpEmailBug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpEmailBug.Click

        Dim Subj As String
        Dim Body As String

        Subj = "Bug Report from Labbie"
        Body = "Note: Please include as much detail as possible about what you were doing when the problem ocurred."
        Body &= vbCrLf & "Also attach or paste relevant screen captures showing as much information as possible ('Print Screen' to capture, Ctrl+V to paste)."

        ' ErrMsg is not set here, yet both branches append it, so it carries whatever status text
        ' was last left in it, normally by SendAnyMail.
        If SendAnyMail("MailTo", "", "support@vendor.example", "", "", Subj, Body, "", "", False) Then
            Msg = "Created and Displayed Help Bug Report. " & ErrMsg
            StatusBarSet(Msg)
            ' InStr returns the match position, and any nonzero position counts as True. Under
            ' Option Compare Text the match ignores case, so "display" in ErrMsg also picks the
            ' first hint.
            If InStr(ErrMsg, "Display") Then
                Msg &= vbLf & "e-mail '" & Subj & "' should be Displaying ready to Send."
            Else
                Msg &= vbLf & "Look for e-mail '" & Subj & "'" & vbLf & "in your Sent Items and Inbox."
            End If
            MsgBox(Msg, MsgBoxStyle.Information, "Created and Displayed Help Bug Report.")
        Else
            Msg = "Failed to Create and Display Help Bug Report. " & ErrMsg
            StatusBarSet(Msg)
        End If

    End Sub

    Private Sub mnuReportCubeVarByCubeID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportCubeVarByCubeID.Click

        ' Unlike the plain report items, this goes through ShowChildFormSearch with
        ' "rptCubeVarG1", so the search step comes before the report is shown.
        gbCrystalReport = False
        gSearch = "Search - rptCubeVarG"
        gSearchType = "rptCubeVarG1"
        gReportType = "rptCubeVarG1"
        frmReports.AnyReport = New frmReports

        frmReports.AnyReport.Text = "Cube Variation Report"

        ShowChildFormSearch(Me, frmReports.AnyReport, "", "rptCubeVarG1", "Cube Variation")

    End Sub

    Private Sub mnuReportCubeVarWithDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportCubeVarWithDetail.Click

        ' No shared search or report values are assigned here, so gSearch, gSearchType and
        ' gReportType keep whatever the last menu item set.
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Cube Variation Report"

        ShowChildFormSearch(Me, frmReports.AnyReport, "", "CubeVariationGraph", "Cube Variation")

    End Sub


    Private Sub mnuHelpUpdt_DropDownOpening(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpUpdt.DropDownOpening


        ' All four marks are cleared first, so at most one stays checked after the Select below.
        mnuHelpUpdt1EveryTime.Checked = False
        mnuHelpUpdt2Daily.Checked = False
        mnuHelpUpdt3Weekly.Checked = False
        mnuHelpUpdt4Never.Checked = False

        If My.Application.IsNetworkDeployed Then
            Select Case UpdateInterval
                ' Both 0 and 1 show "Every Time" because CheckForUpdate treats 0, the default when
                ' nothing is saved, the same as 1.
                Case 0, 1 : mnuHelpUpdt1EveryTime.Checked = True
                Case 2 : mnuHelpUpdt2Daily.Checked = True
                Case 3 : mnuHelpUpdt3Weekly.Checked = True
                Case 4 : mnuHelpUpdt4Never.Checked = True
            End Select
        Else
            ' The interval items are only hidden here; nothing in this handler shows them again.
            mnuHelpUpdt0Now.Text = "(Not Network-Deployed)"
            mnuHelpUpdt1EveryTime.Visible = False
            mnuHelpUpdt2Daily.Visible = False
            mnuHelpUpdt3Weekly.Visible = False
            mnuHelpUpdt4Never.Visible = False
        End If

    End Sub
    Private Sub mnuHelpUpdt0Now_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpUpdt0Now.Click
        UpdateApplication()
    End Sub

    Private Sub mnuHelpUpdt1EveryTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpUpdt1EveryTime.Click
        SaveUpdateInterval(1)
    End Sub

    Private Sub mnuHelpUpdt2Daily_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpUpdt2Daily.Click
        SaveUpdateInterval(2)
    End Sub

    Private Sub mnuHelpUpdt3Weekly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpUpdt3Weekly.Click
        SaveUpdateInterval(3)
    End Sub

    Private Sub mnuHelpUpdt4Never_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpUpdt4Never.Click
        SaveUpdateInterval(4)
    End Sub

    Public Sub SaveUpdateInterval(ByVal Invl As Integer)

        ' ErrMsg is preset with a description of the step, so the handler can add it below the
        ' system error text.
        ErrMsg = "Saving the interval to be used when checking for program updates on the Internet."
        On Error GoTo UpdtErrHand

        ' An unchanged choice returns early and skips the registry write.
        If UpdateInterval = Invl Then Exit Sub

        UpdateInterval = Invl
        SaveSetting("Labbie", "Settings", "UpdateInterval", UpdateInterval)

ExitSub:
        Exit Sub
UpdtErrHand:
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        If SplashIsOnTop Then frmSplash.NotOnTop()
        MsgBox(ErrMsg, MsgBoxStyle.Information, "Error in Sub SaveUpdateInterval in " & Me.Name)
        Resume ExitSub

    End Sub
    Public Sub CheckForUpdate()
        ErrMsg = "Checking for updates for the program on the Internet."
        On Error GoTo UpdtErrHand
        ' A missing setting gives 0, which the Select below treats as "every time".
        UpdateInterval = GetSetting("Labbie", "Settings", "UpdateInterval", 0)
        If My.Application.IsNetworkDeployed Then
            tmp = GetSetting("Labbie", "Settings", "UpdateChecked", "")
            ' A missing or unparseable UpdateChecked date goes straight to UpdateApplication,
            ' whatever the interval, even 4 (Never).
            If IsDate(tmp) Then
                Dim UpdtChkd As Date
                ' The string-to-Date assignment relies on Option Strict Off for the implicit
                ' conversion; IsDate above has already checked that it parses.
                UpdtChkd = tmp
                Select Case UpdateInterval
                    Case 0, 1 : UpdateApplication()
                    ' DateDiff by Day counts midnights crossed, not 24-hour spans. Checked Monday
                    ' 23:00 and run Tuesday 00:01 gives 1, so it updates; any later time on Monday
                    ' gives 0, so it does not.
                    Case 2 : If DateDiff(DateInterval.Day, UpdtChkd, Now()) > 0 Then UpdateApplication()
                    ' Weekly needs more than 6 midnights crossed. A check on Monday gives 7 on the
                    ' following Monday, so the update runs from then on.
                    Case 3 : If DateDiff(DateInterval.Day, UpdtChkd, Now()) > 6 Then UpdateApplication()
                    Case 4 ' Never
                End Select
            Else
                UpdateApplication()
            End If
        End If
ExitSub:
        Exit Sub
UpdtErrHand:
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        If SplashIsOnTop Then frmSplash.NotOnTop()
        MsgBox(ErrMsg, MsgBoxStyle.Information, "Error in Sub CheckForUpdate in " & Me.Name)
        Resume ExitSub
        Resume
    End Sub

    ''' <summary>
    ''' Does nothing outside ClickOnce deployment. UpdateChecked is stamped only when Update returns
    ''' normally, because an error jumps to the handler first, so a failed update leaves the old
    ''' date and CheckForUpdate retries on its next run.
    ''' </summary>
    Public Sub UpdateApplication()
        ErrMsg = "Getting updates for the program (if any) from the Internet."
        On Error GoTo UpdtErrHand
        If My.Application.IsNetworkDeployed Then
            My.Application.Deployment.Update()
            SaveSetting("Labbie", "Settings", "UpdateChecked", Now())
        End If
ExitSub:
        Exit Sub
UpdtErrHand:
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        ' The splash screen is first taken out of topmost mode so the error box is not hidden
        ' behind it.
        If SplashIsOnTop Then frmSplash.NotOnTop()
        MsgBox(ErrMsg, MsgBoxStyle.Information, "Error in Sub UpdateApplication in " & Me.Name)
        Resume ExitSub
        Resume
    End Sub

    Private Sub mnuTestsSorry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ShowHelp(Me, "::/06.03 Other Tests.htm")
    End Sub

    Private Sub mnuSetupRefs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupRefs.Click

        ShowChildForm(Me, frmReferences)

    End Sub

    Private Sub mnuReportCubeResNoLttrHead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportCubeResNoLttrHead.Click

        ' gWhere is cleared so a filter left by an earlier action, such as the approval filter
        ' below, does not narrow this search.
        gWhere = ""
        gSearchType = "CubeStrength"
        gReportType = "CubeStrengthReportsNoLetterHead"
        frmReports.AnyReport = New frmReports

        gSearch = "Search - Cube report to client - No Letterhead"

        ' The search runs as a modal dialog before the report is shown. If it is not confirmed
        ' with OK, the new AnyReport has already been created but is never shown.
        frmSearch.ShowDialog()
        If frmSearch.DialogResult <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        frmReports.AnyReport.Text = "Cube report to client - No Letterhead"

        ShowChildForm(Me, frmReports.AnyReport)

    End Sub
    Private Sub mnuReportCubeResCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportCubeResCustom.Click

        ' Same flow as the no-letterhead item above, with a different report type and title.
        gWhere = ""
        gSearchType = "CubeStrength"
        gReportType = "CubeStrengthWithLetterHead-New"
        frmReports.AnyReport = New frmReports

        gSearch = "Search - Cube Report to Client - Custom Letterhead"


        frmSearch.ShowDialog()

        If frmSearch.DialogResult <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        frmReports.AnyReport.Text = "Cube Report to Client - Custom Letterhead"

        ShowChildForm(Me, frmReports.AnyReport)

    End Sub

    Private Sub tsbMoveNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbMoveNext.Click
        ' Moves by the MoveBy step within the report instance frmReports.AnyReport currently
        ' holds.
        frmReports.AnyReport.ShowNext(MoveBy)
    End Sub

    Private Sub tsbMoveBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbMoveBack.Click
        frmReports.AnyReport.ShowPrevious(MoveBy)

    End Sub

    Private Sub CubeVariation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        gReportType = "CubeVariation"
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Cube Variation Graph"
        ShowChildForm(Me, frmReports.AnyReport)

        ' Called after ShowChildForm, so the letterhead display runs on a form that is already
        ' shown.
        frmReports.AnyReport.DisplayCubeStrengthLetterHead()

    End Sub

    Private Sub tsbPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPreview.Click

        Sorry("This feature is not available yet.")

    End Sub
    Private Sub tsbInvoiceNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbInvoiceNow.Click

        frmReports.AnyReport.InvoiceAll()

    End Sub

    Private Sub tsbNotesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbReason.Click

        frmComment.ShowDialog()

    End Sub


    Private Sub mnuAsphaltBinder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAsphaltBinder.Click
        ShowChildForm(Me, New frmAsphaltBinder)
    End Sub

    Private Sub mnuAsphaltSieve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAsphaltSieve.Click
        ShowChildForm(Me, New frmAsphaltSieve)
    End Sub

    Private Sub mnuAsphaltTests_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAsphaltTests.Click
        ShowChildForm(Me, New frmAsphaltTests)
    End Sub

    ''' <summary>
    ''' One handler serves both the asphalt and the other-tests Generic items, each opening a new
    ''' frmTestGenData.
    ''' </summary>
    Private Sub mnuAsphaltGeneric_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAsphaltGeneric.Click, mnuOtherGeneric.Click
        ShowChildFormNew(Me, New frmTestGenData)

    End Sub

    Private Sub mnuAsphaltSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAsphaltSearch.Click
        ' The main window is invalidated so it repaints before the search form opens.
        Me.Invalidate()
        ShowChildFormSearch(Me, New frmSampleRegister, "Search - Asphalt Sample Register", "JobSamples", "ViewAsphalt 0:4")



    End Sub

    Private Sub mnuAsphaltReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAsphaltReport.Click

        On Error GoTo ErrHand

        gSearch = "Search - Asphalt Report"

        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Asphalt Report"

        ' The report instance is passed in with the search title and the "AsphaltColumnar 0:4"
        ' view argument, so the search runs before the report is displayed.
        ShowChildFormSearch(Me, frmReports.AnyReport, gSearch, "JobSamples", "AsphaltColumnar 0:4")

ExitSub:
        Exit Sub
ErrHand:
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub mnuAsphaltReport_Click")
        Resume ExitSub
        Resume
    End Sub
    Private Sub mnuAsphaltExceptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAsphaltExceptions.Click

        gSearch = "Search - AsphaltExceptions"
        gSearchType = "AsphaltExceptions"
        ' The report type carries the same " 0:4" suffix that the asphalt view arguments use.
        gReportType = "AsphaltExceptions 0:4"
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Asphalt Exceptions Report"

        ShowChildForm(Me, frmReports.AnyReport)

    End Sub


    Private Sub mnuCubeViewRejected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCubeViewRejected.Click
        ' The diary form opens in its "Rejected" view because gReportType is set just before it is
        ' created.
        gReportType = "Rejected"
        ShowChildForm(Me, New frmCubeDiary)
    End Sub
    Private Sub mnuCubeApprove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCubeApprove.Click
        CubeApprove_Click()
    End Sub
    ''' <summary>
    ''' Counts the pending batches first, so an empty approval report is never opened. gWhere holds
    ''' batches not yet printed, approved or rejected, and stays set as the shared filter for the
    ''' report that follows.
    ''' </summary>
    Private Sub CubeApprove_Click()

        gSearchType = "Approve"
        gAction = "Send"
        gWhere = "[Printed?]=False AND [Approved?]=False AND [Rejected?]=False"
        gReportType = "CubeStrengthReportsNoLetterHead"

        tmp = ListValues("SELECT COUNT(*) FROM CubeBatches WHERE " & gWhere)
        ' ListValues returns the count as text, so it is compared with the string "0"; any other
        ' result opens the approval report.
        If tmp = "0" Then
            Msg = "There are currently no results to approve"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Message")
            Exit Sub
        End If

        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Approve Cube Results"
        ShowChildForm(Me, frmReports.AnyReport)

    End Sub

End Class
