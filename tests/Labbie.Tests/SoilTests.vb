Imports System.Windows.Forms
Imports Labbie.My

''' <summary>The soil tests: sieve, mechanical and hydrometer analysis, Atterberg limits, maximum dry density.</summary>
Public Class SoilTests

    ' ---- Job 27: Soil Tests > Sieve Analysis ----
    <Fact>
    Public Sub SieveAnalysisGivesThePercentagesPassingAndPlotsTheCurve()
        ' Each test starts from a new database file and an Administrator login, both made inside
        ' RunUi on the one UI thread that owns the forms.
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  ' OpenChild clicks the menu item on the main window and returns the newest child
                  ' of that type, which is the form the click opened.
                  Dim frm = OpenChild(Of frmTestSieve)(MyProject.Forms.MDImain.mnuTestsSieveAnalysis)
                  ' Setting SelectedIndex goes to S1 as a pick in the drop-down does; that is what
                  ' makes the form start a new test for the sample.
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  ' one test added for the sample: none while the form filled its list
                  Assert.Single(Messages.Where(Function(m) m.Contains("Added new test for sample S1")))
                  ' The entries are cumulative masses retained, each sieve counting all coarser
                  ' ones, so they rise from 0 to the full 1000 g on the pan.
                  frm.optMassRetained.Checked = True
                  frm.txtTotMass.Text = "1000"
                  frm.txtRet26500.Text = "0" : frm.txtRet19000.Text = "100" : frm.txtRet13200.Text = "250"
                  frm.txtRet04750.Text = "400" : frm.txtRet02000.Text = "600" : frm.txtRet00425.Text = "800"
                  frm.txtRetPan.Text = "1000"
                  ' Worked: 100 g of 1000 g stays on 19 mm, so 100 x (1 - 100/1000) = 90 % passes;
                  ' 400 g on 4.75 mm gives 60 %.
                  frm.cmdRecalc.PerformClick()
                  ' Cumulative mass retained: passing = 100 (1 - retained / 1000).
                  Assert.Equal("100", frm.txtPass26500.Text)
                  Assert.Equal("90", frm.txtPass19000.Text)
                  Assert.Equal("60", frm.txtPass04750.Text)
                  Assert.Equal("20", frm.txtPass00425.Text)
                  ' Plotting draws the grading curve into pbxGraph, which has no image until then.
                  frm.cmdPlot.PerformClick()
                  Assert.NotNull(frm.pbxGraph.Image)
                  ' OK saves the test; the 2 mm value, 100 x (1 - 600/1000) = 40, is checked in
                  ' the table, because its form box is not asserted.
                  frm.cmdOK.PerformClick()
                  Assert.Equal(40, CInt(Labbie.LookupInt("SELECT Pass02000 FROM Sieve WHERE SampleIX='S1'")))
              End Sub)
    End Sub

    ' Fine soil: all passes 2 mm, the 0.425 mm sieve left blank and the mass on the pan: 100 % passes 0.425 mm.
    <Fact>
    Public Sub SieveAnalysisGivesAllPassingABlankSieveAboveThePan()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim frm = OpenChild(Of frmTestSieve)(MyProject.Forms.MDImain.mnuTestsSieveAnalysis)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.optMassRetained.Checked = True
                  frm.txtTotMass.Text = "500"
                  ' Only the 2 mm sieve and the pan have masses; the 0.425 mm box and the coarser
                  ' ones stay empty.
                  frm.txtRet02000.Text = "0" : frm.txtRetPan.Text = "500"
                  frm.cmdRecalc.PerformClick()
                  Assert.Equal("100", frm.txtPass02000.Text)
                  Assert.Equal("100", frm.txtPass00425.Text)
              End Sub)
    End Sub

    ' Each test form takes a second sample in one opening: the first row keeps its own sample and values.
    <Theory>
    <InlineData("mnuTestsSieveAnalysis", "txtTotMass", "Sieve", "TotMass", 2)>
    <InlineData("mnuTestsMechAnalysis", "txtPass00075", "Mech", "Pass00075", 2)>
    <InlineData("mnuTestsAtterberg", "txtLL3NoTaps", "Atterberg", "LL3NoTaps", 2)>
    <InlineData("mnuTestsHydroAnalysis", "txtAirDryMass", "Hydro", "AirDryMass", 2)>
    <InlineData("mnuTestsMod", "txtGuessDD", "MODs", "GuessDD", 2)>
    <InlineData("mnuTestsFieldData", "txtCompact", "FieldData", "Compact", 2)>
    <InlineData("mnuTestsCBR", "txtpH", "CBR", "pH", 2)>
    <InlineData("mnuAsphaltBinder", "txtMassSampA", "AsphaltBinder", "MassSampA", 4)>
    <InlineData("mnuAsphaltSieve", "txtTotMass", "AsphaltSieve", "TotMass", 4)>
    <InlineData("mnuAsphaltTests", "txtMassA", "AsphaltTests", "MassA", 4)>
    <InlineData("mnuTestsClassify0", "txtFlakiness", "Classifications", "Flakiness", 2)>
    <InlineData("mnuTestsClassify", "txtFlakiness", "Classifications", "Flakiness", 2)>
    Public Sub ATestFormTakesASecondSampleInOneOpening(ByVal Menu As String, ByVal Box As String, ByVal Table As String, ByVal Column As String, ByVal JobType As Integer)
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample("S1", "S2")
                  ' Every Jobs row, here the only one, takes the data row's job type: 2 for the
                  ' soil and classification menus, 4 for the asphalt ones.
                  Exec("UPDATE Jobs SET JobType=?", JobType)
                  Dim Main = MyProject.Forms.MDImain
                  ' The menu item is named by a string in the theory, so it is read from MDImain's
                  ' non-public instance property of that name; the form stays a plain Form and its
                  ' controls are found by name.
                  Dim frm = OpenChild(Of Form)(CType(Main.GetType().GetProperty(Menu, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Main), ToolStripMenuItem))
                  ' Controls.Find with True searches nested containers too; the first match is
                  ' taken.
                  Dim SampleGoTo = CType(frm.Controls.Find("cboSampleGoTo", True)(0), ComboBox)
                  For Each Sample In {"S1", "S2"}
                      SampleGoTo.SelectedIndex = SampleGoTo.FindStringExact(Sample)
                      ' "S1".Substring(1) is "1" and "S2" gives "2", so each sample gets its own
                      ' number; typing for S2 after going to it checks that S1's value was kept
                      ' when the form moved on.
                      frm.Controls.Find(Box, True)(0).Text = Sample.Substring(1)
                  Next
                  ' One OK saves both samples; both rows must then be in the table.
                  CType(frm.Controls.Find("cmdOK", True)(0), Button).PerformClick()
                  Assert.False(Shown("Error in Sub"), String.Join(" | ", Messages))
                  ' Joining the sample with CAST(... AS REAL) gives "S1|1.0" whether the column
                  ' keeps an integer or a real; ORDER BY fixes the order S1, S2.
                  Assert.Equal({"S1|1.0", "S2|2.0"}, Labbie.QueryColumn("SELECT SampleIX || '|' || CAST(" & Column & " AS REAL) FROM " & Table & " ORDER BY SampleIX").Select(Function(o) CStr(o)).ToArray())
              End Sub)
    End Sub

    ' ---- Job 28: Soil Tests > Mechanical Analysis ----
    <Fact>
    Public Sub MechanicalAnalysisTakesTheSieveResultsAndGivesFinesAndGradingModulus()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  ' The Sieve row is written straight into the table so that Get Sieve has 80 % at
                  ' 2 mm and 60 % at 0.425 mm to read.
                  Exec("INSERT INTO Sieve (SampleIX, Pass02000, Pass00425) VALUES (?,?,?)", "S1", 80, 60)
                  Dim frm = OpenChild(Of frmTestMech)(MyProject.Forms.MDImain.mnuTestsMechAnalysis)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  ' The fine-sieve masses are cumulative for the 100 g passing 0.425 mm: 70 g
                  ' stays above 0.075 mm, so 30 g, 30 %, goes through.
                  frm.txtRet00425.Text = "100" : frm.txtRet00250.Text = "20"
                  frm.txtRet00150.Text = "45" : frm.txtRet00075.Text = "70"
                  frm.cmdGetSieve.PerformClick()
                  Assert.Equal("80", frm.txtPass02000.Text)
                  ' 60 % passes 0.425 mm; 30 % of that passes 0.075 mm: 18 %; GM = 3 - 0.8 - 0.6 - 0.18.
                  Assert.Equal("18", frm.txtPass00075.Text)
                  ' 15 fits 20 g of the 100 on 0.25 mm: 20 % of the 60 % is 12 % of the sample,
                  ' which is 15 % of the 80 % passing 2 mm.
                  Assert.Equal("15", frm.txtSM00250.Text)
                  Assert.Equal("1.42", frm.txtGM.Text)
                  frm.cmdOK.PerformClick()
                  ' GM is compared to two decimal places, as the stored value is a double.
                  Assert.Equal(1.42, CDbl(Labbie.LookupValue("SELECT GM FROM Mech WHERE SampleIX='S1'", 0)), 2)
              End Sub)
    End Sub

    ' ---- Job 29: Soil Tests > Hydrometer Analysis ----
    <Fact>
    Public Sub HydrometerAnalysisGivesThePercentFinerAtTheStandardSizes()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim frm = OpenChild(Of frmTestHydro)(MyProject.Forms.MDImain.mnuTestsHydroAnalysis)
                  ' The helper enters readings 30, 24 and 12, which come out at 62.5, 50 and 25 %
                  ' finer.
                  EnterHydrometerReadings(frm, "S1")
                  ' "Add Default Times" lies in front of the "Typical Times" label, to be clicked.
                  Assert.True(frm.Controls.GetChildIndex(frm.cmdAddTimes) < frm.Controls.GetChildIndex(frm.Label8))
                  frm.cmdAddTimes.PerformClick()
                  ' The check gives the seven default times, with any row that has no time left
                  ' out; the typed 2, 5 and 15 min rows count among them and are not added again,
                  ' so there are seven values, not ten.
                  Assert.Equal({2.0, 5.0, 15.0, 30.0, 60.0, 250.0, 1440.0}, (From r As DataRowView In frm.HydroTimesBindingSource2.List Where Not IsDBNull(r("TimeRead")) Select CDbl(r("TimeRead"))).ToArray())
                  ' Reading 30 over 48 g of oven-dry soil: 30 / 48 = 62.5 %.
                  Assert.Equal(62.5, CDbl(frm.dgvHydroData.Rows(0).Cells("PercFiner").Value))
                  ' Diamm is a Single column: 5 decimals, as the form rounds it.
                  Assert.Equal(0.03256, CDbl(frm.dgvHydroData.Rows(0).Cells("Diamm").Value), 5)
                  Answers.Enqueue(DialogResult.Cancel) ' linear interpolation only
                  ' With 24 and 12 giving 50 % and 25 %, 0.015 mm lies ln(0.015/0.01334) /
                  ' ln(0.02147/0.01334) = 0.246 of the way up on a log scale: 25 + 0.246 x 25 =
                  ' 31.2.
                  frm.cmdInterpolate.PerformClick()
                  ' log-linear at 0.015 mm (txtPass00150) between 0.01334 mm (25 %) and 0.02147 mm (50 %),
                  ' and at 0.026 mm between 0.02147 mm (50 %) and 0.03256 mm (62.5 %).
                  Assert.InRange(Val(frm.txtPass00150.Text), 31.1, 31.2)
                  Assert.InRange(Val(frm.txtPass00260.Text), 55.7, 55.8)
                  frm.cmdOK.PerformClick()
                  Assert.InRange(CDbl(Labbie.LookupValue("SELECT Pass00150 FROM Hydro WHERE SampleIX='S1'", 0)), 31.1, 31.2)
                  ' Seven HydroTimes rows for S1: the default times are saved with the test.
                  Assert.Equal(7, Labbie.LookupInt("SELECT Count(*) FROM HydroTimes WHERE SampleIX='S1'"))
              End Sub)
    End Sub

    ' Two samples in one opening, as a user takes them: each its own readings (from the first typical time) and % finer.
    <Fact>
    Public Sub HydrometerAnalysisTakesTwoSamplesWithTheirOwnReadings()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample("S1", "S2")
                  Dim frm = OpenChild(Of frmTestHydro)(MyProject.Forms.MDImain.mnuTestsHydroAnalysis)
                  ' The box stays empty until the loop goes to a sample.
                  Assert.Equal("", frm.txtSampleIX.Text) ' the form opens on no sample
                  For Each Sample In {"S1", "S2"}
                      ' Both samples get the same masses and readings, so each must come out at
                      ' the same % finer.
                      EnterHydrometerReadings(frm, Sample)
                      Answers.Enqueue(DialogResult.Cancel) ' linear interpolation only
                      frm.cmdInterpolate.PerformClick()
                  Next
                  frm.cmdOK.PerformClick()
                  Assert.False(Shown("Error in Sub"), String.Join(" | ", Messages))
                  ' Only three times per sample, as Add Default Times is not clicked here; S2
                  ' starting again at 2 min shows the new row takes the first typical time for
                  ' each sample instead of going on from S1's list.
                  Assert.Equal({"S1|2.0", "S1|5.0", "S1|15.0", "S2|2.0", "S2|5.0", "S2|15.0"}, Labbie.QueryColumn("SELECT SampleIX || '|' || CAST(TimeRead AS REAL) FROM HydroTimes ORDER BY SampleIX, TimeRead").Select(Function(o) CStr(o)).ToArray())
                  ' Both Hydro rows fall in the 31.1 to 31.2 band, so S2's interpolation neither
                  ' reused nor overwrote S1's.
                  Assert.Equal(2, Labbie.LookupInt("SELECT Count(*) FROM Hydro WHERE Pass00150 BETWEEN 31.1 AND 31.2"))
              End Sub)
    End Sub

    ' At 28 C and specific gravity 2.70 ASTM D422 table 3 gives K = 0.01225: reading 30 at 2 min is 0.01225 x sqrt(11.381 / 2) = 0.02922 mm.
    <Fact>
    Public Sub HydrometerDiameterAt28DegreesUsesTheTableConstant()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim frm = OpenChild(Of frmTestHydro)(MyProject.Forms.MDImain.mnuTestsHydroAnalysis)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.txtMassTin.Text = "20" : frm.txtMassTinAirDry.Text = "70" : frm.txtMassTinOvenDry.Text = "68"
                  frm.txtAirDryMass.Text = "50" : frm.txtSpecGrav.Text = "2.70" : frm.txtCorrection.Text = "0"
                  ' Raised as focus reaching the grid would raise it, before any cell is typed.
                  Raise(frm.dgvHydroData, "OnEnter")
                  ' Typing into the grid's new row commits a real row, which becomes row 0 for the
                  ' check below.
                  Dim Row = frm.dgvHydroData.NewRowIndex
                  TypeCell(frm.dgvHydroData, Row, "HydRead", "30")
                  TypeCell(frm.dgvHydroData, Row, "TempRead", "28")
                  Assert.Equal(0.02922, CDbl(frm.dgvHydroData.Rows(0).Cells("Diamm").Value), 5)
              End Sub)
    End Sub

    ' ---- Job 30: Soil Tests > Atterberg Limits ----
    <Fact>
    Public Sub AtterbergLimitsGiveLiquidAndPlasticLimitsAndShrinkage()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim frm = OpenChild(Of frmTestAtterberg)(MyProject.Forms.MDImain.mnuTestsAtterberg)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  ' Three trials on one flow line: MC 35.1 at 15 taps, 30 at 25, 26.65 at 35.
                  frm.txtLL1NoTaps.Text = "15" : frm.txtLL1MassWet.Text = "47.02" : frm.txtLL1MassDry.Text = "40" : frm.txtLL1MassTin.Text = "20"
                  frm.txtLL2NoTaps.Text = "25" : frm.txtLL2MassWet.Text = "46" : frm.txtLL2MassDry.Text = "40" : frm.txtLL2MassTin.Text = "20"
                  frm.txtLL3NoTaps.Text = "35" : frm.txtLL3MassWet.Text = "45.33" : frm.txtLL3MassDry.Text = "40" : frm.txtLL3MassTin.Text = "20"
                  ' Plastic trials: (30 - 28) / (28 - 18) = 20 % and (30.5 - 28.5) / (28.5 - 18.5)
                  ' = 20 %, so PL is 20 and PI is 30 - 20 = 10.
                  frm.txtPI1MassWet.Text = "30" : frm.txtPI1MassDry.Text = "28" : frm.txtPI1MassTin.Text = "18"
                  frm.txtPI2MassWet.Text = "30.5" : frm.txtPI2MassDry.Text = "28.5" : frm.txtPI2MassTin.Text = "18.5"
                  frm.txtLS3Shrink.Text = "6"
                  frm.cmdRecalc.PerformClick()
                  Assert.Equal("30", frm.txtLL.Text)
                  Assert.Equal("20", frm.txtPL.Text)
                  Assert.Equal("10", frm.txtPI.Text)
                  ' 6 mm x 8 / 15 / (1 - 0.008 x 35) = 4.4
                  Assert.Equal("4.4", frm.txtLS.Text)
                  ' Recalc also draws the flow curve into pbxGraph.
                  Assert.NotNull(frm.pbxGraph.Image)
                  ' The potential expansion chart needs txtPas00020 filled before its button
                  ' draws.
                  frm.txtPas00020.Text = "20"
                  frm.cmdPotenExpan.PerformClick()
                  Assert.NotNull(frm.pbxPotenExpan.Image)
                  frm.cmdOK.PerformClick()
                  ' PI is read back as a string, "10".
                  Assert.Equal("10", Labbie.LookupString("SELECT PI FROM Atterberg WHERE SampleIX='S1'"))
              End Sub)
    End Sub

    ' Three trials at one tap count give no flow line: no liquid limit rather than a number.
    <Fact>
    Public Sub AtterbergThreeTrialsAtOneTapCountGiveNoLiquidLimit()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim frm = OpenChild(Of frmTestAtterberg)(MyProject.Forms.MDImain.mnuTestsAtterberg)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  ' The masses are those of the three-point test, so only the equal tap counts
                  ' differ from it.
                  frm.txtLL1NoTaps.Text = "22" : frm.txtLL1MassWet.Text = "47.02" : frm.txtLL1MassDry.Text = "40" : frm.txtLL1MassTin.Text = "20"
                  frm.txtLL2NoTaps.Text = "22" : frm.txtLL2MassWet.Text = "46" : frm.txtLL2MassDry.Text = "40" : frm.txtLL2MassTin.Text = "20"
                  frm.txtLL3NoTaps.Text = "22" : frm.txtLL3MassWet.Text = "45.33" : frm.txtLL3MassDry.Text = "40" : frm.txtLL3MassTin.Text = "20"
                  frm.cmdRecalc.PerformClick()
                  ' An empty liquid limit and no error box: the zero spread in taps yields no line
                  ' and no exception.
                  Assert.Equal("", frm.txtLL.Text)
                  Assert.False(Shown("Error in Sub"), String.Join(" | ", Messages))
              End Sub)
    End Sub

    ' ---- Job 31: Soil Tests > Maximum Dry Density ----
    <Fact>
    Public Sub MaximumDryDensityGivesMddAndOmcFromTheTrialPoints()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim frm = OpenChild(Of frmTestMDD)(MyProject.Forms.MDImain.mnuTestsMod)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  ' Clicking into the trial grid saves the new MOD record first.
                  Raise(frm.dgvMODtrial, "OnGotFocus")
                  ' Dry densities 1900, 1975, 2000, 1975, 1900 at 6 to 14 % moisture (1 l mould, 100 g dry soil):
                  ' the trials first, each in the trial grid's new row, then their moisture contents.
                  Dim pts = {New Double() {6, 1900}, New Double() {8, 1975}, New Double() {10, 2000}, New Double() {12, 1975}, New Double() {14, 1900}}
                  For i = 0 To pts.Length - 1
                      TypeCell(frm.dgvMODtrial, i, "PercWater", CStr(pts(i)(0)))
                      TypeCell(frm.dgvMODtrial, i, "MassMould", "4000")
                      TypeCell(frm.dgvMODtrial, i, "MouldVol", "1000")
                      ' Wet mass is dry density x (100 + w) / 100 in the 1 l mould: at 6 %, 1900 x
                      ' 1.06 = 2014 g, so 6014 g with the 4000 g mould.
                      TypeCell(frm.dgvMODtrial, i, "MassMouldWet", CStr(4000 + pts(i)(1) * (100 + pts(i)(0)) / 100))
                  Next
                  ' Moving back to row 0 leaves the new row, so the last trial is committed before
                  ' the moisture grid is counted.
                  frm.dgvMODtrial.CurrentCell = frm.dgvMODtrial.Rows(0).Cells("PercWater")
                  ' The moisture grid shows the same trials, no more.
                  Assert.Equal(pts.Length, frm.dgvResults.Rows.Count)
                  For i = 0 To pts.Length - 1
                      ' Tin 40 g and tin with dry soil 140 g is 100 g of dry soil; a wet mass of
                      ' 140 + w holds w g of water, so the moisture is w %: 146 gives 6 %.
                      TypeCell(frm.dgvResults, i, "MassTin", "40")
                      TypeCell(frm.dgvResults, i, "MassTinDry", "140")
                      TypeCell(frm.dgvResults, i, "MassTinWet", CStr(140 + pts(i)(0)))
                      ' Trial and moisture together come back to the planned density: 2014 / 1.06
                      ' = 1900.
                      Assert.Equal(pts(i)(1), CDbl(frm.dgvResults.Rows(i).Cells("DryDens").Value))
                  Next
                  frm.tabControl1.SelectedIndex = 1
                  frm.cmdGraphPlot.PerformClick()
                  ' The points rise to 2000 at 10 % and fall evenly on both sides, so MDD is 2000
                  ' and OMC 10.0.
                  Assert.Equal("2000", frm.txtMDD.Text)
                  Assert.Equal("10.0", frm.txtOMC.Text)
                  Assert.NotNull(frm.pbxGraph.Image)
                  frm.cmdOK.PerformClick()
                  Assert.Equal(2000, Labbie.LookupInt("SELECT MDD FROM MODs WHERE SampleIX='S1'"))
                  ' Five MODdata rows: each trial saved once.
                  Assert.Equal(5, Labbie.LookupInt("SELECT Count(*) FROM MODdata WHERE SampleIX='S1'"))
              End Sub)
    End Sub

    ' A saved sample gone to: its first trial's % water corrected and its second trial deleted, then saved.
    <Fact>
    Public Sub MaximumDryDensityCorrectsAndDeletesSavedTrials()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  ' The MODs row and two trials are written directly, so the form finds a saved
                  ' sample with data.
                  Exec("INSERT INTO MODs (SampleIX) VALUES (?)", "S1")
                  For Each Water In {6, 8}
                      Exec("INSERT INTO MODdata (SampleIX, PercWater, [Use?], MassMould, MassMouldWet, MouldVol) VALUES (?,?,?,?,?,?)", "S1", Water, True, 4000, 6000, 1000)
                  Next
                  Dim frm = OpenChild(Of frmTestMDD)(MyProject.Forms.MDImain.mnuTestsMod)
                  frm.cboSampleGoTo.Text = "S1"
                  ' Invoking the non-public OnKeyDown with Enter goes to the typed sample, as
                  ' pressing Enter in the box does, instead of a pick from the list.
                  GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.cboSampleGoTo, {New KeyEventArgs(Keys.Enter)})
                  ' Both saved trials are loaded into the form's dataset.
                  Assert.Equal(2, frm.LabbieDataSet2.MODdata.Rows.Count)
                  TypeCell(frm.dgvMODtrial, 0, "PercWater", "7")
                  frm.dgvMODtrial.CurrentCell = frm.dgvMODtrial.Rows(1).Cells("PercWater")
                  frm.dgvMODtrial.Rows(1).Selected = True
                  ' ProcessDeleteKey, with row 1 selected, deletes it as the Delete key does.
                  GetType(DataGridView).GetMethod("ProcessDeleteKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.dgvMODtrial, {Keys.Delete})
                  ' Moving the current cell commits the edit before OK saves.
                  frm.dgvMODtrial.CurrentCell = frm.dgvMODtrial.Rows(0).Cells("PercWater")
                  frm.cmdOK.PerformClick()
                  Assert.False(Shown("Failed to Save"), String.Join(" | ", Messages))
                  ' Only the corrected trial is left; || '' turns the stored value into text,
                  ' "7.0".
                  Assert.Equal({"7.0"}, Labbie.QueryColumn("SELECT PercWater || '' FROM MODdata WHERE SampleIX='S1'").Select(Function(o) CStr(o)).ToArray())
              End Sub)
    End Sub

    ''' <summary>
    ''' A soil job (type 2, reference Soil Tests) of a new client and project with the samples (S1 if none named) made
    ''' today, as the Register form writes them.
    ''' </summary>
    Private Shared Sub RegisterSample(ByVal ParamArray SampleIXs() As String)
        Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,?)", "TST", "Test Client", True)
        Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?], ProjectRef) VALUES (?,?,?,?,?)", "TST", 1, "Test Road", True, "TST-01")
        ' JobType 2 and RefID 2; RefOur ends in the two-digit year of today.
        Exec("INSERT INTO Jobs (ClientIX, ProjectNo, JobType, RefOur, JobDate, DateGotSamples, RefID) VALUES (?,?,?,?,?,?,?)", _
             "TST", 1, 2, "9223/TST-01/001/" & Format(Today, "yy"), Today, Today, 2)
        ' With no names given, the one sample is S1.
        For Each SampleIX In If(SampleIXs.Length > 0, SampleIXs, {"S1"})
            ' Each sample joins the job with the highest JobID, looked up again for each insert.
            Exec("INSERT INTO Samples (SampleIX, JobID, Description, DateMade, [OK2Test?]) VALUES (?,?,?,?,?)", _
                 SampleIX, Labbie.LookupInt("SELECT Max(JobID) FROM Jobs"), "Gravel", Today, 1)
        Next
    End Sub


    ''' <summary>
    ''' Picks the sample in Hydrometer Analysis and enters its masses and readings at 2, 5 and 15 min at 20 C, each typed into
    ''' the grid's new row, which takes the next typical time (DefaultValuesNeeded): oven-dry mass 48 g, so 30 is 62.5 % finer.
    ''' </summary>
    Private Shared Sub EnterHydrometerReadings(ByVal frm As frmTestHydro, ByVal Sample As String)
        frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact(Sample)
        ' 70 - 20 = 50 g air-dry lost 2 g in the oven, moisture 2/48, so the 50 g sample is 50 /
        ' (1 + 2/48) = 48 g oven-dry.
        frm.txtMassTin.Text = "20" : frm.txtMassTinAirDry.Text = "70" : frm.txtMassTinOvenDry.Text = "68"
        frm.txtAirDryMass.Text = "50" : frm.txtSpecGrav.Text = "2.65" : frm.txtCorrection.Text = "0"
        ' Entering the grid first, as a user's focus would, before any cell is typed.
        Raise(frm.dgvHydroData, "OnEnter")
        For Each Reading In {"30", "24", "12"}
            ' Each reading goes into the current new row, which becomes a real row once typed, so
            ' the three readings land in rows 0 to 2.
            Dim Row = frm.dgvHydroData.NewRowIndex
            TypeCell(frm.dgvHydroData, Row, "HydRead", Reading)
            TypeCell(frm.dgvHydroData, Row, "TempRead", "20")
        Next
        ' Moving back to row 0 commits the last typed row.
        frm.dgvHydroData.CurrentCell = frm.dgvHydroData.Rows(0).Cells("HydRead")
    End Sub

    ''' <summary>Raises the control's event through its On... method, as focus moving does.</summary>
    Private Shared Sub Raise(ByVal c As Control, ByVal OnEvent As String)
        ' The method is found on Control and invoked on c, so an override in c's own class runs;
        ' it gets EventArgs.Empty, so only On... methods that take plain EventArgs can be raised
        ' this way.
        GetType(Control).GetMethod(OnEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

End Class
