Imports System.Windows.Forms
Imports Labbie.My

''' <summary>The sample register (frmSampleRegister): registering, numbering, labels and its search.</summary>
Public Class SampleRegisterTests

    ''' <summary>
    ''' A new database, logged in, and the main window shown as the start shows it, without its Shown
    ''' start path again: its MDI children only load inside a shown main window.
    ''' </summary>
    Private Shared Sub Start()
        Dim main = MyProject.Forms.MDImain
        For Each f In main.MdiChildren
            f.Close()
        Next
        NewDatabase()
        LogIn()
        ' as MDImain_Shown does after the log-in: the Register menus take their reference names
        main.CustomiseMenus()
        ShowMain()
    End Sub

    ''' <summary>Runs the SQL, its ? markers taking Args in order, through the program's own query helper.</summary>
    Private Shared Function Query(ByVal SQL As String, ByVal ParamArray Args() As Object) As List(Of Object)
        Return Labbie.QueryColumn(SQL, Args)
    End Function

    ''' <summary>Client ABC (Acme) with project 1 "Main Road" (reference ABC-01) priced for the tests PrIXs.</summary>
    Private Shared Sub ClientWithProject(ByVal ParamArray PrIXs() As String)
        Query("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,1)", "ABC", "Acme")
        Query("INSERT INTO Projects (ClientIX, ProjectNo, Project, ProjectRef, [Active?]) VALUES (?,?,?,?,1)", "ABC", 1, "Main Road", "ABC-01")
        For Each p In PrIXs
            Query("INSERT INTO Prices (PrIX, TestCode, Description, Rate, Unit) VALUES (?,?,?,?,?)", p, p, "Test " & p, 100, "ea")
            Query("INSERT INTO ProjectPrices (ClientIX, ProjectNo, PrIX, Rate, BillFor) VALUES (?,?,?,?,?)", "ABC", 1, p, 100, "Atterberg")
        Next
    End Sub

    ''' <summary>Registers a job of the type (2 soil) with its samples and their test as the register writes them; gives the JobID.</summary>
    Private Shared Function RegisterJob(ByVal jobType As Integer, ByVal ParamArray samples() As String) As Long
        Query("INSERT OR IGNORE INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,1)", "ABC", "Acme")
        Query("INSERT OR IGNORE INTO Projects (ClientIX, ProjectNo, Project, ProjectRef, [Active?]) VALUES (?,?,?,?,1)", "ABC", 1, "Main Road", "ABC-01")
        Query("INSERT INTO Jobs (ClientIX, ProjectNo, JobType, JobNo, RefOur, JobDate, DateOnSite, DateGotSamples, RefID) VALUES (?,?,?,?,?,?,?,?,?)",
              "ABC", 1, jobType, 1, "J" & samples(0), Today, Today, Today, 2)
        Dim jobID = CLng(Labbie.LookupInt("SELECT Max(JobID) FROM Jobs"))
        For Each s In samples
            Query("INSERT INTO Samples (SampleIX, JobID, ClientRef, Description, DateMade, [OK2Test?]) VALUES (?,?,?,?,?,1)", s, jobID, "CR-" & s, "Sample " & s, Today)
            Query("INSERT INTO SampleTests (SampleIX, PrIX) VALUES (?,?)", s, "AT1")
        Next
        Return jobID
    End Function

    ''' <summary>Types the text into the cell of the grid's row as a user does (enter the cell, edit, leave).</summary>
    Private Shared Sub TypeCell(ByVal dgv As DataGridView, ByVal row As Integer, ByVal column As String, ByVal text As String)
        dgv.Focus()
        dgv.CurrentCell = dgv.Rows(row).Cells(column)
        dgv.BeginEdit(True)
        dgv.EditingControl.Text = text
        dgv.EndEdit()
        Application.DoEvents()
    End Sub

    ''' <summary>The register for a new job of client ABC's project 1, from the Register menu item.</summary>
    Private Shared Function NewJob(ByVal menu As ToolStripMenuItem) As frmSampleRegister
        menu.PerformClick()
        Dim frm = MyProject.Forms.MDImain.MdiChildren.OfType(Of frmSampleRegister)().Last()
        frm.cboClient.SelectedValue = "ABC"
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>The job's saved samples with their tests, as "SampleIX|ClientRef|PrIX".</summary>
    Private Shared Function Saved(ByVal frm As frmSampleRegister) As String()
        Return Query("SELECT s.SampleIX || '|' || ClientRef || '|' || PrIX FROM Samples s JOIN SampleTests t ON t.SampleIX=s.SampleIX WHERE s.JobID=? ORDER BY s.SampleIX", CLng(frm.txtJobID.Text)).Select(Function(o) CStr(o)).ToArray()
    End Function

    Private Shared Function Tests(ByVal frm As frmSampleRegister) As List(Of String)
        Return frm.CheckBoxListTests.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r(0))).ToList()
    End Function

    ' ---- Job 25: Soil Tests > Register <reference name> ----
    <Fact>
    Public Sub RegisteringASoilJobGivesTheReferenceNumberAndTheProjectsTests()
        RunUi(Sub()
                  Start()
                  ClientWithProject("AT1", "SV1")
                  Dim main = MyProject.Forms.MDImain
                  main.mnuTestsReg1.PerformClick()
                  Dim frm = main.MdiChildren.OfType(Of frmSampleRegister)().Last()
                  frm.cboClient.SelectedValue = "ABC"
                  Application.DoEvents()
                  ' the cost centre's format 9223/PPP/###/YY: the project's reference, the first number, the year
                  Assert.Equal("9223/ABC-01/001/" & Format(Today, "yy"), frm.txtOurRef.Text)
                  Assert.Equal({"AT1", "SV1"}, Tests(frm))
                  frm.WeatherTextBox.Modified = True
                  frm.BindNavSaveItem.PerformClick()
                  Assert.True(Shown("Update successful"), String.Join(" | ", Messages))
                  Assert.Equal("ABC|1|2|9223/ABC-01/001/" & Format(Today, "yy"), CStr(Query("SELECT ClientIX || '|' || ProjectNo || '|' || RefID || '|' || RefOur FROM Jobs").Single()))
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub AnOldSplitOffDatabaseRefusesNewJobsAndSamples()
        RunUi(Sub()
                  Start()
                  ' as OpenAndCheckBackend leaves it for a database whose Setup names a newer one
                  gDBLocked = True
                  Try
                      MyProject.Forms.MDImain.mnuTestsReg1.PerformClick()
                      Dim frm = MyProject.Forms.MDImain.MdiChildren.OfType(Of frmSampleRegister)().Last()
                      Assert.False(frm.BindNavNewItem.Enabled)
                      Assert.False(frm.dgvSamples.AllowUserToAddRows)
                      frm.Close()
                  Finally
                      gDBLocked = False
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub ASoilSampleTakesTheNextNumberAndIsSavedWithItsTickedTest()
        RunUi(Sub()
                  Start()
                  ClientWithProject("AT1", "SV1")
                  Dim frm = NewJob(MyProject.Forms.MDImain.mnuTestsReg1)
                  TypeCell(frm.dgvSamples, frm.dgvSamples.NewRowIndex, "ClientRef", "Pit 1")
                  ' Soil Tests' format YY/A001 as the code reads it: the year, "/A", a running number
                  Assert.Equal(Format(Today, "yy") & "/A011", CStr(frm.dgvSamples.Rows(0).Cells("SampleIX").Value))
                  frm.CheckBoxListTests.SetItemChecked(1, True)
                  ' the second sample takes the next counter, A02, before the literal "1"
                  TypeCell(frm.dgvSamples, frm.dgvSamples.NewRowIndex, "ClientRef", "Pit 2")
                  Assert.Equal(Format(Today, "yy") & "/A021", CStr(frm.dgvSamples.Rows(1).Cells("SampleIX").Value))
                  frm.CheckBoxListTests.SetItemChecked(0, True)
                  frm.BindNavSaveItem.PerformClick()
                  Assert.True(Shown("Update successful"), String.Join(" | ", Messages))
                  Assert.Equal({Format(Today, "yy") & "/A011|Pit 1|SV1", Format(Today, "yy") & "/A021|Pit 2|AT1"}, Saved(frm))
                  frm.Close()
              End Sub)
    End Sub

    ' A client code of the full six characters (three letters, three numbers): the next job and the
    ' next sample follow the last ones, 9223/ABC001-01/001/YY and YY/B001 (the counter past A99).
    <Fact>
    Public Sub TheNextJobAndSampleFollowTheLastNumbers()
        RunUi(Sub()
                  Start()
                  Dim yy = Format(Today, "yy")
                  Query("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,1)", "ABC001", "Acme")
                  Query("INSERT INTO Projects (ClientIX, ProjectNo, Project, ProjectRef, [Active?]) VALUES (?,?,?,?,1)", "ABC001", 1, "Main Road", "ABC001-01")
                  Query("INSERT INTO Jobs (ClientIX, ProjectNo, JobType, JobNo, RefOur, JobDate, DateOnSite, DateGotSamples, RefID) VALUES (?,?,?,?,?,?,?,?,?)",
                        "ABC001", 1, 2, 1, "9223/ABC001-01/001/" & yy, Today, Today, Today, 2)
                  Query("INSERT INTO Samples (SampleIX, JobID, ClientRef, DateMade) VALUES (?,?,?,?)", yy & "/B001", Labbie.LookupInt("SELECT Max(JobID) FROM Jobs"), "Pit 0", Today)
                  MyProject.Forms.MDImain.mnuTestsReg1.PerformClick()
                  Dim frm = MyProject.Forms.MDImain.MdiChildren.OfType(Of frmSampleRegister)().Last()
                  frm.cboClient.SelectedValue = "ABC001"
                  Application.DoEvents()
                  Assert.Equal("9223/ABC001-01/002/" & yy, frm.txtOurRef.Text)
                  TypeCell(frm.dgvSamples, frm.dgvSamples.NewRowIndex, "ClientRef", "Pit 1")
                  Assert.Equal(yy & "/B011", CStr(frm.dgvSamples.Rows(0).Cells("SampleIX").Value))
                  Answers.Enqueue(DialogResult.No)
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub TestsCopiedToTheNextSampleAreSavedAndBilledForBoth()
        RunUi(Sub()
                  Start()
                  ClientWithProject()
                  ' Other Tests (YY/00000) are asphalt samples: their list holds the project's Asphalt prices
                  Query("INSERT INTO Prices (PrIX, TestCode, Description, Rate, Unit) VALUES ('AS1','AS1','Binder',100,'ea')")
                  Query("INSERT INTO ProjectPrices (ClientIX, ProjectNo, PrIX, Rate, BillFor) VALUES ('ABC',1,'AS1',50,'Asphalt')")
                  Dim frm = NewJob(MyProject.Forms.MDImain.mnuAsphaltReg1)
                  TypeCell(frm.dgvSamples, frm.dgvSamples.NewRowIndex, "ClientRef", "Core 1")
                  frm.CheckBoxListTests.SetItemChecked(0, True)
                  frm.cmdTestsCopy.PerformClick()
                  TypeCell(frm.dgvSamples, frm.dgvSamples.NewRowIndex, "ClientRef", "Core 2")
                  frm.cmdTestsPaste.PerformClick()
                  frm.tabSamples.SelectedTab = frm.TbBilling
                  Application.DoEvents()
                  frm.cmdBilling.PerformClick()
                  frm.BindNavSaveItem.PerformClick()
                  Assert.True(Shown("Update successful"), String.Join(" | ", Messages))
                  Dim yy = Format(Today, "yy")
                  Assert.Equal({yy & "/00001|Core 1|AS1", yy & "/00002|Core 2|AS1"}, Saved(frm))
                  ' two samples with the test at the project's rate of 50
                  Assert.Equal("AS1|2|50", CStr(Query("SELECT PrIX || '|' || CAST(Qty AS INTEGER) || '|' || Rate FROM InvoiceItems WHERE JobID=?", CLng(frm.txtJobID.Text)).Single()))
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub DuplicatingASampleCopiesItWithTheNextNumberAndItsTests()
        RunUi(Sub()
                  Start()
                  ClientWithProject()
                  Query("INSERT INTO Prices (PrIX, TestCode, Description, Rate, Unit) VALUES ('AS1','AS1','Binder',100,'ea')")
                  Query("INSERT INTO ProjectPrices (ClientIX, ProjectNo, PrIX, Rate, BillFor) VALUES ('ABC',1,'AS1',50,'Asphalt')")
                  Dim frm = NewJob(MyProject.Forms.MDImain.mnuAsphaltReg1)
                  TypeCell(frm.dgvSamples, frm.dgvSamples.NewRowIndex, "ClientRef", "Core 1")
                  frm.CheckBoxListTests.SetItemChecked(0, True)
                  frm.cmdDuplicate.PerformClick()
                  frm.BindNavSaveItem.PerformClick()
                  Dim yy = Format(Today, "yy")
                  Assert.Equal({yy & "/00001|Core 1|AS1", yy & "/00002|Core 1|AS1"}, Saved(frm))
                  frm.Close()
              End Sub)
    End Sub

    ' ---- Job 26: Print sample labels (Tools > View Sample Labels; the Register form's buttons) ----
    <Fact>
    Public Sub TheSampleLabelsHoldTheChosenJobsSamples()
        RunUi(Sub()
                  Start()
                  RegisterJob(2, "S001")
                  Dim job = RegisterJob(2, "S002", "S003")
                  ' as mnuToolsLabelsSoilView_Click
                  MyProject.Forms.frmReports.AnyReport = New frmReports
                  MyProject.Forms.frmReports.AnyReport.Text = "Sample Labels"
                  Search("Search - Labels", "JobSamples", "SoilLabels", CStr(job))
                  ShowChildForm(MyProject.Forms.MDImain, MyProject.Forms.frmReports.AnyReport)
                  Application.DoEvents()
                  Assert.IsType(Of rptSoilLabels2)(MyProject.Forms.frmReports.AnyReport.myCrystalReportViewer.ReportSource)
                  Dim rows = CType(MyProject.Forms.frmReports.AnyReport.myCrystalReportViewer.Controls.OfType(Of DataGridView)().Single().DataSource, DataView)
                  Assert.Equal({"S002", "S003"}, rows.Cast(Of DataRowView)().Select(Function(r) CStr(r("SampleIX"))).Distinct().ToArray())
                  MyProject.Forms.frmReports.AnyReport.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub TheRegistersPrintOneLabelButtonReportsTheCurrentSampleOnly()
        RunUi(Sub()
                  Start()
                  Dim job = RegisterJob(2, "S002", "S003")
                  SaveSetting("Labbie", "Settings", "Label Printer", "No Such Label Printer")
                  Search("Search - Soil Sample Register", "JobSamples", "ViewSample 0:2", CStr(job))
                  Dim frm As New frmSampleRegister
                  ShowChildForm(MyProject.Forms.MDImain, frm)
                  Application.DoEvents()
                  frm.SamplesBindingSource.Position = 1
                  Answering(Typing("2"), Sub() frm.cmdLabelsPrintOne.PerformClick())
                  Application.DoEvents()
                  ' two copies to a printer this machine lacks: the report's own error handling tells of it
                  Assert.True(Shown("Labbie Error in Sub DisplaySoilLabels"), String.Join(" | ", Messages))
                  Dim rpt = MyProject.Forms.frmReports.AnyReport
                  Dim rows = CType(rpt.myCrystalReportViewer.Controls.OfType(Of DataGridView)().Single().DataSource, DataView)
                  Assert.Equal({"S003"}, rows.Cast(Of DataRowView)().Select(Function(r) CStr(r("SampleIX"))).ToArray())
                  rpt.Close()
                  frm.Close()
              End Sub)
    End Sub

    ' ---- Job 39: Soil Tests > Search Sample Register ----
    <Fact>
    Public Sub SearchingTheSampleRegisterShowsTheChosenJob()
        RunUi(Sub()
                  Start()
                  RegisterJob(2, "S001")
                  Dim job = RegisterJob(2, "S002", "S003")
                  ' a job with no date on site, as one made outside the register
                  Query("UPDATE Jobs SET DateOnSite=Null, JobDate=? WHERE JobID=?", Today.AddDays(-3), job)
                  ' as mnuTestsSearch_Click
                  Dim frm As New frmSampleRegister
                  Search("Search - Soil Sample Register", "JobSamples", "ViewSample 0:2", CStr(job))
                  Messages.Clear()
                  ShowChildForm(MyProject.Forms.MDImain, frm)
                  Application.DoEvents()
                  Assert.Empty(Messages)
                  Assert.Equal(CStr(job), frm.txtJobID.Text)
                  Assert.Equal({"S002", "S003"}, frm.dgvSamples.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("SampleIX").Value)).ToArray())
                  ' Date Received
                  Assert.Equal(Today.AddDays(-3), frm.dtpDateGotSamples.Value.Date)
                  frm.Close()
              End Sub)
    End Sub

    ' ---- Asphalt / Other Tests > Search Sample Register ----
    <Theory>
    <InlineData("Search - Asphalt Sample Register", "ViewAsphalt 0:4", 4)>
    <InlineData("Search - Other Sample Register", "ViewOther 0:8", 8)>
    Public Sub SearchingTheAsphaltOrOtherRegisterShowsTheChosenJob(ByVal Title As String, ByVal ReportType As String, ByVal JobType As Integer)
        RunUi(Sub()
                  Start()
                  RegisterJob(2, "S001")
                  Dim job = RegisterJob(JobType, "A001")
                  Query("UPDATE Jobs SET RefID=3 WHERE JobID=?", job)
                  ' as mnuAsphaltSearch_Click and mnuOtherSearch_Click
                  Dim frm As New frmSampleRegister
                  Search(Title, "JobSamples", ReportType, CStr(job))
                  Messages.Clear()
                  ShowChildForm(MyProject.Forms.MDImain, frm)
                  Application.DoEvents()
                  Assert.Empty(Messages)
                  Assert.Equal(CStr(job), frm.txtJobID.Text)
                  Assert.Equal("A001", CStr(frm.dgvSamples.Rows(0).Cells("SampleIX").Value))
                  frm.Close()
              End Sub)
    End Sub
End Class
