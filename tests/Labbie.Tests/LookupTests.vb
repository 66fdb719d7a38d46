Imports System.Windows.Forms
Imports Labbie.My

''' <summary>The lookup lists: test components and generic fields, tins and moulds, hydrometer corrections.</summary>
Public Class LookupTests

    ' Job 11: Setup > Test Components and Generic Tests
    <Fact>
    Public Sub ComponentsAndGenericFieldsAreSavedAndTheResultsFormShowsTheCaptions()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  ' Two Soil prices and two Generic prices: RI, SV and G1 are used as components
                  ' below, and G1 and G2 get generic fields.
                  Exec("INSERT INTO Prices (PrIX, Description, Test) VALUES (?,?,?)", "RI", "Road indicator", "Soil")
                  Exec("INSERT INTO Prices (PrIX, Description, Test) VALUES (?,?,?)", "SV", "Sieve analysis", "Soil")
                  Exec("INSERT INTO Prices (PrIX, Description, Test) VALUES (?,?,?)", "G1", "Sand equivalent", "Generic")
                  Exec("INSERT INTO Prices (PrIX, Description, Test) VALUES (?,?,?)", "G2", "Point load", "Generic")
                  Dim main = MyProject.Forms.MDImain
                  ' Two rows, each typed into the grid's new row, then back to the first (the list is
                  ' sorted: the second row is committed and sorted as the grid moves).
                  Dim comp = OpenChild(Of frmComponents)(main.mnuSetupTestComponents)
                  ' Each pass fills the grid's new row with RI as the parent and one PrIX2, so the
                  ' loop should leave exactly two Components rows, RI-SV and RI-G1, which the
                  ' count below checks.
                  For Each PrIX2 In {"SV", "G1"}
                      Dim Row = comp.dgvComponents.NewRowIndex
                      TypeCell(comp.dgvComponents, Row, "PrIX", "RI")
                      TypeCell(comp.dgvComponents, Row, "PrIX2", PrIX2)
                  Next
                  ' Moving the current cell off the last typed row makes the grid commit it before
                  ' the save button is clicked.
                  comp.dgvComponents.CurrentCell = comp.dgvComponents.Rows(0).Cells("PrIX")
                  comp.BindNavSaveItem.PerformClick()
                  ' The collected messages are joined into the failure text, so a failed save
                  ' shows what the form reported instead.
                  Assert.True(Shown("Update Successful!"), String.Join(" | ", Messages))
                  Assert.Equal(2, CInt(Scalar("SELECT Count(*) FROM Components WHERE PrIX='RI' AND PrIX2 IN ('SV','G1')")))
                  comp.Close()

                  Dim gen = OpenChild(Of frmTestGenFields)(main.mnuSetupGenericTests)
                  ' Each item gives a PrIX, the text for column 2 and the text for column 10; the
                  ' checks below show column 2 is stored as Num1Name, and the results form later
                  ' shows column 10 as the Text1Name caption.
                  For Each Item In {({"G1", "SE value", "Colour"}), ({"G2", "Is50", "Shape"})}
                      Dim Row = gen.dgvGenFields.NewRowIndex
                      TypeCell(gen.dgvGenFields, Row, "PrIX", Item(0))
                      TypeCell(gen.dgvGenFields, Row, "DataGridViewTextBoxColumn2", Item(1))
                      TypeCell(gen.dgvGenFields, Row, "DataGridViewTextBoxColumn10", Item(2))
                  Next
                  gen.dgvGenFields.CurrentCell = gen.dgvGenFields.Rows(0).Cells("PrIX")
                  gen.BindNavSaveItem.PerformClick()
                  Assert.Equal("SE value", Scalar("SELECT Num1Name FROM GenFields WHERE PrIX='G1'"))
                  Assert.Equal("Is50", Scalar("SELECT Num1Name FROM GenFields WHERE PrIX='G2'"))
                  gen.Close()

                  ' Client, project, job and sample are chained by their keys so that sample S1
                  ' belongs to a job; the JobID is read back as the largest one, which is the job
                  ' just inserted.
                  Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,?)", "TST", "Test Client", True)
                  Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?]) VALUES (?,?,?,?)", "TST", 1, "Test Road", True)
                  Exec("INSERT INTO Jobs (ClientIX, ProjectNo, JobType, JobNo, RefOur, JobDate, RefID) VALUES (?,?,?,?,?,?,?)", "TST", 1, 2, 1, "J1", Today, 2)
                  Exec("INSERT INTO Samples (SampleIX, JobID, Description, DateMade, [OK2Test?]) VALUES (?,?,?,?,?)", "S1", Labbie.LookupInt("SELECT Max(JobID) FROM Jobs"), "Sand", Today, 1)
                  Dim res = OpenChild(Of frmTestGenData)(main.mnuTestsGeneric)
                  ' Picking sample S1 and then G1 leads the form to create a G1 test for S1, which
                  ' the message check confirms.
                  res.cboSampleGoTo.SelectedValue = "S1"
                  res.cboPrIXGoTo.SelectedValue = "G1"
                  Assert.True(Shown("Added New Test G1 for Sample S1"), String.Join(" | ", Messages))
                  Assert.Equal("SE value", res.lblNum1Name.Text)
                  Assert.Equal("Colour", res.lblText1Name.Text)
                  ' G1 was given only a Num1 name, so only the first number box is shown and the
                  ' second stays hidden.
                  Assert.True(res.txtNum1.Visible)
                  Assert.False(res.txtNum2.Visible)
                  res.Close()
              End Sub)
    End Sub

    ' Job 11: Setup > Generic Tests, the item picked with the mouse
    <Fact>
    Public Sub AClickOnTheNewRowsItemOnlyEntersItAndTheNextDropsItsListDown()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Prices (PrIX, Description, Test) VALUES (?,?,?)", "G1", "Sand equivalent", "Generic")
                  Exec("INSERT INTO Prices (PrIX, Description, Test) VALUES (?,?,?)", "G2", "Point load", "Generic")
                  Dim gen = OpenChild(Of frmTestGenFields)(MyProject.Forms.MDImain.mnuSetupGenericTests)
                  Dim grid = gen.dgvGenFields
                  ' The first click on the new row only makes the cell current and does not open
                  ' an editor.
                  ClickCell(grid, grid.NewRowIndex, "PrIX")
                  ' Not yet editing: else the click on the drop-down button closes the list it opened.
                  Assert.False(grid.IsCurrentCellInEditMode)
                  ClickCell(grid, 0, "PrIX")
                  ' Index 1 is the second item in the editing combo; the saved value checked below
                  ' shows it to be G2.
                  CType(grid.EditingControl, ComboBox).SelectedIndex = 1
                  ' Marking the cell dirty makes the grid treat the combo's change as an edit, so
                  ' the move to the next cell commits G2 into the row.
                  grid.NotifyCurrentCellDirty(True)
                  ClickCell(grid, 0, "DataGridViewTextBoxColumn2")
                  gen.BindNavSaveItem.PerformClick()
                  Assert.Equal("G2", Scalar("SELECT PrIX FROM GenFields"))
                  gen.Close()
              End Sub)
    End Sub

    ' Job 12: Soil Tests > Lookup Tins / Lookup Moulds, File > Import > Tins / Moulds
    <Fact>
    Public Sub TinsAndMouldsAreImportedAndSavedAndTheCbrCombosFillTheirMasses()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  ' The imported text has a header line and one data row, tin T1 with mass 12.345;
                  ' the moulds import below likewise adds mould M1.
                  Dim imp = Importing("LookupTins", "Tin Number,Mass" & vbCrLf & "T1,12.345" & vbCrLf)
                  imp.cmdImport.PerformClick()
                  imp.Close()
                  imp = Importing("LookupMoulds", "Mould Number,Mass,Volume" & vbCrLf & "M1,4100,2320" & vbCrLf)
                  imp.cmdImport.PerformClick()
                  imp.Close()
                  ' Only the moulds import message is checked; the tin import shows up through the
                  ' first row of the tins grid below.
                  Assert.True(Shown("Imported into LookupMoulds: 1 record added"), String.Join(" | ", Messages))
                  Dim main = MyProject.Forms.MDImain
                  Dim tins = OpenChild(Of frmTestLookupTins)(main.mnuTestsTins)
                  Assert.Equal("T1", tins.dgvTins.Rows(0).Cells(0).Value)
                  ' Row 1 is the new row that follows the one imported tin.
                  TypeCell(tins.dgvTins, 1, "DataGridViewTextBoxColumn1", "T2")
                  ' A letter in the mass is refused with .NET's message (the form has no DataError of its
                  ' own), and the grid keeps its rows and takes the corrected mass.
                  TypeCell(tins.dgvTins, 1, "DataGridViewTextBoxColumn2", "2o.5")
                  Assert.True(Shown("DataGridView Default Error Dialog"), String.Join(" | ", Messages))
                  ' Three rows means T1, the T2 row being edited and the grid's new row, so the
                  ' refused value did not drop a row.
                  Assert.Equal(3, tins.dgvTins.Rows.Count)
                  TypeCell(tins.dgvTins, 1, "DataGridViewTextBoxColumn2", "20.5")
                  ' On into the new row, then to OK: the empty record added for the new row goes again.
                  tins.dgvTins.Select()
                  ' Moving into the new row adds an empty record for it, and leaving for OK must
                  ' discard that record again so only T2's mass of 20.5 is saved.
                  tins.dgvTins.CurrentCell = tins.dgvTins.Rows(tins.dgvTins.NewRowIndex).Cells(0)
                  tins.cmdOK.Select()
                  tins.cmdOK.PerformClick()
                  Assert.Equal(20.5, CDbl(Scalar("SELECT Mass FROM LookupTins WHERE TinNo='T2'")))
                  Dim moulds = OpenChild(Of frmTestLookupMoulds)(main.mnuTestsMoulds)
                  ' The imported mass of 4100 is replaced with 4150, and that edited mass is what
                  ' the CBR combo is expected to show.
                  TypeCell(moulds.dgvMoulds, 0, "DataGridViewTextBoxColumn2", "4150")
                  moulds.cmdOK.PerformClick()
                  Assert.Equal(4150, CInt(Scalar("SELECT Mass FROM LookupMoulds WHERE MouldNo='M1'")))

                  Dim cbr = OpenChild(Of frmTestCBR)(main.mnuTestsCBR)
                  ' Choosing a tin or mould number in the CBR form fills its mass boxes from the
                  ' lookup tables, and for the mould also its volume of 2320 from the import.
                  cbr.cboTin1.SelectedIndex = cbr.cboTin1.FindStringExact("T1")
                  cbr.cboMouldNo1.SelectedIndex = cbr.cboMouldNo1.FindStringExact("M1")
                  Assert.Equal("12.345", cbr.txtMassTin1.Text)
                  Assert.Equal("4150", cbr.txtMassMould1.Text)
                  Assert.Equal("2320", cbr.txtMouldVol1.Text)
                  cbr.Close()
              End Sub)
    End Sub

    ' Job 13: Soil Tests > Hydrometer Corrections
    <Fact>
    Public Sub HydrometerCorrectionIsRecalculatedPlottedAndSaved()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Dim frm = OpenChild(Of frmTestHydroCorrec)(MyProject.Forms.MDImain.mnuTestsHydroCorrec)
                  frm.txtHydrometer.Text = "H1"
                  frm.txtCylinder.Text = "C1"
                  frm.ValidateChildren()
                  ' Clicking into the grid commits the new hydrometer and cylinder (dgvHydroData_GotFocus).
                  GetType(Control).GetMethod("OnGotFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.dgvHydroData, {EventArgs.Empty})
                  ' Three readings are typed, each into the grid's new row, as temperature and
                  ' hydrometer reading pairs.
                  For Each p In {({"10", "1.0"}), ({"20", "2.0"}), ({"30", "3.1"})}
                      Dim r = frm.dgvHydroData.NewRowIndex
                      TypeCell(frm.dgvHydroData, r, "Temper", p(0))
                      TypeCell(frm.dgvHydroData, r, "HydReading", p(1))
                  Next
                  frm.cmdRecalc.PerformClick()
                  ' 0.105 is the correction Recalc is expected to produce from these three points,
                  ' and the same number must reach the HydroCorrections table when OK saves.
                  Assert.Equal("0.105", frm.txtCorrection.Text)
                  Assert.NotNull(frm.pbxGraph.Image)
                  frm.cmdOK.PerformClick()
                  Assert.False(Shown("Failed to Save"), String.Join(" | ", Messages))
                  Assert.Equal(0.105, CDbl(Scalar("SELECT Correction FROM HydroCorrections WHERE Hydrometer='H1' AND Cylinder='C1'")))
                  ' One HydroCurves row is expected for each point typed into the grid.
                  Assert.Equal(3, CInt(Scalar("SELECT Count(*) FROM HydroCurves WHERE Hydrometer='H1' AND Cylinder='C1'")))
              End Sub)
    End Sub

    ' Job 13: after Plot's one-point message, a click into the grid's new row takes the keys typed next
    <Fact>
    Public Sub AClickIntoTheGridAfterPlotTakesTheFocus()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Dim frm = OpenChild(Of frmTestHydroCorrec)(MyProject.Forms.MDImain.mnuTestsHydroCorrec)
                  Dim grid = frm.dgvHydroData
                  frm.txtHydrometer.Text = "H1"
                  frm.txtCylinder.Text = "C1"
                  frm.ValidateChildren()
                  ' The click into the new row comes before typing, so the values typed next land
                  ' in row 0.
                  ClickCell(grid, grid.NewRowIndex, "Temper")
                  TypeCell(grid, 0, "Temper", "15")
                  TypeCell(grid, 0, "HydReading", "1.0")
                  frm.cmdPlot.Focus()
                  frm.cmdPlot.PerformClick()
                  ' With a single row of data, Plot is expected to warn that there is only one
                  ' point.
                  Assert.True(Shown("ONE point"), String.Join(" | ", Messages))
                  ClickCell(grid, grid.NewRowIndex, "Temper")
                  ' ContainsFocus is also true when the grid's editing control holds the focus, so
                  ' either case passes.
                  Assert.True(grid.ContainsFocus)
                  frm.Close()
              End Sub)
    End Sub
End Class
