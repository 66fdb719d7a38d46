' Handles the menu and toolbar clicks of the main MDI window. Most handlers either open a child
' form or modal dialog, arrange or close child windows, or show help. Report handlers first set
' shared globals (gSearchType, gReportType, gSearch, gWhere, SQL) and then create a new frmReports
' stored in frmReports.AnyReport before showing it. tsbSearch_Click later branches on gSearchType
' and acts on that same AnyReport instance or on the active child, so it depends on whichever
' handler ran most recently. Option Compare Text makes the string comparisons here
' case-insensitive, including the role check and the Select Case on gSearchType.
Option Compare Text
Imports System
Imports System.Windows
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.DateAndTime
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class MDImain
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "


#End Region


    ''' <summary>
    ''' Ends the application's message loops rather than just closing this window, so the open child
    ''' forms are closed along with it.
    ''' </summary>
    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        Application.Exit()
    End Sub
    ''' <summary>
    ''' The three Edit handlers only show a keyboard hint through Sorry; no clipboard work is done
    ''' here.
    ''' </summary>
    Private Sub mnuEditCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditCut.Click
        Sorry("Use Ctrl+X to cut selected text, or right-click and choose 'Cut' from the pop-up menu (if available).")
    End Sub
    Private Sub mnuEditCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditCopy.Click
        Sorry("Use Ctrl+C to Copy selected text, or right-click and choose 'Copy' from the pop-up menu (if available).")
    End Sub
    Private Sub mnuEditPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditPaste.Click
        Sorry("Use Ctrl+V to Paste over selected text, or right-click and choose 'Paste' from the pop-up menu (if available).")
    End Sub
    Private Sub mnuViewToolBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewToolBar.Click
        ' Visibility follows the menu item's Checked state, so the toolbar changes only when that
        ' state changes.
        ToolStrip.Visible = mnuViewToolBar.Checked
    End Sub
    Private Sub mnuViewStatusBar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewStatusBar.Click
        StatusBar1.Visible = mnuViewStatusBar.Checked
    End Sub
    Private Sub mnuWind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWind.Click
        ' This only repaints the Window menu item and does not change the layout or the child
        ' list.
        mnuWind.Invalidate()
    End Sub

    Private Sub mnuWindCascade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWindCascade.Click
        LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub mnuWindTileV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWindTileVertical.Click
        LayoutMdi(MdiLayout.TileVertical)
    End Sub
    Private Sub mnuWindTileH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWindTileHorizontal.Click
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub
    Private Sub mnuWindArrange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWindArrange.Click
        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub
    Private Sub mnuWindCloseAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWindCloseAll.Click
        ' Close all child forms of the parent.
        Dim ChildForm As Form
        ' MdiChildren returns an array snapshot, so closing forms inside the loop does not disturb
        ' the iteration.
        For Each ChildForm In Me.MdiChildren
            ChildForm.Close()
        Next
        ' Disabled because no child should remain, and mnuFile_Click recomputes it the next time
        ' the File menu is clicked.
        mnuFileCloseForm.Enabled = False
    End Sub

    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
        ' The flag is set before ShowDialog, so it is already in place while the modal splash form
        ' runs.
        fCloseButton = True
        frmSplash.ShowDialog()
    End Sub

    Private Sub mnuFileLogIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileLogIn.Click
        On Error GoTo L1
        ' The current user is logged off first, then the modal login runs, and only after it
        ' returns is the start form looked up.
        LogUserOff()
        frmLogin.ShowDialog()
        ' This runs once the dialog has closed, so gUserID holds whatever the login dialog left in
        ' it.
        SQL = "SELECT StartForm FROM Users WHERE UserID = " & gUserID
        Dim Start_Form As Integer = LookupInt(SQL, 0)
        StartUpForm(Start_Form)
L0:     Exit Sub
' Any runtime error in the login sequence lands here, and Resume L0 clears the error and leaves
' through the exit.
L1: 'SQLerror:
        Hed = "Error in Sub mnuFileLogIn_Click in " & Me.Name
        MsgBox(ErrorToString, MsgBoxStyle.Exclamation, Hed)
        Resume L0 : Resume
    End Sub

    Private Sub mnuSetupCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupCompany.Click
        frmSetup.ShowDialog()
    End Sub

    Private Sub mnuSetupClients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupClients.Click
        ShowChildForm(Me, frmClient)
    End Sub
    Private Sub mnuFilePreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFilePreview.Click
        Sorry("This feature is not available yet.")
    End Sub
    ''' <summary>
    ''' One handler serves both the toolbar print button and the File menu item.
    ''' </summary>
    Private Sub mnuFilePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPrintButton.Click, mnuFilePrint.Click
        Try
            ' And evaluates both sides, but TypeOf on Nothing is False, so an empty MDI area falls
            ' to Else, where reading ActiveMdiChild.Text throws and the outer Catch shows its
            ' message.
            If Not ActiveMdiChild Is Nothing And TypeOf (ActiveMdiChild) Is frmReports Then
                Try
                    ' The implicit narrowing from Form to frmReports relies on the TypeOf check
                    ' just above.
                    Dim report As frmReports = ActiveMdiChild
                    report.myCrystalReportViewer.PrintReport()
                Catch
                    Msg = "Unable to Print the Report"
                    MsgBox(Msg, MsgBoxStyle.Information, "Printing Problem")
                End Try
            Else
                Sorry("Unable to Print the Form " & ActiveMdiChild.Text)
            End If
        Catch
            Msg = "You cannot Print the Form"
            MsgBox(Msg, MsgBoxStyle.Information, "Unable to Print the Form")
        End Try
    End Sub
    Private Sub mnuHelpContents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpContents.Click
        On Error GoTo L2
        ' tmp holds the path being tried, so the error text at L2 names the file that failed.
        tmp = HelpFile
        Help.ShowHelp(Me, HelpFile)
        Exit Sub
L0:
        ' This is reached only through Resume L0 after the user answers Yes. The prompt defaults
        ' to the current HelpFile and uses the title set at L2.
        Msg = "Path\File to try for Help File?"
        tmp = InputBox(Msg, Hed, HelpFile)
        Help.ShowHelp(Me, tmp)
        ' HelpFile is updated only after ShowHelp succeeds with the new path, so a path that
        ' failed is not kept.
        HelpFile = tmp
L1:     Exit Sub
' The handler stays active after Resume, so a failed retry comes back here and asks again until
' the user answers No.
L2: 'HelpNofile:
        Hed = "Error in Sub mnuHelpContents_Click on " & Me.Name
        ErrMsg = ErrorToString & vbLf & tmp & " could not be opened."
        ErrMsg = ErrMsg & vbLf & vbLf & "Would you like to try a different Path and File?"
        If vbYes = MsgBox(ErrMsg, CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo, MsgBoxStyle), Hed) Then
            Resume L0
        End If
        Resume L1 : Resume
    End Sub

    Private Sub mnuHelpIndex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpIndex.Click
        On Error GoTo L1
        ' Unlike Help Contents, a failure here offers no chance to retry with another path.
        Help.ShowHelpIndex(Me, HelpFile)
L0:     Exit Sub

L1: 'HelpNofile:
        Hed = "Error in Sub mnuHelpIndex_Click on " & Me.Name
        ErrMsg = ErrorToString & vbLf & vbLf & HelpFile & " could not be opened."
        MsgBox(ErrMsg, CType(MsgBoxStyle.Exclamation, MsgBoxStyle), Hed)
        Resume L0 : Resume
    End Sub
    Private Sub mnuFilePrintSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFilePrintSetup.Click
        Sorry("This feature is not available yet.")
    End Sub
    Private Sub mnuCubeRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCubeRegister.Click
        ' The flag is cleared before the search form opens, so it is already False while the cube
        ' register runs.
        gbCrystalReport = False
        Dim CubeReg As New frmCubeReg
        ' This passes the default frmCubeReg instance with "Cubes" as the fourth argument. Other
        ' callers pass different third, fourth and fifth values.
        ShowChildFormSearch(Me, frmCubeReg, "", "Cubes", "")
    End Sub

    Private Sub mnuFileCloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileCloseForm.Click
        If Not ActiveMdiChild Is Nothing Then ActiveMdiChild.Close()
    End Sub
    Private Sub mnuFileCloseAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileCloseAll.Click
        ' Each Close makes another child active, so the loop repeats until ActiveMdiChild is
        ' Nothing.
        Do While Not (ActiveMdiChild Is Nothing)
            ActiveMdiChild.Close()
        Loop
    End Sub

    Private Sub mnuCubeReceive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCubeReceive.Click
        CubeReceive_Click()
    End Sub
    Private Sub CubeReceive_Click()
        Dim CubeReg As New frmCubeReceive
        ' gReportType is set before the form is shown, so it is already in place while the receive
        ' form opens.
        gReportType = "EnterCube"
        ShowChildForm(Me, CubeReg)
    End Sub
    Private Sub mnuCubeEnterResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCubeEnterResults.Click
        CubeEnterResults_Click()
    End Sub
    Private Sub CubeEnterResults_Click()
        ' This is cleared so that a value left by an earlier handler, such as EnterCube, is not
        ' still set when the diary form opens.
        gReportType = ""
        Dim CubeDiary As New frmCubeDiary
        ShowChildForm(Me, CubeDiary)
    End Sub

    Private Sub mnuSetupUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupUsers.Click
        ' Status bar item 3 holds the role text. Option Compare Text makes "administrator" match
        ' as well, and a status bar with fewer than four items would throw here.
        If StatusBar1.Items.Item(3).Text = "Administrator" Or StatusBar1.Items.Item(3).Text = "Developer" Then
            frmUsers.ShowDialog()
        Else
            Msg = "Only an Administrator can maintain users."
            Msg = Msg & vbLf & "Please log on as an Administrator."
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Not Allowed for " & StatusBar1.Items.Item(3).Text)
        End If

    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Validate()
        Refresh()
        Update()
    End Sub
    Private Sub mnuFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSave.Click
        ' Validate raises Validating and Validated for the control losing focus, and Refresh and
        ' Update then repaint. Nothing is written to storage here.
        Validate()
        Refresh()
        Update()
    End Sub

    Public Sub SetMainMenu()
    End Sub

    Private Sub mnuPrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupPrice.Click
        ShowChildForm(Me, frmPriceList)
    End Sub
    Private Sub VerificationOfPress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCubeVerificationPress.Click
        ShowChildForm(Me, frmCheckPress)
    End Sub
    Private Sub VerificationOfScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCubeVerificationScale.Click
        ShowChildForm(Me, frmCheckScale)
    End Sub
    Private Sub mnuBathTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCubeCuringBath.Click
        ShowChildForm(Me, frmCheckBTemp)
    End Sub
    Private Sub mnuChamberHumidity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCubeCuringChamber.Click
        ShowChildForm(Me, frmCheckHumidity)
    End Sub

    Private Sub mnuSetupLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupLicense.Click
        ' The second status message runs only after the modal licence dialog closes.
        StatusBarSet("Opening Licensing Form")
        frmLicence.ShowDialog()
        StatusBarSet("Closed Licensing Form")
    End Sub

    Private Sub mnuSetupSecurity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupSecurity.Click
        Sorry("This feature is not available yet.")
    End Sub

    Private Sub mnuHolidays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSetupHolidays.Click
        ShowChildForm(Me, frmHolidays)
    End Sub

    Public Sub EnableMenus(ByVal On_ As Boolean)
        mnuCube.Enabled = On_
        mnuRept.Enabled = On_
        mnuSetup.Enabled = On_
        mnuTests.Enabled = On_
        mnuResult.Enabled = On_
        mnuAsphalt.Enabled = On_
        mnuOther.Enabled = On_
        mnuTools.Enabled = On_
        mnuFileImport.Enabled = On_
        ' Approval ignores On_ and depends only on the user level, so with gUsrLvl = 3 it stays
        ' enabled even when EnableMenus(False) disables the other menus.
        mnuCubeApprove.Enabled = (gUsrLvl = 3)
    End Sub

    Private Sub mnuReportCubeDiaryToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportCubeDiaryToday.Click
        gSearchType = "rptCubeDiary1"
        gReportType = "CubeDiaryOld"

        ' The filter is an Access-style date literal. The format "d mmm yyyy" gives the day
        ' without a leading zero, a three-letter month and a four-digit year, while the heading
        ' uses "mmmm" for the full month name.
        gWhere = "[DateDue]=#" & VB6.Format(Today(), "d mmm yyyy") & "#"
        gHeading = "Cubes Due " & VB6.Format(Today(), "d mmmm yyyy")
        ' A fresh frmReports replaces the shared AnyReport, so later toolbar searches act on this
        ' newest report window.
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Cube Diary Report: Today"
        ShowChildForm(Me, frmReports.AnyReport)
    End Sub

    Private Sub mnuReportCubeDiarySearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportCubeDiarySearch.Click
        gSearchType = "rptCubeDiary1"
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Cube Diary Report"
        ShowChildFormSearch(Me, frmReports.AnyReport, "", "rptCubeDiary1", "CubeDiaryOld")
    End Sub

    Private Sub mnuCubeCrushDiary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCubeCrushDiary.Click
        CubeCrushDiary_Click()
    End Sub
    Private Sub CubeCrushDiary_Click()
        Dim StartDate As Date = Today()
        gSearchType = "CubeDiary"
        gReportType = "CubeDiarySearch"
        gSearch = "Search - Cube Crushing Diary Search"
        ' Hour returns 0 to 23, so from 13:00 onward the window starts tomorrow, while at 12:59 it
        ' still starts today.
        If Hour(Now) > 12 Then
            StartDate = DateAdd(DateInterval.Day, 1, Today)
        End If
        ' Between is inclusive, so StartDate through StartDate plus 6 covers seven due dates.
        gWhere = "[DateDue] Between #" & VB6.Format(StartDate, "d mmm yyyy") & "#"
        gWhere = gWhere & " And #" & VB6.Format(DateAdd(DateInterval.Day, 6, StartDate), "d mmm yyyy") & "#"
        SQL = "SELECT CubeIX FROM Cubes WHERE " & gWhere & " and LabTester IS NULL"
        ' LookupString returns a CubeIX if any untested cube (LabTester IS NULL) falls in the
        ' window. An empty string means there is nothing to crush, and the handler exits before a
        ' report is created.
        tmp = LookupString(SQL)
        If tmp = "" Then
            Msg = "There are no cubes to crush this week!"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "No Cube Crushing Diary for This Week!")
            Exit Sub
        End If

        ' The distinct due dates query is left in the shared SQL variable before the report window
        ' opens.
        SQL = "SELECT DISTINCT DateDue FROM Cubes WHERE " & gWhere & " AND LabTester IS Null ORDER BY DateDue"
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Cube Crushing Diary Search"
        ShowChildForm(Me, frmReports.AnyReport)
    End Sub

    Private Sub mnuReportCubeDiaryExt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportCubeDiaryTodayExt.Click
        gSearchType = "CubeDiary"
        gReportType = "CubeDiaryToday"
        frmReports.Text = "Cube Crushing Diary for Today"
        Dim DueDate As String
        DueDate = "[DateDue]=#" & VB6.Format(Today(), "d mmm yyyy") & "#"
        SQL = "SELECT CubeIX FROM Cubes WHERE " & DueDate & " and LabTester IS NULL"
        ' This is the same emptiness check as the weekly diary, limited to today's due date.
        tmp = LookupString(SQL)
        If tmp = "" Then
            Msg = "There are no cubes to crush today!"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "No Cube Crushing Diary for today!")
            Exit Sub
        End If
        Dim myFROM As String = "SELECT Cubes.CubeIX, CubeBatches.ReqdMPa, Clients.CLIENT, Projects.Project,"

        myFROM = myFROM & "Cubes.BatchID, Cubes.ClientRef, Cubes.DateCast, Cubes.DateDue, Cubes.DateDone,"
        myFROM = myFROM & " Cubes.[Size], Cubes.Days, Cubes.Condition, Cubes.Mass, Cubes.Load, Cubes.DayMPa, Cubes.Strength,"
        ' The current date is embedded as a quoted string column, DateDue2, so every row of both
        ' UNION halves carries it.
        myFROM = myFROM & " Cubes.FailPattn, Cubes.Problems, Cubes.Press, Cubes.Scale, Cubes.LabTester, Cubes.CubeDate, Cubes.Size2 ,'" & VB6.Format(Now(), "d mmm yyyy") & "' AS DateDue2 "
        ' Projects matches CubeBatches on both ClientIX and ProjectNo. The inner joins drop any
        ' cube whose batch has no matching project or client.
        myFROM = myFROM & " FROM    (((Projects INNER JOIN"
        myFROM = myFROM & " CubeBatches ON Projects.ClientIX = CubeBatches.ClientIX AND"
        myFROM = myFROM & " Projects.ProjectNo = CubeBatches.ProjectNo) INNER JOIN"
        myFROM = myFROM & " Cubes ON CubeBatches.BatchID = Cubes.BatchID) INNER JOIN"
        myFROM = myFROM & " Clients ON Projects.ClientIX = Clients.ClientIX)"
        SQL = myFROM & " WHERE " & DueDate & " and LabTester IS NULL "
        ' The first half selects untested cubes due today. The second half adds every already
        ' tested cube from those same batches, so earlier results appear beside today's work.
        SQL = myFROM & " WHERE " & DueDate & " and LabTester IS NULL UNION "
        SQL = SQL & myFROM & " WHERE Cubes.BatchID IN (Select DISTINCT Cubes.BatchID FROM Cubes"
        ' The two halves cannot overlap, because one requires LabTester IS NULL and the other
        ' requires IS NOT NULL, so UNION's duplicate removal changes nothing.
        SQL = SQL & " WHERE " & DueDate & " and LabTester IS NULL) and Labtester IS NOT NULL"

        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Cube Crushing Diary for Today"
        ShowChildForm(Me, frmReports.AnyReport)
    End Sub

    Private Sub mnuReportCubeDiaryExtSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportCubeDiaryExtSearch.Click
        ' gWhere is cleared so the search dialog does not start with a filter left by a previous
        ' report.
        gWhere = ""
        gSearchType = "CubeDiary"
        gReportType = "CubeDiarySearch"
        gSearch = "Search - Cube Crushing Diary Search"

        ' AnyReport is replaced before the dialog opens and stays replaced whether or not OK is
        ' chosen, but the window is shown only on OK.
        frmReports.AnyReport = New frmReports
        frmSearch.ShowDialog()
        If frmSearch.DialogResult = DialogResult.OK Then
            frmReports.AnyReport.Text = "Cube Crushing Diary Search"
            ShowChildForm(Me, frmReports.AnyReport)
        End If
    End Sub

    Private Sub mnuReportCubeProgress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportCubeProgress.Click
        gSearch = "Search - CubeProgress1"
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Cube Progress Report"
        ' Here gSearch is passed as the third argument, where other callers pass an empty string.
        ShowChildFormSearch(Me, frmReports.AnyReport, gSearch, "CubeProgress1", "CubeProgress1")
    End Sub

    Private Sub tsbHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbHelp.Click
        On Error GoTo L1
        Help.ShowHelp(Me, HelpFile)
        Exit Sub

L1: 'HelpNofile:
        Hed = "Error in Sub tsbHelp_Click on " & Me.Name
        ErrMsg = ErrorToString() & vbLf & vbLf & HelpFile & " could not be opened."
        MsgBox(ErrMsg, CType(MsgBoxStyle.Exclamation, MsgBoxStyle), Hed)
        ' Resume L2 clears the error and jumps to the end of the method.
        Resume L2 : Resume
L2:
    End Sub



    Private Sub tsbSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSearch.Click
        On Error GoTo L6
        ' The branch taken depends on gSearchType as left by whichever handler ran last.
        frmSearch.ShowDialog()
        If frmSearch.DialogResult = DialogResult.OK Then
            Select Case gSearchType
                Case "CubeStrength", "View/Print", "Approve"
                    ' cmdPrint and cmdPrintedMark send the report, and any other button displays
                    ' the strength letter on screen.
                    If frmSearch.clickedBtn.Name = "cmdPrint" Or frmSearch.clickedBtn.Name = "cmdPrintedMark" Then
                        frmReports.AnyReport.PerformSend()
                    Else
                        frmReports.AnyReport.DisplayCubeStrengthLetterHead()
                    End If
                Case "CubeDiary"
                    ' The diary SQL is built before the data is loaded on the same AnyReport
                    ' instance.
                    frmReports.AnyReport.CubeDiarySQL()
                    frmReports.AnyReport.LoadCubeDiary()
                Case "CubeBatches"
                    If ActiveMdiChild Is Nothing Then
                        MsgBox("Please open the form first!", MsgBoxStyle.Critical, "No form open!")
                        Exit Sub
                    End If
                    ' LoadData is found by reflection on the active child. If that form has no
                    ' such method, GetMethod returns Nothing and the Invoke call fails, which goes
                    ' to L6.
                    ActiveMdiChild.GetType().GetMethod("LoadData").Invoke(ActiveMdiChild, Nothing)
                Case "JobSamples", "Samples", "Tests"
                    If ActiveMdiChild Is Nothing Then
                        ' The first matching substring wins, tested case-insensitively in the
                        ' order shown. For example, a gSearch containing "UCS" opens the UCS form,
                        ' which the shared LoadData call below then reaches as the active child.
                        If InStr(gSearch, "Mech", CompareMethod.Text) Then
                            mnuTestsMechAnalysis_Click(sender, e)
                        ElseIf InStr(gSearch, "Hydro", CompareMethod.Text) Then
                            mnuTestsHydroAnalysis_Click(sender, e)
                        ElseIf InStr(gSearch, "MOD", CompareMethod.Text) Then
                            mnuTestsMod_Click(sender, e)
                        ElseIf InStr(gSearch, "UCS", CompareMethod.Text) Then
                            mnuTestsUCS_Click(sender, e)
                        ElseIf InStr(gSearch, "Generic", CompareMethod.Text) Then
                            mnuTestsGeneric_Click(sender, e)
                        Else
                            ' Only "Search " with its trailing space is removed, so "Search
                            ' Samples" is shown as "Samples" in the message.
                            gSearch = Replace(gSearch, "Search ", "", 1, -1, CompareMethod.Text)
                            MsgBox("Please open the " & gSearch & " form first!", MsgBoxStyle.Critical, "No form open!")
                            Exit Sub
                        End If
                    End If
                    ActiveMdiChild.GetType().GetMethod("LoadData").Invoke(ActiveMdiChild, Nothing)
                Case "Invoices"
                    ' Like the other report branches, this needs AnyReport to have been set by an
                    ' earlier report handler, otherwise the call errors into L6.
                    frmReports.AnyReport.GetInvoiceData("")
            End Select
        End If
L5:     Exit Sub

L6:
        ' The message includes the globals that drove the dispatch, so the user sees the state the
        ' search ran with.
        ErrMsg = ErrorToString() & vbLf & vbLf & "gSearchType$ = " & gSearchType
        ErrMsg = ErrMsg & vbLf & "gReportType$ = " & gReportType
        ErrMsg = ErrMsg & vbLf & "gWhere$ = " & gWhere
        MsgBox(ErrMsg, MsgBoxStyle.Information, "Error in Sub tsbSearch_Click in " & Me.Name)
        Resume L5 : Resume
    End Sub

    Private Sub mnuEditSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditSearch.Click
        frmSearch.ShowDialog()
    End Sub

    Private Sub mnuFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFile.Click
        ' OpenForms counts every open form of the application, including this parent, so a count
        ' above one means at least one other form is open.
        If My.Application.OpenForms.Count > 1 Then
            mnuFileCloseForm.Enabled = True
        Else : mnuFileCloseForm.Enabled = False
        End If
    End Sub

    Private Sub mnuReportScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportScale.Click
        gSearch = "Search - rptScaleVer"
        gSearchType = "rptScaleVer1"
        gReportType = "rptScaleVer1"
        ' The scale report skips the search dialog and opens at once with the search and report
        ' types set just above.
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Verification of scale Report"
        ShowChildForm(Me, frmReports.AnyReport)
    End Sub
End Class
