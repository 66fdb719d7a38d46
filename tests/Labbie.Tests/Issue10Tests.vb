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
        Menu.PerformClick()
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>Types the value into the cell of the grid as a user does (the new row too).</summary>
    Private Shared Sub TypeCell(ByVal Grid As DataGridView, ByVal Row As Integer, ByVal Col As String, ByVal Value As String)
        Grid.CurrentCell = Grid.Rows(Row).Cells(Col)
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = Value
        Grid.NotifyCurrentCellDirty(True)
        Grid.EndEdit()
    End Sub

    ' Job 14: Cubes > Receive Cubes registers a batch with its cubes and billing.
    <Fact>
    Public Sub ReceivingABatchSavesItsCubesAndBilling()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  AddClientProject()
                  Dim frm = Open(Of frmCubeReceive)(MyProject.Forms.MDImain.mnuCubeReceive)
                  frm.cboClient.SelectedValue = "TST"
                  frm.cboProject.SelectedValue = 1
                  frm.dtpDateCast.Value = New Date(2024, 3, 1)
                  frm.cboSupplier.Text = "ReadyMix"
                  frm.txtSlumpSpec.Text = "75"
                  frm.txtReqdMPa.Text = "30"
                  TypeCell(frm.dgvCubes, 0, "ClientRef", "Slab A")
                  TypeCell(frm.dgvCubes, 0, "Days", "7")
                  TypeCell(frm.dgvCubes, 1, "ClientRef", "Slab A")
                  TypeCell(frm.dgvCubes, 1, "Days", "28")
                  frm.tabCubes.SelectedTab = frm.TbBilling
                  TypeCell(frm.dgvBilling, 0, "PrIX", "C1")
                  TypeCell(frm.dgvBilling, 0, "Qty", "2")
                  frm.cmdOK.PerformClick()
                  Assert.Empty(Messages)
                  Dim Yr = Format(Today, "yy")
                  Assert.Equal("9223/TST-01/001/" & Yr, Labbie.LookupString("SELECT RefOur FROM CubeBatches WHERE Supplier='ReadyMix' AND ReqdMPa=30 AND SlumpSpec=75"))
                  Assert.Equal(Yr & "/00001," & Yr & "/00002", Labbie.ListValues("SELECT CubeIX FROM Cubes ORDER BY CubeIX"))
                  Assert.Equal(New Date(2024, 3, 8), CDate(Labbie.LookupString("SELECT DateDue FROM Cubes WHERE Days=7")))
                  Assert.Equal(100, Labbie.LookupInt("SELECT Qty*Rate FROM InvoiceItems"))
              End Sub)
    End Sub

End Class
