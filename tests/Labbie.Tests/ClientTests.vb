Imports System.Windows.Forms
Imports Labbie.My

''' <summary>Setup > Clients, Projects and Project Pricing, used as a user does under Mono.</summary>
Public Class ClientTests

    ' Job 9: Setup > Clients
    <Fact>
    Public Sub AddNewShowsAnEmptyClientAndTheSecondClientIsSaved()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Clients (ClientIX, Client, Tel) VALUES (?,?,?)", "GRA001", "Granite Roads Ltd", "011 555")
                  Dim frm = OpenChild(Of frmClient)(MyProject.Forms.MDImain.mnuSetupClients)
                  ' Add new must give a blank record: the two checks below fail if the fields
                  ' still hold the Granite Roads client seeded above as the first client.
                  frm.BindingNavigatorAddNewItem.PerformClick()
                  Assert.Equal("", frm.txtClient.Text)
                  Assert.Equal("", frm.TelTextBox1.Text)
                  frm.txtClient.Focus()
                  frm.txtClient.Text = "Bluewater Civils"
                  ' Setting Text from code leaves a TextBox's Modified flag false, so it is set by
                  ' hand, as typing would set it; the form's save path may look at this flag.
                  frm.txtClient.Modified = True
                  ' Leaving the name gives the new client its code.
                  frm.ContactTextBox1.Focus()
                  frm.ContactTextBox1.Text = "Ben Dube"
                  frm.ContactTextBox1.Modified = True
                  ' The contact is typed after the name has been left, so the save carries the
                  ' code made on leaving together with the contact.
                  frm.ClientsBindingNavigatorSaveItem.PerformClick()
                  ' The joined Messages become the failure text, so a failing run lists every
                  ' message that did appear instead.
                  Assert.True(Shown("Update Successful!"), String.Join(" | ", Messages))
                  ' The row is looked up by the code BLU001, the name's first three letters in
                  ' capitals followed by 001, so this check fails if leaving the name made no code
                  ' or a different one.
                  Assert.Equal("Ben Dube", Scalar("SELECT Contact FROM Clients WHERE ClientIX='BLU001'"))
                  frm.Close()
              End Sub)
    End Sub

    ' Job 9: Setup > Clients, OK on a code already taken, then Cancel to the closing question
    <Fact>
    Public Sub CancelInTheClosingQuestionKeepsTheClientFormOpen()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Clients (ClientIX, Client) VALUES (?,?)", "GRA001", "Granite Roads Ltd")
                  Exec("INSERT INTO Clients (ClientIX, Client) VALUES (?,?)", "BLU001", "Bluewater Civils")
                  Dim frm = OpenChild(Of frmClient)(MyProject.Forms.MDImain.mnuSetupClients)
                  ' Find returns the index of the row whose ClientIX is BLU001; making it current
                  ' means Edit and OK act on the second client, not on the first row.
                  frm.ClientsBindingSource.Position = frm.ClientsBindingSource.Find("ClientIX", "BLU001")
                  frm.cmdEdit.PerformClick()
                  ' GRA001 already belongs to the other seeded client, so OK meets a code that is
                  ' taken.
                  frm.txtClientIX.Text = "GRA001"
                  frm.txtClientIX.Modified = True
                  Answers.Enqueue(DialogResult.OK)
                  ' Answers are queued in the order the questions come: OK for the first question
                  ' after cmdOK, Cancel for the closing question.
                  Answers.Enqueue(DialogResult.Cancel)
                  frm.cmdOK.PerformClick()
                  Assert.True(Shown("Save Modified Data before Closing the Form?"), String.Join(" | ", Messages))
                  ' Cancel to the closing question must stop the close, so the form is still
                  ' alive.
                  Assert.False(frm.IsDisposed)
                  ' No is queued so that this last Close ends the form without saving, and the
                  ' test can finish.
                  Answers.Enqueue(DialogResult.No)
                  frm.Close()
              End Sub)
    End Sub

    ' Job 10: Setup > Projects
    <Fact>
    Public Sub TwoProjectsAreSavedWithTheClientAndRefShown()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,?)", "GRA001", "Granite Roads Ltd", True)
                  Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,?)", "BLU001", "Bluewater Civils", True)
                  Dim frm = OpenChild(Of frmProjects)(MyProject.Forms.MDImain.mnuSetupProjects)
                  ' SelectionChangeCommitted is raised only by a user's pick, not by setting
                  ' SelectedValue in code, so the protected raiser is fetched once by reflection
                  ' and invoked after each pick to run the form's handler.
                  Dim Commit = GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                  ' The first: the client picked, then the name typed and left.
                  frm.cboClient.Focus()
                  frm.cboClient.SelectedValue = "GRA001"
                  Commit.Invoke(frm.cboClient, {EventArgs.Empty})
                  ' Refs gathers the project reference the form fills in right after each client
                  ' is picked, read before the save.
                  Dim Refs = frm.txtProjectRef.Text
                  frm.txtProject.Focus()
                  frm.txtProject.Text = "Quarry Access Road"
                  ' Moving to the next control runs the name box's leave and validate events, as
                  ' tabbing away would.
                  frm.SelectNextControl(frm.txtProject, True, True, True, True)
                  frm.BindNavSaveItem.PerformClick()
                  ' The second, Add new: the name typed, then another client picked.
                  frm.BindingNavigatorAddNewItem.PerformClick()
                  frm.txtProject.Text = "Harbour Wall Repairs"
                  frm.cboClient.SelectedValue = "BLU001"
                  Commit.Invoke(frm.cboClient, {EventArgs.Empty})
                  Refs &= "," & frm.txtProjectRef.Text
                  frm.ContactNameTextBox.Text = "Sam Lee"
                  frm.BindNavSaveItem.PerformClick()
                  ' A save that left a required column empty would show the database's "does not
                  ' allow nulls" error.
                  Assert.False(Shown("does not allow nulls"), String.Join(" | ", Messages))
                  ' Both references end in -01: each is the first project of its own client, even
                  ' though the Bluewater project is the second one saved.
                  Assert.Equal("GRA001-01,BLU001-01", Refs)
                  ' ProjectNo=1 for both rows shows the numbering is per client; ORDER BY Project
                  ' DESC puts Quarry before Harbour, matching the order in which Refs was built.
                  Assert.Equal(Refs, Labbie.ListValues("SELECT ProjectRef FROM Projects WHERE ProjectNo=1 AND Project IN ('Quarry Access Road','Harbour Wall Repairs') ORDER BY Project DESC"))
                  ' The contact typed after the client was picked must be saved on the Bluewater
                  ' project, not dropped when the pick refilled the form.
                  Assert.Equal("Sam Lee", Scalar("SELECT ContactName FROM Projects WHERE ClientIX='BLU001'"))
                  frm.Close()
              End Sub)
    End Sub

    ' Job 10: Setup > Projects, a price changed in the billing grid, then Yes to the closing question
    <Fact>
    Public Sub APriceChangedInTheProjectIsSavedWhenClosingWithYes()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,?)", "BLU001", "Bluewater Civils", True)
                  Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project) VALUES (?,?,?)", "BLU001", 1, "Harbour Wall Repairs")
                  Exec("INSERT INTO Prices (PrIX, Test, Rate) VALUES (?,?,?)", "01.01", "Cube", 50)
                  Exec("INSERT INTO ProjectPrices (ClientIX, ProjectNo, PrIX, Rate, BillFor) VALUES (?,?,?,?,?)", "BLU001", 1, "01.01", 50, "Cube")
                  Dim frm = OpenChild(Of frmProjects)(MyProject.Forms.MDImain.mnuSetupProjects)
                  ' The billing tab is selected first so the price grid is the one the user sees
                  ' when the cell is typed.
                  frm.tbProjects.SelectTab(frm.tbPgeBilling)
                  TypeCell(frm.dgvProjectPrice, 0, "Rate", "65")
                  ' No save is clicked: the changed rate reaches the database only through the
                  ' closing question.
                  frm.Close()
                  Assert.True(Shown("Save Modified Data before Closing the Form?"), String.Join(" | ", Messages))
                  ' Scalar returns an Object, so CDec makes the comparison with 65D a decimal one;
                  ' the seeded rate was 50.
                  Assert.Equal(65D, CDec(Scalar("SELECT Rate FROM ProjectPrices WHERE PrIX='01.01'")))
              End Sub)
    End Sub

    ' Job 10: Setup > Projects, a project deleted while another PC is writing to the database is still to be saved on closing
    <Fact>
    Public Sub AProjectDeleteThatCouldNotBeSavedIsSavedWhenClosingWithYes()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,?)", "BLU001", "Bluewater Civils", True)
                  Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?]) VALUES (?,?,?,?)", "BLU001", 1, "Harbour Wall Repairs", True)
                  Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?]) VALUES (?,?,?,?)", "BLU001", 2, "Quarry Access Road", True)
                  Dim frm = OpenChild(Of frmProjects)(MyProject.Forms.MDImain.mnuSetupProjects)
                  ' The form opens on Harbour Wall Repairs, so the delete below removes that
                  ' project and Quarry Access Road must be the one left.
                  Assert.Equal("Harbour Wall Repairs", frm.txtProject.Text)
                  WhileAnotherPCWrites(Sub()
                                           ' Yes is queued for the question the delete click asks
                                           ' before it deletes.
                                           Answers.Enqueue(DialogResult.Yes)
                                           frm.BindingNavigatorDeleteItem.PerformClick()
                                           ' The write lock held by the other connection makes the
                                           ' delete's save fail inside the block.
                                           Assert.True(Shown("Update failed"), String.Join(" | ", Messages))
                                       End Sub)
                  ' After the lock is gone, Yes to the closing question must save the delete that
                  ' failed earlier.
                  Answers.Enqueue(DialogResult.Yes)
                  frm.Close()
                  Assert.True(Shown("Save Modified Data before Closing the Form?"), String.Join(" | ", Messages))
                  Assert.Equal("Quarry Access Road", Labbie.ListValues("SELECT Project FROM Projects"))
              End Sub)
    End Sub

    ' Job 10: Setup > Projects, Save and then OK while another PC is writing to the database, Abort each time: the form
    ' stays open with the change, and OK saves it once the other PC is done
    <Fact>
    Public Sub ASaveThatFailedKeepsTheProjectsFormOpenAndIsSavedWithOKLater()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,?)", "BLU001", "Bluewater Civils", True)
                  Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?]) VALUES (?,?,?,?)", "BLU001", 1, "Harbour Wall Repairs", True)
                  Dim frm = OpenChild(Of frmProjects)(MyProject.Forms.MDImain.mnuSetupProjects)
                  frm.ContactNameTextBox.Text = "Sam Lee"
                  ' Modified is set as typing would, so the form counts the contact as changed.
                  frm.ContactNameTextBox.Modified = True
                  WhileAnotherPCWrites(Sub()
                                           ' Abort is queued for the question that follows the
                                           ' failed save; Save and then OK each get their own
                                           ' Abort.
                                           Answers.Enqueue(DialogResult.Abort)
                                           frm.BindNavSaveItem.PerformClick()
                                           Assert.True(Shown("Data cannot be Saved!"), String.Join(" | ", Messages))
                                           ' Clearing the messages makes the next check prove that
                                           ' OK showed the failure again, rather than finding the
                                           ' one left by Save.
                                           Messages.Clear()
                                           Answers.Enqueue(DialogResult.Abort)
                                           frm.cmdOK.PerformClick()
                                           Assert.True(Shown("Data cannot be Saved!"), String.Join(" | ", Messages))
                                       End Sub)
                  ' Both failures with Abort must leave the form open and the change unsaved.
                  Assert.False(frm.IsDisposed)
                  ' The lock is released by now, so OK saves the contact and closes the form,
                  ' which is then disposed.
                  frm.cmdOK.PerformClick()
                  Assert.True(frm.IsDisposed)
                  Assert.Equal("Sam Lee", Labbie.ListValues("SELECT ContactName FROM Projects"))
              End Sub)
    End Sub

    ' Job 10: Setup > Projects, Check Prices deletes the project's unpriced sample tests, not those of another client's sample
    <Fact>
    Public Sub CheckPricesDeletesOnlyThisProjectsUnpricedSampleTests()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Prices (PrIX, Test, Rate) VALUES (?,?,?)", "01.01", "Sieve", 125.5)
                  ' Each entry is a client code and a sample code split on the space, so BLU001
                  ' gets sample S1 and GRA001 gets sample S2, each with its own project and job.
                  For Each P In {"BLU001 S1", "GRA001 S2"}
                      Dim C = Split(P)
                      Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,?)", C(0), "Client " & C(0), True)
                      Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?]) VALUES (?,?,?,?)", C(0), 1, "Road " & C(0), True)
                      Exec("INSERT INTO Jobs (ClientIX, ProjectNo, JobType, JobNo, JobDate) VALUES (?,?,?,?,?)", C(0), 1, 2, 1, Today)
                      ' Max(JobID) is the job just inserted in this pass, so each sample belongs
                      ' to its own client's job.
                      Exec("INSERT INTO Samples (SampleIX, JobID, DateMade) VALUES (?,?,?)", C(1), Labbie.LookupInt("SELECT Max(JobID) FROM Jobs"), Today)
                      ' Both samples get the same test 01.01, so only the project's pricing tells
                      ' their tests apart.
                      Exec("INSERT INTO SampleTests (SampleIX, PrIX) VALUES (?,?)", C(1), "01.01")
                  Next
                  ' Only the first project, the one the form shows, has the test without a rate.
                  Exec("INSERT INTO ProjectPrices (ClientIX, ProjectNo, PrIX, Rate, BillFor) VALUES (?,?,?,?,?)", "BLU001", 1, "01.01", 0, "Sieve")
                  Dim frm = OpenChild(Of frmProjects)(MyProject.Forms.MDImain.mnuSetupProjects)
                  ' The form opens on BLU001's project, the one whose price for 01.01 is the zero
                  ' rate.
                  Assert.Equal("BLU001", frm.txtClientIX.Text)
                  frm.tbProjects.SelectTab(frm.tbPgeBilling)
                  Answers.Enqueue(DialogResult.OK)
                  ' OK and Yes are queued for the two questions Check Prices asks, in that order.
                  Answers.Enqueue(DialogResult.Yes)
                  frm.cmdCheckDups.PerformClick()
                  ' The list of samples names S1 only, ended by a line feed.
                  Assert.True(Shown("The Samples are: S1" & vbLf), String.Join(" | ", Messages))
                  ' Only S1's test is deleted; S2 of the GRA001 project keeps its test, so one
                  ' SampleTests row is left.
                  Assert.Equal("S2", Labbie.ListValues("SELECT SampleIX FROM SampleTests"))
                  frm.Close()
              End Sub)
    End Sub

    ' Job 8: Setup > Price List
    <Fact>
    Public Sub TwoItemsAddedAreSavedAndALetterInTheRateGetsTheProgramsMessage()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Dim frm = OpenChild(Of frmPriceList)(MyProject.Forms.MDImain.mnuSetupPrice)
                  Dim grid = frm.dgvPrices
                  frm.BindingNavigatorAddNewItem.PerformClick()
                  TypeCell(grid, 0, "PrIX", "01.01")
                  TypeCell(grid, 0, "Rate", "125.5")
                  frm.BindingNavigatorAddNewItem.PerformClick()
                  TypeCell(grid, 1, "PrIX", "01.02")
                  ' The bad rate is typed through the grid's editing control, so the grid's own
                  ' commit and parse run on it.
                  grid.CurrentCell = grid.Rows(1).Cells("Rate")
                  grid.BeginEdit(True)
                  grid.EditingControl.Text = "abc"
                  ' Marking the cell dirty makes leaving it commit the edited text.
                  grid.NotifyCurrentCellDirty(True)
                  ' Clicking another cell commits "abc" to the decimal Rate column, which fails
                  ' and shows the program's message.
                  ClickCell(grid, 1, "BillingCode")
                  Assert.True(Shown("'Rate' must not be a string"), String.Join(" | ", Messages))
                  ' The bad edit is dropped so the cell can take a proper rate.
                  grid.CancelEdit()
                  TypeCell(grid, 1, "Rate", "88")
                  ' Clicking back into the first row commits the second row before the row count
                  ' is checked.
                  ClickCell(grid, 0, "PrIX")
                  ' No row but the two items' (Mono's grid showed each committed item twice).
                  Assert.Equal(2, grid.Rows.Count)
                  frm.PricesBindingNavigatorSaveItem.PerformClick()
                  ' ListValues joins the rows with commas; with ORDER BY PrIX the two items come
                  ' out as 01.01=125.5 and then 01.02=88.
                  Assert.Equal("01.01=125.5,01.02=88", Labbie.ListValues("SELECT PrIX & '=' & Rate FROM Prices ORDER BY PrIX"))
                  frm.Close()
              End Sub)
    End Sub

    ' Job 8: Setup > Price List, typing straight after Add new
    <Fact>
    Public Sub AnItemTypedAfterAddNewIsANewItem()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Prices (PrIX, Rate) VALUES (?,?)", "01.01", 125.5)
                  Dim frm = OpenChild(Of frmPriceList)(MyProject.Forms.MDImain.mnuSetupPrice)
                  Dim grid = frm.dgvPrices
                  frm.BindingNavigatorAddNewItem.PerformClick()
                  ' CurrentCellAddress.Y is the row Add new made current, so the item goes into
                  ' the new row and not over the seeded 01.01 row.
                  TypeCell(grid, grid.CurrentCellAddress.Y, "PrIX", "01.02")
                  frm.PricesBindingNavigatorSaveItem.PerformClick()
                  ' Nothing follows the second =: the new item is saved without a rate, and the
                  ' seeded item keeps 125.5.
                  Assert.Equal("01.01=125.5,01.02=", Labbie.ListValues("SELECT PrIX & '=' & Rate FROM Prices ORDER BY PrIX"))
                  frm.Close()
              End Sub)
    End Sub

    ' Job 8: Setup > Price List, the Item of a saved item changed
    <Fact>
    Public Sub AnItemsNewNumberIsSaved()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Prices (PrIX, Rate) VALUES (?,?)", "01.01", 125.5)
                  Dim frm = OpenChild(Of frmPriceList)(MyProject.Forms.MDImain.mnuSetupPrice)
                  ' The key of the only saved item is changed from 01.01 to 04.01.
                  TypeCell(frm.dgvPrices, 0, "PrIX", "04.01")
                  frm.PricesBindingNavigatorSaveItem.PerformClick()
                  ' One row is expected, so no ORDER BY is needed: the saved item carries the new
                  ' number and keeps its rate of 125.5.
                  Assert.Equal("04.01=125.5", Labbie.ListValues("SELECT PrIX & '=' & Rate FROM Prices"))
                  frm.Close()
              End Sub)
    End Sub

    ' Job 10: Setup > Project Pricing
    <Fact>
    Public Sub ARateChangedWithEnterIsSaved()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Clients (ClientIX, Client) VALUES (?,?)", "BLU001", "Bluewater Civils")
                  Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project) VALUES (?,?,?)", "BLU001", 1, "Harbour Wall Repairs")
                  Exec("INSERT INTO Prices (PrIX, Test, Rate) VALUES (?,?,?)", "01.01", "Sieve", 125.5)
                  Exec("INSERT INTO ProjectPrices (ClientIX, ProjectNo, PrIX, Rate, BillFor) VALUES (?,?,?,?,?)", "BLU001", 1, "01.01", 125.5, "Cube")
                  Dim frm = OpenChild(Of frmProjectPrices)(MyProject.Forms.MDImain.mnuSetupPricing)
                  Dim grid = frm.dgvProjectPrices
                  grid.Focus()
                  ' Cells(2) is the rate column: editing it is what changes Rate from 125.5 to
                  ' 120.
                  grid.CurrentCell = grid.Rows(0).Cells(2)
                  grid.BeginEdit(True)
                  grid.EditingControl.Text = "120"
                  grid.NotifyCurrentCellDirty(True)
                  ' Enter ends the edit and goes down to the grid's new row.
                  GetType(DataGridView).GetMethod("ProcessDataGridViewKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New KeyEventArgs(Keys.Enter)})
                  ' Clicking OK takes the focus from the grid.
                  frm.cmdOK.Focus()
                  ' Focus is moved to OK first, so the grid loses focus just as a mouse click on
                  ' the button would make it.
                  frm.cmdOK.PerformClick()
                  Assert.Equal(120D, CDec(Scalar("SELECT Rate FROM ProjectPrices WHERE PrIX='01.01'")))
                  ' The rate must be saved with no error message on the way.
                  Assert.False(Shown("Labbie Error"), String.Join(" | ", Messages))
              End Sub)
    End Sub

    ''' <summary>
    ''' Runs Work while another connection holds the database's write lock, as another PC writing
    ''' to the database does; the lock is let go afterwards.
    ''' </summary>
    Private Shared Sub WhileAnotherPCWrites(ByVal Work As Action)
        ' The database path has its backslashes turned into forward slashes for the SQLite
        ' connection string; this connection is separate from the program's own.
        Using Cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Labbie.modDatabase.DBPathFile.Replace("\", "/")), Cmd = Cn.CreateCommand()
            Cn.Open()
            ' BEGIN IMMEDIATE takes SQLite's write lock at once, so other connections can still
            ' read but cannot write until it is let go.
            Cmd.CommandText = "BEGIN IMMEDIATE"
            Cmd.ExecuteNonQuery()
            Work()
            ' The rollback writes nothing and lets the lock go; if Work throws, this line is
            ' skipped and the lock lasts until End Using disposes the connection.
            Cmd.CommandText = "ROLLBACK"
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
