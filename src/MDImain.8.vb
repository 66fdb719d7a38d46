' Handlers for the main MDI form's menu and toolbar clicks. Most of them write shared global
' values such as gReportType, gSearch, gSearchType, gWhere, gTransfer and gAction, then open a
' modal dialog or an MDI child. Those values are always assigned before the dialog or child is
' shown, so a handler's steps must keep that order. Option Compare Text makes every string
' comparison here case-insensitive, including the user-setting checks, InStr searches and the
' Select Case on form names. Several handlers read a single column of the current user's Users row
' through ListValues and branch on whether it is empty or "0".
Option Compare Text

Partial Public Class MDImain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks the cube report layout from the user's SetCubeRpt setting. An empty value or "0"
    ''' selects the no-letterhead report; any other value, such as "1", selects the
    ''' custom-letterhead report. In both branches a new frmReports is stored in the shared
    ''' AnyReport and titled before the search dialog opens. It is added as an MDI child only when
    ''' the search dialog returns OK.
    ''' </summary>
    Private Sub mnuCubeViewPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCubeViewPrint.Click

        gSearchType = "View/Print"
        gbCrystalReport = True
        SQL = "SELECT SetCubeRpt FROM Users WHERE UserID=" & gUserID
        tmp = ListValues(SQL)
        If tmp = "" Or tmp = "0" Then
            gReportType = "CubeStrengthReportsNoLetterHead"
            frmReports.AnyReport = New frmReports
            frmReports.AnyReport.Text = "Cube report to client - No LetterHead (Print Results)"
            gSearch = "Search - Cube report to client - No LetterHead (Print Results)"
            frmSearch.ShowDialog()
            If frmSearch.DialogResult = DialogResult.OK Then
                ShowChildForm(Me, frmReports.AnyReport)
            End If
        Else
            gSearch = "Search - Cube report to client - Custom Letterhead (Print Results)"
            gReportType = "CubeStrengthWithLetterHead-New"
            frmReports.AnyReport = New frmReports
            frmReports.AnyReport.Text = "Cube report to client - Custom Letterhead (Print Results)"
            frmSearch.ShowDialog()
            If frmSearch.DialogResult = DialogResult.OK Then
                ShowChildForm(Me, frmReports.AnyReport)
            End If
        End If
    End Sub

    Private Sub mnuFileImportHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileImportHelp.Click
        ' If ShowHelp fails, control jumps to L1. L1 reports the error along with the HelpFile
        ' name, then resumes at L0 so the sub exits normally.
        On Error GoTo L1

        ShowHelp(Me, "::/02.07 Importing Data.htm")
L0:
        Exit Sub
L1:
        Hed = "Error in Sub mnuFileImportHelp_Click in " & Me.Name
        ErrMsg = ErrorToString() & vbLf & vbLf & HelpFile & " could not be opened."
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
    End Sub

    ''' <summary>
    ''' All four import menus share the one frmImport dialog and differ only in the gWhere value,
    ''' which is set just before ShowDialog.
    ''' </summary>
    Private Sub mnuFileImportPrices_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileImportPrices.Click
        gWhere = "Prices"
        frmImport.ShowDialog()
    End Sub

    Private Sub mnuFileImportClients_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileImportClients.Click
        gWhere = "Clients"
        frmImport.ShowDialog()
    End Sub

    Private Sub mnuFileImportTins_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileImportTins.Click
        gWhere = "LookupTins"
        frmImport.ShowDialog()
    End Sub

    Private Sub mnuFileImportMoulds_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileImportMoulds.Click
        gWhere = "LookupMoulds"
        frmImport.ShowDialog()
    End Sub

    Private Sub mnuFileImportDB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFileImportDB.Click
        Sorry("This feature is not available yet.")
    End Sub

    Private Sub mnuReportCubeExceptions_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuReportCubeExceptions.Click
        Sorry("This feature is not available yet.")
    End Sub

    Private Sub TellTaleToolStripLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tslblTellTale.Click
        ' Any error raised while the diary dialog runs is shown as an information box, and the
        ' handler then exits through L0.
        On Error GoTo L1

        ' The tell-tale tells of rejected batches: the diary opens on those.
        gReportType = "Rejected"
        frmCubeDiary.ShowDialog()
L0:
        Exit Sub
L1:
        ErrMsg = ErrorToString() & vbLf & "on frmCubeDiary.ShowDialog"
        MsgBox(ErrMsg, MsgBoxStyle.Information, "Error in Sub TellTaleToolStripLabel_Click in " & Me.Name)
        Resume L0
        Resume

    End Sub

    Private Sub mnuCubeSearchCubes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCubeSearchCubes.Click
        Dim frm As New frmCubeReceive
        ' Opens a new cube-receiving form in search mode. The extra arguments give the search
        ' window title, "CubeBatches" and the action string "ViewCube".
        ShowChildFormSearch(Me, frm, "Search - Cube Receiving", "CubeBatches", "ViewCube")
    End Sub

    Private Sub FaxToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbFaxButton.Click
        ' A FaxPrinter value other than empty or "0" means the user faxes through a printer, so
        ' the send dialog opens straight away. Otherwise the e-mail-to-fax route needs both
        ' EmailToFax and SenderADD to be set.
        SQL = "SELECT FaxPrinter FROM Users WHERE UserID=" & gUserID
        tmp = ListValues(SQL)
        If tmp = "0" Or tmp = "" Then
            SQL = "SELECT EmailToFax FROM Users WHERE UserID=" & gUserID
            tmp = ListValues(SQL)
            If tmp = "" Then
                Msg = "Senders e-mail to fax address is not set." & vbLf
                Msg = Msg & "Would you like to create it now?"
                If MsgBoxResult.Yes = MsgBox(Msg, CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBoxStyle), "Create sender e-mail to fax address?") Then
                    ' Filtering the users form to the current UserID lets the user edit only their
                    ' own row. The filter is reset to Nothing afterwards so later openings of
                    ' frmUsers show all users again.
                    frmUsers.UsersBindingSource.Filter = "UserID=" & gUserID
                    frmUsers.ShowDialog()
                    frmUsers.UsersBindingSource.Filter = Nothing
                End If
            Else
                SQL = "SELECT SenderADD FROM Users WHERE UserID=" & gUserID
                tmp = ListValues(SQL)
                If tmp = "" Then
                    Msg = "Senders e-mail address is not set." & vbLf
                    Msg = Msg & "Would you like to create it now?"
                    If MsgBoxResult.Yes = MsgBox(Msg, CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBoxStyle), "Create sender e-mail to fax address?") Then
                        frmUsers.UsersBindingSource.Filter = "UserID=" & gUserID
                        frmUsers.ShowDialog()
                        frmUsers.UsersBindingSource.Filter = Nothing
                    End If
                Else
                    ' The SendCurrentFax flag on the shared report is set before frmSendReports
                    ' opens, marking the current report for fax sending.
                    frmReports.AnyReport.SendCurrentFax = True
                    frmSendReports.Text = "Send current report as fax"
                    frmSendReports.ShowDialog()
                End If
            End If
        Else
            frmReports.AnyReport.SendCurrentFax = True
            frmSendReports.Text = "Send current report as fax"
            frmSendReports.ShowDialog()
        End If
    End Sub

    Private Sub EmailToolStripButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbEmailButton.Click
        ' With no MDI child open, ActiveMdiChild is Nothing and reading its Name raises an error.
        ' That error goes to L1 and is shown in a message box.
        On Error GoTo L1

        frmSendReports.Text = "Send current report as email"
        Msg = ActiveMdiChild.Name
        Hed = ActiveMdiChild.Text
        ' The active child is kept in ActiveReport before the send dialog opens, and the shared
        ' report is flagged for e-mail.
        ActiveReport = ActiveMdiChild
        frmReports.AnyReport.SendCurrentEmail = True
        frmSendReports.ShowDialog()
L0:
        ' Both the normal path and the error path pass through L0, so ErrMsg is cleared either
        ' way.
        ErrMsg = ""
        Exit Sub
L1:
        Msg = "Error: " & ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub EmailToolStripButton_Click in " & Me.Name)
        Resume L0
        Resume
    End Sub

    Private Sub mnuSetupProjects_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSetupProjects.Click
        ShowChildForm(Me, frmProjects)
    End Sub

    Private Sub mnuSetupPricing_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSetupPricing.Click
        ShowChildForm(Me, frmProjectPrices)
    End Sub

    Private Sub mnuTools_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTools.Click
        ' Runs when the Tools menu opens and refreshes two check marks from saved settings.
        ' Invoice printing counts as off when the PasExtras list contains "NO PRINT". The label
        ' printer counts as none when its setting is empty.
        tmp = GetSetting("Labbie", "frmInvoiceSummary", "PasExtras", "")
        mnuToolsInvPrinterNone.Checked = InStr(tmp, "NO PRINT") > 0
        tmp = GetSetting("Labbie", "Settings", "Label Printer", "")
        mnuToolsLabelPrinterNone.Checked = tmp = ""
    End Sub

    Private Sub mnuToolsInvoicing_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuToolsInvoicing.Click
        ' When the Invoice Now toolbar button is visible, invoicing runs on the shared report.
        ' Otherwise the invoice summary form opens.
        If tsbInvoiceNow.Visible Then
            frmReports.AnyReport.InvoiceAll()
        Else
            ShowChildForm(Me, frmInvoiceSummary)
        End If
    End Sub

    Private Sub mnuToolsInvPrinter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuToolsInvPrinter.Click
        gWhere = "Invoice Printer"
        frmPrinterDialog.ShowDialog()
        ' gWhere is cleared after the printer dialog closes so its "Invoice Printer" value does
        ' not carry over to later dialogs.
        gWhere = ""
    End Sub

    Private Sub mnuToolsInvPrinterNone_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuToolsInvPrinterNone.Click
        ' Switches the "NO PRINT" token on or off inside the comma-separated PasExtras list and
        ' saves the result. For example, "A, NO PRINT, B" becomes "A, , B" after removal, and the
        ' ", ," replacement turns that into "A, B". Turning it on for an empty list gives ", NO
        ' PRINT", which the trims reduce to "NO PRINT".
        tmp = GetSetting("Labbie", "frmInvoiceSummary", "PasExtras", "")
        ' InStr returns the match position, and any nonzero position counts as True.
        If InStr(tmp, "NO PRINT") Then
            tmp = Replace(tmp, "NO PRINT", "", 1, , CompareMethod.Text)
            tmp = Replace(tmp, ", ,", ",", 1, , CompareMethod.Text)
            tmp = Replace(tmp, ",,", ",", 1, , CompareMethod.Text)
        Else
            tmp = tmp & ", NO PRINT"
        End If
        ' Trimming spaces and commas from both ends removes separators left behind when the token
        ' was first or last in the list.
        tmp = tmp.TrimEnd(" ", ",")
        tmp = tmp.TrimStart(" ", ",")
        SaveSetting("Labbie", "frmInvoiceSummary", "PasExtras", tmp)
    End Sub

    Private Sub mnuToolsSpellAuto_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuToolsSpellAuto.Click
        mnuToolsSpellAuto.Checked = Not (mnuToolsSpellAuto.Checked)
        ' The new checked state is saved as a Boolean converted to text under the AutoSpell
        ' setting.
        SaveSetting("Labbie", "Settings", "AutoSpell", mnuToolsSpellAuto.Checked)
    End Sub

    Private Sub mnuToolsSpellCheck_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuToolsSpellCheck.Click
        On Error GoTo L1

        ' The active form's name and the name of its focused control go into gTransfer and gAction
        ' before frmSpelling opens.
        gTransfer = ActiveMdiChild.Name
        gAction = ActiveMdiChild.ActiveControl.Name
        frmSpelling.ShowDialog()
L0:
        ErrMsg = ""
        Exit Sub
L1:
        Msg = "Error: " & ErrorToString()
        ' When no form is open, or the form has no active control, a null-reference error results.
        ' Its message is swapped for a prompt asking the user to open a form.
        If Msg = "Error: Object reference not set to an instance of an object." Then Msg = "Please open the Form you want to check."
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub mnuToolsSpellCheck_Click in " & Me.Name)
        Resume L0
        Resume
    End Sub

    Private Sub mnuToolsDictionary_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuToolsDictionary.Click
        ShowChildForm(Me, frmDictionary)
    End Sub

    Private Sub mnuToolsOptions_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuToolsOptions.Click
        Sorry("This feature is not available yet.")
    End Sub

    Private Sub mnuToolsCompactRepair_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuToolsCompactRepair.Click
        On Error GoTo L1

        ' Nothing happens without confirmation from OKtoChange. On confirmation the user is logged
        ' off, a status message is logged, and the connection Ad is closed before the database
        ' file is compacted.
        If OKtoChange("Compact and Repair the Database") Then
            ErrMsg = "Closing database " & DBPathFile
            LogUserOff()
            LogSetStatus(0, ErrMsg, 0)
            Cursor.Current = Cursors.WaitCursor
            Ad.Close()
            Call CompactRepairDatabase(DBPathFile, "", False)
            ' Once the compact finishes, the backend is reopened. Only if that succeeds must the
            ' user log in again, after which the menus are rebuilt for that user. If it fails, no
            ' login is offered.
            BackendOpen = OpenAndCheckBackend()
            If BackendOpen Then
                frmLogin.ShowDialog()
                CustomiseMenus()
            End If
        Else
            MsgBox("You Cancelled the Compact and Repair!", MsgBoxStyle.Exclamation, "Cancelled!")
        End If
L0:
        ErrMsg = ""
        Exit Sub
L1:
        Msg = "Error: " & ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub mnuToolsCompactRepair_Click in " & Me.Name)
        Resume L0
        Resume
    End Sub

    Private Sub mnuViewResetColumnWidths_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuViewResetColumnWidths.Click
        ' Resets column widths on whichever listed form is the active MDI child, matched by form
        ' name without regard to case. Any name not in the list, or having no active child, does
        ' nothing.
        If ActiveMdiChild Is Nothing Then Exit Sub
        Select Case ActiveMdiChild.Name
            Case "frmCubesBatches"
                frmCubesBatches.ResetColumnWidths()
            Case "frmInvoice"
                frmInvoice.ResetColumnWidths()
            Case "frmProjectPrices"
                frmProjectPrices.ResetColumnWidths()
            Case "frmPriceList"
                frmPriceList.ResetColumnWidths()
            Case "frmCubeDiary"
                frmCubeDiary.ResetColumnWidths()
            Case "frmCubeReg"
                frmCubeReg.ResetColumnWidths()
            Case "frmHolidays"
                frmHolidays.ResetColumnWidths()
            Case "frmProjects"
                frmProjects.ResetColumnWidths()
            Case "frmCheckScale"
                frmCheckScale.ResetColumnWidths()
            Case "frmCheckPress"
                frmCheckPress.ResetColumnWidths()
            Case "frmProjectPrices"
                frmProjectPrices.ResetColumnWidths()
            Case "frmCubeReceive"
                frmCubeReceive.ResetColumnWidths()
            Case "frmInvoiceSummary"
                frmInvoiceSummary.ResetColumnWidths()
        End Select
    End Sub

    Private Sub mnuTestsRegisterSamples_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
        mnuTestsReg1.Click, mnuTestsReg2.Click, mnuTestsReg3.Click, mnuAsphaltReg1.Click, mnuAsphaltReg2.Click, mnuAsphaltReg3.Click, mnuOtherReg1.Click, mnuOtherReg2.Click, mnuOtherReg3.Click

        ' One handler serves nine register menu items. The clicked item's Tag is read late-bound
        ' and appended to the report type, so a Tag of "2" gives "EnterSamples 2". A new register
        ' form is created on each click.
        gReportType = "EnterSamples " & sender.tag
        Dim frm As New frmSampleRegister
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsSieveAnalysis_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsSieveAnalysis.Click
        ' Each test menu below creates a new form instance per click and passes it to
        ' ShowChildFormNew.
        Dim frm As New frmTestSieve
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsMechAnalysis_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsMechAnalysis.Click
        Dim frm As New frmTestMech
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsHydroAnalysis_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsHydroAnalysis.Click
        Dim frm As New frmTestHydro
        ' gSearchType is set to "TestHydro" before the hydrometer form is shown.
        gSearchType = "TestHydro"
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsHydroCorrec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsHydroCorrec.Click
        Dim frm As New frmTestHydroCorrec
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsAtterberg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsAtterberg.Click
        Dim frm As New frmTestAtterberg
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsMod_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsMod.Click
        Dim frm As New frmTestMDD
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsCBR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsCBR.Click
        Dim frm As New frmTestCBR
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsUCS_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsUCS.Click
        Dim frm As New frmTestUCS
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsField_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsFieldData.Click
        Dim frm As New frmTestFieldData
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsFieldDiagram_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsFieldDiagram.Click
        Dim frm As New frmTestFieldDiag
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsGeneric_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsGeneric.Click
        Dim frm As New frmTestGenData
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsClassify0_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsClassify0.Click
        Dim frm As New frmTestClassify
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsClassify_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsClassify.Click
        Dim frm As New frmTestClassify3
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsSearch.Click
        ' The main form is invalidated, then a new sample register opens in search mode over
        ' "JobSamples" with the action string "ViewSample 0:2".
        Me.Invalidate()
        Dim frm As New frmSampleRegister
        ShowChildFormSearch(Me, frm, "Search - Soil Sample Register", "JobSamples", "ViewSample 0:2")
    End Sub

    Private Sub mnuTestsTins_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsTins.Click
        Dim frm As New frmTestLookupTins
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuTestsMoulds_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTestsMoulds.Click
        Dim frm As New frmTestLookupMoulds
        ShowChildFormNew(Me, frm)
    End Sub

    Private Sub mnuSetupTestComponents_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSetupTestComponents.Click
        ' Setup forms open through their shared default instances with ShowChildForm, not as new
        ' instances.
        ShowChildForm(Me, frmComponents)
    End Sub

    Private Sub mnuSetupTests_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSetupGenericTests.Click
        ShowChildForm(Me, frmTestGenFields)
    End Sub

    Private Sub mnuResultApprove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuResultApprove.Click
        Sorry("This feature is not available yet.")
    End Sub

    Private Sub mnuResultRejected3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuResultRejected.Click
        Sorry("This feature is not available yet.")
    End Sub

    Private Sub mnuResultOutput_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuResultOutput.Click
        Sorry("This feature is not available yet.")
    End Sub


End Class
