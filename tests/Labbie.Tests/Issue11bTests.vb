Imports System.Windows.Forms
Imports Labbie.My

''' <summary>Issue 11, jobs 32-37: the soil tests, each run from its menu on a registered sample.</summary>
Public Class Issue11bTests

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
             "S1", JobID, "Gravel", Today, -1)
        For Each PrIX In PrIXs
            Exec("INSERT INTO SampleTests (SampleIX, PrIX) VALUES (?,?)", "S1", PrIX)
        Next
    End Sub

    ''' <summary>Runs the SQL, its ? markers taking Args in order, through the program's own query helper.</summary>
    Private Shared Sub Exec(ByVal SQL As String, ByVal ParamArray Args() As Object)
        Labbie.QueryColumn(SQL, Args)
    End Sub

    ''' <summary>
    ''' Shows the main window, as the start does, without its Shown start path again (NewDatabase and
    ''' LogIn took it): its MDI children only load inside a shown main window.
    ''' </summary>
    Private Shared Sub ShowMain()
        Dim Main = MyProject.Forms.MDImain
        If Main.Visible Then Exit Sub
        GetType(Form).GetField("shown_raised", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Main, True)
        Main.Show()
    End Sub

    ''' <summary>Clicks the menu item and returns the test form that it opened.</summary>
    Private Shared Function Open(Of T As Form)(ByVal Menu As ToolStripMenuItem) As T
        ShowMain()
        Menu.PerformClick()
        Return MyProject.Forms.MDImain.MdiChildren.OfType(Of T)().Last()
    End Function

    ''' <summary>Types the value into the cell of the grid as a user does (the new row too).</summary>
    Private Shared Sub TypeCell(ByVal Grid As DataGridView, ByVal Row As Integer, ByVal Col As String, ByVal Value As String)
        If Grid.CurrentCell Is Nothing OrElse Grid.CurrentCell.RowIndex <> Row OrElse Grid.CurrentCell.OwningColumn.Name <> Col Then Grid.CurrentCell = Grid.Rows(Row).Cells(Col)
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = Value
        Grid.NotifyCurrentCellDirty(True)
        Grid.EndEdit()
    End Sub

    ' Job 33: UCS at each compaction from the MOD and Proctor pairs, and its graph.
    <Fact>
    Public Sub UcsIsInterpolatedBetweenModAndProctor()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim frm = Open(Of frmTestUCS)(MyProject.Forms.MDImain.mnuTestsUCS)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.txtUCS1.Text = "1000" : frm.txtUCS2.Text = "1000" : frm.txtComp1.Text = "100" : frm.txtComp2.Text = "100"
                  frm.txtUCS3.Text = "100" : frm.txtUCS4.Text = "100" : frm.txtComp3.Text = "90" : frm.txtComp4.Text = "90"
                  frm.cmdRecalc.PerformClick()
                  Console.WriteLine("DBG " & frm.Visible & frm.IsHandleCreated & frm.LabbieDataSet2.Samples.Count & " " & frm.UCSBindingSource.Count & " " & frm.cboSampleGoTo.Items.Count & " [" & frm.txtSampleIX.Text & "] " & frm.txtUCSavg1.Text & " " & String.Join("||", Messages).Replace(vbLf, " / "))
                  ' log10 UCS rises 0.1 per % from 2 at 90 % to 3 at 100 %: 10^2.5 = 316 at 95 %.
                  Assert.Equal("316", frm.txtUCS95.Text)
                  Assert.Equal("631", frm.txtUCS98.Text)
                  frm.cmdGraphPlot.PerformClick()
                  Assert.NotNull(frm.pbxGraph.Image)
                  frm.cmdOK.PerformClick()
                  Console.WriteLine("DBG2 " & frm.UCSBindingSource.Count & String.Join("||", Messages).Replace(vbLf, " / "))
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
                  Dim frm = Open(Of frmTestDCP)(MyProject.Forms.MDImain.mnuDCP)
                  frm.txtStartDepth.Text = "100"
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  Console.WriteLine("DBG0 " & frm.dgvReadings.Rows.Count & " " & frm.DCPReadingsBindingSource1.Count & " cur=" & If(frm.dgvReadings.CurrentCell Is Nothing, "none", frm.dgvReadings.CurrentCell.RowIndex & "/" & frm.dgvReadings.CurrentCell.ColumnIndex) & " " & frm.dgvReadings.Columns("Reading").Index & " " & frm.dgvReadings.Visible & " " & String.Join("||", Messages).Replace(vbLf, " / "))
                  TypeCell(frm.dgvReadings, 0, "Reading", "150")
                  frm.DCPReadingsBindingSource1.EndEdit()
                  TypeCell(frm.dgvReadings, 1, "Reading", "200")
                  ' 50 mm over 5 blows: 10 mm/blow, CBR 410 x 10^-1.27 = 22.0, UCS 10^(3.04758 - 1.06166) = 97 kPa.
                  Dim Row = frm.dgvReadings.Rows(1)
                  Console.WriteLine("DBG " & String.Join("||", Messages).Replace(vbLf, " / "))
                  Assert.Equal(10D, CDec(Row.Cells("mmPerBlow").Value))
                  Assert.Equal("22", CStr(Row.Cells("CBR").Value))
                  Assert.Equal(97D, CDec(Row.Cells("UCS").Value))
                  frm.cmdGraphPlot.PerformClick()
                  Assert.NotNull(frm.pbxGraph.Image)
                  frm.cmdOK.PerformClick()
                  Assert.Equal("22", Labbie.LookupString("SELECT CBR FROM DCPReadings WHERE SampleIX='S1' AND TotalBlows=10"))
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
                  Dim frm = Open(Of frmTestClassify)(MyProject.Forms.MDImain.mnuTestsClassify0)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.cmdCalc.PerformClick()
                  Console.WriteLine("DBG " & frm.txtAASHTO.Text & "|" & frm.txtUnified.Text & "|" & frm.txtTRH14.Text & "|" & frm.txtCOLTO.Text & "|" & frm.txtTRH14Why.Text & "|" & frm.txtCOLTOWhy.Text & "|" & String.Join("||", Messages).Replace(vbLf, " / "))
                  ' 40 % passing 2 mm, 20 % 0.425 mm, 10 % 75 micron and non-plastic: A-1-a, group index 0.
                  Assert.Equal("A-1-a (0)", frm.txtAASHTO.Text)
                  ' Cu = D60/D10 = 7.7/0.075 > 4 and Cc = D30²/(D60 x D10) = 1.5, with 10 % non-plastic fines.
                  Assert.Equal("GW-GM", frm.txtUnified.Text)
                  frm.cmdOK.PerformClick()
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
                  Dim frm = Open(Of frmTestClassify3)(MyProject.Forms.MDImain.mnuTestsClassify)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.cmdCalc.PerformClick()
                  Console.WriteLine("DBG " & frm.txtAASHTO.Text & "|" & frm.txtUnified.Text & "|" & frm.txtTRH14.Text & "|" & frm.txtCOLTO.Text & "|" & frm.txtTRH14Why.Text & "|" & frm.txtCOLTOWhy.Text & "|" & String.Join("||", Messages).Replace(vbLf, " / "))
                  ' 40 % passing 2 mm, 20 % 0.425 mm, 10 % 75 micron and non-plastic: A-1-a, group index 0.
                  Assert.Equal("A-1-a (0)", frm.txtAASHTO.Text)
                  ' Cu = D60/D10 = 7.7/0.075 > 4 and Cc = D30²/(D60 x D10) = 1.5, with 10 % non-plastic fines.
                  Assert.Equal("GW-GM", frm.txtUnified.Text)
                  frm.cmdOK.PerformClick()
                  Assert.Equal("A-1-a (0)", Labbie.LookupString("SELECT AASHTO FROM Classifications WHERE SampleIX='S1'"))
              End Sub)
    End Sub

End Class
