Imports System.Windows.Forms
Imports Labbie.My

''' <summary>Concrete cubes, from receiving to approval, and the checks of scales, presses and curing.</summary>
Public Class CubeTests

    ''' <summary>A client TST with project 1 "Test Road", and the price item C1 on that project.</summary>
    Private Shared Sub AddClientProject()
        Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,?)", "TST", "Test Client", True)
        Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?], ProjectRef) VALUES (?,?,?,?,?)", "TST", 1, "Test Road", True, "TST-01")
        Exec("INSERT INTO Prices (PrIX, Description, Unit, Rate, JobType) VALUES (?,?,?,?,?)", "C1", "Cube crushing", "each", 50, 0)
        Exec("INSERT INTO ProjectPrices (ClientIX, ProjectNo, PrIX, Rate) VALUES (?,?,?,?)", "TST", 1, "C1", 50)
    End Sub

    ''' <summary>What leaving the boxes does: their values go to the record.</summary>
    Private Shared Sub Leave(ByVal ParamArray Boxes() As Control)
        For Each Box In Boxes
            For Each B As Binding In Box.DataBindings
                B.WriteValue()
            Next
        Next
    End Sub

    ' Job 14: Cubes > Receive Cubes registers a batch with its cubes and billing.
    <Fact>
    Public Sub ReceivingABatchSavesItsCubesDueAfterTheHoliday()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddClientProject()
                  Exec("INSERT INTO Holidays (Holidate, Holiday, [DayOff?]) VALUES (?,?,?)", New Date(2024, 3, 8), "Test Day Off", True)
                  Dim frm = OpenChild(Of frmCubeReceive)(MyProject.Forms.MDImain.mnuCubeReceive)
                  frm.dtpDateGotCubes.Value = Today
                  frm.cboClient.SelectedIndex = -1
                  frm.cboClient.SelectedValue = "TST"
                  frm.cboProject.SelectedValue = 1
                  frm.dtpDateCast.Value = New Date(2024, 3, 1)
                  frm.cboSupplier.Text = "ReadyMix"
                  frm.txtSlumpSpec.Text = "75"
                  frm.txtReqdMPa.Text = "30"
                  Leave(frm.cboClient, frm.cboProject, frm.dtpDateGotCubes, frm.dtpDateCast, frm.cboSupplier, frm.txtSlumpSpec, frm.txtReqdMPa, frm.txtOurRef)
                  frm.cmdEnterCubes.PerformClick()
                  ' A cube typed into the grid's new row.
                  frm.dgvCubes.CurrentCell = frm.dgvCubes.Rows(frm.dgvCubes.NewRowIndex).Cells("ClientRef")
                  For Each Cube As DataRowView In frm.CubesBindingSource1
                      Cube("ClientRef") = "Slab A"
                  Next
                  frm.ValidateChildren()
                  frm.cmdOK.PerformClick()
                  Assert.False(Shown("Error in Sub"), String.Join(" | ", Messages))
                  Dim Yr = Format(Today, "yy")
                  Assert.Equal("9223/TST-01/001/" & Yr, Labbie.LookupString("SELECT RefOur FROM CubeBatches WHERE Supplier='ReadyMix' AND ReqdMPa=30 AND SlumpSpec=75"))
                  ' 7 days after casting is the day off: the cube is crushed the day after.
                  Assert.Equal(New Date(2024, 3, 9), CDate(Labbie.LookupString("SELECT DateDue FROM Cubes WHERE ClientRef='Slab A' AND CubeIX='" & Yr & "/00001'")))
                  Assert.Equal(1, Labbie.LookupInt("SELECT Count(*) FROM Invoices WHERE ClientIX='TST' AND DateSent IS NULL"))
              End Sub)
    End Sub

    ''' <summary>A batch of the test client with one 150 mm cube, cast 7 days before it is due.</summary>
    Private Shared Sub AddBatchWithCube(ByVal Due As Date)
        AddClientProject()
        Exec("INSERT INTO CubeBatches (BatchID, ClientIX, ProjectNo, RefOur, DateGotCubes, DateCast, ReqdMPa) VALUES (?,?,?,?,?,?,?)", _
             1, "TST", 1, "B1", Due.AddDays(-7), Due.AddDays(-7), 30)
        Exec("INSERT INTO Cubes (CubeIX, BatchID, ClientRef, DateCast, Days, DateDue, [Size]) VALUES (?,?,?,?,?,?,?)", _
             "C-1", 1, "Slab A", Due.AddDays(-7), 7, Due, 150)
    End Sub

    ' Job 16: Cubes > Crushing Diary (next 7 days): the report of the cubes due, or a message that there are none.
    <Fact>
    Public Sub TheCrushingDiaryShowsTheCubesDueThisWeek()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  MyProject.Forms.MDImain.mnuCubeCrushDiary.PerformClick()
                  Assert.True(Shown("There are no cubes to crush this week!"))
                  AddBatchWithCube(Today.AddDays(2))
                  Dim Diary = OpenChild(Of frmReports)(MyProject.Forms.MDImain.mnuCubeCrushDiary)
                  Assert.Same(MyProject.Forms.frmReports.AnyReport, Diary)
                  Assert.Equal(1, Diary.NaviBindingSource.Count)
              End Sub)
    End Sub

    ' Job 17: Cubes > Enter Cube Crushing Results: the strength from the load, the cube leaves the diary and its
    ' batch is ready to approve and print.
    <Fact>
    Public Sub EnteringTheLoadGivesTheStrengthAndTheCubeLeavesTheDiary()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddBatchWithCube(Today)
                  ' Stored as receiving stores it.
                  Exec("UPDATE CubeBatches SET [Printed?]=True")
                  Dim frm = OpenChild(Of frmCubeDiary)(MyProject.Forms.MDImain.mnuCubeEnterResults)
                  Assert.Equal(1, frm.dgvCubes.RowCount - If(frm.dgvCubes.AllowUserToAddRows, 1, 0))
                  frm.dgvCubes.Rows(0).Cells("Mass").Value = 8.1
                  frm.dgvCubes.Rows(0).Cells("Load").Value = 675
                  frm.cmdSave.PerformClick()
                  ' 675 kN on 150 x 150 mm is 30 MPa.
                  Assert.Equal(30, Labbie.LookupValue("SELECT Strength FROM Cubes WHERE CubeIX='C-1'"))
                  Assert.Equal("Administrator", Labbie.LookupString("SELECT LabTester FROM Cubes WHERE CubeIX='C-1'"))
                  Assert.Equal(0, frm.dgvCubes.RowCount - If(frm.dgvCubes.AllowUserToAddRows, 1, 0))
                  ' The batch is ready for approval and printing.
                  Assert.False(CBool(Labbie.LookupValue("SELECT [Printed?] FROM CubeBatches WHERE BatchID=1")))
              End Sub)
    End Sub

    ' Job 18: Cubes > Approve Cube Results (Owner only) and View Rejected Batches.
    <Fact>
    Public Sub OnlyTheOwnerApprovesAndARejectedBatchShowsWithItsReason()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Assert.False(MyProject.Forms.MDImain.mnuCubeApprove.Enabled)
                  gUsrLvl = 3
                  MyProject.Forms.MDImain.EnableMenus(True)
                  MyProject.Forms.MDImain.mnuCubeApprove.PerformClick()
                  Assert.True(Shown("There are currently no results to approve"))
                  AddBatchWithCube(Today)
                  Exec("UPDATE CubeBatches SET [Rejected?]=?, WhyRejected=? WHERE BatchID=?", True, "Load too low", 1)
                  Dim frm = OpenChild(Of frmCubeDiary)(MyProject.Forms.MDImain.mnuCubeViewRejected)
                  Assert.Equal("Load too low", frm.dgvCubes.Rows(0).Cells("WhyRejected").Value)
                  frm.dgvCubes.Rows(0).Cells("Load").Value = 675
                  frm.cmdSave.PerformClick()
                  Assert.Equal(0, Labbie.LookupInt("SELECT Count(*) FROM CubeBatches WHERE [Rejected?]=True"))
                  ' The batch, now ready, approved with a click on the toolbar's Approved? (the start,
                  ' MDImain_Shown, which the tests skip, puts it on the tool strip); it leaves the list.
                  Dim Main = MyProject.Forms.MDImain
                  If Main.chkApproved.Parent Is Nothing Then Main.ToolStrip.Items.Insert(10, New ToolStripControlHost(Main.chkApproved))
                  Dim Approve = OpenChild(Of frmReports)(Main.mnuCubeApprove)
                  Application.DoEvents()
                  GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main.chkApproved, {EventArgs.Empty})
                  Approve.Close()
                  Assert.True(CBool(Labbie.LookupValue("SELECT [Approved?] FROM CubeBatches WHERE BatchID=1")), String.Join(" | ", Messages))
                  Main.mnuCubeApprove.PerformClick()
                  Assert.Equal(2, Messages.Where(Function(m) m.Contains("no results to approve")).Count())
              End Sub)
    End Sub

    ' Job 18: after a report is opened beside Approve Cube Results, the approval window, active
    ' again, approves its own batch with the toolbar's Approved?, and the approval is saved when
    ' the windows are closed while the report is the active window.
    <Fact>
    Public Sub TheApprovalWindowActiveAgainApprovesItsBatchAndSavesItAtTheClose()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  gUsrLvl = 3
                  MyProject.Forms.MDImain.EnableMenus(True)
                  AddBatchWithCube(Today)
                  Dim Main = MyProject.Forms.MDImain
                  If Main.chkApproved.Parent Is Nothing Then Main.ToolStrip.Items.Insert(10, New ToolStripControlHost(Main.chkApproved))
                  Dim Approve = OpenChild(Of frmReports)(Main.mnuCubeApprove)
                  Application.DoEvents()
                  Dim Report = Searched(Of frmReports)(Main.mnuReportCubeResNoLttrHead, "1")
                  Application.DoEvents()
                  Approve.Activate()
                  Application.DoEvents()
                  GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main.chkApproved, {EventArgs.Empty})
                  Assert.Equal(gUserID, CInt(Labbie.LookupValue("SELECT ApprovingID FROM CubeBatches WHERE BatchID=1")))
                  Report.Activate()
                  Application.DoEvents()
                  Main.mnuWindCloseAll.PerformClick()
                  Application.DoEvents()
                  Assert.True(Approve.IsDisposed)
                  Assert.True(CBool(Labbie.LookupValue("SELECT [Approved?] FROM CubeBatches WHERE BatchID=1")), String.Join(" | ", Messages))
              End Sub)
    End Sub

    ''' <summary>
    ''' Does the work on the next modal window that Which picks, once it is up (a search, an input box),
    ''' as the user would; a failure closes the window and is kept in DialogFailure.
    ''' </summary>
    Private Shared Sub OnDialog(ByVal Which As Func(Of Form, Boolean), ByVal Work As Action(Of Form))
        Dim T As New Timer With {.Interval = 100}
        DialogFailure = Nothing
        AddHandler T.Tick, Sub()
                               Dim F = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Visible AndAlso x.Modal AndAlso Which(x))
                               If F Is Nothing Then Exit Sub
                               T.Dispose()
                               Try
                                   Work(F)
                               Catch ex As Exception
                                   DialogFailure = ex
                                   F.DialogResult = DialogResult.Cancel
                               End Try
                           End Sub
        T.Start()
    End Sub
    Private Shared DialogFailure As Exception

    ''' <summary>Clicks the menu item, answers its frmSearch with the batch IDs and the button, and returns the child shown.</summary>
    Private Shared Function Searched(Of T As Form)(ByVal Menu As ToolStripMenuItem, ByVal BatchIDs As String, Optional ByVal Fill As Action(Of frmSearch) = Nothing, Optional ByVal ButtonName As String = "cmdOK") As T
        OnDialog(Function(f) TypeOf f Is frmSearch, Sub(f)
                                                        Dim S = CType(f, frmSearch)
                                                        S.cmdReset.PerformClick()
                                                        S.txtBatchID.Text = BatchIDs
                                                        If Fill IsNot Nothing Then Fill(S)
                                                        CType(S.Controls.Find(ButtonName, True)(0), Button).PerformClick()
                                                    End Sub)
        ShowMain()
        Menu.PerformClick()
        If DialogFailure IsNot Nothing Then Throw DialogFailure
        Assert.True(MyProject.Forms.MDImain.MdiChildren.OfType(Of T)().Any(), String.Join(" | ", Messages))
        Return MyProject.Forms.MDImain.MdiChildren.OfType(Of T)().Last()
    End Function

    Private Shared Function Column(ByVal Rows As DataView, ByVal Name As String) As String
        Return String.Join(",", Rows.Cast(Of DataRowView)().Select(Function(r) Convert.ToString(r(Name))))
    End Function

    ''' <summary>A second batch (2, of the same project) with one cube C-2, cast on the day.</summary>
    Private Shared Sub AddSecondBatch(ByVal Cast As Date)
        Exec("INSERT INTO CubeBatches (BatchID, ClientIX, ProjectNo, RefOur, DateGotCubes, DateCast, ReqdMPa) VALUES (?,?,?,?,?,?,?)", _
             2, "TST", 1, "B2", Cast, Cast, 25)
        Exec("INSERT INTO Cubes (CubeIX, BatchID, ClientRef, DateCast, Days, DateDue, [Size]) VALUES (?,?,?,?,?,?,?)", _
             "C-2", 2, "Column B", Cast, 28, Cast.AddDays(28), 150)
    End Sub

    ' Job 15: Cubes > Search Received Cubes / Cube Register list the batch or cube searched for;
    ' the register saves an edit and a failure pattern.
    <Fact>
    Public Sub TheSearchedBatchIsListedAndTheRegisterSavesItsEdits()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddBatchWithCube(Today)
                  AddSecondBatch(Today.AddDays(-3))
                  Dim Main = MyProject.Forms.MDImain
                  Dim Receive = Searched(Of frmCubeReceive)(Main.mnuCubeSearchCubes, "2")
                  Assert.Equal(1, Receive.CubeBatchesBindingSource.Count)
                  Assert.Equal(2, CInt(Receive.CubeBatchesBindingSource.Current("BatchID")))
                  Receive.Close()
                  Dim Reg = Searched(Of frmCubeReg)(Main.mnuCubeRegister, "", Sub(S) S.txtCubeIXs.Text = "C-2")
                  Assert.Equal(1, Reg.CubesBindingSource.Count)
                  Reg.dgvGrid.CurrentCell = Reg.dgvGrid.Rows(0).Cells("Load")
                  Reg.dgvGrid.CurrentRow.Cells("Load").Value = 560
                  ' A click on the pattern's button, as the tool strip reports it (Mono's PerformClick does not).
                  GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Reg.toolsTFail, {New ToolStripItemClickedEventArgs(Reg.mnuTFail5)})
                  Reg.CubesBindingNavigatorSaveItem.PerformClick()
                  Assert.Equal(560, CInt(Labbie.LookupValue("SELECT Load FROM Cubes WHERE CubeIX='C-2'")))
                  Assert.Equal(-2, CInt(Labbie.LookupValue("SELECT FailPattn FROM Cubes WHERE CubeIX='C-2'")))
                  Reg.Close()
                  Assert.Equal("C-2", Column(Searched(Of frmCubeReg)(Main.mnuCubeRegister, "2", Sub(S) S.cboClient.SelectedValue = "TST").CubesBindingSource.List, "CubeIX"))
              End Sub)
    End Sub

    ' Job 15: Cubes > Cube Batches lists the batch searched for, with its cubes.
    <Fact>
    Public Sub CubeBatchesListsTheSearchedBatch()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddBatchWithCube(Today)
                  AddSecondBatch(Today.AddDays(-3))
                  Dim Form = Searched(Of frmCubesBatches)(MyProject.Forms.MDImain.mnuCubeCubeBatches, "2")
                  Dim Master = CType(Form.Controls.Find("masterGrid", True)(0), DataGridView)
                  Dim Details = CType(Form.Controls.Find("detailsGrid", True)(0), DataGridView)
                  Assert.Equal(1, Master.Rows.Count)
                  Assert.Equal(2, CInt(Master.Rows(0).Cells("BatchID").Value))
                  Assert.Equal("C-2", CStr(Details.Rows(0).Cells("CubeIX").Value))
                  Form.Close()
              End Sub)
    End Sub

    ' Job 19: Cube Reports > Report to Client shows the strength report of the batch searched for;
    ' Cubes > Preview and Print Results marks the approved batch to e-mail as e-mailed.
    <Fact>
    Public Sub TheStrengthReportShowsTheBatchAndTheBatchIsMarkedEmailed()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddBatchWithCube(Today)
                  AddSecondBatch(Today)
                  Exec("UPDATE CubeBatches SET [Approved?]=?, [Printed?]=?, [ResultByEmail?]=?, [EMailed?]=? WHERE BatchID=?", True, False, True, False, 1)
                  Dim Main = MyProject.Forms.MDImain
                  Dim Report = Searched(Of frmReports)(Main.mnuReportCubeResNoLttrHead, "1")
                  Assert.Equal("C-1", Column(ViewerRows(Report), "CubeIX"))
                  Report.Close()
                  Searched(Of frmReports)(Main.mnuCubeViewPrint, "1,2", Sub(S)
                                                                          S.chkCreateEmails.Checked = True
                                                                          S.chkFaxResults.Checked = False
                                                                          S.chkPrintPosting.Checked = False
                                                                          S.chkResultsCollection.Checked = False
                                                                          S.chkPrintFileCopy.Checked = False
                                                                      End Sub, "cmdPrintedMark")
                  Assert.True(Shown("mark these 1 reports as e-mailed"), String.Join(" | ", Messages))
                  Assert.Equal("1", Labbie.ListValues("SELECT BatchID FROM CubeBatches WHERE [EMailed?]=True"))
              End Sub)
    End Sub

    ' Job 19: Preview and Print Results with e-mail and fax both ticked marks the batch to e-mail as
    ' e-mailed and the batch to fax as faxed.
    <Fact>
    Public Sub TheBatchToEmailAndTheBatchToFaxAreMarkedEach()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddBatchWithCube(Today)
                  AddSecondBatch(Today)
                  Exec("UPDATE CubeBatches SET [Approved?]=?, [ResultByEmail?]=? WHERE BatchID=?", True, True, 1)
                  Exec("UPDATE CubeBatches SET [Approved?]=?, [ResultByFax?]=? WHERE BatchID=?", True, True, 2)
                  Searched(Of frmReports)(MyProject.Forms.MDImain.mnuCubeViewPrint, "1,2", Sub(S)
                                                                                             S.chkCreateEmails.Checked = True
                                                                                             S.chkFaxResults.Checked = True
                                                                                             S.chkPrintPosting.Checked = False
                                                                                             S.chkResultsCollection.Checked = False
                                                                                             S.chkPrintFileCopy.Checked = False
                                                                                         End Sub, "cmdPrintedMark")
                  Assert.True(Shown("mark these 1 reports as faxed"), String.Join(" | ", Messages))
                  Assert.Equal("1", Labbie.ListValues("SELECT BatchID FROM CubeBatches WHERE [EMailed?]=True"))
                  Assert.Equal("2", Labbie.ListValues("SELECT BatchID FROM CubeBatches WHERE [Faxed?]=True"))
              End Sub)
    End Sub

    ' Job 20: Cube Reports > Cube Progress, Statistics by Month and Cube Variation Graphs show the rows of their period.
    <Fact>
    Public Sub TheCubeReportsShowTheRowsOfTheirPeriod()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddBatchWithCube(Today)
                  AddSecondBatch(Today.AddMonths(-2))
                  Dim Main = MyProject.Forms.MDImain
                  Dim LastWeek As Action(Of frmSearch) = Sub(S)
                                                              S.chkDatesAll.Checked = False
                                                              S.cboWhichDate.Text = "Date Cast"
                                                              S.dtpDateFrom.Value = Today.AddDays(-10)
                                                              S.dtpDateTo.Value = Today
                                                          End Sub
                  Assert.Equal("C-1", Column(ViewerRows(Searched(Of frmReports)(Main.mnuReportCubeProgress, "", LastWeek)), "CubeIX"))
                  Main.mnuReportCubeSummary.PerformClick()
                  Dim Stats = ViewerRows(MyProject.Forms.frmReports.AnyReport)
                  Stats.Sort = "Yr, Mth"
                  Assert.Equal(Today.AddMonths(-2).Month & "," & Today.AddDays(-7).Month, Column(Stats, "Mth"))
                  Assert.Equal("C-1", Column(ViewerRows(Searched(Of frmReports)(Main.mnuReportCubeVarWithDetail, "", LastWeek)), "CubeIX"))
              End Sub)
    End Sub

    ' Job 21: Cubes > Cube Receiving form, with the data of the batch searched for, or blank.
    <Fact>
    Public Sub TheReceivingFormShowsTheBatchOrIsBlank()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddBatchWithCube(Today)
                  AddSecondBatch(Today)
                  Dim Main = MyProject.Forms.MDImain
                  Dim Rows = ViewerRows(Searched(Of frmReports)(Main.mnuCubeReceiveData, "2"))
                  Assert.Equal("2", Column(Rows, "BatchID"))
                  Assert.Equal("Test Client", Column(Rows, "Client"))
                  Assert.Equal(0, ViewerRows(OpenChild(Of frmReports)(Main.mnuCubeReceiveBlank)).Count)
              End Sub)
    End Sub

    ' Job 21: the Cube Receiving form of a client with two projects shows each cube once, with
    ' the batch's own project.
    <Fact>
    Public Sub TheReceivingFormOfAClientWithTwoProjectsShowsEachCubeOnce()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddBatchWithCube(Today)
                  Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?], ProjectRef, ContactName) VALUES (?,?,?,?,?,?)", "TST", 2, "Other Road", True, "TST-02", "Other Site")
                  Exec("UPDATE Projects SET ContactName=? WHERE ClientIX=? AND ProjectNo=?", "Road Site", "TST", 1)
                  Dim Rows = ViewerRows(Searched(Of frmReports)(MyProject.Forms.MDImain.mnuCubeReceiveData, "1"))
                  Assert.Equal("1", Column(Rows, "BatchID"))
                  Assert.Equal("Road Site", Column(Rows, "ContactName"))
              End Sub)
    End Sub

    ' Job 22: Cube Reports > Cube List puts the year's cube numbers on the clipboard, a blank row per gap,
    ' with their count and a warning of the orphans.
    <Fact>
    Public Sub TheCubeListShowsGapsAndOrphans()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddClientProject()
                  Exec("INSERT INTO CubeBatches (BatchID, ClientIX, ProjectNo, RefOur) VALUES (?,?,?,?)", 1, "TST", 1, "B1")
                  For Each Cube In {"24/00001", "24/00003", "23/00002"}
                      Exec("INSERT INTO Cubes (CubeIX, BatchID) VALUES (?,?)", Cube, 1)
                  Next
                  ' An orphan, as an older file without the relation's check may hold.
                  Using Cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Labbie.modDatabase.DBPathFile.Replace("\", "/")), Cmd = Cn.CreateCommand()
                      Cn.Open()
                      Cmd.CommandText = "INSERT INTO Cubes (CubeIX, BatchID) VALUES ('24/00004', 9)"
                      Cmd.ExecuteNonQuery()
                  End Using
                  ' The year prefix is asked for in an input box.
                  OnDialog(Function(f) f.Controls.OfType(Of TextBox)().Any(), Sub(f)
                                                                                f.Controls.OfType(Of TextBox)().First().Text = "24"
                                                                                f.AcceptButton.PerformClick()
                                                                            End Sub)
                  MyProject.Forms.MDImain.mnuReportCubeList.PerformClick()
                  If DialogFailure IsNot Nothing Then Throw DialogFailure
                  Assert.True(Shown("3 Cube numbers placed on Clipboard"), String.Join(" | ", Messages))
                  Assert.True(Shown("WARNING: 1 cubes are orphaned"))
                  Dim Lines = System.Windows.Forms.Clipboard.GetText().Split(ControlChars.Lf)
                  Assert.Equal({"24/00001", "", "24/00003", "24/00004", "COUNT:"}, Lines.Skip(1).Select(Function(l) l.Split(ControlChars.Tab)(0)).ToArray())
              End Sub)
    End Sub

    ' Job 23: Cubes > Verification of Scale / Press save a check; Cube Reports > Verification of Scale / Press Report list them.
    <Fact>
    Public Sub AScaleAndAPressCheckAreSavedAndReported()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Dim Main = MyProject.Forms.MDImain
                  Dim Scale = OpenChild(Of frmCheckScale)(Main.mnuCubeVerificationScale)
                  Scale.BindingNavigatorAddNewItem.PerformClick()
                  Dim Row = Scale.dgvCheckScale.Rows(Scale.dgvCheckScale.RowCount - 1)
                  Scale.dgvCheckScale.CurrentCell = Row.Cells(2)
                  Row.Cells(2).Value = "S-100"
                  Row.Cells(5).Value = 5001
                  Scale.ScaleChecksBindingNavigatorSaveItem.PerformClick()
                  Assert.Equal(5001, CInt(Labbie.LookupValue("SELECT WeightA FROM ScaleChecks WHERE SerialNo='S-100'")))
                  Scale.Close()
                  Dim Press = OpenChild(Of frmCheckPress)(Main.mnuCubeVerificationPress)
                  Press.BindingNavigatorAddNewItem.PerformClick()
                  Press.txt1.Text = "101"
                  Leave(Press.txt1)
                  Press.CubePressChecksBindingNavigatorSaveItem.PerformClick()
                  Assert.Equal(101, CInt(Labbie.LookupValue("SELECT Press_100 FROM CubePressChecks")))
                  Press.Close()
                  Assert.Equal("S-100", Column(ViewerRows(OpenChild(Of frmReports)(Main.mnuReportScale)), "SerialNo"))
                  Assert.Equal("101", Column(ViewerRows(OpenChild(Of frmReports)(Main.mnuReportPress)), "Press_100"))
                  Assert.False(Shown("failed"), String.Join(" | ", Messages))
              End Sub)
    End Sub

    ' Job 24: Cubes > Curing Bath Temperature and Chamber Humidity save two readings each, each added with the navigator.
    <Fact>
    Public Sub TwoBathAndTwoHumidityReadingsAreSaved()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Dim Bath = OpenChild(Of frmCheckBTemp)(MyProject.Forms.MDImain.mnuCubeCuringBath)
                  Dim Humidity = OpenChild(Of frmCheckHumidity)(MyProject.Forms.MDImain.mnuCubeCuringChamber)
                  For Each Reading In {"1 23.5 97", "2 26 93"}
                      Dim R = Split(Reading)
                      Bath.BindingNavigatorAddNewItem.PerformClick()
                      Bath.BathTextBox.Text = R(0)
                      Bath.TempTextBox.Text = R(1)
                      Leave(Bath.BathTextBox, Bath.TempTextBox)
                      Humidity.BindingNavigatorAddNewItem.PerformClick()
                      Humidity.ChamberTextBox.Text = R(0)
                      Humidity.HumidityTextBox.Text = R(2)
                      Leave(Humidity.ChamberTextBox, Humidity.HumidityTextBox)
                  Next
                  Bath.BindingNavigatorSaveItem.PerformClick()
                  Humidity.CubeHumidityBindingNavigatorSaveItem.PerformClick()
                  Assert.False(Shown("failed"), String.Join(" | ", Messages))
                  Assert.Equal("23.5,26", Labbie.ListValues("SELECT [Temp] FROM CubeBathTemps ORDER BY Bath"))
                  Assert.Equal("97,93", Labbie.ListValues("SELECT Humidity FROM CubeHumidity ORDER BY Chamber"))
              End Sub)
    End Sub


    ' Job 14: the batch keeps the project and Our Ref that the form fills in, and the cubes typed into
    ' the grid (after Enter Cube Data) keep their Client Ref and sides, shown again when searched for.
    <Fact>
    Public Sub TheCubesTypedAndTheRefAndProjectFilledInAreSaved()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddClientProject()
                  Dim Main = MyProject.Forms.MDImain
                  Dim frm = OpenChild(Of frmCubeReceive)(Main.mnuCubeReceive)
                  frm.cboClient.SelectedIndex = frm.cboClient.FindStringExact("Test Client")
                  frm.txtReqdMPa.Text = "25"
                  Leave(frm.cboClient, frm.txtReqdMPa)
                  Assert.Same(frm.cmdEnterCubes, frm.GetChildAtPoint(frm.cmdEnterCubes.Location + New Drawing.Size(5, 5)))
                  frm.cmdEnterCubes.PerformClick()
                  TypeCell(frm.dgvCubes, 0, "ClientRef", "A1")
                  TypeCell(frm.dgvCubes, 0, "Size", "150")
                  TypeCell(frm.dgvCubes, 0, "Size2", "150")
                  TypeCell(frm.dgvCubes, 1, "ClientRef", "A2")
                  TypeCell(frm.dgvCubes, 1, "Size", "100")
                  frm.BindNavSaveItem.PerformClick()
                  Assert.Equal(3, frm.dgvCubes.RowCount)
                  Assert.Equal("A1,A2", Labbie.ListValues("SELECT ClientRef FROM Cubes ORDER BY CubeIX"))
                  Assert.Equal(250, CInt(Labbie.LookupValue("SELECT Sum([Size]) FROM Cubes")))
                  Assert.Equal("9223/TST-01/001/" & Format(Today, "yy") & " 1", Labbie.LookupString("SELECT RefOur & ' ' & ProjectNo FROM CubeBatches"))
                  frm.Close()
                  Assert.Equal("A2", CStr(Searched(Of frmCubeReceive)(Main.mnuCubeSearchCubes, "1").dgvCubes.Rows(1).Cells("ClientRef").Value))
              End Sub)
    End Sub

    ' Job 23: Cubes > Verification of Press: a second, new check clicked into is blank, and the first
    ' check's reading out of tolerance no longer flagged.
    <Fact>
    Public Sub ABlankNewPressCheckIsNotFlagged()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Dim Press = OpenChild(Of frmCheckPress)(MyProject.Forms.MDImain.mnuCubeVerificationPress)
                  Dim Grid = Press.dgvDataGrid
                  Press.BindingNavigatorAddNewItem.PerformClick()
                  TypeCell(Grid, 0, "DataGridViewTextBoxColumn4", "50")
                  Press.BindingNavigatorAddNewItem.PerformClick()
                  Grid.CurrentCell = Grid.Rows(1).Cells(3)
                  Assert.False(Press.PBox1.Visible)
              End Sub)
    End Sub

    ' Job 19, twice: two Report to Client windows (batch 1, then batch 2) each have their own number,
    ' so closing the first and then the second shows no error and leaves no in-use mark.
    <Fact>
    Public Sub TwoStrengthReportsCloseWithoutErrorAndLeaveNoInUseMark()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddBatchWithCube(Today)
                  AddSecondBatch(Today)
                  Dim Main = MyProject.Forms.MDImain
                  ' (a report window left open by an earlier test keeps its mark: these windows take the next numbers)
                  Dim Marks = Function() String.Join(",", From n In {"", "2", "3"} Select GetSetting("Labbie", "CubeStrengthReportsNoLetterHead" & n, "InUse", ""))
                  Dim Before = Marks()
                  Dim First = Searched(Of frmReports)(Main.mnuReportCubeResNoLttrHead, "1")
                  Dim Second = Searched(Of frmReports)(Main.mnuReportCubeResNoLttrHead, "2")
                  Assert.NotSame(First, Second)
                  First.Close()
                  Second.Close()
                  Assert.False(Shown("form_Closed"), String.Join(" | ", Messages))
                  Assert.Equal(Before, Marks())
              End Sub)
    End Sub

    ' Job 14: closing Receive Cubes with a batch unsaved and answering Cancel keeps the form and its
    ' batch.
    <Fact>
    Public Sub CancellingTheCloseKeepsTheReceivingFormAndItsBatch()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddClientProject()
                  Dim frm = OpenChild(Of frmCubeReceive)(MyProject.Forms.MDImain.mnuCubeReceive)
                  frm.cboClient.SelectedIndex = frm.cboClient.FindStringExact("Test Client")
                  frm.txtReqdMPa.Text = "25"
                  Leave(frm.cboClient, frm.txtReqdMPa)
                  Answers.Enqueue(DialogResult.Cancel)
                  frm.Close()
                  Application.DoEvents()
                  Assert.True(Shown("Save Data Now?"), String.Join(" | ", Messages))
                  Assert.False(frm.IsDisposed)
                  Assert.Equal("25", frm.txtReqdMPa.Text)
                  Answers.Enqueue(DialogResult.No)
                  frm.Close()
              End Sub)
    End Sub

    ' Job 14: a project without a reference is offered the client's first one when its cubes are
    ' received (the project format CCC-## with the client's code once).
    <Fact>
    Public Sub AProjectWithoutAReferenceIsOfferedItsClientsFirstOne()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,?)", "TST001", "Test Client", True)
                  Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?]) VALUES (?,?,?,?)", "TST001", 1, "Test Road", True)
                  Dim frm As frmCubeReceive = Nothing
                  ' The offer in the input box is accepted as it is.
                  Answering(Sub(f) If f.GetType() Is GetType(Form) AndAlso f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.OK,
                            Sub()
                                frm = OpenChild(Of frmCubeReceive)(MyProject.Forms.MDImain.mnuCubeReceive)
                                frm.cboClient.SelectedIndex = frm.cboClient.FindStringExact("Test Client")
                                Application.DoEvents()
                            End Sub)
                  Assert.Equal("TST001-01", Labbie.LookupString("SELECT ProjectRef FROM Projects WHERE ClientIX='TST001'"))
                  Assert.Equal("9223/TST001-01/001/" & Format(Today, "yy"), frm.txtOurRef.Text)
              End Sub)
    End Sub

End Class
