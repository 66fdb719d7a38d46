Imports System.Windows.Forms
Imports Labbie.My

''' <summary>The search dialog (frmSearch) that the reports and registers open first.</summary>
Public Class SearchTests

    ''' <summary>Clicks the menu item and answers its search: Fill, then OK; a search that stays open is cancelled. Gives OK when the search closed.</summary>
    Private Shared Function Searching(ByVal Menu As ToolStripMenuItem, ByVal Fill As Action(Of frmSearch)) As DialogResult
        Dim Result = DialogResult.None, Done = False
        Answering(Sub(f)
                      Dim S = TryCast(f, frmSearch)
                      If S Is Nothing OrElse Done Then Exit Sub
                      Done = True
                      Fill(S)
                      S.cmdOK.PerformClick()
                      Result = S.DialogResult
                      If Result = DialogResult.None Then S.cmdCancel.PerformClick()
                  End Sub, Sub() Menu.PerformClick())
        Return Result
    End Function

    ' Jobs 39 and 15: Reset (also on the first opening) and a client picked leave no project, and
    ' Reset no client, as on .NET: what is not chosen gives no condition.
    <Fact>
    Public Sub AClientOrProjectNotChosenGivesNoCondition()
        RunUi(Sub()
                  MyProject.Forms.frmSearch = Nothing
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Clients (ClientIX, Client, [Active?], CoID) VALUES ('ABC001','Abc Builders',1,1),('XYZ001','Xyz Roads',1,1)")
                  Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?]) VALUES ('ABC001',1,'Main Road Bridge',1),('ABC001',2,'Old Depot',1),('XYZ001',1,'N2 Resurfacing',1)")
                  Exec("INSERT INTO Jobs (JobID, ClientIX, ProjectNo, JobType, RefID) VALUES (20,'ABC001',1,2,2)")
                  Exec("INSERT INTO Samples (SampleIX, JobID, ClientRef) VALUES ('26/A001',20,'Pit 1')")
                  Dim Road = MyProject.Forms.MDImain.mnuResultIndicRoad
                  Assert.Equal(DialogResult.OK, Searching(Road, Sub(S) S.txtBatchID.Text = "20"))
                  ' The job ID of the first search stays.
                  Assert.Equal(DialogResult.OK, Searching(Road, Sub(S) S.cboClient.SelectedValue = "ABC001"))
                  Assert.Equal("Jobs.ClientIX='ABC001' AND Jobs.JobID IN (20)", gWhere)
                  Assert.Equal(DialogResult.OK, Searching(Road, Sub(S)
                                                                   S.cmdReset.PerformClick()
                                                                   S.txtBatchID.Text = "20"
                                                               End Sub))
                  Assert.Equal("Jobs.JobID IN (20)", gWhere)
                  MyProject.Forms.frmSearch = Nothing
              End Sub)
    End Sub

    ' A search that finds nothing says so and stays open for another try, as on .NET (Mono closed a
    ' dialog as soon as the button gave it its DialogResult).
    <Fact>
    Public Sub ASearchThatFindsNothingStaysOpen()
        RunUi(Sub()
                  MyProject.Forms.frmSearch = Nothing
                  NewDatabase()
                  LogIn()
                  Dim Seen = 0
                  Answering(Sub(f)
                                Dim S = TryCast(f, frmSearch)
                                If S Is Nothing Then Exit Sub
                                Seen += 1
                                If Seen = 1 Then S.txtBatchID.Text = "99" : S.cmdOK.PerformClick() Else S.cmdCancel.PerformClick()
                            End Sub, Sub() MyProject.Forms.MDImain.mnuResultIndicRoad.PerformClick())
                  Assert.True(Shown("No results were found"), String.Join(" | ", Messages))
                  Assert.True(Seen > 1)
                  MyProject.Forms.frmSearch = Nothing
              End Sub)
    End Sub

    ' Closed Invoices searched by Date Invoiced find the invoice closed in that range.
    <Fact>
    Public Sub ClosedInvoicesSearchedByDateInvoicedFindTheInvoice()
        RunUi(Sub()
                  MyProject.Forms.frmSearch = Nothing
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES ('ABC001','Abc Builders',1)")
                  Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?]) VALUES ('ABC001',1,'Main Road Bridge',1)")
                  Exec("INSERT INTO Invoices (InvNo, ClientIX, ProjectNo, DateSent) VALUES (5,'ABC001',1,?)", Today.AddDays(-2))
                  ' as frmInvoiceSummary's Search button
                  gSearch = "Search - Closed Invoices" : gSearchType = "Invoices" : gReportType = "ClosedInvoices"
                  Dim S = MyProject.Forms.frmSearch
                  S.Show()
                  S.chkDatesAll.Checked = False
                  S.cboWhichDate.Text = "Date Invoiced"
                  S.dtpDateFrom.Value = Today.AddDays(-7)
                  S.dtpDateTo.Value = Today
                  S.cmdOK.PerformClick()
                  Assert.Equal(DialogResult.OK, S.DialogResult)
                  S.Close()
                  Assert.Equal("5", Labbie.ListValues("SELECT Invoices.InvNo FROM Invoices WHERE " & gWhere))
                  MyProject.Forms.frmSearch = Nothing
              End Sub)
    End Sub

    ' Job 15: Search Received Cubes opens a batch of the second client (both clients have a
    ' ProjectNo 1) with its own client's project, and so does moving; saving keeps both.
    <Fact>
    Public Sub ABatchOfTheSecondClientShowsItsOwnProject()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  ' The main window shown (for its children to load), without the reports left by a search before.
                  For Each f In MyProject.Forms.MDImain.MdiChildren : f.Close() : Next
                  ShowMain()
                  Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES ('ACM001','Acme Builders',1),('BET001','Beta Concrete',1)")
                  Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?], ProjectRef) VALUES ('ACM001',1,'Harbour Bridge',1,'ACM001-01'),('BET001',1,'Dam Wall',1,'BET001-01')")
                  Exec("INSERT INTO CubeBatches (BatchID, ClientIX, ProjectNo, RefOur, DateGotCubes) VALUES (1,'ACM001',1,'A-1',?),(3,'BET001',1,'B-1',?),(4,'BET001',1,'B-2',?)", Today, Today, Today)
                  Dim Main = MyProject.Forms.MDImain
                  Dim Seen As New List(Of String)
                  For Each IDs In {"3,4", "1,3"}
                      Assert.Equal(DialogResult.OK, Searching(Main.mnuCubeSearchCubes, Sub(S) S.txtBatchID.Text = IDs))
                      Dim Receive = Main.MdiChildren.OfType(Of frmCubeReceive)().Last()
                      For Each Move In {Receive.BindNavMoveNext, Receive.BindNavSaveItem}
                          Seen.Add(Receive.txtBatchID.Text & " " & Receive.cboClient.Text & " / " & Receive.cboProject.Text)
                          Move.PerformClick()
                      Next
                      Receive.Close()
                  Next
                  Assert.Equal("3 Beta Concrete / Dam Wall|4 Beta Concrete / Dam Wall|1 Acme Builders / Harbour Bridge|3 Beta Concrete / Dam Wall", String.Join("|", Seen))
                  Assert.Equal("ACM001 1,BET001 1,BET001 1", Labbie.ListValues("SELECT ClientIX & ' ' & ProjectNo FROM CubeBatches ORDER BY BatchID"))
              End Sub)
    End Sub
End Class
