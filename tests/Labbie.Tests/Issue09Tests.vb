Imports System.Windows.Forms
Imports Labbie.My

''' <summary>Issue 9: open the database, log in, licence, and the setup forms.</summary>
Public Class Issue09Tests

    ''' <summary>Runs body while a timer hands every modal form other than a message box to answer.</summary>
    Private Shared Sub Answering(ByVal answer As Action(Of Form), ByVal body As Action)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.Visible AndAlso f.Modal AndAlso f.GetType().Name <> "MessageBoxForm" Then answer(f)
                               Next
                           End Sub
        t.Start()
        Try
            body()
        Finally
            t.Dispose()
        End Try
    End Sub

    ''' <summary>Types the text into an input box (a plain Form with a TextBox) and presses OK.</summary>
    Private Shared Function Typing(ByVal text As String) As Action(Of Form)
        Return Sub(f)
                   If f.GetType() IsNot GetType(Form) Then Exit Sub
                   f.Controls.OfType(Of TextBox)().First().Text = text
                   f.DialogResult = DialogResult.OK
               End Sub
    End Function

    Private Shared Function Scalar(ByVal sql As String) As Object
        Return Labbie.modDatabase.Ad.Execute(sql).Fields(0).Value
    End Function

    ' Job 1: File > Open
    <Fact>
    Public Sub OpeningTheBackEndShowsTheCompanyInTheTitle()
        RunUi(Sub()
                  Dim file = NewDatabase()
                  MyProject.Forms.MDImain.Text = ""
                  SaveSetting("Labbie", "Settings", "BackEndDB", file.Replace("/", "\"))
                  Assert.True(OpenAndCheckBackend())
                  Assert.Equal("Labbie " & gProgVer & " - Labbie Laboratory", MyProject.Forms.MDImain.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub AFileWithoutASetupTableIsNotALabbieDatabase()
        RunUi(Sub()
                  Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "labbie-test-" & Guid.NewGuid().ToString("N") & ".mdb")
                  Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
                      cn.Open()
                      Using cmd = cn.CreateCommand()
                          cmd.CommandText = "CREATE TABLE Other (X INTEGER)"
                          cmd.ExecuteNonQuery()
                      End Using
                  End Using
                  DBPathFile = file.Replace("/", "\")
                  Assert.False(OpenDatabase())
                  Assert.True(Shown("is not a Labbie Database"))
              End Sub)
    End Sub

    <Fact>
    Public Sub AMissingBackEndLeadsToTheFileDialog()
        RunUi(Sub()
                  SaveSetting("Labbie", "Settings", "BackEndDB", IO.Path.GetTempPath().Replace("/", "\") & "NoSuchLabbie.mdb")
                  Dim dialogShown = False
                  Answering(Sub(f)
                                dialogShown = True
                                f.DialogResult = DialogResult.Cancel
                            End Sub,
                            Sub() Assert.False(OpenBackEnd()))
                  Assert.True(Shown("Database not found!"))
                  Assert.True(dialogShown)
                  Assert.True(Shown("Cancelled!"))
              End Sub)
    End Sub

    ' Job 2: File > Log in
    <Fact>
    Public Sub LoggingInShowsTheUserAndLevelAndCancelLogsOut()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Dim bar = MyProject.Forms.MDImain.StatusBar1
                  Assert.Equal("Administrator", bar.Items(2).Text.Trim())
                  Assert.Equal("Administrator", bar.Items(3).Text)
                  Dim again As New frmLogin()
                  again.Show()
                  again.cmdCancel.PerformClick()
                  Assert.Equal(-1, gUsrLvl)
                  Assert.False(MyProject.Forms.MDImain.mnuSetup.Enabled)
              End Sub)
    End Sub

    <Fact>
    Public Sub AShortNewPasswordIsRefusedAndALongOneSaved()
        RunUi(Sub()
                  NewDatabase()
                  Dim login As New frmLogin()
                  login.Show()
                  login.cboUserName.SelectedIndex = login.cboUserName.FindStringExact("Administrator")
                  login.txtPassword.Text = "labbie"
                  login.cmdChangePwd.PerformClick()
                  login.txtNewPwd.Text = "abcd"
                  login.txtCfmPswd.Text = "abcd"
                  login.cmdOK.PerformClick()
                  Assert.True(Shown("at least 5 Characters"))
                  login.txtNewPwd.Text = "abcde"
                  login.txtCfmPswd.Text = "abcde"
                  login.cmdOK.PerformClick()
                  Assert.Equal("abcde", Scalar("SELECT [Password] FROM Users WHERE UserName='Administrator'"))
              End Sub)
    End Sub

    ' Job 3: Setup > Licensing
    <Fact>
    Public Sub TheLicenceFormShowsTheCountsAndBuildsTheRequest()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Labbie.modDatabase.Ad.Execute("INSERT INTO Sieve (SampleIX) VALUES (1)")
                  Dim frm As New frmLicence()
                  frm.Show()
                  Assert.Equal("0", frm.txtTestTot.Text)
                  Assert.Equal("1", frm.txtTestUsed.Text)
                  Assert.Equal("-1", frm.txtTestLeft.Text)
                  frm.cboTestAdd.Text = "1000"
                  Answers.Enqueue(DialogResult.No)
                  frm.cmdApply.PerformClick()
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
                  frm.Show()
                  Dim serial = Scalar("SELECT Licence1 FROM Setup")
                  Answering(Typing(New String("7"c, 32)), Sub() frm.cmdEnterKey.PerformClick())
                  Assert.True(Shown("Invalid Key code"))
                  Assert.Equal(serial, Scalar("SELECT Licence1 FROM Setup"))
                  frm.Close()
              End Sub)
    End Sub
End Class
