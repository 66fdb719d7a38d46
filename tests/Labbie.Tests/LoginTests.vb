Imports System.Windows.Forms
Imports Labbie.My

''' <summary>Open a new database and log in as the program does.</summary>
Public Class LoginTests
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
                  gUsrLvl = -1
                  Dim login As New frmLogin()
                  login.Show()
                  login.cboUserName.SelectedIndex = login.cboUserName.FindStringExact("Administrator")
                  login.txtPassword.Text = "wrong"
                  login.cmdOK.PerformClick()
                  Assert.True(Shown("Invalid Password"))
                  Assert.Equal(-1, gUsrLvl)
                  login.Close()
              End Sub)
    End Sub
End Class
