Imports System.Windows.Forms
Imports Labbie.My

''' <summary>The soil tests CBR, UCS and DCP, field data and diagram, generic results and classifications.</summary>
Public Class SoilStrengthAndFieldTests

    ''' <summary>
    ''' Registers a soil job (type 2) of a new client and project with sample S1 made today and its
    ''' tests, as frmSampleRegister writes them.
    ''' </summary>
    Private Shared Sub RegisterSample(ByVal ParamArray PrIXs() As String)
        Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,?)", "TST", "Test Client", True)
        Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?]) VALUES (?,?,?,?)", "TST", 1, "Test Road", True)
        Exec("INSERT INTO Jobs (ClientIX, ProjectNo, JobType, JobNo, RefOur, JobDate, RefID) VALUES (?,?,?,?,?,?,?)", _
             "TST", 1, 2, 1, "J1", Today, 2)
        Dim JobID = Labbie.LookupInt("SELECT Max(JobID) FROM Jobs")
        Exec("INSERT INTO Samples (SampleIX, JobID, Description, DateMade, [OK2Test?]) VALUES (?,?,?,?,?)", _
             "S1", JobID, "Gravel", Today, 1)
        For Each PrIX In PrIXs
            Exec("INSERT INTO SampleTests (SampleIX, PrIX) VALUES (?,?)", "S1", PrIX)
        Next
    End Sub

    ''' <summary>Presses Enter in the control, as a user does.</summary>
    Private Shared Sub PressEnter(ByVal Ctl As Control)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Ctl, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ' Job 32: the CBR moulds' compaction against the MDD linked from the MOD test, and the CBR at 90-100 %.
    <Fact>
    Public Sub CbrCompactionUsesTheLinkedMdd()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Exec("INSERT INTO MODs (SampleIX, MDD, OMC) VALUES (?,?,?)", "S1", 2000, 8)
                  Dim frm = OpenChild(Of frmTestCBR)(MyProject.Forms.MDImain.mnuTestsCBR)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  ' Link MOD and Calculate are on the Compaction Data tab: a button on a hidden tab takes no click.
                  frm.tabControl.SelectedIndex = 1
                  frm.cmdLinkMod.PerformClick()
                  Assert.Equal("2000", frm.txtMDD.Text)
                  frm.txtAMC.Text = "10"
                  frm.txtMassMouldWet1.Text = "9000" : frm.txtMassMould1.Text = "4600" : frm.txtMouldVol1.Text = "2000"
                  frm.cmdCalcComp.PerformClick()
                  ' 4400 g in 2000 cm³ is 2200 kg/m³ wet, 2200 / 1.10 = 2000 dry: 100 % of the MDD.
                  Assert.Equal("2200", frm.txtWetDens1.Text)
                  Assert.Equal("2000", frm.txtDryDens1.Text)
                  Assert.Equal("100", frm.txtPercComp1.Text)
                  ' Penetration: the load rises 1, 2 and 4 kN per mm in the Proctor, NRB and MOD moulds.
                  frm.tabControl.SelectedIndex = 2
                  For Each Pen In {New Object() {"Proc", 1}, New Object() {"NRB", 2}, New Object() {"Mod", 4}}
                      For Each Depth In {"063", "127", "190", "254", "317", "381", "444", "508", "571", "635", "698", "762", "825", "889", "952"}
                          frm.Controls.Find("txtPen" & CStr(Pen(0)) & Depth, True)(0).Text = CStr(CInt(Pen(1)) * CInt(Depth) / 100)
                      Next
                  Next
                  frm.tabControl.SelectedIndex = 4
                  frm.txtCompacProc.Text = "90" : frm.txtCompacNRB.Text = "95"
                  frm.txtSwellProc.Text = "1" : frm.txtSwellNRB.Text = "0.5" : frm.txtSwellMOD.Text = "0.2"
                  frm.cmdResults.PerformClick()
                  ' CBR = load at 2.54 mm / 13.344 kN: 19.03, 38.07 and 76.14 at 90, 95 and 100 % (mould 1);
                  ' 98 % lies 3/5 of the way from NRB to MOD.
                  Assert.Equal("19", frm.txtCBR90.Text)
                  Assert.Equal("61", frm.txtCBR98.Text)
                  Assert.Equal("76", frm.txtCBR100.Text)
                  Assert.NotNull(frm.pbxGraphResult.Image)
                  frm.cmdOK.PerformClick()
                  ' Saved and closed: under Mono an empty number box kept it open.
                  Assert.True(frm.IsDisposed)
                  Assert.Equal(2000, Labbie.LookupValue("SELECT MDD FROM CBR WHERE SampleIX='S1'"))
                  Assert.Equal(61, Labbie.LookupValue("SELECT CBR98 FROM CBR WHERE SampleIX='S1'"))
              End Sub)
    End Sub

    ' Job 32: each mould's swell goes to the summary of its own effort, as its compaction does: mould 1 MOD, mould 3 Proctor.
    <Fact>
    Public Sub CbrMouldSwellGoesToTheSummaryOfItsEffort()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim frm = OpenChild(Of frmTestCBR)(MyProject.Forms.MDImain.mnuTestsCBR)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.tabControl.SelectedIndex = 1
                  frm.txtStartSwell1.Text = "1.00" : frm.txtFinalSwell1.Text = "1.50"
                  frm.txtStartSwell2.Text = "1.10" : frm.txtFinalSwell2.Text = "1.90"
                  frm.txtStartSwell3.Text = "1.20" : frm.txtFinalSwell3.Text = "2.60"
                  For Each Box In {frm.txtFinalSwell1, frm.txtFinalSwell2, frm.txtFinalSwell3}
                      GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Box, New Object() {EventArgs.Empty})
                  Next
                  ' (final - start) / 1.27: 0.39, 0.63 and 1.1 % in the MOD, NRB and Proctor moulds.
                  Assert.Equal("0.39", frm.txtPercSwell1.Text)
                  Assert.Equal("0.39", frm.txtSwellMOD.Text)
                  Assert.Equal("0.63", frm.txtSwellNRB.Text)
                  Assert.Equal("1.1", frm.txtSwellProc.Text)
                  ' Calculate fills emptied summary boxes the same way.
                  frm.txtSwellMOD.Text = "" : frm.txtSwellProc.Text = ""
                  frm.tabControl.SelectedIndex = 4
                  frm.cmdResults.PerformClick()
                  Assert.Equal("0.39", frm.txtSwellMOD.Text)
                  Assert.Equal("1.1", frm.txtSwellProc.Text)
              End Sub)
    End Sub

    ' Job 33: UCS at each compaction from the MOD and Proctor pairs, and its graph.
    <Fact>
    Public Sub UcsIsInterpolatedBetweenModAndProctor()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim frm = OpenChild(Of frmTestUCS)(MyProject.Forms.MDImain.mnuTestsUCS)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.txtUCS1.Text = "1000" : frm.txtUCS2.Text = "1000" : frm.txtComp1.Text = "100" : frm.txtComp2.Text = "100"
                  frm.txtUCS3.Text = "100" : frm.txtUCS4.Text = "100" : frm.txtComp3.Text = "90" : frm.txtComp4.Text = "90"
                  frm.cmdRecalc.PerformClick()
                  ' log10 UCS rises 0.1 per % from 2 at 90 % to 3 at 100 %: 10^2.5 = 316 at 95 %.
                  Assert.Equal("316", frm.txtUCS95.Text)
                  Assert.Equal("631", frm.txtUCS98.Text)
                  frm.cmdGraphPlot.PerformClick()
                  Assert.NotNull(frm.pbxGraph.Image)
                  frm.cmdOK.PerformClick()
                  Assert.Equal(316, Labbie.LookupInt("SELECT UCS95 FROM UCS WHERE SampleIX='S1'"))
              End Sub)
    End Sub

    ' Job 34: DCP readings give mm per blow, CBR and UCS, plotted and saved.
    <Fact>
    Public Sub DcpReadingsGiveMmPerBlowCbrAndUcs()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim frm = OpenChild(Of frmTestDCP)(MyProject.Forms.MDImain.mnuDCP)
                  frm.txtStartDepth.Text = "100"
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  ' Each reading in the grid's new row, its blows counted on by DefaultValuesNeeded (5, 10).
                  TypeCell(frm.dgvReadings, frm.dgvReadings.NewRowIndex, "Reading", "150")
                  TypeCell(frm.dgvReadings, frm.dgvReadings.NewRowIndex, "Reading", "200")
                  frm.dgvReadings.CurrentCell = frm.dgvReadings.Rows(0).Cells("Reading")
                  ' Into the new row's reading and away again, typing nothing: no error, and no reading.
                  frm.dgvReadings.CurrentCell = frm.dgvReadings.Rows(frm.dgvReadings.NewRowIndex).Cells("Reading")
                  frm.dgvReadings.BeginEdit(True)
                  frm.dgvReadings.CurrentCell = frm.dgvReadings.Rows(0).Cells("Reading")
                  Assert.False(Shown("Data Grid Error"), String.Join(" | ", Messages))
                  ' 50 mm over 5 blows: 10 mm/blow, CBR 410 x 10^-1.27 = 22.0, UCS 10^(3.04758 - 1.06166) = 97 kPa.
                  Dim Row = frm.dgvReadings.Rows(1)
                  Assert.Equal(10D, CDec(Row.Cells("mmPerBlow").Value))
                  Assert.Equal("22", CStr(Row.Cells("CBR").Value))
                  Assert.Equal(97D, CDec(Row.Cells("UCS").Value))
                  ' The grid shows the readings: dark text across the middle of the second one's cell.
                  Dim Shot As New Drawing.Bitmap(frm.dgvReadings.Width, frm.dgvReadings.Height)
                  frm.dgvReadings.DrawToBitmap(Shot, New Drawing.Rectangle(0, 0, Shot.Width, Shot.Height))
                  Dim Cell = frm.dgvReadings.GetCellDisplayRectangle(frm.dgvReadings.Columns("Reading").Index, 1, False)
                  Assert.True(Enumerable.Range(Cell.Left + 2, Cell.Width - 4).Any(Function(x) Shot.GetPixel(x, Cell.Top + Cell.Height \ 2).GetBrightness() < 0.5))
                  frm.cmdGraphPlot.PerformClick()
                  Assert.NotNull(frm.pbxGraph.Image)
                  frm.cmdOK.PerformClick()
                  Assert.Equal("22", Labbie.LookupString("SELECT CBR FROM DCPReadings WHERE SampleIX='S1' AND TotalBlows=10"))
                  ' tested today (a new test's date), not the date picker's designer date
                  Assert.Equal(Today, CDate(Scalar("SELECT TestDate FROM DCPTests")))
                  ' Soil Results > Dynamic Cone Penetration as mnuResultDCP_Click: the job searched (its
                  ' dialog shown here), then the report of its readings.
                  MyProject.Forms.frmReports.AnyReport = New frmReports With {.Text = "Dynamic Cone Penetration"}
                  gSearchType = "JobSamples" : gReportType = "DCPTest 0:2"
                  Dim Search = MyProject.Forms.frmSearch
                  Search.Show()
                  Search.txtBatchID.Text = CStr(Labbie.LookupInt("SELECT Max(JobID) FROM Jobs"))
                  Search.cmdOK.PerformClick()
                  Search.Close()
                  ShowChildForm(MyProject.Forms.MDImain, MyProject.Forms.frmReports.AnyReport)
                  Dim Report = CType(MyProject.Forms.frmReports.AnyReport.myCrystalReportViewer.Controls.OfType(Of DataGridView)().Single().DataSource, DataView)
                  Assert.Equal({"50", "100"}, Report.Cast(Of DataRowView)().Select(Function(r) CStr(r("mmDepth"))).ToArray())
                  Assert.Equal({"22", "22"}, Report.Cast(Of DataRowView)().Select(Function(r) CStr(r("CBR"))).ToArray())
              End Sub)
    End Sub

    ' Job 34: readings every 10 blows count on by 10, and a reading deleted after a save leaves the database.
    <Fact>
    Public Sub DcpCountsTheBlowsPerReadingAndDropsADeletedReading()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim frm = OpenChild(Of frmTestDCP)(MyProject.Forms.MDImain.mnuDCP)
                  frm.txtStartDepth.Text = "100"
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.txtNoBlows.Text = "10"
                  TypeCell(frm.dgvReadings, frm.dgvReadings.NewRowIndex, "Reading", "150")
                  TypeCell(frm.dgvReadings, frm.dgvReadings.NewRowIndex, "Reading", "200")
                  frm.dgvReadings.CurrentCell = frm.dgvReadings.Rows(0).Cells("Reading")
                  frm.BindNavSaveItem.PerformClick()
                  Assert.Equal({"10.0|150.0", "20.0|200.0"}, Labbie.QueryColumn("SELECT TotalBlows || '|' || Reading FROM DCPReadings ORDER BY TotalBlows").Select(Function(o) CStr(o)).ToArray())
                  frm.dgvReadings.CurrentCell = frm.dgvReadings.Rows(1).Cells("Reading")
                  frm.dgvReadings.Rows(1).Selected = True
                  GetType(DataGridView).GetMethod("ProcessDeleteKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.dgvReadings, {Keys.Delete})
                  frm.dgvReadings.CurrentCell = frm.dgvReadings.Rows(0).Cells("Reading")
                  frm.cmdOK.PerformClick()
                  Assert.False(Shown("Failed to Save"), String.Join(" | ", Messages))
                  Assert.Equal({"10.0|150.0"}, Labbie.QueryColumn("SELECT TotalBlows || '|' || Reading FROM DCPReadings ORDER BY TotalBlows").Select(Function(o) CStr(o)).ToArray())
              End Sub)
    End Sub

    ' Job 34, a second sample in one opening: each test keeps its own start depth and readings.
    <Fact>
    Public Sub DcpTakesASecondSampleWithItsOwnReadings()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Exec("INSERT INTO Samples (SampleIX, JobID, Description, DateMade, [OK2Test?]) VALUES (?,?,?,?,?)", _
                       "S2", Labbie.LookupInt("SELECT Max(JobID) FROM Jobs"), "Sand", Today, 1)
                  Dim frm = OpenChild(Of frmTestDCP)(MyProject.Forms.MDImain.mnuDCP)
                  ' Each new test asks its start depth; its readings are typed, then the first one clicked.
                  Typing(New Queue(Of String)({"100", "200"}), Sub()
                                                                   For Each Depth In {100, 200}
                                                                       frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact(If(Depth = 100, "S1", "S2"))
                                                                       TypeCell(frm.dgvReadings, frm.dgvReadings.NewRowIndex, "Reading", CStr(Depth + 50))
                                                                       TypeCell(frm.dgvReadings, frm.dgvReadings.NewRowIndex, "Reading", CStr(Depth + 100))
                                                                       frm.dgvReadings.CurrentCell = frm.dgvReadings.Rows(0).Cells("Reading")
                                                                   Next
                                                               End Sub)
                  frm.cmdOK.PerformClick()
                  Assert.False(Shown("Error in Sub"), String.Join(" | ", Messages))
                  Assert.Equal({"S1|100.0", "S2|200.0"}, Labbie.QueryColumn("SELECT SampleIX || '|' || StartDepth FROM DCPTests ORDER BY SampleIX").Select(Function(o) CStr(o)).ToArray())
                  Assert.Equal({"S1|150.0", "S1|200.0", "S2|250.0", "S2|300.0"}, Labbie.QueryColumn("SELECT SampleIX || '|' || Reading FROM DCPReadings ORDER BY SampleIX, TotalBlows").Select(Function(o) CStr(o)).ToArray())
              End Sub)
    End Sub

    ' Job 35: Field Data saves the field density of a sample.
    <Fact>
    Public Sub FieldDataIsSavedForTheSample()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim frm = OpenChild(Of frmTestFieldData)(MyProject.Forms.MDImain.mnuTestsFieldData)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.txtWetDens.Text = "2150"
                  frm.txtDryDensity.Text = "2000"
                  frm.txtCompact.Text = "97.5"
                  frm.cmdOK.PerformClick()
                  Assert.Equal(97.5, Labbie.LookupValue("SELECT Compact FROM FieldData WHERE SampleIX='S1'"))
                  Assert.Equal(2000, Labbie.LookupValue("SELECT DryDens FROM FieldData WHERE SampleIX='S1'"))
              End Sub)
    End Sub

    ' Job 35: with a field test saved, the form opens on a new test, which takes the next sample.
    <Fact>
    Public Sub FieldDataOfANewSampleLeavesTheSavedOne()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Exec("INSERT INTO Samples (SampleIX, JobID, DateMade) VALUES (?,?,?)", "S2", Labbie.LookupInt("SELECT Max(JobID) FROM Jobs"), Today)
                  Exec("INSERT INTO FieldData (SampleIX, Compact) VALUES (?,?)", "S1", 95)
                  Dim frm = OpenChild(Of frmTestFieldData)(MyProject.Forms.MDImain.mnuTestsFieldData)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S2")
                  frm.txtCompact.Text = "97.5"
                  frm.cmdOK.PerformClick()
                  Assert.Equal({"S1|95.0", "S2|97.5"}, Labbie.QueryColumn("SELECT SampleIX || '|' || Compact FROM FieldData ORDER BY SampleIX").Select(Function(o) CStr(o)).ToArray())
              End Sub)
    End Sub

    ' Job 35: Field Diagram shows a job's site picture, copies it, clears it and pastes it back
    ' (through xclip under Mono, stubs/Clipboard).
    <Fact>
    Public Sub FieldDiagramShowsAndClearsTheJobPicture()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim Png As New IO.MemoryStream()
                  Using Pic As New Drawing.Bitmap(40, 30)
                      Pic.Save(Png, Drawing.Imaging.ImageFormat.Png)
                  End Using
                  Exec("UPDATE Jobs SET Diagram=?", Png.ToArray())
                  Dim frm = OpenChild(Of frmTestFieldDiag)(MyProject.Forms.MDImain.mnuTestsFieldDiagram)
                  Assert.Equal(40, frm.pbxDiagram.Image.Width)
                  frm.cmdCopyPic.PerformClick()
                  frm.BindNavDelete.PerformClick()
                  Assert.Null(frm.pbxDiagram.Image)
                  frm.cmdPastePic.PerformClick()
                  Assert.Equal(40, frm.pbxDiagram.Image.Width)
                  frm.cmdOK.PerformClick()
                  Using Saved As New Drawing.Bitmap(New IO.MemoryStream(CType(Scalar("SELECT Diagram FROM Jobs"), Byte())))
                      Assert.Equal(30, Saved.Height)
                  End Using
              End Sub)
    End Sub

    ' Job 35: a picture pasted onto a job that has none is saved with it.
    <Fact>
    Public Sub FieldDiagramSavesAPicturePastedOntoAJobWithNone()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Using Pic As New Drawing.Bitmap(40, 30)
                      Clipboard.SetDataObject(Pic, True)
                  End Using
                  Dim frm = OpenChild(Of frmTestFieldDiag)(MyProject.Forms.MDImain.mnuTestsFieldDiagram)
                  frm.cmdPastePic.PerformClick()
                  frm.cmdOK.PerformClick()
                  Assert.IsType(Of Byte())(Scalar("SELECT Diagram FROM Jobs"))
              End Sub)
    End Sub

    ' Job 36: generic results are entered under the field names set up for the price item.
    <Fact>
    Public Sub GenericResultsAreSavedUnderTheirFieldNames()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Prices (PrIX, Description, Rate, Unit, Test, JobType) VALUES (?,?,?,?,?,?)", "G1", "Moisture content", 80, "ea", "Generic", 2)
                  Exec("INSERT INTO GenFields (PrIX, Num1Name, Text1Name) VALUES (?,?,?)", "G1", "Moisture %", "Method")
                  RegisterSample("G1")
                  ' A new database has no results yet: the form gives the first result its row.
                  Dim frm = OpenChild(Of frmTestGenData)(MyProject.Forms.MDImain.mnuTestsGeneric)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.cboPrIXGoTo.SelectedValue = "G1"
                  Assert.Equal("Moisture %", frm.lblNum1Name.Text)
                  Assert.True(frm.txtNum1.Visible)
                  Assert.False(frm.txtNum2.Visible)
                  frm.txtNum1.Text = "12.5"
                  frm.txtText1.Text = "Oven"
                  frm.cmdOK.PerformClick()
                  Assert.Equal(12.5, Labbie.LookupValue("SELECT Num1 FROM GenResults WHERE SampleIX='S1' AND PrIX='G1'"))
                  Assert.Equal("Oven", Labbie.LookupString("SELECT Text1 FROM GenResults WHERE SampleIX='S1'"))
              End Sub)
    End Sub

    ' Job 36: a new sample's result is added beside the saved one, not written over it.
    <Fact>
    Public Sub GenericResultsOfANewSampleLeaveTheSavedOnes()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Prices (PrIX, Description, Rate, Unit, Test, JobType) VALUES (?,?,?,?,?,?)", "G1", "Moisture content", 80, "ea", "Generic", 2)
                  Exec("INSERT INTO GenFields (PrIX, Num1Name) VALUES (?,?)", "G1", "Moisture %")
                  RegisterSample("G1")
                  Exec("INSERT INTO Samples (SampleIX, JobID, DateMade) VALUES (?,?,?)", "S2", Labbie.LookupInt("SELECT Max(JobID) FROM Jobs"), Today)
                  Exec("INSERT INTO GenResults (SampleIX, PrIX, Num1) VALUES (?,?,?)", "S1", "G1", 12.5)
                  Dim frm = OpenChild(Of frmTestGenData)(MyProject.Forms.MDImain.mnuTestsGeneric)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S2")
                  frm.cboPrIXGoTo.SelectedValue = "G1"
                  frm.txtNum1.Text = "7"
                  frm.cmdOK.PerformClick()
                  Assert.Equal({"S1|G1|12.5", "S2|G1|7.0"}, Labbie.QueryColumn("SELECT SampleIX || '|' || PrIX || '|' || Num1 FROM GenResults ORDER BY SampleIX").Select(Function(o) CStr(o)).ToArray())
              End Sub)
    End Sub

    ' Job 37: the simpler classification from the sample's sieve, mechanical and Atterberg results.
    <Fact>
    Public Sub ClassifyGivesTheAashtoClassFromTheResults()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Exec("INSERT INTO Sieve (SampleIX, Pass63000, Pass53000, Pass37500, Pass26500, Pass19000, Pass13200, Pass04750, Pass02000, Pass00425) VALUES (?,?,?,?,?,?,?,?,?,?)", _
                       "S1", 100, 100, 100, 95, 85, 70, 50, 40, 20)
                  Exec("INSERT INTO Mech (SampleIX, Pass00075, GM) VALUES (?,?,?)", "S1", 10, 2.3)
                  Exec("INSERT INTO Atterberg (SampleIX, LL, PI, LS) VALUES (?,?,?,?)", "S1", "0", "0", "0")
                  Dim frm = OpenChild(Of frmTestClassify)(MyProject.Forms.MDImain.mnuTestsClassify0)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.cmdCalc.PerformClick()
                  ' 40 % passing 2 mm, 20 % 0.425 mm, 10 % 75 micron and non-plastic: A-1-a, group index 0.
                  Assert.Equal("A-1-a (0)", frm.txtAASHTO.Text)
                  ' Cu = D60/D10 = 7.7/0.075 > 4 and Cc = D30²/(D60 x D10) = 1.5, with 10 % non-plastic fines.
                  Assert.Equal("GW-GM", frm.txtUnified.Text)
                  frm.cmdOK.PerformClick()
                  Assert.True(frm.IsDisposed)
                  Assert.Equal("A-1-a (0)", Labbie.LookupString("SELECT AASHTO FROM Classifications WHERE SampleIX='S1'"))
              End Sub)
    End Sub

    ' Job 37: the rigorous classification from the sample's sieve, mechanical and Atterberg results.
    <Fact>
    Public Sub RigorousClassifyGivesTheClassesFromTheResults()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Exec("INSERT INTO Sieve (SampleIX, Pass63000, Pass53000, Pass37500, Pass26500, Pass19000, Pass13200, Pass04750, Pass02000, Pass00425) VALUES (?,?,?,?,?,?,?,?,?,?)", _
                       "S1", 100, 100, 100, 95, 85, 70, 50, 40, 20)
                  Exec("INSERT INTO Mech (SampleIX, Pass00075, GM) VALUES (?,?,?)", "S1", 10, 2.3)
                  Exec("INSERT INTO Atterberg (SampleIX, LL, PI, LS) VALUES (?,?,?,?)", "S1", "0", "0", "0")
                  Exec("INSERT INTO CBR (SampleIX, CBR90, CBR93, CBR95, CBR98, Swell, pH) VALUES (?,?,?,?,?,?,?)", "S1", 15, 20, 25, 30, 0.5, 7)
                  Dim frm = OpenChild(Of frmTestClassify3)(MyProject.Forms.MDImain.mnuTestsClassify)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.cmdCalc.PerformClick()
                  ' 40 % passing 2 mm, 20 % 0.425 mm, 10 % 75 micron and non-plastic: A-1-a, group index 0.
                  Assert.Equal("A-1-a (0)", frm.txtAASHTO.Text)
                  ' Cu = D60/D10 = 7.7/0.075 > 4 and Cc = D30²/(D60 x D10) = 1.5, with 10 % non-plastic fines.
                  Assert.Equal("GW-GM", frm.txtUnified.Text)
                  ' CBR 20 at 93 % (under G6's 25) with 0.5 % swell and non-plastic fines: TRH14 G7.
                  Assert.Equal("G7", frm.txtTRH14.Text)
                  frm.cmdOK.PerformClick()
                  Assert.Equal("A-1-a (0)", Labbie.LookupString("SELECT AASHTO FROM Classifications WHERE SampleIX='S1'"))
              End Sub)
    End Sub

    ' Job 37: COLTO G5-G9 hold mudrock (rock group 5, as the G4 durability check codes it) to its 10 % FACT (Wet), and not grit (group 4).
    <Fact>
    Public Sub ColtoHoldsMudrockNotGritToTheWetFact()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim frm = OpenChild(Of frmTestClassify3)(MyProject.Forms.MDImain.mnuTestsClassify)
                  ' A G5 material but for its CBR98 of 50 (under G4's 80), with a wet 10 % FACT of 50 kN.
                  Dim Why = "Uncrushed"
                  Assert.Equal("--", frm.COLTO(Why, 100, 100, 100, 95, 85, 70, 50, 40, 30, 10, 2.0, "20", 5, 3, 50, 50, 40, 0.2, 0, 0, 0, 100, 50, 0.29, 20, 5, 100, 20, False, ""))
                  Assert.Contains("G5 failed on Mudrock 10% FACT (Wet)=50 < 90 kN", Why)
                  Why = "Uncrushed"
                  Assert.Equal("G5 (63)", frm.COLTO(Why, 100, 100, 100, 95, 85, 70, 50, 40, 30, 10, 2.0, "20", 5, 3, 50, 50, 40, 0.2, 0, 0, 0, 100, 50, 0.29, 20, 4, 100, 20, False, ""))
              End Sub)
    End Sub

    ' Job 37: a sand with 6 % fines and Cu = 4.9 (under the 6 a well-graded sand needs) is poorly graded in both classifications.
    <Fact>
    Public Sub ASandWithCuUnderSixIsPoorlyGraded()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Exec("INSERT INTO Sieve (SampleIX, Pass63000, Pass53000, Pass37500, Pass26500, Pass19000, Pass13200, Pass04750, Pass02000, Pass00425) VALUES (?,?,?,?,?,?,?,?,?,?)", _
                       "S1", 100, 100, 100, 100, 100, 100, 100, 85, 12)
                  Exec("INSERT INTO Mech (SampleIX, Pass00075, GM) VALUES (?,?,?)", "S1", 6, 1.0)
                  Exec("INSERT INTO Atterberg (SampleIX, LL, PI, LS) VALUES (?,?,?,?)", "S1", "0", "0", "0")
                  Exec("INSERT INTO CBR (SampleIX, CBR90, CBR93, CBR95, CBR98, Swell, pH) VALUES (?,?,?,?,?,?,?)", "S1", 15, 20, 25, 30, 0.5, 7)
                  Dim frm = OpenChild(Of frmTestClassify)(MyProject.Forms.MDImain.mnuTestsClassify0)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.cmdCalc.PerformClick()
                  Assert.Equal("SP-SM", frm.txtUnified.Text)
                  frm.Close()
                  Dim frm3 = OpenChild(Of frmTestClassify3)(MyProject.Forms.MDImain.mnuTestsClassify)
                  frm3.cboSampleGoTo.SelectedIndex = frm3.cboSampleGoTo.FindStringExact("S1")
                  frm3.cmdCalc.PerformClick()
                  Assert.Equal("SP-SM", frm3.txtUnified.Text)
              End Sub)
    End Sub

    ' Job 37: a requested TRH14 C1 with 10 % FACT under 110 and no ACV entered is backgrounded to C3: the ACV left
    ' blank does not count as strong.
    <Fact>
    Public Sub AWeakFactWithoutAcvIsBackgroundedToC3()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Exec("INSERT INTO Sieve (SampleIX, Pass63000, Pass53000, Pass37500, Pass26500, Pass19000, Pass13200, Pass04750, Pass02000, Pass00425) VALUES (?,?,?,?,?,?,?,?,?,?)", _
                       "S1", 100, 100, 100, 100, 90, 78, 50, 35, 20)
                  Exec("INSERT INTO Mech (SampleIX, Pass00075, GM) VALUES (?,?,?)", "S1", 8, 2.4)
                  Exec("INSERT INTO Atterberg (SampleIX, LL, PI, LS) VALUES (?,?,?,?)", "S1", "0", "0", "0")
                  Exec("INSERT INTO CBR (SampleIX, CBR90, CBR93, CBR95, CBR98, Swell, pH) VALUES (?,?,?,?,?,?,?)", "S1", 15, 20, 25, 30, 0.5, 7)
                  Exec("INSERT INTO UCS (SampleIX, UCS100, UCS97) VALUES (?,?,?)", "S1", 7000, 5000)
                  Dim frm = OpenChild(Of frmTestClassify3)(MyProject.Forms.MDImain.mnuTestsClassify)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.cboReqTRH14.Text = "C1 (26.5)"
                  frm.txtFACT.Text = "100" : frm.txtFlakiness.Text = "20" : frm.txtSandEq.Text = "40" : frm.txtACV.Text = ""
                  frm.cmdCalc.PerformClick()
                  Assert.Equal("C3 C1 (26.5)", frm.txtTRH14.Text)
              End Sub)
    End Sub

End Class
