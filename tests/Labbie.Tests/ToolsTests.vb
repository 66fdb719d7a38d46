Imports System.Windows.Forms
Imports Labbie.My

''' <summary>The Tools and Help menus: year-end split, invoicing, sending reports, spelling, housekeeping.</summary>
Public Class ToolsTests

    ''' <summary>
    ''' Answers the modal forms of a job: an input box takes its default (OK), the login logs in as
    ''' Administrator, and the file dialog (OpenBackEnd asks for the file here, because the test
    ''' host's command line is no database path) gets the next of Files typed and opened.
    ''' </summary>
    Private Shared Function Dialogs(ByVal Files As Queue(Of String)) As Action(Of Form)
        Return Sub(f)
                   If TypeOf f Is frmLogin Then
                       CType(f, frmLogin).cboUserName.SelectedIndex = CType(f, frmLogin).cboUserName.FindStringExact("Administrator")
                       CType(f, frmLogin).txtPassword.Text = "labbie"
                       CType(f, frmLogin).cmdOK.PerformClick()
                   ElseIf f.GetType() Is GetType(Form) Then
                       f.DialogResult = DialogResult.OK
                   ElseIf TypeOf f Is frmLicence Then
                       f.Close()
                   Else
                       Dim Open = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "Open")
                       If Open Is Nothing Or Files.Count = 0 Then Exit Sub
                       AllControls(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Files.Dequeue()
                       Open.PerformClick()
                   End If
               End Sub
    End Function

    ''' <summary>A new database, logged in, with no form left open by an earlier test.</summary>
    Private Shared Function Fresh() As String
        Dim Main = MyProject.Forms.MDImain
        ' The main window as the start shows it, without its start-up (the database is opened here),
        ' and its toolbar as the start leaves it.
        ShowMain()
        Main.DisableToolBarButtons()
        For Each f In Main.MdiChildren
            f.Close()
        Next
        Dim file = NewDatabase()
        LogIn()
        Return file
    End Function

    ''' <summary>Client TST with project 1 (work this year and last) and project 2 (no work), price C1.</summary>
    Private Shared Sub AddClientProjects()
        Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,?)", "TST", "Test Client", True)
        Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?], ProjectRef) VALUES (?,?,?,?,?)", "TST", 1, "Test Road", True, "TST-01")
        Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?], ProjectRef) VALUES (?,?,?,?,?)", "TST", 2, "Idle Site", True, "TST-02")
        Exec("INSERT INTO Prices (PrIX, Description, Unit, Rate, JobType) VALUES (?,?,?,?,?)", "C1", "Cube crushing", "each", 50, 0)
    End Sub

    ''' <summary>A received cube batch on project 1 with its billing line, as frmCubeReceive saves them.</summary>
    Private Shared Sub AddBatch(ByVal BatchID As Integer, ByVal Received As Date, ByVal Qty As Integer)
        Dim InvNo = CInt(Val(Scalar("SELECT Max(InvNo) FROM Invoices WHERE DateSent Is Null AND ClientIX='TST' AND ProjectNo=1") & ""))
        If InvNo = 0 Then
            Exec("INSERT INTO Invoices (VATRate, ClientIX, ProjectNo, JobType, ModifiedBy, ModifiedOn) VALUES (?,?,?,?,?,?)", 0.15, "TST", 1, 0, gUser, Now)
            InvNo = CInt(Scalar("SELECT Max(InvNo) FROM Invoices"))
        End If
        Exec("INSERT INTO CubeBatches (BatchID, ClientIX, ProjectNo, BatchNo, RefOur, DateGotCubes, [Chargeable?]) VALUES (?,?,?,?,?,?,?)",
             BatchID, "TST", 1, BatchID, "B" & BatchID, Received, True)
        Exec("INSERT INTO InvoiceItems (InvNo, BatchID, Description, Unit, Qty, Rate, PrIX, ReceivedOn, OurRef) VALUES (?,?,?,?,?,?,?,?,?)",
             InvNo, BatchID, "Cube crushing", "each", Qty, 50, "C1", Received, "B" & BatchID)
        SaveInvoiceCalculations(InvNo)
    End Sub

    ' Job 40: File > Split Database
    <Fact>
    Public Sub SplittingMovesThisYearToANewDatabaseAndLocksTheOld()
        RunUi(Sub()
                  Dim file = Fresh()
                  BackendOpen = True
                  AddClientProjects()
                  Dim ThisYear = New Date(Today.Year, 1, 5), LastYear = New Date(Today.Year - 1, 6, 1)
                  AddBatch(1, LastYear, 3)
                  AddBatch(2, ThisYear, 3)
                  Exec("INSERT INTO Jobs (ClientIX, ProjectNo, JobType, DateGotSamples) VALUES (?,?,?,?)", "TST", 1, 2, LastYear)
                  Exec("INSERT INTO Jobs (ClientIX, ProjectNo, JobType, DateGotSamples) VALUES (?,?,?,?)", "TST", 1, 2, ThisYear)
                  Exec("INSERT INTO Invoices (ClientIX, ProjectNo, DateSent) VALUES (?,?,?)", "TST", 1, New Date(Today.Year - 3, 3, 1))
                  Dim NewFile = file.Replace(".mdb", Today.Year & ".MDB")
                  Answering(Dialogs(New Queue(Of String)({NewFile})),
                            Sub() MyProject.Forms.MDImain.mnuFileSplitDatabase.PerformClick())
                  Assert.True(Shown("Database was Split!"), String.Join(" | ", Messages))
                  Assert.Equal(NewFile, DBPathFile.Replace("\", "/"))
                  ' The new database holds this year's work only, without the idle project and old invoices.
                  Assert.Equal(2L, CLng(Scalar("SELECT Min(BatchID) FROM CubeBatches")))
                  Assert.Equal(1L, CLng(Scalar("SELECT Count(*) FROM Jobs")))
                  Assert.Equal(0L, CLng(Scalar("SELECT Count(*) FROM Projects WHERE ProjectNo=2")))
                  Assert.Equal(0L, CLng(Scalar("SELECT Count(*) FROM Invoices WHERE DateSent Is Not Null")))
                  Assert.Equal("", CStr(Scalar("SELECT NewDB FROM Setup") & ""))
                  ' The old one keeps earlier years and names the new one; opening it offers the new.
                  Answering(Dialogs(New Queue(Of String)({file, NewFile})), Sub() Assert.True(OpenAndCheckBackend()))
                  Assert.True(Shown("This NOT the newest database"))
                  Assert.Equal(NewFile, DBPathFile.Replace("\", "/"))
                  Labbie.modDatabase.DBPathFile = file.Replace("/", "\")
                  Assert.True(OpenDatabase())
                  Assert.Equal(IO.Path.GetFileName(NewFile), CStr(Scalar("SELECT NewDB FROM Setup")))
                  Assert.Equal(1L, CLng(Scalar("SELECT Max(BatchID) FROM CubeBatches")))
              End Sub)
    End Sub

    ''' <summary>Tools > Invoicing with one batch billed: ticks it and previews it (Invoice Now), as a user does.</summary>
    Private Shared Function PreviewInvoices() As frmInvoiceSummary
        Fresh()
        AddClientProjects()
        Exec("UPDATE Clients SET PastelAcc=?, Postal1=? WHERE ClientIX=?", "TST001", "PO Box 1", "TST")
        AddBatch(1, Today, 3)
        MyProject.Forms.MDImain.mnuToolsInvoicing.PerformClick()
        Dim Summary = MyProject.Forms.MDImain.MdiChildren.OfType(Of frmInvoiceSummary)().Last()
                  Summary.cmdGetData.PerformClick()
        Summary.cmdSelectAll.PerformClick()
        Summary.cmdInvoiceNow.PerformClick()
        Application.DoEvents()
        Return Summary
    End Function

    ' Job 41: Tools > Invoicing, then the toolbar Invoice Now
    <Fact>
    Public Sub InvoicingPreviewsWritesThePastelFilesAndClosesTheInvoice()
        RunUi(Sub()
                  Dim Folder = IO.Path.Combine(IO.Path.GetTempPath(), "labbie-pastel-" & Guid.NewGuid().ToString("N")) & "/"
                  IO.Directory.CreateDirectory(Folder)
                  SaveSetting("Labbie", "Settings", "PasDataDir", Folder)
                  SaveSetting("Labbie", "frmInvoiceSummary", "PasExport", "1")
                  SaveSetting("Labbie", "frmInvoiceSummary", "PasExtras", "Batch No")
                  ' No printer on this machine: Tools > No Invoice Printing.
                  MyProject.Forms.MDImain.mnuToolsInvPrinterNone.PerformClick()
                  PreviewInvoices()
                  Assert.True(Shown("Previewing 1 Selected Invoice"), String.Join(" | ", Messages))
                  Assert.True(MyProject.Forms.MDImain.tsbInvoiceNow.Visible)
                  MyProject.Forms.MDImain.tsbInvoiceNow.PerformClick()
                  Assert.True(Shown("Invoicing Process Complete!"), String.Join(" | ", Messages))
                  Assert.Equal(1L, CLng(Scalar("SELECT Count(*) FROM Invoices WHERE DateSent Is Not Null")))
                  Assert.Contains("""Header"",""1""", IO.File.ReadAllText(Folder & "LabbieInv001.csv"))
                  Assert.Contains("Batch 1, Cube crushing", IO.File.ReadAllText(Folder & "LabbieInv001.csv"))
                  Assert.Contains("""TST001"",""Test Client"",""PO Box 1""", IO.File.ReadAllText(Folder & "LabbieCus001.csv"))
              End Sub)
    End Sub

    ''' <summary>
    ''' Tools > Invoicing with two batches billed on one invoice, all ticked, View Invoices; the second
    ''' item is split to a new invoice. Gives the invoice form.
    ''' </summary>
    Private Shared Function ViewInvoicesAndSplit() As frmInvoice
        Fresh()
        AddClientProjects()
        AddBatch(1, Today, 3)
        AddBatch(2, Today, 2)
        MyProject.Forms.MDImain.mnuToolsInvoicing.PerformClick()
        Dim Summary = MyProject.Forms.MDImain.MdiChildren.OfType(Of frmInvoiceSummary)().Last()
        Summary.cmdGetData.PerformClick()
        Summary.cmdSelectAll.PerformClick()
        ' View Invoices shows frmInvoice modally after this check; the test shows it itself.
        Assert.True(Summary.AreInvoiceItemsOnRightInvoices(True), String.Join(" | ", Messages))
        Dim Inv As New frmInvoice
        Inv.Show()
        Assert.Equal(2, Inv.dgvInvItems.Rows.Count)
        Inv.dgvInvItems.CurrentCell = Inv.dgvInvItems.Rows(1).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        Inv.cmdSplit.PerformClick()
        Return Inv
    End Function

    ' Job 41: frmInvoice (the summary's View Invoices) splits, deletes and recalculates
    <Fact>
    Public Sub AnInvoiceIsSplitItsItemDeletedAndRecalculated()
        RunUi(Sub()
                  Dim Inv = ViewInvoicesAndSplit()
                  Assert.True(Shown("Split Labbie Invoice?"), String.Join(" | ", Messages))
                  Assert.Equal("150,100", String.Join(",", QueryColumn("SELECT TotalExcl FROM Invoices ORDER BY InvNo").Select(Function(v) CDbl(v))))
                  Inv.cmdDelete.PerformClick()
                  Assert.True(1L = CLng(Scalar("SELECT Count(*) FROM InvoiceItems")), String.Join(" | ", Messages))
                  Exec("UPDATE InvoiceItems SET Rate=?", 60)
                  Inv.BindingNavigator1.BindingSource.MoveLast()
                  Inv.cmdRecalc.PerformClick()
                  Assert.Equal("0,120", String.Join(",", QueryColumn("SELECT TotalExcl FROM Invoices ORDER BY InvNo").Select(Function(v) CDbl(v))))
                  Inv.Close()
              End Sub)
    End Sub

    ' Job 41: View Invoices, Delete on the last invoice once its items are deleted: the invoice goes,
    ' and the form shows the one that remains.
    <Fact>
    Public Sub DeletingTheLastInvoiceOnceEmptyShowsTheOneThatRemains()
        RunUi(Sub()
                  Dim Inv = ViewInvoicesAndSplit()
                  Dim First = Inv.txtInvNo.Text
                  Inv.BindingNavigator1.BindingSource.MoveLast()
                  Inv.cmdDelete.PerformClick()
                  Inv.cmdDelete.PerformClick()
                  Assert.True(Shown("Delete WHOLE Labbie Invoice?"), String.Join(" | ", Messages))
                  Assert.False(Shown("Error in Sub cmdDelete_Click"), String.Join(" | ", Messages))
                  Assert.Equal(1L, CLng(Scalar("SELECT Count(*) FROM Invoices")))
                  Assert.Equal(First, Inv.txtInvNo.Text)
                  Assert.Equal(1, Inv.dgvInvItems.Rows.Count)
                  Inv.Close()
              End Sub)
    End Sub

    ''' <summary>
    ''' Project 1 has an open asphalt invoice (1) and an open cube invoice (2); batch 1 of project 1
    ''' is billed on InvNo (with batch 2 when Both).
    ''' </summary>
    Private Shared Sub AddInvoicesOfTwoCostCentres(ByVal InvNo As Integer, ByVal Both As Boolean)
        Fresh()
        AddClientProjects()
        Exec("INSERT INTO Invoices (InvNo, VATRate, ClientIX, ProjectNo, JobType) VALUES (?,?,?,?,?)", 1, 0.15, "TST", 1, 3)
        Exec("INSERT INTO Invoices (InvNo, VATRate, ClientIX, ProjectNo, JobType) VALUES (?,?,?,?,?)", 2, 0.15, "TST", 1, 0)
        If InvNo = 3 Then Exec("INSERT INTO Invoices (InvNo, VATRate, ClientIX, ProjectNo, JobType) VALUES (?,?,?,?,?)", 3, 0.15, "TST", 2, 0)
        For Batch = 1 To If(Both, 2, 1)
            Exec("INSERT INTO CubeBatches (BatchID, ClientIX, ProjectNo, BatchNo, RefOur, DateGotCubes, [Chargeable?]) VALUES (?,?,?,?,?,?,?)", Batch, "TST", 1, Batch, "B" & Batch, Today, True)
            Exec("INSERT INTO InvoiceItems (InvNo, BatchID, Description, Unit, Qty, Rate, PrIX) VALUES (?,?,?,?,?,?,?)", InvNo, Batch, "Cube crushing", "each", 3, 50, "C1")
        Next
        SaveInvoiceCalculations(InvNo)
    End Sub

    ' Job 41: Tools > Invoicing repairs a cube item billed on project 2's invoice
    <Fact>
    Public Sub ARepairedItemGoesToAnInvoiceOfItsCostCentre()
        RunUi(Sub()
                  AddInvoicesOfTwoCostCentres(3, False)
                  MyProject.Forms.MDImain.mnuToolsInvoicing.PerformClick()
                  Assert.True(Shown("Repairing of Invoices completed"), String.Join(" | ", Messages))
                  Assert.Equal(2L, CLng(Scalar("SELECT InvNo FROM InvoiceItems")))
              End Sub)
    End Sub

    ' Job 41: View Invoices, Split of a cube item
    <Fact>
    Public Sub ASplitItemStaysInItsCostCentre()
        RunUi(Sub()
                  AddInvoicesOfTwoCostCentres(2, True)
                  gInvTyp = 0
                  SQLInv = "(2)"
                  Dim Inv As New frmInvoice
                  Inv.Show()
                  Inv.dgvInvItems.CurrentCell = Inv.dgvInvItems.Rows(1).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
                  Inv.cmdSplit.PerformClick()
                  Assert.True(Shown("split this invoice into two"), String.Join(" | ", Messages))
                  Assert.Equal("0", Labbie.ListValues("SELECT JobType FROM Invoices WHERE InvNo IN (SELECT InvNo FROM InvoiceItems WHERE BatchID=2)"))
                  Inv.Close()
              End Sub)
    End Sub

    ' Job 41: Tools > Invoicing, a letter in the Amount filter
    <Fact>
    Public Sub ALetterInTheAmountGetsAMessage()
        RunUi(Sub()
                  AddInvoicesOfTwoCostCentres(2, False)
                  MyProject.Forms.MDImain.mnuToolsInvoicing.PerformClick()
                  Dim Summary = MyProject.Forms.MDImain.MdiChildren.OfType(Of frmInvoiceSummary)().Last()
                  Summary.chkAmount.Checked = True
                  Summary.txtFrom.Text = "1o"
                  Summary.txtTo.Text = "1000"
                  Summary.cmdView.PerformClick()
                  Assert.True(Shown("Error in Sub cmdView_Click"), String.Join(" | ", Messages))
              End Sub)
    End Sub

    ' Job 42: the toolbar e-mail button sends the current report by SMTP (Setup.ServerAdd)
    <Fact>
    Public Sub TheCurrentReportIsEmailedBySmtp()
        RunUi(Sub()
                  SaveSetting("Labbie", "Comms", "e-mail", "")
                  SaveSetting("Labbie", "frmInvoiceSummary", "PasExtras", "NO PRINT")
                  Dim Smtp = SmtpServer("127.0.0.13")
                  PreviewInvoices()
                  Exec("UPDATE Setup SET ServerAdd=?", "127.0.0.13")
                  Exec("UPDATE Users SET SenderADD=? WHERE UserID=?", "lab@example.com", gUserID)
                  ' The button shows frmSendReports modally; the test shows it itself as the button sets it up.
                  MyProject.Forms.frmReports.AnyReport.SendCurrentEmail = True
                  Dim Send = MyProject.Forms.frmSendReports
                  Send.Text = "Send current report as email"
                  Send.Show()
                  Send.txtEmailAdd.Text = "client@example.com"
                  ' The sender's address is asked for (an input box) with the saved one given: OK.
                  Answering(Dialogs(New Queue(Of String)), Sub() Send.cmdOK.PerformClick())
                  Assert.True(Smtp.Wait(20000))
                  Dim Mail = Smtp.Result
                  Assert.True(Shown("Report Emailed successfully!"), String.Join(" | ", Messages))
                  Assert.Contains("RCPT TO:<client@example.com>", Mail)
                  Assert.Contains("Cube strength for Test Road", Mail)
                  Send.Close()
              End Sub)
    End Sub

    ''' <summary>
    ''' Cube Reports > Report to Client - No Letterhead for batch 1 (a page a batch), the project with
    ''' its fax and e-mail; what the fax and mail stand-ins send goes to the outbox folder given.
    ''' </summary>
    Private Shared Sub ShowCubeReport(ByVal Outbox As String)
        Fresh()
        AddClientProjects()
        AddBatch(1, Today, 3)
        Exec("UPDATE Projects SET Fax=?, Email=? WHERE ProjectNo=1", "0115550199", "site@example.com")
        SaveSetting("Labbie", "Settings", "OutboxFolder", Outbox)
        ' as mnuReportCubeResNoLttrHead_Click
        MyProject.Forms.frmReports.AnyReport = New frmReports
        Search("Search - Cube report to client - No Letterhead", "CubeStrength", "CubeStrengthReportsNoLetterHead", "1")
        MyProject.Forms.frmReports.AnyReport.Text = "Cube report to client - No Letterhead"
        ShowChildForm(MyProject.Forms.MDImain, MyProject.Forms.frmReports.AnyReport)
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the toolbar button and sends in the frmSendReports that it shows, then closes that.</summary>
    Private Shared Sub SendWith(ByVal Button As ToolStripButton)
        Dim Answer = Dialogs(New Queue(Of String))
        Answering(Sub(f)
                      If Not TypeOf f Is frmSendReports Then
                          Answer(f)
                      ElseIf f.Visible Then
                          CType(f, frmSendReports).cmdOK.PerformClick()
                          f.Close()
                      End If
                  End Sub, Sub() Button.PerformClick())
    End Sub

    ' Job 42: the toolbar Fax button with the fax service (Users.FaxPrinter 1) faxes the batch's report
    <Fact>
    Public Sub TheCubeReportIsFaxedThroughTheFaxService()
        RunUi(Sub()
                  Dim Outbox = IO.Path.Combine(IO.Path.GetTempPath(), "labbie-outbox-" & Guid.NewGuid().ToString("N"))
                  ShowCubeReport(Outbox)
                  Exec("UPDATE Users SET FaxPrinter=1")
                  SendWith(MyProject.Forms.MDImain.tsbFaxButton)
                  Assert.True(Shown("Report Faxed successfully!"), String.Join(" | ", Messages))
                  Dim Fax = IO.File.ReadAllText(IO.Directory.GetFiles(Outbox).Single())
                  Assert.Contains("<0115550199>", Fax)
                  Assert.Contains("rptCubeStrengthNoLttrHead_1.pdf", Fax)
              End Sub)
    End Sub

    ' Job 42: the toolbar e-mail button with this PC's mail method Outlook:Send hands the report to Outlook
    <Fact>
    Public Sub TheCubeReportIsEmailedThroughOutlook()
        RunUi(Sub()
                  Dim Outbox = IO.Path.Combine(IO.Path.GetTempPath(), "labbie-outbox-" & Guid.NewGuid().ToString("N"))
                  ShowCubeReport(Outbox)
                  ' SendAnyMail keeps the method it has read in a Static: cleared, as on a new start.
                  Dim Known = GetType(frmReports).Assembly.GetType("Labbie.modComms").GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Single(Function(f) f.Name.EndsWith("$ClientKnown"))
                  Known.SetValue(Nothing, "")
                  SaveSetting("Labbie", "Comms", "e-mail", "Outlook:Send")
                  Try
                      SendWith(MyProject.Forms.MDImain.tsbEmailButton)
                  Finally
                      SaveSetting("Labbie", "Comms", "e-mail", "")
                      Known.SetValue(Nothing, "")
                  End Try
                  Assert.True(Shown("Report Emailed successfully!"), String.Join(" | ", Messages))
                  Dim Mail = IO.File.ReadAllText(IO.Directory.GetFiles(Outbox).Single())
                  Assert.Contains("Via: outlook (Send)", Mail)
                  Assert.Contains("To: site@example.com", Mail)
                  Assert.Contains("rptCubeStrengthNoLttrHead_1.pdf", Mail)
              End Sub)
    End Sub

    ' Job 43: Tools > Edit Dictionary, and Check Spelling Now on the cube receiving form
    <Fact>
    Public Sub TheDictionaryIsEditedAndTheSpellingFormOffersItsWord()
        RunUi(Sub()
                  Fresh()
                  MyProject.Forms.MDImain.mnuToolsDictionary.PerformClick()
                  Dim Dict = MyProject.Forms.MDImain.MdiChildren.OfType(Of frmDictionary)().Last()
                  ' Two pairs, each typed into the grid's new row, then back to the first.
                  For Each Pair In {({"weather", "wether"}), ({"cloudy", "cloudey"})}
                      Dim Row = Dict.dgvDictionary.NewRowIndex
                      TypeCell(Dict.dgvDictionary, Row, "DataGridViewTextBoxColumn2", Pair(0))
                      TypeCell(Dict.dgvDictionary, Row, "DataGridViewTextBoxColumn3", Pair(1))
                  Next
                  Dict.dgvDictionary.CurrentCell = Dict.dgvDictionary.Rows(0).Cells("DataGridViewTextBoxColumn2")
                  Dict.BindNavSaveItem.PerformClick()
                  Assert.False(Shown("Error in Sub SaveDataChanges"), String.Join(" | ", Messages))
                  Assert.Equal("weather", CStr(Scalar("SELECT [Right] FROM Dictionary WHERE Wrong='wether'")))
                  Assert.Equal("cloudy", CStr(Scalar("SELECT [Right] FROM Dictionary WHERE Wrong='cloudey'")))
                  Dict.Close()
                  AddClientProjects()
                  ' The receiving form as its menu opens it (a new form), for a client.
                  Dim Cubes = OpenChild(Of frmCubeReceive)(MyProject.Forms.MDImain.mnuCubeReceive)
                  Cubes.cboClient.SelectedIndex = Cubes.cboClient.FindStringExact("Test Client")
                  Cubes.WeatherTextBox.Text = "wether"
                  Cubes.WeatherTextBox.Focus()
                  ' Check Spelling Now passes the form and control and shows frmSpelling modally.
                  gTransfer = Cubes.Name
                  gAction = Cubes.ActiveControl.Name
                  Dim Spell = MyProject.Forms.frmSpelling
                  Spell.Show()
                  Assert.Equal("wether", Spell.txtNotDictionary.Text)
                  Assert.Equal("weather", CStr(Spell.lstSuggestions.Items(0)))
                  Spell.lstSuggestions.SelectedIndex = 0
                  Spell.cmdChange.PerformClick()
                  Assert.Equal("weather", Spell.txtEdit.Text.Trim())
                  Spell.Close()
                  Cubes.Close()
              End Sub)
    End Sub

    ' Job 44: Tools > Compact and Repair, File > Restore Connection, Help > Who's Logged On
    <Fact>
    Public Sub CompactRestoreAndWhosOn()
        RunUi(Sub()
                  Dim file = Fresh()
                  AddClientProjects()
                  Answering(Dialogs(New Queue(Of String)({file})), Sub() MyProject.Forms.MDImain.mnuToolsCompactRepair.PerformClick())
                  Assert.True(Shown("Finished Compacting Database!"), String.Join(" | ", Messages))
                  Assert.True(IO.File.Exists(file & ".BAK") Or IO.File.Exists(file.Replace(".mdb", ".BAK")))
                  Assert.Equal("Test Road", CStr(Scalar("SELECT Project FROM Projects WHERE ProjectNo=1")))
                  Assert.Equal(5, gUsrLvl)
                  MyProject.Forms.MDImain.mnuFileReconnect.PerformClick()
                  Assert.Equal("Test Road", CStr(Scalar("SELECT Project FROM Projects WHERE ProjectNo=1")))
                  Answers.Enqueue(DialogResult.Cancel)
                  MyProject.Forms.MDImain.mnuHelpWhosOn.PerformClick()
                  Assert.True(Shown("The following users are logged onto Labbie"))
                  Assert.True(Shown("Administrator on "))
              End Sub)
    End Sub

    ' Job 44: File > Restore Connection after the connection was lost
    <Fact>
    Public Sub RestoreConnectionReopensALostConnection()
        RunUi(Sub()
                  Fresh()
                  AddClientProjects()
                  Labbie.modDatabase.Ad.Close()
                  MyProject.Forms.MDImain.mnuFileReconnect.PerformClick()
                  Assert.Equal("Test Road", CStr(Scalar("SELECT Project FROM Projects WHERE ProjectNo=1")))
              End Sub)
    End Sub

    ' Job 45: Help > Debug, Limit Log, About, More about, Check for Updates (not network-deployed)
    <Fact>
    Public Sub TheHelpMenuSetsDebugAndLogLimitAndTellsAboutTheProgram()
        RunUi(Sub()
                  Fresh()
                  Dim Main = MyProject.Forms.MDImain
                  Answering(Sub(f)
                                If f.GetType() Is GetType(Form) Then
                                    f.Controls.OfType(Of TextBox)().First().Text = If(f.Text = "Debugging Level", "2", "50")
                                    f.DialogResult = DialogResult.OK
                                ElseIf f.GetType().Name = "frmSplash" Then
                                    f.Close()
                                End If
                            End Sub,
                            Sub()
                                Main.mnuHelpDebug.PerformClick()
                                Main.mnuHelpLogLimit.PerformClick()
                                Main.mnuHelpAbout.PerformClick()
                            End Sub)
                  Assert.Equal("2", GetSetting("Labbie", "Settings", "Debug", ""))
                  Assert.Equal("Debug (Level 2)", Main.mnuHelpDebug.Text)
                  Assert.Equal("50", GetSetting("Labbie", "Settings", "LogFileLimit", ""))
                  Assert.True(Main.mnuHelpLogLimit.Checked)
                  Main.mnuHelpUpdt.ShowDropDown()
                  Assert.Equal("(Not Network-Deployed)", Main.mnuHelpUpdt0Now.Text)
                  SaveSetting("Labbie", "Settings", "Debug", "0")
                  gDebug = 0
              End Sub)
    End Sub

    ' Job 45: Help > View Log (Notepad), e-mail Bug Report (the mailto link through xdg-open), and Help > Contents
    ' and a form's help button (the help viewer on Help/Labbie.chm beside Labbie.exe, at the form's topic)
    <Fact>
    Public Sub ViewLogBugReportAndHelpOpenTheLogTheMailLinkAndTheHelpFile()
        Dim Folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "labbie-open-" & Guid.NewGuid().ToString("N"))).FullName
        Dim Got = IO.Path.Combine(Folder, "got.txt")
        ' A Notepad, a browser (xdg-open's last resort with no desktop) and a help viewer that write down what they got.
        For Each Name In {"Notepad", "browser", "viewer"}
            IO.File.WriteAllText(IO.Path.Combine(Folder, Name), "#!/bin/sh" & vbLf & "printf '%s\n' ""$@"" >> '" & Got & "'" & vbLf)
            Diagnostics.Process.Start("chmod", "+x " & IO.Path.Combine(Folder, Name)).WaitForExit(10000)
        Next
        Dim OldPath = Environment.GetEnvironmentVariable("PATH"), OldBrowser = Environment.GetEnvironmentVariable("BROWSER")
        Environment.SetEnvironmentVariable("PATH", Folder & ":" & OldPath)
        Environment.SetEnvironmentVariable("BROWSER", IO.Path.Combine(Folder, "browser"))
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", IO.Path.Combine(Folder, "viewer"))
        Dim Arrived = Function(Words As String)
                          For i = 1 To 100
                              If IO.File.Exists(Got) AndAlso IO.File.ReadAllText(Got).Contains(Words) Then Return True
                              Threading.Thread.Sleep(100)
                          Next
                          Return False
                      End Function
        Try
            RunUi(Sub()
                      Fresh()
                      MyProject.Forms.MDImain.mnuHelpLogView.PerformClick()
                      Assert.True(Arrived(gLogFile & vbLf), gLogFile)
                      MyProject.Forms.MDImain.mnuHelpEmailBug.PerformClick()
                      Assert.True(Shown("Created and Displayed Help Bug Report"), String.Join(" | ", Messages))
                      Assert.True(Arrived("mailto:support@vendor.example?Subject=Bug Report from Labbie&Body=Note: "))
                      Dim Chm = HelpFile.Replace("\", "/")
                      MyProject.Forms.MDImain.mnuHelpContents.PerformClick()
                      Assert.True(Arrived(Chm & vbLf), Chm)
                      Dim Refs = OpenChild(Of frmReferences)(MyProject.Forms.MDImain.mnuSetupRefs)
                      Refs.tabReferences.SelectedTab = Refs.tabCube
                      Refs.cmdHelp.PerformClick()
                      Assert.True(Arrived(Chm & "::/05.03 References.htm#CubeRef" & vbLf))
                      ' The help file that the build leaves beside Labbie.exe (the tests run a shadow copy of it) holds that page.
                      Assert.EndsWith("/Help/Labbie.chm", Chm)
                      Chm = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Help", "Labbie.chm")
                      Assert.Contains("/05.03 References.htm", IO.File.ReadAllText(Chm, Text.Encoding.GetEncoding(1252)))
                      Refs.Close()
                  End Sub)
        Finally
            Environment.SetEnvironmentVariable("PATH", OldPath)
            Environment.SetEnvironmentVariable("BROWSER", OldBrowser)
            Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", Nothing)
        End Try
    End Sub

    ' Job 43: Check Spelling Now on Receive Cubes takes Weather and then Position in turn (OK goes
    ' on to the next field), and each keeps its own correction.
    <Fact>
    Public Sub CheckSpellingNowCorrectsEachFieldInTurn()
        RunUi(Sub()
                  Fresh()
                  Exec("INSERT INTO Dictionary ([Right], Wrong) VALUES (?,?),(?,?)", "cloudy", "cloudey", "overcast", "overcsat")
                  Dim Cubes = ReceiveCubesWith("cloudey", "overcsat slab")
                  ' Each field as it comes up: the suggestion picked, Change, OK.
                  Dim Checked As New List(Of String)
                  Answering(Sub(f)
                                Dim Spell = TryCast(f, frmSpelling)
                                If Spell Is Nothing OrElse Checked.Count > 0 Then Exit Sub
                                Do Until Shown("The spell check is complete") Or Checked.Count = 3
                                    Checked.Add(Spell.txtEdit.Text)
                                    Spell.txtEdit.SelectAll() ' as a click into the box does: the pick selects the misspelling again
                                    Spell.lstSuggestions.SelectedIndex = 0
                                    Spell.cmdChange.PerformClick()
                                    Spell.cmdStart.PerformClick()
                                Loop
                            End Sub, Sub() MyProject.Forms.MDImain.mnuToolsSpellCheck.PerformClick())
                  Assert.Equal("cloudey|overcsat slab", String.Join("|", Checked))
                  Assert.Equal("cloudy/overcast slab", Cubes.WeatherTextBox.Text.Trim() & "/" & Cubes.PositionTextBox1.Text.Trim())
                  Cubes.Close()
              End Sub)
    End Sub

    ''' <summary>
    ''' Receive Cubes for the test client with the Weather and Position texts, Weather focused.
    ''' </summary>
    Private Shared Function ReceiveCubesWith(ByVal Weather As String, Optional ByVal Position As String = "") As frmCubeReceive
        AddClientProjects()
        Dim Cubes = OpenChild(Of frmCubeReceive)(MyProject.Forms.MDImain.mnuCubeReceive)
        Cubes.cboClient.SelectedIndex = Cubes.cboClient.FindStringExact("Test Client")
        Cubes.WeatherTextBox.Text = Weather
        Cubes.PositionTextBox1.Text = Position
        Cubes.WeatherTextBox.Focus()
        Return Cubes
    End Function

    ''' <summary>
    ''' Receive Cubes for the test client with the Weather text, and the Spelling form shown on it as
    ''' Check Spelling Now shows it (here not modal), with cloudey -> cloudy in the dictionary.
    ''' </summary>
    Private Shared Function SpellingOnWeather(ByVal Weather As String, ByRef Cubes As frmCubeReceive) As frmSpelling
        Exec("INSERT INTO Dictionary ([Right], Wrong) VALUES (?,?)", "cloudy", "cloudey")
        Cubes = ReceiveCubesWith(Weather)
        gTransfer = Cubes.Name
        gAction = Cubes.ActiveControl.Name
        Dim Spell = MyProject.Forms.frmSpelling
        Spell.Show()
        Return Spell
    End Function

    ' Job 43: Change with nothing selected in the Edit box replaces the first word and keeps the others.
    <Fact>
    Public Sub ChangeWithNothingSelectedReplacesOnlyTheFirstWord()
        RunUi(Sub()
                  Fresh()
                  Dim Cubes As frmCubeReceive = Nothing
                  Dim Spell = SpellingOnWeather("cloudey and dull", Cubes)
                  Spell.lstSuggestions.SelectedIndex = 0
                  Spell.txtEdit.Select(0, 0) ' a click into the box leaves nothing selected
                  Spell.cmdChange.PerformClick()
                  Assert.Equal("cloudy and dull", Spell.txtEdit.Text.Trim())
                  Spell.Close()
                  Cubes.Close()
              End Sub)
    End Sub

    ' Job 43: words changed with Change All are changed in the next field too, each of them, and
    ' the field keeps its other words.
    <Fact>
    Public Sub ChangeAllIsAppliedToTheNextField()
        RunUi(Sub()
                  Fresh()
                  Exec("INSERT INTO Dictionary ([Right], Wrong) VALUES (?,?),(?,?)", "cloudy", "cloudey", "overcast", "overcsat")
                  Dim Cubes = ReceiveCubesWith("cloudey overcsat", "overcsat slab cloudey")
                  ' Weather: each suggestion picked and Change All, then OK; Position then comes up already changed.
                  Dim Checked As New List(Of String)
                  Answering(Sub(f)
                                Dim Spell = TryCast(f, frmSpelling)
                                If Spell Is Nothing OrElse Checked.Count > 0 Then Exit Sub
                                Checked.Add(Spell.txtEdit.Text)
                                For Each Pick In {0, 1}
                                    Spell.lstSuggestions.SelectedIndex = Pick
                                    Spell.cmdChangeAll.PerformClick()
                                Next
                                Spell.cmdStart.PerformClick()
                                If Not Shown("The spell check is complete") Then
                                    Checked.Add(Spell.txtEdit.Text.Trim())
                                    Spell.cmdStart.PerformClick()
                                End If
                            End Sub, Sub() MyProject.Forms.MDImain.mnuToolsSpellCheck.PerformClick())
                  Assert.Equal("cloudey overcsat|overcast slab cloudy", String.Join("|", Checked))
                  Assert.Equal("cloudy overcast/overcast slab cloudy", Cubes.WeatherTextBox.Text.Trim() & "/" & Cubes.PositionTextBox1.Text.Trim())
                  Cubes.Close()
              End Sub)
    End Sub

    ' Job 43: Add stores the text's new word as right, and not the word the dictionary holds as a misspelling.
    <Fact>
    Public Sub AddStoresTheNewWordAndNotAKnownMisspelling()
        RunUi(Sub()
                  Fresh()
                  Dim Cubes As frmCubeReceive = Nothing
                  Dim Spell = SpellingOnWeather("cloudey slab", Cubes)
                  Assert.Equal("slab", Spell.txtNotDictionary.Text)
                  Assert.True(Spell.cmdAdd.Enabled)
                  Spell.cmdAdd.PerformClick()
                  Assert.True(Shown("The word slab is added to the dictionary"), String.Join(" | ", Messages))
                  Assert.False(Shown("The word cloudey is added"), String.Join(" | ", Messages))
                  Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM Dictionary WHERE [Right]='slab'")))
                  Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM Dictionary WHERE [Right]='cloudey'")))
                  Spell.Close()
                  Cubes.Close()
              End Sub)
    End Sub

    ' Job 43: Change All on a misspelling joined to the next word by a hyphen changes it and ends.
    <Fact>
    Public Sub ChangeAllOnAHyphenedWordChangesItAndEnds()
        RunUi(Sub()
                  Fresh()
                  Dim Cubes As frmCubeReceive = Nothing
                  Dim Spell = SpellingOnWeather("cloudey-grey sky", Cubes)
                  Spell.lstSuggestions.SelectedIndex = 0
                  Spell.cmdChangeAll.PerformClick()
                  Assert.StartsWith("cloudy", Spell.txtEdit.Text)
                  Assert.DoesNotContain("cloudey", Spell.txtEdit.Text)
                  Assert.False(Shown("invalid operation"), String.Join(" | ", Messages))
                  Spell.Close()
                  Cubes.Close()
              End Sub)
    End Sub

    ' Job 43: picking a suggestion selects its misspelling after a word with punctuation, and Change
    ' replaces that word.
    <Fact>
    Public Sub PickingASuggestionSelectsTheMisspellingAfterAComma()
        RunUi(Sub()
                  Fresh()
                  Dim Cubes As frmCubeReceive = Nothing
                  Dim Spell = SpellingOnWeather("slab, cloudey", Cubes)
                  Spell.lstSuggestions.SelectedIndex = 0
                  Assert.Equal("cloudey", Spell.txtEdit.SelectedText.Trim())
                  Spell.cmdChange.PerformClick()
                  Assert.Equal("slab, cloudy", Spell.txtEdit.Text.Trim())
                  Spell.Close()
                  Cubes.Close()
              End Sub)
    End Sub

End Class
