Imports System.Windows.Forms
Imports Labbie.My

''' <summary>Open a new database and log in as the program does.</summary>
Public Class LoginTests
    ''' <summary>
    ''' The administrator account in a new database logs in at level 5, and mnuCube being enabled
    ''' afterwards shows that the login step also switches the data menus on in the main form.
    ''' </summary>
    <Fact>
    Public Sub AdministratorLogsInAndTheDataMenusComeOn()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Assert.Equal(5, gUsrLvl)
                  Assert.True(MyProject.Forms.MDImain.mnuCube.Enabled)
              End Sub)
    End Sub

    <Fact>
    Public Sub AWrongPasswordIsRefused()
        RunUi(Sub()
                  NewDatabase()
                  ' The level is set to -1 first, so the check at the end can only pass if the
                  ' refused login left gUsrLvl untouched.
                  gUsrLvl = -1
                  Dim login As New frmLogin()
                  login.Show()
                  ' FindStringExact gives -1 when no item matches, and -1 as SelectedIndex clears
                  ' the selection, so a missing Administrator entry leaves no user chosen.
                  login.cboUserName.SelectedIndex = login.cboUserName.FindStringExact("Administrator")
                  login.txtPassword.Text = "wrong"
                  login.cmdOK.PerformClick()
                  Assert.True(Shown("Invalid Password"))
                  Assert.Equal(-1, gUsrLvl)
                  login.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub TheFirstLogInFromAPcMarksTheUserOnline()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  ' The column name needs brackets because of its question mark; the PC check
                  ' below only requires some non-empty value, not a particular machine name.
                  Assert.True(CBool(Scalar("SELECT [Online?] FROM Users WHERE UserName='Administrator'")))
                  Assert.NotEqual("", Convert.ToString(Scalar("SELECT PC FROM Users WHERE UserName='Administrator'")))
              End Sub)
    End Sub

    <Fact>
    Public Sub WithoutAnAdministratorTheLoginListOffersTheOneItAdds()
        RunUi(Sub()
                  NewDatabase()
                  ' Users left, none of them at level 5.
                  Exec("DELETE FROM Users")
                  ' The one remaining user is at level 1, so the list starts with no level-5 user
                  ' in it.
                  Exec("INSERT INTO Users (UserName, [Password], [Level]) VALUES (?, ?, ?)", "Bob Lab", "bob123", 1)
                  Dim dlg As New frmLogin()
                  ' The handler closes any frmLicence that appears while dlg is shown, so the test
                  ' does not wait on that form.
                  Answering(Sub(f) If TypeOf f Is frmLicence Then f.Close(), Sub() dlg.Show())
                  ' Administrator is expected in the list even though the Users table had no such
                  ' row before the form was shown.
                  Assert.NotEqual(-1, dlg.cboUserName.FindStringExact("Administrator"))
                  dlg.Close()
                  ' No user left at all: the wildcard is still found.
                  Exec("DELETE FROM Users")
                  dlg = New frmLogin()
                  Answering(Sub(f) If TypeOf f Is frmLicence Then f.Close(), Sub() dlg.Show())
                  Assert.NotEqual(-1, dlg.cboUserName.FindStringExact("Administrator"))
                  ' Even with the table empty, no wildcard warning may have appeared, and the test
                  ' also expects modDatabase.Star to hold "*".
                  Assert.False(Shown("WildCards not accepted"))
                  Assert.Equal("*", Labbie.modDatabase.Star)
                  dlg.Close()
              End Sub)
    End Sub
End Class
