' Lets the user send a report by email or fax, and changes its behaviour according to the form's
' caption text. Load hides or fills the recipient, subject and signature fields for that caption.
' OK or Skip then calls ExportSetup and either ExportSelection or Send1EmailFax on
' frmReports.AnyReport. Closing clears AnyReport's four send flags unless the caption is
' "Invoicing". The shared globals tmp, SQL, Msg and Hed carry values between steps, so tmp still
' holds the subject text that Load built when SaveEmailAdd later reads it.
Option Compare Text
Public Class frmSendReports
    Private Sub frmSendReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo L1

        stsSendReports.Text = ""

        ' In invoicing mode all compose controls are hidden and only Skip is offered. Every other
        ' caption shows them and preloads the current user's emailSIG signature as the message
        ' body.
        If Me.Text = "Invoicing" Then
            cmdSkip.Enabled = True
            ShowControls(False)
        Else
            ShowControls(True)
            SQL = "SELECT emailSIG FROM Users WHERE UserID=" & gUserID
            rchMessage.Text = ListValues(SQL)
        End If

        If Me.Text = "Send current report as email" Or Me.Text = "Send current report as fax" Then 'Send current report
            Dim EmOrFax As String
            If Me.Text = "Send current report as email" Then
                EmOrFax = "Email"
            Else
                EmOrFax = "Fax"
            End If
            tmp = ""
            ' Reading Current fails if there is no current row or no Project column, and tmp then
            ' stays empty. In that case the subject falls back to Hed.
            On Error Resume Next
            tmp = "Cube strength for " & frmReports.AnyReport.NaviBindingSource.Current("Project")
            If tmp = "" Then
                tmp = Hed
                On Error GoTo L1
            Else 'Batch #
                On Error GoTo L1
                ' Only grouping mode 2 appends the batch, so project "X" with batch 7 gives "Cube
                ' strength for X (Batch 7)".
                If gGrouping = 2 Then tmp = tmp & " (Batch " & frmReports.AnyReport.NaviBindingSource.Current("BatchID") & ")"
                ' The column read is named by EmOrFax, so the current row's Email or Fax value
                ' prefills the address. A null value leaves the box as it was.
                If Not IsDBNull(frmReports.AnyReport.NaviBindingSource.Current(EmOrFax)) Then
                    txtEmailAdd.Text = frmReports.AnyReport.NaviBindingSource.Current(EmOrFax)
                End If
            End If
            txtSubject.Text = tmp
            SQL = "SELECT emailSIG FROM Users WHERE UserID=" & gUserID
            rchMessage.Text = ListValues(SQL)
        Else
            ' Outside the two "current report" captions, the address and subject stay disabled
            ' unless cmdSetup enables them again.
            txtEmailAdd.Enabled = False
            txtSubject.Enabled = False
        End If
        chkHtml.Checked = True

L0:
        ErrMsg = ""
        Exit Sub
L1:
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub frmSendReports_Load in " & Me.Name)
        Resume L0
        Resume
    End Sub
    Private Sub frmSendReports_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error GoTo L1
        If Me.Text <> "Invoicing" Then
            ' Clearing all four flags means closing the form abandons any pending send mode on
            ' AnyReport.
            frmReports.AnyReport.SendCurrentEmail = False
            frmReports.AnyReport.SendCurrentFax = False
            frmReports.AnyReport.SendBatchEmail = False
            frmReports.AnyReport.SendBatchFax = False
        End If
        Me.Dispose()
L0:
        ErrMsg = ""
        Exit Sub
L1:
        Hed = "Error in Sub frmSendReports_FormClosing in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If txtEmailAdd.Enabled Then
            ' The address format is checked only for the "current report as email" caption, so fax
            ' numbers pass through unchecked.
            If Not IsValidEmail(txtEmailAdd.Text) And Me.Text = "Send current report as email" Then
                Msg = "Invalid Email Address format!"
                MsgBox(Msg, MsgBoxStyle.Critical)
                txtEmailAdd.Focus()
                Exit Sub
            Else
                ' Only the "Send Email" and "Send fax" captions write the address back to
                ' Projects, and AnyReport's navigation data is then reloaded.
                If Me.Text = "Send Email" Then
                    SaveEmailAdd("Email")
                ElseIf Me.Text = "Send fax" Then
                    SaveEmailAdd("Fax")
                End If
                frmReports.AnyReport.GetNavigData()
            End If
        End If
        ' ExportSetup always runs first, and the caption then chooses between exporting the
        ' selection and sending one email or fax.
        frmReports.AnyReport.ExportSetup()
        If Me.Text = "Send Email" Then
            frmReports.AnyReport.ExportSelection()
        Else
            frmReports.AnyReport.Send1EmailFax()
        End If
    End Sub
    Private Sub SaveEmailAdd(ByVal Field As String)
        Dim Nm As String = tmp
        Dim Conn As New OleDb.OleDbConnection(ConStr)
        Dim Cmd As New OleDb.OleDbCommand
        Cmd.CommandType = CommandType.Text
        ' The column name is spliced into the SQL text, and the WHERE condition is taken word for
        ' word from the shared tmp value at call time. Only the address itself is passed as a
        ' parameter.
        Cmd.CommandText = "UPDATE Projects SET " & Field & "=? WHERE " & Nm
        Cmd.Parameters.AddWithValue("?", txtEmailAdd.Text)
        Cmd.Connection = Conn
        Try
            Conn.Open()
            Cmd.ExecuteNonQuery()
        Finally
            Conn.Close()
            Cmd.Dispose()
        End Try
        ' The saved address is kept in gAction after the update.
        gAction = txtEmailAdd.Text
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
    Private Sub cmdSkip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSkip.Click
        ' The worker is started before the send so it runs alongside it. InnerCounter is then
        ' advanced, presumably to move to the next item.
        BackgroundWorker1.WorkerReportsProgress = True
        BackgroundWorker1.WorkerSupportsCancellation = True
        BackgroundWorker1.RunWorkerAsync()
        frmReports.AnyReport.InnerCounter += 1
        frmReports.AnyReport.ExportSetup()
        If Me.Text = "Send Email" Then
            frmReports.AnyReport.ExportSelection()
        Else
            frmReports.AnyReport.Send1EmailFax()
        End If

        ' Hiding the address and disabling both buttons stops a second send while "Sending..." is
        ' shown.
        txtEmailAdd.Visible = False
        cmdSkip.Enabled = False
        cmdOK.Enabled = False
        cmdOK.Text = "Sending..."
    End Sub
    ''' <summary>
    ''' Shows or hides the whole compose area as one unit.
    ''' </summary>
    Private Sub ShowControls(ByVal TrueFalse As Boolean)
        lblTo.Visible = TrueFalse
        txtEmailAdd.Visible = TrueFalse
        lblSubject.Visible = TrueFalse
        txtSubject.Visible = TrueFalse
        lblMsgForEmail.Visible = TrueFalse
        chkHtml.Visible = TrueFalse
        chkCvrLetter.Visible = TrueFalse
        rchMessage.Visible = TrueFalse
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If FontDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' The chosen font applies only to the selected text in the message.
            rchMessage.SelectionFont = FontDialog1.Font
        End If
    End Sub

    Private Sub txtEmailAdd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtEmailAdd.KeyPress
        If Me.Text = "Send fax" Or Me.Text = "Send current report as fax" Then
            Select Case e.KeyChar
                ' For fax captions, keys from space to apostrophe, "*" to ",", "." to "/" and ":"
                ' upward are blocked. Digits, "(", ")", "-" and control keys such as Backspace
                ' still get through, so "5" is accepted and "a" is rejected.
                Case " "c To "'"c, "*"c To ","c, "."c To "/"c, ":"c To Chr(127)
                    ' Reject these characters (return value of True)
                    e.Handled = True
                Case Else
            End Select
        End If
    End Sub

    Private Sub cmdSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetup.Click       'Edit SMTP Server Address, e-mail type, etc
        Msg = "Would you like to edit the Communication Settings?"
        Msg &= vbLf & "(Setup > Company > Communications)"
        ' Tab is set before the settings dialog opens. Afterwards every compose control is
        ' re-enabled, including the fields Load disabled.
        If vbYes = MsgBox(Msg, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Edit SMTP Server Address, e-mail type, etc.?") Then
            Tab = "tbEmailing"
            frmSetup.ShowDialog()
            cmdOK.Text = "Send"
            cmdOK.Visible = True
            cmdCancel.Text = "Cancel"
            txtSubject.Enabled = True
            rchMessage.Enabled = True
            txtEmailAdd.Enabled = True
            chkHtml.Enabled = True
            chkCvrLetter.Enabled = True
        End If
    End Sub
End Class
