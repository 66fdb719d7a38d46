Option Compare Text

''' <summary>
''' The splash screen that My.Application shows while the program starts, and the Help > About
''' box (fCloseButton set first). As a splash it stays on top until something takes it off with
''' NotOnTop, so that a message box is not hidden behind it.
''' </summary>
Public Class frmSplash

    Private Sub frmSplash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        lblProgram.Text = gProgNam
        lblVersion.Text = gProgVer & "  (" & Format(gProgDate, "d MMMM yyyy") & ")"
        lblCompany.Text = gCompany
        ' The About box has a button to close it; the splash screen closes itself.
        cmdOK.Visible = fCloseButton
        Me.TopMost = Not fCloseButton
        If Not fCloseButton Then SplashIsOnTop = True
    End Sub

    Private Sub frmSplash_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not fCloseButton Then SplashIsOnTop = False
        fCloseButton = False
    End Sub

    ''' <summary>
    ''' Takes the splash screen off top. The splash runs on a thread of its own, so this acts on
    ''' the open splash form itself, not on a default instance of this thread.
    ''' </summary>
    Public Shared Sub NotOnTop()
        SplashIsOnTop = False
        For Each frm As Form In Application.OpenForms
            If TypeOf frm Is frmSplash Then
                If frm.InvokeRequired Then
                    frm.BeginInvoke(New MethodInvoker(Sub() frm.TopMost = False))
                Else
                    frm.TopMost = False
                End If
            End If
        Next
    End Sub

End Class
