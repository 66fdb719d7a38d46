Imports System.Windows.Forms
Imports Labbie.My

''' <summary>The asphalt tests and the result reports.</summary>
Public Class AsphaltAndReportTests

    ''' <summary>
    ''' Registers a job of the type (2 soil, 4 asphalt, 8 other) with its samples and their tests as
    ''' frmSampleRegister writes them, and gives the JobID.
    ''' </summary>
    Private Shared Function RegisterJob(ByVal jobType As Integer, ByVal prIX As String, ByVal ParamArray samples() As String) As Long
        ' Midnight of the day the test runs, as text; the job's four date columns and every
        ' sample's DateMade all get this one value.
        Dim today = Now.ToString("yyyy-MM-dd 00:00:00")
        ' INSERT OR IGNORE, SQLite's form, skips a row that would break a unique key, so where the
        ' client and project are keyed, a second RegisterJob in the same test leaves the first
        ' rows in place instead of failing.
        Exec("INSERT OR IGNORE INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,1)", "ABC001", "Acme")
        Exec("INSERT OR IGNORE INTO Projects (ClientIX, ProjectNo, Project, ProjectRef, [Active?]) VALUES (?,?,?,?,1)", "ABC001", 1, "Main Road", "ABC001-01")
        ' Each job gets JobNo 1, RefID 2 and RefOur "J" plus its first sample, e.g. "JA001" for
        ' A001, so two jobs in one test differ only by JobID and by their samples.
        Exec("INSERT INTO Jobs (ClientIX, ProjectNo, JobType, JobNo, RefOur, JobDate, DateOnSite, DateGotSamples, RefID, Created, CreatedBy) VALUES (?,?,?,?,?,?,?,?,?,?,?)",
             "ABC001", 1, jobType, 1, "J" & samples(0), today, today, today, 2, today, "Administrator")
        ' The new job's key is read back as the largest JobID, which holds while each inserted job
        ' gets a larger JobID than all before it.
        Dim jobID = CLng(Scalar("SELECT max(JobID) FROM Jobs"))
        For Each s In samples
            ' Every sample gets ClientRef "CR-" and the description "Sample " before its index,
            ' and one SampleTests row for prIX, so all samples of the job carry the same single
            ' test.
            Exec("INSERT INTO Samples (SampleIX, JobID, ClientRef, Description, DateMade) VALUES (?,?,?,?,?)", s, jobID, "CR-" & s, "Sample " & s, today)
            Exec("INSERT INTO SampleTests (SampleIX, PrIX) VALUES (?,?)", s, prIX)
        Next
        Return jobID
    End Function

    ''' <summary>
    ''' A new database, logged in, and the main window shown as the start shows it, without its Shown
    ''' start path again: its MDI children only load inside a shown main window.
    ''' </summary>
    Private Shared Sub Start()
        ' MDImain is the default instance from MyProject.Forms, so children left open on it by an
        ' earlier test are closed before the database is replaced.
        Dim main = MyProject.Forms.MDImain
        For Each f In main.MdiChildren
            f.Close()
        Next
        ' The fresh database comes first, then the login and the main window, in the order the
        ' start runs them.
        NewDatabase()
        LogIn()
        ShowMain()
    End Sub

    ''' <summary>The newest MDI child of the type, as the menu opened it.</summary>
    Private Shared Function Child(Of T As Form)() As T
        ' Last() throws when no child of T is open, so a menu click that opened no window fails
        ' the test here rather than later.
        Return MyProject.Forms.MDImain.MdiChildren.OfType(Of T)().Last()
    End Function

    ''' <summary>Picks the sample in a test form's "Go to sample" list.</summary>
    Private Shared Sub GoToSample(ByVal combo As ComboBox, ByVal sampleIX As String)
        ' FindStringExact gives -1 when no item matches, and setting SelectedIndex to -1 clears
        ' the selection, so a missing sample is caught by the assert below rather than by an
        ' exception.
        combo.SelectedIndex = combo.FindStringExact(sampleIX)
        Assert.True(combo.SelectedIndex >= 0, sampleIX & " is not in the Go to list")
    End Sub

    ''' <summary>Leaves the control, as tabbing out of it does.</summary>
    Private Shared Sub LeaveControl(ByVal c As Control)
        ' OnLeave is protected, so it is reached through reflection; it raises Leave, and the
        ' handlers tied to that event run without focus having to move.
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Shows the report window as the menu handlers do, with its InputBox (if any) accepted.</summary>
    Private Shared Function ShowReport(ByVal report As frmReports) As DataView
        ' Only a window whose type is exactly Form gets DialogResult OK, the plain form the
        ' InputBox is taken to be; frmReports and other subclasses fail the type test and are left
        ' alone.
        Answering(Sub(f) If f.GetType() Is GetType(Form) Then f.DialogResult = DialogResult.OK,
                  Sub()
                      ShowChildForm(MyProject.Forms.MDImain, report)
                      ' Lets the window's queued messages run so the report has its rows before
                      ' ViewerRows reads them.
                      Application.DoEvents()
                  End Sub)
        Return ViewerRows(report)
    End Function

    Private Shared Function Column(ByVal rows As DataView, ByVal name As String) As List(Of String)
        ' A DBNull cell becomes "", so a missing result compares equal to "" in the asserts, e.g.
        ' the {"", "15"} of the road indicator test.
        Return rows.Cast(Of DataRowView)().Select(Function(r) If(IsDBNull(r(name)), "", CStr(r(name)))).ToList()
    End Function

    ' ---- Job 38: Asphalt > Enter Binder Content / Sieve Analysis / Test Results, Asphalt Report, Exceptions ----
    <Fact>
    Public Sub TheBinderContentIsComputedFromTheMassesAndSaved()
        RunUi(Sub()
                  Start()
                  RegisterJob(4, "AB1", "A001")
                  MyProject.Forms.MDImain.mnuAsphaltBinder.PerformClick()
                  Dim frm = Child(Of frmAsphaltBinder)()
                  GoToSample(frm.cboSampleGoTo, "A001")
                  frm.txtMassSampA.Text = "1200"
                  frm.txtMassSampB.Text = "1100"
                  frm.txtMassTubeC.Text = "50"
                  frm.txtMassTubeD.Text = "80"
                  frm.cmdRecalc.PerformClick()
                  ' e = 80 - 50 = 30, x = 1100 + 30 = 1130, y = 1200 - 1130 = 70, 70 / 1200 = 5.833 %
                  Assert.Equal("1130", frm.txtMassSampX.Text)
                  Assert.Equal("5.833", frm.txtPercBinder.Text)
                  frm.BindNavSaveItem.PerformClick()
                  ' Assert.Equal on the double needs the stored value to be exactly 5.833, the
                  ' rounded figure in the box, not the unrounded 5.8333… that 70 / 1200 gives.
                  Assert.Equal(5.833, CDbl(Scalar("SELECT PercBinder FROM AsphaltBinder WHERE SampleIX='A001'")))
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub TheAsphaltGradingIsComputedFromTheMassOnEachSieve()
        RunUi(Sub()
                  Start()
                  RegisterJob(4, "AS1", "A001")
                  MyProject.Forms.MDImain.mnuAsphaltSieve.PerformClick()
                  Dim frm = Child(Of frmAsphaltSieve)()
                  GoToSample(frm.cboSampleGoTo, "A001")
                  ' With this option each box holds the mass kept on that sieve alone, which the
                  ' cumulative sums 100, 300 and 600 behind 90, 70 and 40 bear out.
                  frm.optMassEach.Checked = True
                  frm.txtTotMass.Text = "1000"
                  frm.txtRet19000.Text = "100"
                  frm.txtRet13200.Text = "200"
                  frm.txtRet09500.Text = "300"
                  frm.txtRetPan.Text = "400"
                  frm.cmdRecalc.PerformClick()
                  ' passing = 1 - cumulative retained / total: 90, 70, 40; 26.5 mm holds nothing and shows 100
                  Assert.Equal({"100", "90", "70", "40"}, {frm.txtPass26500.Text, frm.txtPass19000.Text, frm.txtPass13200.Text, frm.txtPass09500.Text})
                  ' 100 + 200 + 300 + 400 on the pan make 1000, equal to txtTotMass, so the sum
                  ' message must not appear.
                  Assert.False(Shown("Sum not equal to Total"))
                  frm.BindNavSaveItem.PerformClick()
                  ' The saved 9.5 mm figure matches the 40 shown in its box.
                  Assert.Equal(40.0, CDbl(Scalar("SELECT Pass09500 FROM AsphaltSieve WHERE SampleIX='A001'")))
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub BulkDensityMarshallRiceVoidsAndITSAreComputedAndSaved()
        RunUi(Sub()
                  Start()
                  RegisterJob(4, "AT1", "A001")
                  MyProject.Forms.MDImain.mnuAsphaltTests.PerformClick()
                  Dim frm = Child(Of frmAsphaltTests)()
                  GoToSample(frm.cboSampleGoTo, "A001")
                  ' Each bulk density divides the dry mass by wet minus submerged: 1210 - 700 =
                  ' 510 and 1010 - 590 = 420.
                  frm.txtMassDry1.Text = "1200" : frm.txtMassWet1.Text = "1210" : frm.txtMassSubm1.Text = "700"
                  frm.txtMassDry2.Text = "1000" : frm.txtMassWet2.Text = "1010" : frm.txtMassSubm2.Text = "590"
                  frm.cmdCalcBRD.PerformClick()
                  ' 1200 / 510 = 2.353, 1000 / 420 = 2.381, mean 2.367
                  Assert.Equal({"2.353", "2.381", "2.367"}, {frm.txtBRD1.Text, frm.txtBRD2.Text, frm.txtBRD.Text})
                  frm.txtGroup1.Text = "1"
                  frm.txtHeight11.Text = "60" : frm.txtLoadKN11.Text = "10" : frm.txtFlow11.Text = "5"
                  ' Stability is load times correction, 10 × 1.097 = 10.97, and 10.97 / 5 = 2.194;
                  ' with only briquette 1 filled, txtStabS1 matches txtStab11.
                  frm.cmdCalcMarshall.PerformClick()
                  ' the height correction at 60 mm is 1.097, so stability 10.97 kN and stability/flow 2.194
                  Assert.Equal({"1.097", "10.97", "10.97", "2.194"}, {frm.txtCorr11.Text, frm.txtStab11.Text, frm.txtStabS1.Text, frm.txtStabFlow1.Text})
                  frm.txtMassA.Text = "1000" : frm.txtMassB.Text = "2200" : frm.txtMassC.Text = "3000" : frm.txtMassD.Text = "2300"
                  ' MTRD and voids are worked out on leaving txtMassD, not by a button, so the
                  ' test has to raise Leave.
                  LeaveControl(frm.txtMassD)
                  ' x = 1200, volume = 2300 - 1000 - 3000 + 2200 = 500, MTRD 2.4, voids (2.4 - 2.367) / 2.4 = 1.375 %
                  Assert.Equal({"2.4", "1.375"}, {frm.txtMTRD.Text, frm.txtVoids.Text})
                  frm.txtLoadP.Text = "10" : frm.txtLength.Text = "0.06"
                  ' Likewise the ITS is computed when txtLength is left.
                  LeaveControl(frm.txtLength)
                  ' 2P / (pi L D) with D = 0.100: 20 / 0.01885 = 1061.033
                  Assert.Equal("1061.033", frm.txtITS.Text)
                  frm.BindNavSaveItem.PerformClick()
                  ' The values are joined as text with SQLite's ||, so each must be stored with
                  ' the same digits as shown: 2.367, 2.4, 10.97 and 1061.033.
                  Assert.Equal("2.367|2.4|10.97|1061.033", CStr(Scalar("SELECT BRD || '|' || MTRD || '|' || StabS1 || '|' || ITS FROM AsphaltTests WHERE SampleIX='A001'")))
                  frm.Close()
              End Sub)
    End Sub

    ' Briquettes 4-6 in the immersed group (2): their readings go into the group-2 boxes; the hidden,
    ' empty group-1 boxes bound to the same columns leave them alone on OK, and a reopened test shows them.
    <Fact>
    Public Sub TheImmersedGroupsReadingsAreSavedAndShownAgain()
        RunUi(Sub()
                  Start()
                  Dim job = RegisterJob(4, "AT1", "A001")
                  MyProject.Forms.MDImain.mnuAsphaltTests.PerformClick()
                  Dim frm = Child(Of frmAsphaltTests)()
                  GoToSample(frm.cboSampleGoTo, "A001")
                  ' Checking chkGroup24 puts briquette 4 into group 2, so its readings are typed
                  ' into the boxes ending in 24.
                  frm.chkGroup24.Checked = True
                  frm.txtHeight24.Text = "64" : frm.txtLoadKN24.Text = "8.6" : frm.txtFlow24.Text = "3.2"
                  frm.cmdCalcMarshall.PerformClick()
                  ' At 64 mm the height correction is 0.987, below the 1.097 that 60 mm gives in
                  ' the test above.
                  Assert.Equal("0.987", frm.txtCorr24.Text)
                  frm.cmdOK.PerformClick()
                  ' Height4 reads "64.0" because SQLite turns a stored real into text with a
                  ' decimal point, while Group4 holds the group number 2.
                  Assert.Equal("2|64.0|0.987|8.6|3.2", CStr(Scalar("SELECT Group4 || '|' || Height4 || '|' || Corr4 || '|' || LoadKN4 || '|' || Flow4 FROM AsphaltTests WHERE SampleIX='A001'")))
                  ' Opening the menu again gives a new child, which Child picks up as the newest.
                  MyProject.Forms.MDImain.mnuAsphaltTests.PerformClick()
                  frm = Child(Of frmAsphaltTests)()
                  ' a tested sample is not in the Go to list: the toolbar's Search for the job, as tsbSearch_Click loads it
                  Search(frm.Text, "Tests", "", CStr(job))
                  frm.LoadData()
                  ' The reopened form shows "64", without the ".0" of the database text.
                  Assert.Equal({"64", "8.6"}, {frm.txtHeight24.Text, frm.txtLoadKN24.Text})
                  frm.Close()
              End Sub)
    End Sub

    ' Job 38: briquette 1 in the immersed group (2): its stability dial reading is saved like its other readings.
    <Fact>
    Public Sub TheImmersedBriquetteOnesDialReadingIsSaved()
        RunUi(Sub()
                  Start()
                  RegisterJob(4, "AT1", "A001")
                  MyProject.Forms.MDImain.mnuAsphaltTests.PerformClick()
                  Dim frm = Child(Of frmAsphaltTests)()
                  GoToSample(frm.cboSampleGoTo, "A001")
                  frm.chkGroup21.Checked = True
                  ' Briquette 1 in group 2 is typed into txtHeight21 and txtSDial21, yet both
                  ' values are read back from Height1 and SDial1.
                  frm.txtHeight21.Text = "64" : frm.txtSDial21.Text = "412"
                  frm.cmdOK.PerformClick()
                  Assert.Equal("64.0|412.0", CStr(Scalar("SELECT Height1 || '|' || SDial1 FROM AsphaltTests WHERE SampleIX='A001'")))
              End Sub)
    End Sub

    <Fact>
    Public Sub TheAsphaltReportShowsTheChosenJobsResultsInColumns()
        RunUi(Sub()
                  Start()
                  ' Two jobs: the chosen one holds A001 and A002, the other A003, whose binder
                  ' result must stay out of the report.
                  Dim job = RegisterJob(4, "AB1", "A001", "A002")
                  RegisterJob(4, "AB1", "A003")
                  Exec("INSERT INTO AsphaltBinder (SampleIX, PercBinder) VALUES ('A001', 5.25)")
                  Exec("INSERT INTO AsphaltBinder (SampleIX, PercBinder) VALUES ('A003', 6.5)")
                  Exec("INSERT INTO AsphaltTests (SampleIX, BRD, ITS) VALUES ('A002', 2.3456, 1061)")
                  ' as mnuAsphaltReport_Click
                  MyProject.Forms.frmReports.AnyReport = New frmReports
                  MyProject.Forms.frmReports.AnyReport.Text = "Asphalt Report"
                  Search("Search - Asphalt Report", "JobSamples", "AsphaltColumnar 0:4", CStr(job))
                  Dim rows = ShowReport(MyProject.Forms.frmReports.AnyReport)
                  ' Single fails when a description is on no line or on more than one, so each
                  ' label checked must appear exactly once in the report.
                  Dim line = Function(d As String) rows.Cast(Of DataRowView)().Single(Function(r) CStr(r("Description")) = d)
                  Assert.Equal({"A001", "A002"}, {CStr(line("Sample Number:")("Column1")), CStr(line("Sample Number:")("Column2"))})
                  ' 5.25 shows as "5.3" with one decimal: the half goes up, where rounding half to
                  ' even would give "5.2".
                  Assert.Equal("5.3", CStr(line("Binder Content (%)")("Column1")))
                  ' A002 has no binder row, so its cell is empty or DBNull, and both read as "".
                  Assert.Equal("", If(IsDBNull(line("Binder Content (%)")("Column2")), "", CStr(line("Binder Content (%)")("Column2"))))
                  ' A002's BRD of 2.3456 shows with three decimals, "2.346", in the second column.
                  Assert.Equal("2.346", CStr(line("BRD (C3) Marshall")("Column2")))
                  ' A003 belongs to the other job, so its 6.5 is in no cell of Column1.
                  Assert.DoesNotContain("6.5", Column(rows, "Column1"))
              End Sub)
    End Sub

    <Fact>
    Public Sub TheExceptionsReportListsSamplesWithoutAnyAsphaltTest()
        RunUi(Sub()
                  Start()
                  RegisterJob(4, "AB1", "A001", "A002")
                  Exec("INSERT INTO AsphaltBinder (SampleIX, PercBinder) VALUES ('A001', 5.25)")
                  ' This menu opens the report without a search step; it is read from AnyReport
                  ' after DoEvents lets it load.
                  MyProject.Forms.MDImain.mnuAsphaltExceptions.PerformClick()
                  Application.DoEvents()
                  Dim rows = ViewerRows(MyProject.Forms.frmReports.AnyReport)
                  ' A001 has a binder result and A002 has none, so only A002 is listed.
                  Assert.Equal({"A002"}, Column(rows, "SampleIX"))
              End Sub)
    End Sub

    ' ---- Job 39: Soil Results reports, Other Tests > Columnar Report, Search Sample Register ----
    <Fact>
    Public Sub TheSoilSummaryShowsTheChosenJobsSamplesAndResults()
        RunUi(Sub()
                  Start()
                  Dim job = RegisterJob(2, "AT1", "S001")
                  RegisterJob(2, "AT1", "S002")
                  Exec("INSERT INTO Atterberg (SampleIX, LL, PI, LS) VALUES ('S001', 35, 12, 6)")
                  ' as mnuResultSummary_Click
                  gWhere = ""
                  Search("Search - Soil Summary Report", "Samples", "SoilSummary 0:2", CStr(job))
                  MyProject.Forms.frmReports.AnyReport = New frmReports
                  MyProject.Forms.frmReports.AnyReport.Text = "Soil Summary Report"
                  Dim rows = ShowReport(MyProject.Forms.frmReports.AnyReport)
                  ' S002 is in the other job, so only S001 is listed, and the client column holds
                  ' one value from RegisterJob.
                  Assert.Equal({"S001"}, Column(rows, "SampleIX"))
                  Assert.Equal({"35"}, Column(rows, "LL"))
                  Assert.Equal("Acme", Column(rows, "Client").Single())
              End Sub)
    End Sub

    <Fact>
    Public Sub TheRoadIndicatorReportShowsTheChosenSamples()
        RunUi(Sub()
                  Start()
                  Dim job = RegisterJob(2, "AT1", "S001", "S002")
                  Exec("INSERT INTO Atterberg (SampleIX, LL, PI, LS) VALUES ('S002', 40, 15, 7)")
                  ' as mnuResultFoundIndic_Click for "Road Indicator"
                  Dim caption = MyProject.Forms.MDImain.mnuResultIndicRoad.Text
                  ' For a caption "Road Indicator", the first five characters are "Road ", Trim
                  ' drops the space, and the key is "IndicRoad 0:2", which fits the
                  ' rptSoilIndicRoad checked below.
                  Search("Search - " & caption & " Report", "Samples", Trim("Indic" & Mid(caption, 1, 5)) & " 0:2", CStr(job))
                  MyProject.Forms.frmReports.AnyReport = New frmReports
                  MyProject.Forms.frmReports.AnyReport.Text = caption & " Report"
                  Dim rows = ShowReport(MyProject.Forms.frmReports.AnyReport)
                  Assert.IsType(Of rptSoilIndicRoad)(MyProject.Forms.frmReports.AnyReport.myCrystalReportViewer.ReportSource)
                  Assert.Equal({"S001", "S002"}, Column(rows, "SampleIX"))
                  ' S001 has no Atterberg row yet is still listed with an empty PI, unlike the MDD
                  ' report below, which drops samples without a result.
                  Assert.Equal({"", "15"}, Column(rows, "PI"))
              End Sub)
    End Sub

    <Fact>
    Public Sub TheMDDReportShowsOnlySamplesWithAnMDD()
        RunUi(Sub()
                  Start()
                  Dim job = RegisterJob(2, "MD1", "S001", "S002")
                  Exec("INSERT INTO MODs (SampleIX, MDD, OMC) VALUES ('S002', 2105, 8.4)")
                  ' as mnuResultMDD_Click
                  MyProject.Forms.frmReports.AnyReport = New frmReports
                  MyProject.Forms.frmReports.AnyReport.Text = "Maximum Dry Density Report"
                  Search("Search - Maximum Dry Density Report", "Samples", "MOD 0:2", CStr(job))
                  Dim rows = ShowReport(MyProject.Forms.frmReports.AnyReport)
                  ' S001 has no MODs row, so only S002 is listed.
                  Assert.Equal({"S002"}, Column(rows, "SampleIX"))
                  Assert.Equal({"2105"}, Column(rows, "MDD"))
              End Sub)
    End Sub

    <Fact>
    Public Sub TheDCPReportShowsTheChosenJobsReadings()
        RunUi(Sub()
                  Start()
                  Dim job = RegisterJob(2, "DC1", "S001")
                  ' The other job's S002 has a DCP test but no readings, and only the chosen job's
                  ' sample may appear.
                  Dim other = RegisterJob(2, "DC1", "S002")
                  Exec("INSERT INTO DCPTests (SampleIX, DCPType, StartDepth) VALUES ('S001', 'Standard', 0)")
                  Exec("INSERT INTO DCPTests (SampleIX, DCPType, StartDepth) VALUES ('S002', 'Standard', 0)")
                  Exec("INSERT INTO DCPReadings (SampleIX, TotalBlows, Reading) VALUES ('S001', 5, 40)")
                  Exec("INSERT INTO DCPReadings (SampleIX, TotalBlows, Reading) VALUES ('S001', 10, 75)")
                  ' as mnuResultDCP_Click
                  MyProject.Forms.frmReports.AnyReport = New frmReports
                  MyProject.Forms.frmReports.AnyReport.Text = "Dynamic Cone Penetration"
                  Search("Search - DCP Report", "JobSamples", "DCPTest 0:2", CStr(job))
                  Dim rows = ShowReport(MyProject.Forms.frmReports.AnyReport)
                  ' One row per reading: S001 twice, with 40 and 75 in the order of 5 and then 10
                  ' blows.
                  Assert.Equal({"S001", "S001"}, Column(rows, "SampleIX"))
                  Assert.Equal({"40", "75"}, Column(rows, "Reading"))
              End Sub)
    End Sub

    <Fact>
    Public Sub TheSoilColumnarSheetHoldsSixSamplesInColumnsAndTheSeventhOnTheNextPage()
        RunUi(Sub()
                  Start()
                  ' Seven samples, one more than a sheet's six columns.
                  Dim job = RegisterJob(2, "AT1", "S001", "S002", "S003", "S004", "S005", "S006", "S007")
                  Exec("INSERT INTO Atterberg (SampleIX, LL, PL, PI, LS) VALUES ('S002', 35, 23, 12, 6)")
                  Exec("INSERT INTO Atterberg (SampleIX, LL, PL, PI, LS) VALUES ('S007', 28, 20, 8, 4)")
                  ' as mnuResultColumnar_Click
                  MyProject.Forms.frmReports.AnyReport = New frmReports
                  MyProject.Forms.frmReports.AnyReport.Text = "Soil Columnar Report"
                  Search("Search - Columnar Report Report", "Samples", "SoilColumnar 0:2", CStr(job))
                  Dim rows = ShowReport(MyProject.Forms.frmReports.AnyReport)
                  Dim ll = rows.Cast(Of DataRowView)().Where(Function(r) CStr(r("Description")) = "Liquid Limit").ToList()
                  Assert.Equal(2, ll.Count)
                  ' S002 is the second sample, so its 35 is in Column2 of the first sheet and the
                  ' other five columns are empty.
                  Assert.Equal({"", "35", "", "", "", ""}, Enumerable.Range(1, 6).Select(Function(i) If(IsDBNull(ll(0)("Column" & i)), "", CStr(ll(0)("Column" & i)))).ToArray())
                  ' S007, the seventh, starts the second sheet in Column1 with PageNo 2.
                  Assert.Equal("28", CStr(ll(1)("Column1")))
                  Assert.Equal(2, CInt(ll(1)("PageNo")))
              End Sub)
    End Sub

    ' The classifications' footnote of each sheet: the Limited COLTO note always, the Unified (‡) note
    ' only on the sheet whose samples carry ‡.
    <Fact>
    Public Sub TheSoilColumnarFootnotesFollowTheSamplesOfTheirSheet()
        RunUi(Sub()
                  Start()
                  Dim job = RegisterJob(2, "AT1", "S001", "S002", "S003", "S004", "S005", "S006", "S007")
                  ' S001 on the first sheet carries ‡; S007, alone on the second sheet, does not.
                  Exec("INSERT INTO Classifications (SampleIX, Unified) VALUES ('S001', 'CL‡')")
                  Exec("INSERT INTO Classifications (SampleIX, Unified) VALUES ('S007', 'SM')")
                  MyProject.Forms.frmReports.AnyReport = New frmReports
                  MyProject.Forms.frmReports.AnyReport.Text = "Soil Columnar Report"
                  Search("Search - Columnar Report Report", "Samples", "SoilColumnar 0:2", CStr(job))
                  Dim rows = ShowReport(MyProject.Forms.frmReports.AnyReport)
                  ' Footnote lines are found by their text, one per sheet, so two sheets give two.
                  Dim notes = rows.Cast(Of DataRowView)().Where(Function(r) CStr(r("Description")).Contains("Limited COLTO uses only")).ToList()
                  Assert.Equal(2, notes.Count)
                  Assert.Contains("‡ Unified", CStr(notes(0)("Description")))
                  Assert.Equal(2, CInt(notes(1)("PageNo")))
                  Assert.DoesNotContain("‡", CStr(notes(1)("Description")))
              End Sub)
    End Sub

    <Fact>
    Public Sub TheOtherColumnarReportShowsGenericResults()
        RunUi(Sub()
                  Start()
                  Dim job = RegisterJob(8, "G1", "O001")
                  ' The price row gives the test code and description, GenFields names the first
                  ' number field, and GenResults holds its value for O001.
                  Exec("INSERT INTO Prices (PrIX, TestCode, Description, Rate, Unit) VALUES ('G1','X1','Grit test',10,'ea')")
                  Exec("INSERT INTO GenFields (PrIX, Num1Name) VALUES ('G1','Grit %')")
                  Exec("INSERT INTO GenResults (SampleIX, PrIX, Num1) VALUES ('O001','G1',12.5)")
                  ' as mnuOtherReport_Click: the default instance of frmReports
                  Search("Search - Columnar Report Report", "JobSamples", "OtherColumnar 0:8", CStr(job))
                  Dim rows = ShowReport(MyProject.Forms.frmReports)
                  ' The line's Description is the field name from GenFields, not a fixed label.
                  Dim grit = rows.Cast(Of DataRowView)().Single(Function(r) CStr(r("Description")) = "Grit %")
                  Assert.Equal("12.5", CStr(grit("Column1")))
                  ' Heading joins the test code and the description with a space.
                  Assert.Equal("X1 Grit test", CStr(grit("Heading")))
              End Sub)
    End Sub

    ' Other Tests > Columnar Report opened a second time while it is open, then closed: the window's
    ' in-use mark goes with it, under the name it was saved under.
    <Fact>
    Public Sub TheOtherColumnarReportOpenedTwiceClosesWithoutError()
        RunUi(Sub()
                  Start()
                  Dim job = RegisterJob(8, "G1", "O001")
                  ' Both rounds use the default frmReports instance, so the second opens while the
                  ' first is still showing.
                  For i = 1 To 2
                      Search("Search - Columnar Report Report", "JobSamples", "OtherColumnar 0:8", CStr(job))
                      ShowReport(MyProject.Forms.frmReports)
                  Next
                  MyProject.Forms.frmReports.Close()
                  ' The shown messages are joined into the failure text, so a failing run tells
                  ' what appeared.
                  Assert.False(Shown("form_Closed"), String.Join(" | ", Messages))
                  ' GetSetting gives "" when the key is missing as well as when it is empty, so
                  ' either way of clearing the mark passes.
                  Assert.Equal("", GetSetting("Labbie", "OtherColumnar", "InUse"))
              End Sub)
    End Sub

    ' Search Sample Register (job 39): see SampleRegisterTests.SearchingTheSampleRegisterShowsTheChosenJob.
End Class
