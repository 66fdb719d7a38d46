Imports System.Windows.Forms
Imports Labbie.My

''' <summary>Issue 11, jobs 25-26, and issue 12 job 39's Search Sample Register: frmSampleRegister.</summary>
Public Class Issue11RegisterTests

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
        If main.Visible Then Exit Sub
        GetType(Form).GetField("shown_raised", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(main, True)
        main.Show()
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

    ''' <summary>Runs frmSearch as ShowChildFormSearch does, for the job IDs, and ends it with OK.</summary>
    Private Shared Sub Search(ByVal title As String, ByVal searchType As String, ByVal reportType As String, ByVal jobIDs As String)
        gSearch = title
        gSearchType = searchType
        gReportType = reportType
        Dim frm = MyProject.Forms.frmSearch
        frm.Show()
        frm.txtBatchID.Text = jobIDs
        frm.cmdOK.PerformClick()
        Assert.Equal(DialogResult.OK, frm.DialogResult)
        frm.Close()
    End Sub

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

    ' ---- Job 26: Print sample labels (Tools > View Sample Labels) ----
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

    ' ---- Issue 12 job 39: Soil Tests > Search Sample Register (moved here from Issue12Tests) ----
    <Fact>
    Public Sub SearchingTheSampleRegisterShowsTheChosenJob()
        RunUi(Sub()
                  Start()
                  RegisterJob(2, "S001")
                  Dim job = RegisterJob(2, "S002", "S003")
                  ' as mnuTestsSearch_Click
                  Dim frm As New frmSampleRegister
                  Search("Search - Soil Sample Register", "JobSamples", "ViewSample 0:2", CStr(job))
                  ShowChildForm(MyProject.Forms.MDImain, frm)
                  Application.DoEvents()
                  Assert.Equal(CStr(job), frm.txtJobID.Text)
                  Assert.Equal({"S002", "S003"}, frm.dgvSamples.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("SampleIX").Value)).ToArray())
                  frm.Close()
              End Sub)
    End Sub
End Class
