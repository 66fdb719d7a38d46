' Edits the company Setup table and this PC's e-mail sending method. Load fills the Setup table
' through the table adapter and disables OK unless the status bar shows an Administrator logon,
' since OK is the only path that writes changes back. The logo buttons open file dialogs whose
' FileOk handlers read image files into the current bound row. GetSendHow turns the checked option
' button into a method string that the test, save and load buttons all share. The save, load and
' clear buttons store that string in the current user's registry settings. With Option Compare
' Text, every string comparison and Select Case match here ignores case, so "administrator" or
' "smtp:localhost" still match.
Option Compare Text
Imports Microsoft.VisualBasic.Compatibility

Public Class frmSetup

    Private Sub frmSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The busy cursor covers the Fill below and is reset at the end of Load, including when
        ' Fill fails.
        Cursor.Current = Cursors.AppStarting
        ' Mono's bindings as .NET's (SetWindowState does this for the other forms).
        FormatBindings(Me) : CheckStateBindings(Me)

        Try
            ' The connection string comes from the global ConStr and must be set before Fill. If
            ' Fill throws, the message is shown and the form still opens, just with no rows.
            SetupTableAdapter.Connection.ConnectionString = ConStr
            Me.SetupTableAdapter.Fill(Me.LabbieDataSet2.Setup)

        Catch ex As Exception
            Msg = ex.Message & vbLf & "on" & vbLf & ConStr
            Msg = Msg & vbLf & vbLf & "No Data can be Shown!"
            If Not IsNothing(ex.InnerException) Then
                Msg = Msg & vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg = Msg & vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "SetupTableAdapter.Fill failed")
        End Try

        ' Reads the logon name from status bar item 3 of the main form. Disabling OK is enough to
        ' block saving, because only cmdOK_Click calls Update.
        If Not MDImain.StatusBar1.Items(3).Text = "Administrator" Then
            Msg = "To Edit Company Setup, you must be logged on as ""Administrator""."
            Msg = Msg & vbLf & "You will not be able to save any changes you make now!"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Not Logged on as Administrator!")
            cmdOK.Enabled = False
        Else
            cmdOK.Enabled = True
        End If

        ' A caller can set the global Tab beforehand to open this form on the e-mailing tab.
        ' Clearing it makes the next opening start on the default tab.
        If Tab = "tbEmailing" Then tabSetup.SelectTab(tbEmailing)
        Tab = ""
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub frmSetup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 goes to the same help routine as the Help button.
        If e.KeyCode = Keys.F1 Then ContextHelp() ' F1 Pressed
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        'user decided against save, close without saving!
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Try
            ' Validate commits the value still being typed in the focused control. EndEdit then
            ' pushes pending binding source edits into the DataTable, so Update sees them as
            ' changed rows.
            Validate()
            SetupBindingSource.EndEdit()
            Me.SetupTableAdapter.GetData()
            Me.SetupTableAdapter.Update(Me.LabbieDataSet2.Setup)
            'Update global gCompany, etc.
            gCompany = LookupString("SELECT Company FROM Setup")
            MDImain.Text = "Labbie " & gProgVer & " - " & gCompany
            Me.Close()
        Catch ex As Exception
            ' On failure the form stays open, so the user's edits are not lost and OK can be tried
            ' again.
            Msg = ex.Message & vbLf & "on " & ex.Source
            MsgBox(Msg, MsgBoxStyle.Critical, "Click failed")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the whole file into the Logo column of the row the binding source is on. The change
    ''' only reaches the database when OK runs Update.
    ''' </summary>
    Private Sub ImportLogoImage(ByVal filename As String)
        'load image from supplied file
        Try
            ' With no current row (for example, an empty table) there is nothing to attach the
            ' image to, so the import quietly does nothing.
            If SetupBindingSource.Current Is Nothing Then Exit Try
            Dim Row As DataRowView = DirectCast(SetupBindingSource.Current, DataRowView)
            Dim Record As LabbieDataSet2.SetupRow = DirectCast(Row.Row, LabbieDataSet2.SetupRow)
            Record.Logo = My.Computer.FileSystem.ReadAllBytes(filename)
            ' ResetCurrentItem makes the controls bound to this row re-read it, so the new image
            ' shows at once.
            SetupBindingSource.ResetCurrentItem()

        Catch ex As Exception
            MsgBox(String.Format("There was a problem loading the image: {0}", ex.Message))
            My.Application.Log.WriteException(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same as ImportLogoImage, but it fills the Logo1 column, which the footer button uses.
    ''' </summary>
    Private Sub ImportLogo1Image(ByVal filename1 As String)
        'load image from supplied file
        Try
            If SetupBindingSource.Current Is Nothing Then Exit Try
            Dim Row As DataRowView = DirectCast(SetupBindingSource.Current, DataRowView)
            Dim Record As LabbieDataSet2.SetupRow = DirectCast(Row.Row, LabbieDataSet2.SetupRow)
            Record.Logo1 = My.Computer.FileSystem.ReadAllBytes(filename1)
            SetupBindingSource.ResetCurrentItem()

        Catch ex As Exception
            MsgBox(String.Format("There was a problem loading the image: {0}", ex.Message))
            My.Application.Log.WriteException(ex)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportFooterImage.Click
        ' The import itself happens in OpenFileDialog2_FileOk, so cancelling the dialog changes
        ' nothing.
        OpenFileDialog2.ShowDialog()
    End Sub

    Private Sub cmdImportHeaderLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportHeaderLogo.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ImportLogoImage(OpenFileDialog1.FileName)
    End Sub

    Private Sub OpenFileDialog2_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        ImportLogo1Image(OpenFileDialog2.FileName)
    End Sub

    ''' <summary>
    ''' Sends a test e-mail from and to one address, using the method currently chosen on screen. It
    ''' can save that address to the user's record first and can attach a small text file.
    ''' </summary>
    Private Sub cmdTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTest.Click
        ' Test that e-mail is set up correctly.
        On Error GoTo errHandler
        ' ErrMsg holds context for the error handler below, such as which step was running, and is
        ' cleared again at exitHere.
        ErrMsg = ""
        Dim TestSub As String = "Test Message from Labbie, " _
                & VB6.Format(Now, "hh:nn  d mmm yyyy")
        Dim TestBody As String = "Here is your Test Message"
        Dim TestAttach As String = ""
        Dim Attach As String = ""
        SQL = "SELECT SenderADD FROM Users WHERE UserID=" & gUserID
        tmp = LookupString(SQL)
        Msg = "Test e-mail Address to Send from and To?"
        Msg = Msg & vbLf & "(this is the Address set in Setup > Users for " & gUser & ")"
        ' The box is prefilled with the user's stored address. Cancelling or leaving it blank
        ' gives an empty string, which ends the test.
        Dim TestAdd As String = Trim(InputBox(Msg, "Test Address to use?", tmp))
        If TestAdd = "" Then MsgBox("Test Cancelled!", MsgBoxStyle.Exclamation) : Exit Sub
        If tmp <> TestAdd Then
            Msg = "Do you want to save " & vbTab & TestAdd
            ' tmp > "" is true only when an old address exists, so the "instead of" line is left
            ' out for a first-time address.
            If tmp > "" Then Msg = Msg & vbLf & "instead of old address " & vbTab & tmp
            Msg = Msg & vbLf & "as the Address for " & gUser & " in Setup > Users?"
            If vbYes = MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Save e-mail address?") Then
                ' Single quotes are doubled so the address stays inside the SQL string literal,
                ' for example ab'c becomes ab''c.
                SQL = "UPDATE Users SET SenderADD='" & Replace(TestAdd, "'", "''") & "' WHERE UserID=" & gUserID
                Ad.Execute(SQL)
            End If
        End If

        If chkAttachment.Checked Then
            'create attachment
            ErrMsg = "Creating Text File Attachment for e-mail Test"
            StatusBarSet(ErrMsg)
            ' Builds the attachment path from the database path: C:\Data\Lab.mdb becomes
            ' C:\Data\LabTmp0.txt.
            TestAttach = Replace(DBPathFile, ".mdb", "") & "Tmp0.txt"
            ErrMsg = "Creating Text File Attachment " & TestAttach
            'Looked all over for .NET code to open, write to and close a file,
            'but can't find a way to do it.  Using the deprecated VB style code
            'for now:
            FileOpen(1, TestAttach, OpenMode.Output)
            PrintLine(1, TestSub)
            PrintLine(1, TestBody & " Attachment.")
            FileClose(1)
            ' Attach also feeds the error message, so a later failure reports "with Attachment".
            Attach = " with Attachment"
            TestBody = TestBody & Attach & " " & TestAttach
        End If

        Dim SendHow As String = GetSendHow()
        ' The body records which method was used, so the received message shows how it travelled.
        TestBody = TestBody & " via " & SendHow

        ' The success message appears only when SendAnyMail returns True. A False result ends the
        ' test without any message here.
        If SendAnyMail(SendHow, TestAdd, TestAdd, "", "", TestSub, _
                TestBody, TestAttach, "1", True) Then
            Msg = "Test Connection Successful, " & ErrMsg
            StatusBarSet(Msg)
            ' InStr returns the match position, and any non-zero position counts as True. The text
            ' checked is whatever ErrMsg holds after the send.
            If InStr(ErrMsg, "Display", CompareMethod.Text) Then
                Msg = Msg & vbLf & "e-mail '" & TestSub & "' should be Displaying ready to Send."
            Else
                Msg = Msg & vbLf & "Look for e-mail '" & TestSub & "'" _
                        & vbLf & "in your Sent Items and Inbox."
            End If

            MsgBox(Msg, MsgBoxStyle.Information, "Test e-mail sent Successfully!")
        End If

' Both normal and error exits come through here, so stale context never carries over into the next
' use of ErrMsg.
exitHere:
        ErrMsg = ""
        Exit Sub

errHandler:
        ' The error message lists the error text, whether an attachment was involved and the last
        ' step recorded in ErrMsg.
        Msg = "Error: " & ErrorToString()
        Msg = Msg & vbLf & "e-mail Message" & Attach & " Not Sent."
        If ErrMsg > "" Then Msg = Msg & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Critical, "Labbie Error Testing e-mailing in " & Me.Name)
        Resume exitHere
        Resume
    End Sub

    Private Sub cmdFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFormat.Click
        ' FontDialog1 is shared by all three format buttons, so it opens with whichever font was
        ' last picked.
        Dim result As DialogResult = FontDialog1.ShowDialog

        If result = Windows.Forms.DialogResult.OK Then
            ' Only the selected text in the testing remarks box gets the new font.
            rchRemarksTesting.SelectionFont = FontDialog1.Font
        End If
    End Sub

    Private Sub cmdFormat2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFormat2.Click
        Dim result As DialogResult = FontDialog1.ShowDialog

        If result = Windows.Forms.DialogResult.OK Then
            rchRemarksSoil.SelectionFont = FontDialog1.Font
        End If
    End Sub

    Private Sub cmdFormat3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFormat3.Click
        Dim result As DialogResult = FontDialog1.ShowDialog

        If result = Windows.Forms.DialogResult.OK Then
            rchRemarksAsphalt.SelectionFont = FontDialog1.Font
        End If
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        ContextHelp()
    End Sub

    ''' <summary>
    ''' Opens the company setup help page at an anchor chosen from the selected tab's caption.
    ''' </summary>
    Private Sub ContextHelp()
        'show the right section from the Labbie Help File
        Dim HelpSection As String
        HelpSection = "::/05.02 Setting Up your Company.htm"
        Select Case tabSetup.SelectedTab.Text
            Case "Address"
                HelpSection = HelpSection & "#Address_tab"
            Case "Payment Details"
                HelpSection = HelpSection & "#Payment_Details_tab"
            Case "Header Logo", "Footer Logo"
                HelpSection = HelpSection & "#Logo_tabs"
            Case "Communications"
                HelpSection = HelpSection & "#Connections_tab"
            ' An unknown caption shows a diagnostic, then still opens the help page without an
            ' anchor.
            Case Else
                Msg = "Unknown Tab! Name: " & tabSetup.SelectedTab.Name
                Msg = Msg & vbLf & "Text: " & tabSetup.SelectedTab.Text
                Msg = Msg & vbLf & "Index: " & tabSetup.SelectedIndex
                Msg = Msg & vbLf & "(Press Ctrl+Insert to copy this message to the Clipboard)"
                MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Program Error in Sub ContextHelp in " & Me.Name & "!")
        End Select
        ShowHelp(Me, HelpSection)
    End Sub

    Private Sub cmdConnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConnSave.Click
        On Error GoTo errHandler
        Dim SendHow As String = GetSendHow()
        ' SaveSetting writes under the current user's registry settings for Labbie, section Comms,
        ' key e-mail. This is the value that cmdConnLoad and cmdConnClear read back.
        SaveSetting(appname:="Labbie", section:="Comms", key:="e-mail", setting:=SendHow)
        Msg = "Saved e-mail setting '" & SendHow & "' for this PC."
        MsgBox(Msg, MsgBoxStyle.Information, "e-mail setting Saved Successfully.")

exitHere:
        ErrMsg = ""
        Exit Sub

errHandler:
        Msg = "Error: " & ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub cmdConnSave_Click in " & Me.Name)
        Resume exitHere
        Resume
    End Sub

    ''' <summary>
    ''' Compares the stored method with the one on screen, giving three cases: nothing stored, the
    ''' same method, or a different one the user can choose to apply.
    ''' </summary>
    Private Sub cmdConnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConnLoad.Click
        On Error GoTo errHandler
        Dim LocalConn As String = GetSetting(appname:="Labbie", section:="Comms", key:="e-mail", default:="")
        Dim SendHow As String = GetSendHow()
        If LocalConn = "" Then
            Msg = "There is NO Saved e-mail setting for this PC."
            Msg = Msg & vbLf & "The default Company setting (SMPT + Address) will be used for e-mails sent from this PC."
            MsgBox(Msg, MsgBoxStyle.Information, "e-mail setting not found!")
        ElseIf LocalConn = SendHow Then
            Msg = "The Saved e-mail setting for this PC = '" & LocalConn & "'."
            Msg = Msg & vbLf & "This is the setting currently set on screen."
            MsgBox(Msg, MsgBoxStyle.Information, "Same e-mail setting retrieved.")
        Else
            Msg = "The Saved e-mail setting for this PC = '" & LocalConn & "'."
            Msg = Msg & vbLf & "Do you want to set this on screen instead of = '" & SendHow & "'?"
            If vbYes = MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Use retrieved e-mail setting?") Then
                ' These cases must match the strings GetSendHow produces, so that a saved value
                ' checks the same option button again.
                Select Case LocalConn
                    Case "SMTP:localhost"
                        optSMTP1.Checked = True
                    Case "MAPI:Display"
                        optMAPI1.Checked = True
                    Case "MAPI:Send"
                        optMAPI2.Checked = True
                    Case "Outlook:Display"
                        optOutlook1.Checked = True
                    Case "Outlook:Send"
                        optOutlook2.Checked = True
                    Case "MailTo"
                        optSimple.Checked = True
                    Case Else
                        ' Any other value containing "SMTP:" is taken as a custom server. Mid from
                        ' position 6 drops the five-character prefix, so "SMTP:mail.example.com"
                        ' puts "mail.example.com" in the server box.
                        If InStr(LocalConn, "SMTP:") Then
                            optSMTP2.Checked = True
                            txtServerAdd.Text = Mid(LocalConn, 6)
                        Else
                            Msg = "There is NO setting = '" & LocalConn & "' on screen!"
                            MsgBox(Msg, MsgBoxStyle.Exclamation, "e-mail setting counld not be loaded!")
                        End If
                End Select
            End If
        End If

exitHere:
        ErrMsg = ""
        Exit Sub

errHandler:
        Msg = "Error: " & ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub cmdConnLoad_Click in " & Me.Name)
        Resume exitHere
        Resume
    End Sub

    ''' <summary>
    ''' Removes this PC's stored method after confirmation. Either way it explains that the company
    ''' default will be used.
    ''' </summary>
    Private Sub cmdConnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConnClear.Click
        On Error GoTo errHandler
        Dim LocalConn As String = GetSetting(appname:="Labbie", section:="Comms", key:="e-mail", default:="")
        If LocalConn = "" Then
            Msg = "There is NO Saved e-mail setting for this PC."
        Else
            Msg = "Delete the Saved e-mail setting for this PC (" & LocalConn & ")?"
            ' Answering No leaves the setting in place and skips the closing message.
            If vbNo = MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Reset e-mail setting for this PC?") Then Exit Sub
            DeleteSetting(appname:="Labbie", section:="Comms", key:="e-mail")
            Msg = "The Saved e-mail setting for this PC (" & LocalConn & ") has been deleted."
        End If
        Msg = Msg & vbLf & "The default Company setting (SMPT + Address) will be used for e-mails sent from this PC."
        MsgBox(Msg, MsgBoxStyle.Information, "Resetting e-mail setting for this PC!")

exitHere:
        ErrMsg = ""
        Exit Sub

errHandler:
        Msg = "Error: " & ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub cmdConnClear_Click in " & Me.Name)
        Resume exitHere
        Resume
    End Sub

    ''' <summary>
    ''' Checks the option buttons in a fixed order, and the first checked one wins. Results look
    ''' like "SMTP:localhost", "SMTP:" plus the server box text, "MAPI:Send" or "MailTo".
    ''' </summary>
    Function GetSendHow() As String
        'Find e-mail Method Selected in Form
        Dim SendHow As String
        If optSMTP1.Checked Then
            SendHow = "SMTP:localhost"
        ElseIf optSMTP2.Checked Then
            SendHow = "SMTP:" & Me.txtServerAdd.Text
        ElseIf optMAPI1.Checked Then
            SendHow = "MAPI:Display"
        ElseIf Me.optMAPI2.Checked Then
            SendHow = "MAPI:Send"
        ElseIf Me.optOutlook1.Checked Then
            SendHow = "Outlook:Display"
        ElseIf Me.optOutlook2.Checked Then
            SendHow = "Outlook:Send"
        ElseIf optSimple.Checked Then
            SendHow = "MailTo"
        Else
            ' When no option is checked, this text is returned instead. cmdConnSave would store
            ' it, and cmdTest_Click would pass it on as the method.
            SendHow = "Error - Setting not Found"
        End If

        Return SendHow
    End Function

End Class
