Imports System.Windows.Forms
Imports Labbie.My

''' <summary>Issue 10, jobs 14-24: concrete cubes, from receiving to approval.</summary>
Public Class Issue10Tests

    ''' <summary>A client TST with project 1 "Test Road", and the price item C1 on that project.</summary>
    Private Shared Sub AddClientProject()
        Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,?)", "TST", "Test Client", True)
        Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?], ProjectRef) VALUES (?,?,?,?,?)", "TST", 1, "Test Road", True, "TST-01")
        Exec("INSERT INTO Prices (PrIX, Description, Unit, Rate, JobType) VALUES (?,?,?,?,?)", "C1", "Cube crushing", "each", 50, 0)
        Exec("INSERT INTO ProjectPrices (ClientIX, ProjectNo, PrIX, Rate) VALUES (?,?,?,?)", "TST", 1, "C1", 50)
    End Sub

    Private Shared Sub Exec(ByVal SQL As String, ByVal ParamArray Args() As Object)
        Dim Cmd As New ADODB.Command
        Cmd.ActiveConnection = Labbie.Ad
        Cmd.CommandText = SQL
        Cmd.Execute(, Args)
    End Sub

    ''' <summary>Clicks the menu item and returns the form that it opened.</summary>
    Private Shared Function Open(Of T As Form)(ByVal Menu As ToolStripMenuItem) As T
        Dim Main = MyProject.Forms.MDImain
        If Not Main.Visible Then
            ' The main window as the start shows it, without its start-up (the database is open, we are logged in).
            GetType(Form).GetEvent("Shown").RemoveEventHandler(Main, [Delegate].CreateDelegate(GetType(EventHandler), Main, "MDImain_Shown"))
            Main.Show()
        End If
        Menu.PerformClick()
        Return MyProject.Forms.MDImain.MdiChildren.OfType(Of T)().Last()
    End Function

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
                  Dim frm = Open(Of frmCubeReceive)(MyProject.Forms.MDImain.mnuCubeReceive)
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
                  Dim Diary = Open(Of frmReports)(MyProject.Forms.MDImain.mnuCubeCrushDiary)
                  Assert.Same(MyProject.Forms.frmReports.AnyReport, Diary)
                  Assert.Equal(1, Diary.NaviBindingSource.Count)
              End Sub)
    End Sub

    ' Job 17: Cubes > Enter Cube Crushing Results: the strength from the load, and the cube leaves the diary.
    <Fact>
    Public Sub EnteringTheLoadGivesTheStrengthAndTheCubeLeavesTheDiary()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddBatchWithCube(Today)
                  Dim frm = Open(Of frmCubeDiary)(MyProject.Forms.MDImain.mnuCubeEnterResults)
                  Assert.Equal(1, frm.dgvCubes.RowCount - If(frm.dgvCubes.AllowUserToAddRows, 1, 0))
                  frm.dgvCubes.Rows(0).Cells("Mass").Value = 8.1
                  frm.dgvCubes.Rows(0).Cells("Load").Value = 675
                  frm.cmdSave.PerformClick()
                  ' 675 kN on 150 x 150 mm is 30 MPa.
                  Assert.Equal(30, Labbie.LookupValue("SELECT Strength FROM Cubes WHERE CubeIX='C-1'"))
                  Assert.Equal("Administrator", Labbie.LookupString("SELECT LabTester FROM Cubes WHERE CubeIX='C-1'"))
                  Assert.Equal(0, frm.dgvCubes.RowCount - If(frm.dgvCubes.AllowUserToAddRows, 1, 0))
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
                  Dim frm = Open(Of frmCubeDiary)(MyProject.Forms.MDImain.mnuCubeViewRejected)
                  Assert.Equal("Load too low", frm.dgvCubes.Rows(0).Cells("WhyRejected").Value)
                  frm.dgvCubes.Rows(0).Cells("Load").Value = 675
                  frm.cmdSave.PerformClick()
                  Assert.Equal(0, Labbie.LookupInt("SELECT Count(*) FROM CubeBatches WHERE [Rejected?]=True"))
              End Sub)
    End Sub

    ' Job 24: Cubes > Curing Bath Temperature saves a reading.
    <Fact>
    Public Sub ABathTemperatureReadingIsSaved()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Dim frm = Open(Of frmCheckBTemp)(MyProject.Forms.MDImain.mnuCubeCuringBath)
                  frm.BindingNavigatorAddNewItem.PerformClick()
                  frm.BathTextBox.Text = "2"
                  frm.TempTextBox.Text = "23.5"
                  Leave(frm.BathTextBox, frm.TempTextBox)
                  frm.BindingNavigatorSaveItem.PerformClick()
                  Assert.False(Shown("failed"), String.Join(" | ", Messages))
                  Assert.Equal(23.5, Labbie.LookupValue("SELECT [Temp] FROM CubeBathTemps WHERE Bath=2"))
              End Sub)
    End Sub

End Class
