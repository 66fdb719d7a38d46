Imports System.Windows.Forms
Imports Labbie.My

''' <summary>File > Open, log in, licence, and the Setup forms: company, users, references, holidays, prices, clients, projects.</summary>
Public Class SetupTests

    ''' <summary>The main window, shown as the start shows it but without its start-up (MDImain_Shown).</summary>
    Private Shared Function Main() As MDImain
        ' ShowMain runs first, so the form returned here is the default MDImain instance, and
        ' tests can click its menus and read its title and status bar.
        ShowMain()
        Return MyProject.Forms.MDImain
    End Function

    ' The licence serial holds the database folder's date, which Mono reads from a time that changes
    ' whenever the folder changes: a later check may then offer the licence form (closed here).
    Private Shared Sub ClosingLicenceForm(ByVal body As Action)
        ' Only a licence form is closed. Every other form that appears while the body runs is left
        ' as it is.
        Answering(Sub(f) If TypeOf f Is frmLicence Then f.Close(), body)
    End Sub

    ' Job 1: File > Open
    <Fact>
    Public Sub FileOpenTakesTheFilePickedInTheDialogAndShowsItsCompany()
        RunUi(Sub()
                  ' NewDatabase's return value is kept as the path that the file dialog will hand
                  ' back below.
                  Dim file = NewDatabase()
                  ' The company name is changed inside the database before opening it. The window
                  ' title can then only show the new name if it was read from the picked file.
                  Labbie.modDatabase.Ad.Execute("UPDATE Setup SET Company='Second Lab'")
                  ' The handler sees each form that appears during the menu click. Login is
                  ' answered as the Administrator, and any other form becomes the file pick.
                  Answering(Sub(f)
                                If TypeOf f Is frmLogin Then
                                    Dim dlg = DirectCast(f, frmLogin)
                                    ' FindStringExact returns -1 when no item matches, and setting
                                    ' SelectedIndex to -1 would leave no user selected.
                                    dlg.cboUserName.SelectedIndex = dlg.cboUserName.FindStringExact("Administrator")
                                    dlg.txtPassword.Text = "labbie"
                                    dlg.cmdOK.PerformClick()
                                ElseIf f.GetType() IsNot GetType(Form) Then
                                    ' Forms whose type is exactly Form are passed over. Any other
                                    ' non-login form here is treated as the open-file dialog.
                                    PickFile(f, file)
                                End If
                            End Sub,
                            Sub() MyProject.Forms.MDImain.mnuFileOpen.PerformClick())
                  ' The test host's own command line names no database, as a bad shortcut would.
                  Assert.True(Shown("Can't find the Back-end database"))
                  ' The dialog's file has a "/" path: its folder is found for the licence serial.
                  Assert.False(Shown("Unable to Get Create Date"))
                  ' The title is built as "Labbie", the program version, a dash, then the company
                  ' read from the opened database.
                  Assert.Equal("Labbie " & gProgVer & " - Second Lab", MyProject.Forms.MDImain.Text)
                  ' GetSetting reads the saved BackEndDB value under the "Labbie"/"Settings" keys.
                  ' It must equal the picked path exactly, so the choice persists for the next
                  ' start.
                  Assert.Equal(file, GetSetting("Labbie", "Settings", "BackEndDB"))
                  ' Level 5 is what logging in as Administrator gives. Later tests restore gUsrLvl
                  ' to 5 for the same reason.
                  Assert.Equal(5, gUsrLvl)
              End Sub)
    End Sub

    <Fact>
    Public Sub CancellingTheFileDialogLeavesNoBackEnd()
        RunUi(Sub()
                  ' Every form shown while OpenAndCheckBackend runs is cancelled, and the call
                  ' must then report that no back-end was found.
                  Answering(Sub(f) f.DialogResult = DialogResult.Cancel, Sub() Assert.False(OpenAndCheckBackend()))
                  ' Both messages are expected: one for the cancelled dialog and one for the
                  ' missing back-end.
                  Assert.True(Shown("Cancelled!"))
                  Assert.True(Shown("Back-end not Located"))
              End Sub)
    End Sub

    <Fact>
    Public Sub AFileWithoutASetupTableIsNotALabbieDatabase()
        RunUi(Sub()
                  ' The GUID in "N" format gives 32 hex digits with no hyphens, so parallel or
                  ' repeated runs never share a file. The extension is .mdb even though SQLite
                  ' writes it.
                  Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "labbie-test-" & Guid.NewGuid().ToString("N") & ".mdb")
                  ' Opening a SQLite connection to a path that does not exist creates the file, so
                  ' the database ends up holding only the one table made below.
                  Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
                      cn.Open()
                      Using cmd = cn.CreateCommand()
                          ' Any table other than Setup will do. The point is a valid database file
                          ' that lacks the Setup table.
                          cmd.CommandText = "CREATE TABLE Other (X INTEGER)"
                          cmd.ExecuteNonQuery()
                      End Using
                  End Using
                  ' DBPathFile is given the path with backslashes in place of forward slashes.
                  DBPathFile = file.Replace("/", "\")
                  ' OpenDatabase must return False here, and report why, because the Setup table
                  ' is missing.
                  Assert.False(OpenDatabase())
                  Assert.True(Shown("is not a Labbie Database"))
              End Sub)
    End Sub

    ' Job 2: File > Log in
    <Fact>
    Public Sub LoggingInShowsTheUserAndLevelAndCancelLogsOut()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Dim bar = MyProject.Forms.MDImain.StatusBar1
                  ' Panel 2's text is trimmed before comparing, while panel 3's must match
                  ' exactly. Both read "Administrator" for this user.
                  Assert.Equal("Administrator", bar.Items(2).Text.Trim())
                  Assert.Equal("Administrator", bar.Items(3).Text)
                  ' A fresh login form, not the default instance, so cancelling it tests the
                  ' log-out path by itself.
                  Dim again As New frmLogin()
                  again.Show()
                  again.cmdCancel.PerformClick()
                  ' -1 is the logged-out level. The Setup menu is disabled along with it, as the
                  ' next assert checks.
                  Assert.Equal(-1, gUsrLvl)
                  Assert.False(MyProject.Forms.MDImain.mnuSetup.Enabled)
              End Sub)
    End Sub

    <Fact>
    Public Sub AShortNewPasswordIsRefusedAndALongOneSaved()
        RunUi(Sub()
                  NewDatabase()
                  Dim dlg As New frmLogin()
                  dlg.Show()
                  dlg.cboUserName.SelectedIndex = dlg.cboUserName.FindStringExact("Administrator")
                  dlg.txtPassword.Text = "labbie"
                  ' The correct current password is entered before asking to change it.
                  dlg.cmdChangePwd.PerformClick()
                  ' The boundary is checked from both sides: four characters must be refused with
                  ' a message, and five, set just below, must be saved.
                  dlg.txtNewPwd.Text = "abcd"
                  dlg.txtCfmPswd.Text = "abcd"
                  dlg.cmdOK.PerformClick()
                  Assert.True(Shown("at least 5 Characters"))
                  dlg.txtNewPwd.Text = "abcde"
                  dlg.txtCfmPswd.Text = "abcde"
                  dlg.cmdOK.PerformClick()
                  ' The stored password is read straight back from the Users table, which shows
                  ' the change reached the database.
                  Assert.Equal("abcde", Scalar("SELECT [Password] FROM Users WHERE UserName='Administrator'"))
              End Sub)
    End Sub

    ' Job 3: Setup > Licensing
    <Fact>
    Public Sub TheLicenceFormShowsTheCountsAndBuildsTheRequest()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  ' One sample row and one Sieve row, both for the same sample, make the used
                  ' count 1.
                  Labbie.modDatabase.Ad.Execute("INSERT INTO Samples (SampleIX) VALUES ('S1')")
                  Labbie.modDatabase.Ad.Execute("INSERT INTO Sieve (SampleIX) VALUES ('S1')")
                  Dim frm As New frmLicence()
                  ClosingLicenceForm(Sub() frm.Show())
                  ' No tests are licensed in a new database, so total is 0, used is 1 and left is
                  ' 0 - 1 = -1. Left is the total minus the used count and can go negative.
                  Assert.Equal("0", frm.txtTestTot.Text)
                  Assert.Equal("1", frm.txtTestUsed.Text)
                  Assert.Equal("-1", frm.txtTestLeft.Text)
                  ' 1000 tests is the amount asked for, and it must reappear in the request text.
                  frm.cboTestAdd.Text = "1000"
                  ' The drive-serial call of the licence code fails here with its own message first.
                  Answers.Enqueue(DialogResult.OK)
                  ' The second queued answer, No, goes to the next question the Apply click
                  ' raises.
                  Answers.Enqueue(DialogResult.No)
                  frm.cmdApply.PerformClick()
                  ' The request is the last message shown. It must start with the copy instruction
                  ' and carry both the amount asked for and the serial displayed on the form.
                  Dim request = Messages.Last()
                  Assert.StartsWith("Copy and e-mail This Message!", request)
                  Assert.Contains("Add Sample-Tests:" & vbTab & "1000", request)
                  Assert.Contains("Serial Number: " & vbTab & frm.txtSerial.Text, request)
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub AKeyThatDoesNotDecodeIsRefused()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Dim frm As New frmLicence()
                  ClosingLicenceForm(Sub() frm.Show())
                  ' The serial is read before the key is entered, so the check can show that a
                  ' refused key leaves Licence1 untouched.
                  Dim serial = Scalar("SELECT Licence1 FROM Setup")
                  ' The key prompt is answered with a string of 32 sevens, and the form must
                  ' refuse it.
                  Answering(Typing(New String("7"c, 32)), Sub() frm.cmdEnterKey.PerformClick())
                  Assert.True(Shown("Invalid Key code"))
                  Assert.Equal(serial, Scalar("SELECT Licence1 FROM Setup"))
                  frm.Close()
              End Sub)
    End Sub
    ' Job 4: Setup > Company
    <Fact>
    Public Sub CompanySetupSavesAndSendsTheTestEmailThroughTheSmtpHost()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  ' Pointing the SMTP server at the loopback address sends the test mail to the
                  ' listener that SmtpServer starts below.
                  Labbie.modDatabase.Ad.Execute("UPDATE Setup SET ServerAdd='127.0.0.1'")
                  ' The returned object is waited on and then read through Result to get the text
                  ' of the SMTP session the listener received.
                  Dim mail = SmtpServer()
                  Dim frm As New frmSetup()
                  frm.Show()
                  frm.CompanyTextBox.Text = "Acme Testing"
                  ' ValidateChildren pushes the typed company name into the form's binding before
                  ' the OK click saves it.
                  frm.ValidateChildren()
                  frm.tabSetup.SelectTab(frm.tbEmailing)
                  ' The recipient typed into the prompt is used for the test mail and is also
                  ' written back as the Administrator's SenderADD.
                  Answering(Typing("lab@acme.example"), Sub() frm.cmdTest.PerformClick())
                  Assert.True(Shown("Test e-mail sent Successfully!"))
                  ' Wait times out after 10000 ms, which is 10 seconds, so a mail that never
                  ' arrives fails the test instead of hanging it.
                  Assert.True(mail.Wait(10000))
                  Assert.Contains("Subject: Test Message from Labbie", mail.Result)
                  Assert.Contains("RCPT TO:<lab@acme.example>", mail.Result)
                  Assert.Equal("lab@acme.example", Scalar("SELECT SenderADD FROM Users WHERE UserName='Administrator'"))
                  ' OK both saves the company and retitles the main window, as the next two
                  ' asserts check.
                  frm.cmdOK.PerformClick()
                  Assert.Equal("Acme Testing", Scalar("SELECT Company FROM Setup"))
                  Assert.Equal("Labbie " & gProgVer & " - Acme Testing", MyProject.Forms.MDImain.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub AHeaderLogoIsImportedAndSaved()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Dim png = IO.Path.Combine(IO.Path.GetTempPath(), "labbie-logo-" & Guid.NewGuid().ToString("N") & ".png")
                  ' A small 12 by 6 blank bitmap is enough to be a valid PNG for the import.
                  Using bmp As New Drawing.Bitmap(12, 6)
                      bmp.Save(png, Drawing.Imaging.ImageFormat.Png)
                  End Using
                  Dim frm As New frmSetup()
                  frm.Show()
                  ' No logo is stored yet: the tab shows an empty picture.
                  frm.tabSetup.SelectTab(frm.tbHeaderLogo)
                  ' Every form that appears during the import click is handled as the file dialog
                  ' and gets the temporary PNG.
                  Answering(Sub(f) PickFile(f, png), Sub() frm.cmdImportHeaderLogo.PerformClick())
                  frm.cmdOK.PerformClick()
                  Assert.False(Shown("problem loading the image"))
                  ' The stored logo's byte length equals the file's length, so the imported bytes
                  ' are saved whole.
                  Assert.Equal(New IO.FileInfo(png).Length, CLng(Scalar("SELECT Length(Logo) FROM Setup")))
              End Sub)
    End Sub

    ' Job 5: Setup > Users
    <Fact>
    Public Sub ANewUserIsSavedAndJoinsTheLoginListAsFarAsTheLicenceAllows()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Dim frm As New frmUsers()
                  frm.Show()
                  ' Add New starts a blank user row. The values below fill it, and OK saves it.
                  frm.BindingNavigatorAddNewItem.PerformClick()
                  frm.UserNameTextBox.Text = "Tester"
                  frm.PasswordTextBox.Text = "secret"
                  ' SelectedIndex 1 gives level 1, as the later assert on [Level] shows. The list
                  ' index and the stored level agree here.
                  frm.cboLevels.SelectedIndex = 1
                  frm.ValidateChildren()
                  frm.cmdOK.PerformClick()
                  ' The second save goes through Edit, so an existing row is updated rather than a
                  ' new one added.
                  frm.btnEdit.PerformClick()
                  frm.PasswordTextBox.Text = "secret2"
                  frm.ValidateChildren()
                  frm.cmdOK.PerformClick()
                  frm.Close()
                  Assert.Equal("secret2", Scalar("SELECT [Password] FROM Users WHERE UserName='Tester'"))
                  Assert.Equal(1, CInt(Scalar("SELECT [Level] FROM Users WHERE UserName='Tester'")))
                  ' No user licence: the user is left out, with a message.
                  Dim dlg As New frmLogin()
                  ' The login list is built when the form shows. With no user licences, the new
                  ' user is left out and a "Not enough Licences" message appears.
                  ClosingLicenceForm(Sub() dlg.Show())
                  Assert.Equal(-1, dlg.cboUserName.FindStringExact("Tester"))
                  Assert.True(Shown("Not enough Licences"))
                  dlg.Close()
                  ' Behind the licence check: one user licensed.
                  gLicencedUsers = 1
                  Try
                      dlg = New frmLogin()
                      ClosingLicenceForm(Sub() dlg.Show())
                      Assert.NotEqual(-1, dlg.cboUserName.FindStringExact("Tester"))
                      dlg.Close()
                  Finally
                      ' The value goes back to 0, the count the first login check ran with, even
                      ' if an assert fails in between.
                      gLicencedUsers = 0
                  End Try
              End Sub)
    End Sub

    ''' <summary>Opens Setup > Users (a dialog) with a second user, Bob Lab, and runs the body in it.</summary>
    Private Shared Sub InUsers(ByVal body As Action(Of frmUsers))
        NewDatabase()
        LogIn()
        ' The ? placeholders are filled in order by Exec, which adds a level-1 user after the
        ' Administrator.
        Exec("INSERT INTO Users (UserName, [Password], [Level]) VALUES (?, ?, ?)", "Bob Lab", "bob123", 1)
        Dim done = False
        ' done makes the body run once for the first frmUsers only. Closing that form afterwards
        ' lets the dialog opened by the menu click return.
        Answering(Sub(f)
                      If done OrElse TypeOf f IsNot frmUsers Then Exit Sub
                      done = True
                      body(DirectCast(f, frmUsers))
                      ' Without this Close, the menu click that shows the dialog would not return.
                      f.Close()
                  End Sub, Sub() Main().mnuSetupUsers.PerformClick())
    End Sub

    <Fact>
    Public Sub AUserAddedWithTheNavigatorIsSavedFromItsToolbarAsANewRow()
        RunUi(Sub()
                  InUsers(Sub(frm)
                              frm.BindingNavigatorAddNewItem.PerformClick()
                              frm.UserNameTextBox.Text = "Jane Tech"
                              frm.PasswordTextBox.Text = "jane123"
                              frm.cboLevels.SelectedIndex = 2
                              ' The toolbar's Save takes no focus: the last box typed in is not validated.
                              frm.UsersBindingNavigatorSaveItem.PerformClick()
                          End Sub)
                  ' ListValues joins the rows with commas in UserID order. The Administrator is
                  ' level 5, the inserted user level 1, and the new one level 2 from SelectedIndex
                  ' 2.
                  Assert.Equal("Administrator:5,Bob Lab:1,Jane Tech:2", ListValues("SELECT UserName & ':' & [Level] FROM Users ORDER BY UserID"))
              End Sub)
    End Sub

    <Fact>
    Public Sub ALevelPickedWithTheKeyboardIsSaved()
        RunUi(Sub()
                  InUsers(Sub(frm)
                              ' Move Last goes to the inserted user, the last row by position.
                              frm.BindingNavigatorMoveLastItem.PerformClick()
                              frm.btnEdit.PerformClick()
                              frm.cboLevels.SelectedIndex = 2
                              ' Return pressed in the box's text, as the user ends the pick.
                              Dim box = GetType(ComboBox).GetField("textbox_ctrl", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm.cboLevels)
                              ' ChrW(13) is a carriage return, the character the Return key
                              ' produces in a key-press event.
                              GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(ChrW(13))})
                              frm.ValidateChildren()
                              frm.cmdOK.PerformClick()
                          End Sub)
                  ' The keyboard-ended pick must still store level 2 for the edited user.
                  Assert.Equal(2, CInt(Scalar("SELECT [Level] FROM Users WHERE UserName='Bob Lab'")))
              End Sub)
    End Sub

    <Fact>
    Public Sub AnEmailEditIsOfferedForSavingWhenTheFormCloses()
        RunUi(Sub()
                  InUsers(Sub(frm)
                              frm.BindingNavigatorMoveLastItem.PerformClick()
                              frm.btnEdit.PerformClick()
                              ' Typed in, as the user does: the box marks itself modified.
                              frm.txtCC.Text = "boss@lab.example"
                              frm.txtCC.Modified = True
                          End Sub)
                  ' The prompt appears when InUsers closes the form. The saved emailCC shows that
                  ' the answer given led to saving.
                  Assert.True(Shown("Save Modified Data"))
                  Assert.Equal("boss@lab.example", Scalar("SELECT emailCC FROM Users WHERE UserName='Bob Lab'"))
              End Sub)
    End Sub

    ' Job 6: Setup > Reference Numbers
    <Fact>
    Public Sub ReferenceFormatsAreSavedAndTheRegisterMenusFollowThem()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  ' The menu click shows the default frmReferences instance, which is why it is
                  ' read from MyProject.Forms afterwards.
                  Main().mnuSetupRefs.PerformClick()
                  Dim frm = MyProject.Forms.frmReferences
                  frm.tabReferences.SelectTab(frm.tabProject)
                  ' ValidateChildren after each edit commits the tab's bound text before the tab
                  ' is switched.
                  frm.txtProjectFormat.Text = "PR###"
                  frm.ValidateChildren()
                  frm.tabReferences.SelectTab(frm.tabSamples)
                  Dim row = frm.dgvSamples.Rows(0)
                  ' The sample grid's first row is the RefNumbers row with RefID 2, as the later
                  ' query by RefID shows.
                  Assert.Equal("Soil Tests", row.Cells(1).Value)
                  row.Cells(1).Value = "Gravel Tests"
                  frm.ValidateChildren()
                  ' OK saves, closes and rebuilds the menus, as the next login does (CustomiseMenus).
                  frm.cmdOK.PerformClick()
                  Assert.Equal("PR###", Scalar("SELECT ProjectRef FROM Setup"))
                  Assert.Equal("Gravel Tests", Scalar("SELECT RefName FROM RefNumbers WHERE RefID=2"))
                  ' The register menu item is labelled "Register " followed by the reference name,
                  ' so renaming the row renames the menu.
                  Assert.Equal("Register Gravel Tests", Main().mnuTestsReg1.Text)
              End Sub)
    End Sub

    ''' <summary>A new database, logged in, and Setup > Reference Numbers open on the tab.</summary>
    Private Shared Function References(ByVal Tab As String) As frmReferences
        NewDatabase()
        LogIn()
        Main().mnuSetupRefs.PerformClick()
        ' SelectTab with a string selects the tab page by its Name, so callers pass names such as
        ' "tabSamples".
        MyProject.Forms.frmReferences.tabReferences.SelectTab(Tab)
        Return MyProject.Forms.frmReferences
    End Function

    <Fact>
    Public Sub ASampleRegisterClickedInTheGridIsRenamed()
        RunUi(Sub()
                  Dim frm = References("tabSamples")
                  ' A click in the grid, as the user picks the register to rename.
                  TypeCell(frm.dgvSamples, 0, frm.dgvSamples.Columns(1).Name, "Soil Lab")
                  frm.cmdOK.PerformClick()
                  ' In RefID order, the first and third names stay as created. Only the middle
                  ' row, the first in the sample grid, is renamed.
                  Assert.Equal("Soils Cost Centre,Soil Lab,Other Tests", ListValues("SELECT RefName FROM RefNumbers ORDER BY RefID"))
              End Sub)
    End Sub

    <Fact>
    Public Sub AQuoteTypedAtTheEndOfTheBatchFormatIsTaken()
        RunUi(Sub()
                  Dim frm = References("tabBatch")
                  ' There is no assert: the test passes if typing a trailing quote and closing the
                  ' form raise nothing.
                  frm.txtBatchFormat.Text = "YY'"
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub MMInAReferenceFormatIsTheMonth()
        RunUi(Sub()
                  Dim frm = References("tabCube")
                  ' In YYMM-0000, YY is the two-digit year and MM the month. The zeros become the
                  ' first number, 0001.
                  frm.txtCubeFormat.Text = "YYMM-0000"
                  ' The example is read before closing, since it is the form's text box that shows
                  ' it.
                  Dim example = frm.txtCubeExample.Text
                  frm.Close()
                  ' Format with "yyMM" gives the current two-digit year and month to compare with.
                  ' MM is the month here, not minutes.
                  Assert.Equal(Format(Now, "yyMM") & "-0001", example)
              End Sub)
    End Sub

    ' Job 7: Setup > Holidays
    <Fact>
    Public Sub HolidaysAreCopiedToTheNextYear()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  ' A holiday of this year.
                  Labbie.modDatabase.Ad.Execute("INSERT INTO Holidays (Holidate, Holiday) VALUES (#12/25/" & Today.Year & "#, 'Christmas Day')")
                  Main().mnuSetupHolidays.PerformClick()
                  Dim frm = MyProject.Forms.frmHolidays
                  ' Copying adds the same day in the next year. It also shows a message saying the
                  ' form will close.
                  frm.BindingNavigatorCopyHolidays.PerformClick()
                  Assert.True(Shown("The form will CLOSE"))
                  ' Max(Holidate) picks the copy over the original, since the copy falls a year
                  ' later.
                  Assert.Equal(New Date(Today.Year + 1, 12, 25), CDate(Scalar("SELECT Max(Holidate) FROM Holidays WHERE Holiday='Christmas Day'")))
              End Sub)
    End Sub

    <Fact>
    Public Sub GoodFridayAndFamilyDayAreCopiedToNextYearsEaster()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  ' F_easter_date gives Easter Sunday of the year. Good Friday is two days before
                  ' it and Family Day one day after.
                  Dim Easter = F_easter_date(Today.Year)
                  Exec("INSERT INTO Holidays (Holidate, Holiday) VALUES (?,?)", Easter.AddDays(-2), "Good Friday")
                  Exec("INSERT INTO Holidays (Holidate, Holiday) VALUES (?,?)", Easter.AddDays(1), "Family Day")
                  Main().mnuSetupHolidays.PerformClick()
                  MyProject.Forms.frmHolidays.BindingNavigatorCopyHolidays.PerformClick()
                  ' The copies must follow next year's Easter, not the same calendar day a year
                  ' on, because Easter moves.
                  Easter = F_easter_date(Today.Year + 1)
                  Assert.Equal(Easter.AddDays(-2), CDate(Scalar("SELECT Max(Holidate) FROM Holidays WHERE Holiday='Good Friday'")))
                  Assert.Equal(Easter.AddDays(1), CDate(Scalar("SELECT Max(Holidate) FROM Holidays WHERE Holiday='Family Day'")))
              End Sub)
    End Sub

    <Fact>
    Public Sub AllHolidaysAreListedWhenTheFormOpens()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  ' Two holidays in each of two years. The form must list all four, not just one
                  ' year's.
                  For Each d In {"#12/25/2026#", "#12/16/2026#", "#12/25/2027#", "#12/16/2027#"}
                      Labbie.modDatabase.Ad.Execute("INSERT INTO Holidays (Holidate, Holiday) VALUES (" & d & ", 'H')")
                  Next
                  Main().mnuSetupHolidays.PerformClick()
                  Dim frm = MyProject.Forms.frmHolidays
                  ' The row count is taken before Close, while the grid is still loaded.
                  Dim shown = frm.dgvHolidays.Rows.Count
                  frm.Close()
                  Assert.Equal(4, shown)
              End Sub)
    End Sub

    <Fact>
    Public Sub AHolidayIsAddedSavedAndDeleted()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Main().mnuSetupHolidays.PerformClick()
                  Dim frm = MyProject.Forms.frmHolidays
                  frm.BindingNavigatorAddNewItem.PerformClick()
                  ' The date goes through the bound picker, and the name is typed into the grid
                  ' cell as a user would.
                  frm.HolidateDateTimePicker.Value = New Date(Today.Year, 1, 1)
                  TypeInto(frm.dgvHolidays.CurrentRow.Cells("Holiday"), "New Year's Day")
                  frm.BindingNavigatorSaveItem.PerformClick()
                  Assert.Equal("New Year's Day", Scalar("SELECT Holiday FROM Holidays WHERE Holidate=#1/1/" & Today.Year & "#"))
                  ' Delete and then Save must remove the row from the table, leaving none and no
                  ' failure message.
                  frm.BindingNavigatorDeleteItem.PerformClick()
                  frm.BindingNavigatorSaveItem.PerformClick()
                  Assert.Equal(0, CInt(Scalar("SELECT Count(*) FROM Holidays")))
                  Assert.False(Shown("Save failed"))
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub HolidaysAreNotCopiedWhenNextYearHasThem()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  ' The doubled quote is SQL's escape for the apostrophe in the name.
                  Labbie.modDatabase.Ad.Execute("INSERT INTO Holidays (Holidate, Holiday) VALUES (#1/1/" & (Today.Year + 1) & "#, 'New Year''s Day')")
                  Main().mnuSetupHolidays.PerformClick()
                  MyProject.Forms.frmHolidays.BindingNavigatorCopyHolidays.PerformClick()
                  ' Copying is refused once next year has any holiday, so the count stays at the
                  ' one row inserted.
                  Assert.True(Shown("You already have holidays for next year!"))
                  Assert.Equal(1, CInt(Scalar("SELECT Count(*) FROM Holidays")))
                  MyProject.Forms.frmHolidays.Close()
              End Sub)
    End Sub

    ''' <summary>Types the text into the grid's cell as a user does (its editing control, then the end of the edit).</summary>
    Private Shared Sub TypeInto(ByVal cell As DataGridViewCell, ByVal text As String)
        Dim grid = cell.DataGridView
        ' The cell must be current before BeginEdit, since editing always starts on the current
        ' cell.
        grid.CurrentCell = cell
        ' BeginEdit(True) selects all of the cell's text. On a read-only cell it returns False and
        ' EditingControl stays Nothing, so the next line would fail.
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
        ' EndEdit commits the editing control's text back into the cell and its bound row.
        grid.EndEdit()
    End Sub

    ' Job 8: Setup > Price List, File > Import > Price List
    <Fact>
    Public Sub PricesAreImportedSavedRepricedRenumberedAndDeleted()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  ' The two rows cover both actions: 1.1 is to be renumbered to 3.2 and repriced
                  ' to 55, and 02.01 is marked Delete with no new rate.
                  Dim imp = Importing("Prices", "Item No,PrIXnew,Description,Rate,New Rate" & vbCrLf & "1.1,3.2,Cube test,50,55" & vbCrLf & "02.01,Delete,Sieve,100," & vbCrLf)
                  imp.cmdImport.PerformClick()
                  Assert.True(Shown("2 records added"))
                  imp.Close()
                  ' The "New Rate" column lands in RateNew, while Rate keeps 50 until the new
                  ' price is applied.
                  Assert.Equal(55D, CDec(Scalar("SELECT RateNew FROM Prices WHERE PrIX='1.1'")))
                  Main().mnuSetupPrice.PerformClick()
                  Dim frm = MyProject.Forms.frmPriceList
                  Dim row = frm.dgvPrices.Rows(0)
                  ' The first grid row is 02.01, not 1.1, even though 1.1 was imported first.
                  Assert.Equal("02.01", row.Cells("PrIX").Value)
                  TypeInto(row.Cells("Description"), "Sieve analysis")
                  frm.PricesBindingNavigatorSaveItem.PerformClick()
                  Assert.True(Shown("Update Successful!"))
                  Assert.Equal("Sieve analysis", Scalar("SELECT Description FROM Prices WHERE PrIX='02.01'"))
                  frm.tsbApplyNewPrice.PerformClick()
                  ' Applying the new price copies RateNew into Rate, so 50 becomes 55.
                  Assert.Equal(55D, CDec(Scalar("SELECT Rate FROM Prices WHERE PrIX='1.1'")))
                  frm.tsbRenumber.PerformClick()
                  ' Renumbering gives 1.1 its new number 3.2, stored with each part padded to two
                  ' digits as 03.02.
                  Assert.Equal(1, CInt(Scalar("SELECT Count(*) FROM Prices WHERE PrIX='03.02'")))
                  frm.tsbApplyDelete.PerformClick()
                  ' Only the row marked Delete goes. One item is reported, and 02.01 no longer
                  ' exists.
                  Assert.True(Shown("1 item was Deleted"))
                  Assert.Equal(0, CInt(Scalar("SELECT Count(*) FROM Prices WHERE PrIX='02.01'")))
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub AColumnWithNoHeadingIsNotImportedAsTheItemNo()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  ' The first column has a blank heading and holds "x". The Item No values are in
                  ' the second column.
                  Dim imp = Importing("Prices", ",Item No,Description,Rate" & vbCrLf & "x,1.1,Cube test,50" & vbCrLf)
                  imp.cmdImport.PerformClick()
                  imp.Close()
                  ' The only stored PrIX is 1.1, so the blank-headed column's "x" was not taken as
                  ' the item number.
                  Assert.Equal("1.1", ListValues("SELECT PrIX FROM Prices"))
              End Sub)
    End Sub

    ' Job 9: Setup > Clients, File > Import > Clients
    <Fact>
    Public Sub AClientIsAddedFoundSavedCountedAndDeleted()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  ' The "Telephone" heading is imported into the Tel column, as the next query
                  ' shows.
                  Dim imp = Importing("Clients", "Client ID,Client Name,Telephone" & vbCrLf & "BUI001,Builders Ltd,011 555" & vbCrLf)
                  imp.cmdImport.PerformClick()
                  Assert.True(Shown("1 record added"))
                  imp.Close()
                  Assert.Equal("011 555", Scalar("SELECT Tel FROM Clients WHERE ClientIX='BUI001'"))
                  Main().mnuSetupClients.PerformClick()
                  Dim frm = MyProject.Forms.frmClient
                  frm.BindingNavigatorAddNewItem.PerformClick()
                  frm.txtClient.Text = "Acme Mining"
                  frm.txtClientIX.Text = "ACM001"
                  ' Typing marks the box modified, which turns Save on.
                  frm.txtClient.Modified = True
                  ' ValidateChildren commits both boxes to the new row before the toolbar Save,
                  ' which takes no focus.
                  frm.ValidateChildren()
                  frm.ClientsBindingNavigatorSaveItem.PerformClick()
                  Assert.True(Shown("Update Successful!"))
                  Assert.Equal("Acme Mining", Scalar("SELECT Client FROM Clients WHERE ClientIX='ACM001'"))
                  frm.BindingNavigatorSearchItem.Text = "Builders Ltd"
                  ' OnKeyDown is protected, so Enter is sent to the search box through reflection.
                  ' The form then moves to the matching client.
                  GetType(ToolStripControlHost).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.BindingNavigatorSearchItem, {New KeyEventArgs(Keys.Enter)})
                  Assert.Equal("BUI001", frm.txtClientIX.Text)
                  frm.cmdStats.PerformClick()
                  ' The statistics message uses vbLf line breaks and counts the client's projects,
                  ' none here.
                  Assert.True(Shown("Client 'BUI001' has" & vbLf & "0 Projects with"))
                  frm.BindingNavigatorDeleteItem.PerformClick()
                  Assert.Equal(0, CInt(Scalar("SELECT Count(*) FROM Clients WHERE ClientIX='BUI001'")))
                  ' After deleting the client just found, only the client added by hand remains.
                  Assert.Equal(1, CInt(Scalar("SELECT Count(*) FROM Clients")))
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub OnlyAnOwnerDeletesAClient()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Labbie.modDatabase.Ad.Execute("INSERT INTO Clients (ClientIX, Client) VALUES ('ACM001', 'Acme Mining')")
                  Main().mnuSetupClients.PerformClick()
                  ' Level 2 is below Owner, so the delete must be refused.
                  gUsrLvl = 2
                  Try
                      MyProject.Forms.frmClient.BindingNavigatorDeleteItem.PerformClick()
                  Finally
                      ' Level 5 is restored in Finally so the rest of the test runs as
                      ' Administrator even if the click throws.
                      gUsrLvl = 5
                  End Try
                  Assert.True(Shown("Security Level of 'Owner' or higher to delete Clients"))
                  Assert.Equal(1, CInt(Scalar("SELECT Count(*) FROM Clients")))
                  MyProject.Forms.frmClient.Close()
              End Sub)
    End Sub

    ' Job 10: Setup > Projects, Setup > Project Pricing
    <Fact>
    Public Sub AProjectIsAddedCheckedSavedPricedAndMerged()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Labbie.modDatabase.Ad.Execute("INSERT INTO Clients (ClientIX, Client) VALUES ('ACM001', 'Acme Mining')")
                  Labbie.modDatabase.Ad.Execute("INSERT INTO Projects (ClientIX, ProjectNo, Project) VALUES ('ACM001', 1, 'Main Road')")
                  Labbie.modDatabase.Ad.Execute("INSERT INTO Prices (PrIX, Test, Description, Rate) VALUES ('01.01', 'Cube', 'Cube test', 50)")
                  ' Both prices share the Test "Cube", which is what the duplicate message below
                  ' names.
                  Labbie.modDatabase.Ad.Execute("INSERT INTO Prices (PrIX, Test, Description, Rate) VALUES ('01.02', 'Cube', 'Cube test, urgent', 80)")
                  Main().mnuSetupProjects.PerformClick()
                  Dim frm = MyProject.Forms.frmProjects
                  ' A new project of the client picked in the list, with the name of its other project.
                  frm.BindingNavigatorAddNewItem.PerformClick()
                  frm.cboClient.SelectedValue = "ACM001"
                  ' Setting SelectedValue in code does not raise SelectionChangeCommitted, which
                  ' only user picks raise, so the event is invoked by reflection.
                  GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(frm.cboClient, {EventArgs.Empty})
                  frm.txtProject.Text = "Main Road"
                  ' Leaving the name shows its duplicate; Cancel stops checking and keeps it.
                  Answers.Enqueue(DialogResult.Cancel)
                  frm.ValidateChildren()
                  ' Despite the duplicate name, the save goes through and the new project takes
                  ' ProjectNo 2, the next number after the existing 1.
                  frm.BindNavSaveItem.PerformClick()
                  Assert.True(Shown("1 Project 'Main Road' already exists," & vbLf & "for this Client!"))
                  Assert.True(Shown("Update Successful!"))
                  Assert.Equal("Main Road", Scalar("SELECT Project FROM Projects WHERE ClientIX='ACM001' AND ProjectNo=2"))
                  frm.tbProjects.SelectTab(frm.tbPgeBilling)
                  ' Both price-list items are added to the new project, and the message names the
                  ' Test they share.
                  frm.cmdAddPrices.PerformClick()
                  Assert.True(Shown("2 Items were added from the Price List."))
                  Assert.True(Shown("The duplicates are: " & vbLf & "Cube"))
                  frm.BindNavSaveItem.PerformClick()
                  Assert.Equal(80D, CDec(Scalar("SELECT Rate FROM ProjectPrices WHERE ClientIX='ACM001' AND ProjectNo=2 AND PrIX='01.02'")))
                  ' An invoice on project 2 lets the merge be checked for moving it to project 1.
                  Labbie.modDatabase.Ad.Execute("INSERT INTO Invoices (InvNo, ClientIX, ProjectNo) VALUES (7, 'ACM001', 2)")
                  ' The prompt is answered with 1, the project number to merge into.
                  Answering(Typing("1"), Sub() frm.BindingNavigatorMerge.PerformClick())
                  Assert.True(Shown("Is this OK?"))
                  Assert.Equal(1, CInt(Scalar("SELECT Count(*) FROM Projects")))
                  Assert.Equal(1, CInt(Scalar("SELECT ProjectNo FROM Invoices WHERE InvNo=7")))
                  ' After merging, one project remains, the invoice points at 1, and no project
                  ' prices are left behind.
                  Assert.Equal(0, CInt(Scalar("SELECT Count(*) FROM ProjectPrices")))
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub AProjectPriceIsEditedAndSaved()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Labbie.modDatabase.Ad.Execute("INSERT INTO Clients (ClientIX, Client) VALUES ('ACM001', 'Acme Mining')")
                  Labbie.modDatabase.Ad.Execute("INSERT INTO Projects (ClientIX, ProjectNo, Project) VALUES ('ACM001', 1, 'Main Road')")
                  Labbie.modDatabase.Ad.Execute("INSERT INTO Prices (PrIX, Test, Rate) VALUES ('01.01', 'Cube', 50)")
                  Labbie.modDatabase.Ad.Execute("INSERT INTO ProjectPrices (ClientIX, ProjectNo, PrIX, Rate, BillFor) VALUES ('ACM001', 1, '01.01', 50, 'Cube')")
                  Main().mnuSetupPricing.PerformClick()
                  Dim frm = MyProject.Forms.frmProjectPrices
                  ' The grid's first column holds the client code of the one project price row.
                  Assert.Equal("ACM001", frm.dgvProjectPrices.Rows(0).Cells(0).Value)
                  ' Column 2 is the rate: 50 becomes 65 and OK saves it.
                  TypeInto(frm.dgvProjectPrices.Rows(0).Cells(2), "65")
                  frm.cmdOK.PerformClick()
                  Assert.Equal(65D, CDec(Scalar("SELECT Rate FROM ProjectPrices WHERE PrIX='01.01'")))
                  ' Saving stamps ModifiedBy with the logged-in user name in gUser.
                  Assert.Equal(gUser, Scalar("SELECT ModifiedBy FROM ProjectPrices WHERE PrIX='01.01'"))
              End Sub)
    End Sub

    ' Setup > Test Components, a saved row's drop-down list opened and closed without a pick
    <Fact>
    Public Sub ASavedRowsItemListOpensOnItsItemAndKeepsItWhenNothingIsPicked()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Prices (PrIX, Description, Test) VALUES (?,?,?)", "01.01", "Sieve analysis", "Sieve")
                  Exec("INSERT INTO Prices (PrIX, Description, Test) VALUES (?,?,?)", "05.01", "Point load index", "Generic")
                  Exec("INSERT INTO Prices (PrIX, Description, Test) VALUES (?,?,?)", "05.02", "Slake durability", "Generic")
                  Exec("INSERT INTO Components (PrIX, PrIX2) VALUES (?,?)", "05.01", "01.01")
                  ' Two component rows both belong to 05.01, so each grid row's item list must
                  ' open on 05.01.
                  Exec("INSERT INTO Components (PrIX, PrIX2) VALUES (?,?)", "05.01", "05.02")
                  ' OpenChild clicks the menu item and returns the form of the given type that it
                  ' opens.
                  Dim frm = OpenChild(Of frmComponents)(Main().mnuSetupTestComponents)
                  Dim grid = frm.dgvComponents
                  For Row = 0 To 1
                      ' A click enters the cell, the next begins its edit; a click on another cell ends it.
                      If grid.CurrentCell.RowIndex <> Row Then ClickCell(grid, Row, "PrIX")
                      ClickCell(grid, Row, "PrIX")
                      Dim Combo = CType(grid.EditingControl, ComboBox)
                      Assert.Equal("05.01", Combo.SelectedValue)
                      ' The list text is the PrIX, two spaces, then the description.
                      Assert.Equal("05.01  Point load index", Combo.Text)
                      ClickCell(grid, Row, "PrIX2")
                      ' Moving to another cell without picking must leave the row's PrIX as 05.01.
                      Assert.Equal("05.01", grid.Rows(Row).Cells("PrIX").Value)
                  Next
                  ' If a grid error or validation message appeared, all the messages shown are
                  ' joined into the failure text.
                  Assert.False(Shown("Grid_DataError") OrElse Shown("CellValidating"), String.Join(" | ", Messages))
                  frm.BindNavSaveItem.PerformClick()
                  ' Saving must keep both component rows, with none lost or doubled by opening the
                  ' lists.
                  Assert.Equal(2, CInt(Scalar("SELECT Count(*) FROM Components WHERE PrIX='05.01'")))
                  frm.Close()
              End Sub)
    End Sub
End Class
