' Sends the current report by e-mail or fax, records approval of cube strength batches, saves
' edits to CubeBatches, and drives batch sending from the search form. PerformSend builds a filter
' in gWhere, lists the matching BatchIDs, picks a report layout per user through GetOutputReport,
' and then hands off to SendEmails, SendFaxes or SendPrinting. Send1EmailFax exports a PDF and
' then calls SendEmailOrFax, which reads the send flags, the current NaviBindingSource row and the
' frmSendReports controls. State passes between methods through shared variables such as SQL, tmp,
' Msg, gWhere and gReportType, and each method overwrites them. Option Compare Text makes string
' tests such as tmp = "0", BatchID > "" and the Select Case on gReportType case-insensitive.
Option Compare Text

Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when a send call reports success or the Faxing branch runs. In a batch
    ''' send where the row has no address, it prompts with an InputBox, sets localFlag and copies
    ''' Counter into InnerCounter. It then returns False without sending anything.
    ''' </summary>
    Public Function SendEmailOrFax() As Boolean
        Dim FromE, BccE, Subject, Text, ccEmail As String
        FromE = ""
        BccE = ""
        ccEmail = ""
        Subject = ""
        Text = ""
        SendEmailOrFax = False
        ' If the row or its BatchID column cannot be read, the error is ignored and BatchID stays
        ' empty, so no BatchID suffix is added to the subject later.
        On Error Resume Next
        BatchID = ""
        BatchID = Me.NaviBindingSource.Current("BatchID")
        On Error GoTo myError

        Text = frmSendReports.rchMessage.Text
        ' eMailOrFax is also used as the column name read from the row and as the verb in
        ' Send1EmailFax's message, so its two values must match the column names "Email" and
        ' "Fax".
        If SendBatchEmail Or SendCurrentEmail Then
            eMailOrFax = "Email"
            ' The user's emailCC is read into FromE and passed as SendAnyMail's fourth argument.
            ' emailBCC is read into BccE and passed as the fifth.
            SQL = "SELECT emailCC from Users WHERE UserID=" & gUserID
            FromE = ListValues(SQL)
            SQL = "SELECT emailBCC from Users WHERE UserID=" & gUserID
            BccE = ListValues(SQL)
        Else
            eMailOrFax = "Fax"
        End If

        If SendBatchEmail Or SendBatchFax Then '----any form of batch send
            ' In a batch send the destination comes from the current row's Email or Fax column,
            ' not from the dialog.
            Dim CurrentAddress As String = Me.NaviBindingSource.Current(eMailOrFax).ToString
            If CurrentAddress = "" Then
                ' Single quotes in ClientIX are doubled so the value stays inside the SQL literal.
                ' For example, AB'C becomes AB''C.
                tmp = "ClientIX='" & Replace(NaviBindingSource.Current("ClientIX").ToString, "'", "''") & "' AND ProjectNo=" & NaviBindingSource.Current("ProjectNo")
                Subject = LookupString("SELECT Project FROM ProjectS WHERE " & tmp)
                If BatchID > "" Then Subject &= " (BatchID: " & NaviBindingSource.Current("BatchID") & ")"

                frmSendReports.txtEmailAdd.Enabled = True
                frmSendReports.txtEmailAdd.Focus()
                frmSendReports.cmdOK.Text = "Continue"
                frmSendReports.cmdOK.Enabled = True
                frmSendReports.cmdSkip.Enabled = True
                Dim ClientIX As String = Me.NaviBindingSource.Current("ClientIX")
                SQL = "SELECT Client FROM Clients WHERE ClientIX='" & Replace(ClientIX, "'", "''") & "'"
                ClientName = LookupString(SQL)
                Msg = "Client " & ClientName & " does not have an " & eMailOrFax & " set" & vbLf
                Msg &= "Please enter " & eMailOrFax & " address or skip current " & eMailOrFax
                ' The typed answer is put into txtEmailAdd, and the dialog is set up so the user
                ' can continue or skip. Nothing is sent on this call.
                frmSendReports.txtEmailAdd.Text = InputBox(Msg, Subject)
                localFlag = True
                InnerCounter = Counter
                Exit Function
            Else
                ClientEmail = Me.NaviBindingSource.Current(eMailOrFax)
            End If
        Else '----it's a current send
            ' A current (non-batch) send takes both the subject and the address from what the user
            ' typed in frmSendReports.
            Subject = frmSendReports.txtSubject.Text
            ClientEmail = frmSendReports.txtEmailAdd.Text
        End If

        If SendCurrentFax Or SendBatchFax Then
            SQL = "SELECT FaxPrinter FROM Users WHERE UserID=" & gUserID
            tmp = ListValues(SQL)
            ' An empty or "0" FaxPrinter setting means the fax goes out as an e-mail to the user's
            ' emailToFax gateway. Any other value sends it through Faxing.
            If tmp = "0" Or tmp = "" Then
                '----Get Faxer extention to append
                SQL = "SELECT emailToFax FROM Users WHERE UserID=" & gUserID
                tmp = ListValues(SQL)
                '----Strip out dashes and enclosing brackets
                ClientEmail = Replace(ClientEmail, "-", "")
                ClientEmail = Replace(ClientEmail, "(", "")
                ClientEmail = Replace(ClientEmail, ")", "")
                I = InStr(tmp, "+")
                If I > 2 Then
                    If ClientEmail.StartsWith("0") Then
                        ClientEmail = ClientEmail.Remove(0, 1) 'remove leading "0" in international dial code
                        Msg = tmp.Substring(I) 'Get country code
                        ClientEmail = Msg & ClientEmail
                    End If
                    tmp = Trim(Strings.Left(tmp, I - 1)) 'Get everything before "+"
                End If
                ClientEmail &= "@" & tmp
                ' Spaces are removed after the domain is appended, so spaces in both the number
                ' and the domain are dropped.
                ClientEmail = Replace(ClientEmail, " ", "")
                SendEmailOrFax = SendAnyMail("", UsersEmail, ClientEmail, "", "", Subject, Text, myFileName, "1", True)
            Else
                ' This branch passes the row's SetupFax and ClientName to Faxing and reports
                ' success without checking any result.
                Faxing(ClientEmail, Me.NaviBindingSource.Current("SetupFax").ToString, "", "", "", "", ClientName, "", myFileName)
                SendEmailOrFax = True
            End If
        Else
            SendEmailOrFax = SendAnyMail("", UsersEmail, ClientEmail, FromE, BccE, Subject, Text, myFileName, ccEmail, True)
        End If

myExit:
        Exit Function
' Any runtime error after error handling is switched on shows a message and leaves through myExit.
' The return value is then whatever was last assigned, which is False unless a send call already
' returned.
myError:
        ErrMsg = "Message Not sent.  Error: " & ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Labbie Error in Sub SendEmailOrFax in " & Name)
        Resume myExit
        Resume
    End Function

    ''' <summary>
    ''' Locks the dialog's inputs while sending. The PDF export runs first, and SendEmailOrFax then
    ''' passes myFileName to the send call.
    ''' </summary>
    Public Sub Send1EmailFax()
        Dim localResult As Boolean
        frmSendReports.cmdSkip.Visible = True
        frmSendReports.cmdOK.Text = "Sending..."
        frmSendReports.txtSubject.Enabled = False
        frmSendReports.rchMessage.Enabled = False
        frmSendReports.txtEmailAdd.Enabled = False
        frmSendReports.chkHtml.Enabled = False
        frmSendReports.chkCvrLetter.Enabled = False

        ExportToPDF() '----Pdf report here

        localResult = SendEmailOrFax()

        frmSendReports.cmdOK.Visible = False
        frmSendReports.cmdSkip.Visible = False
        frmSendReports.cmdCancel.Text = "Finish"
        ' Builds the result text from eMailOrFax. For example, a failure gives "Report NOT Emailed
        ' successfully!" and a success gives "Report Faxed successfully!".
        Msg = "Report " & IIf(localResult, "", "NOT ").ToString & eMailOrFax & "ed successfully!"
        MsgBox(Msg, MsgBoxStyle.Information, "Send Completed")
        If localResult = False Then
            ' After a failed send, the Setup button is shown so the user can change settings.
            frmSendReports.cmdSetup.Visible = True
        End If
    End Sub

    Public Sub ApproveReject()
        ' Mono: the toolbar check boxes' bindings write on validation, and Mono's EndEdit never does,
        ' so their ticks are written to the row here, before they are read.
        WriteBoundValues(NaviBindingSource)
        ' Only the two cube strength report types are handled; any other gReportType does nothing
        ' here.
        Select Case gReportType
            Case "CubeStrengthReportsNoLetterHead"
                SetReportSource()
                ' The Approved? tick has just been written to the row. An unticked box stores -1
                ' as ApprovingID and shows the stamp; a ticked box stores the user's ID and
                ' advances to the next batch before redisplaying.
                If (NaviBindingSource.Current("Approved?") = False) Then
                    SaveApproveCube(-1)

                    DisplayCubeStrengthLetterHead()
                    CubeStrengthNoLtrHead.ReportDefinition.ReportObjects("RejetedApproved").ObjectFormat.EnableSuppress = False
                Else
                    SaveApproveCube(gUserID)
                    ' The move happens before the redisplay, so the report shown afterwards is for
                    ' the next row, and the stamp is suppressed for it.
                    NaviBindingSource.MoveNext()

                    DisplayCubeStrengthLetterHead()
                    CubeStrengthNoLtrHead.ReportDefinition.ReportObjects("RejetedApproved").ObjectFormat.EnableSuppress = True
                End If

            ' Same logic as the case above, but for the letterhead report object.
            Case "CubeStrengthWithLetterHead-New"
                SetReportSource()
                If (NaviBindingSource.Current("Approved?") = False) Then
                    SaveApproveCube(-1)

                    DisplayCubeStrengthLetterHead()
                    CubeStrengthLetterHead.ReportDefinition.ReportObjects("RejetedApproved").ObjectFormat.EnableSuppress = False
                Else
                    SaveApproveCube(gUserID)
                    NaviBindingSource.MoveNext()

                    DisplayCubeStrengthLetterHead()
                    CubeStrengthLetterHead.ReportDefinition.ReportObjects("RejetedApproved").ObjectFormat.EnableSuppress = True
                End If

        End Select
    End Sub

    ''' <summary>
    ''' Builds the UPDATE by concatenation. A positive ID also stamps DateSignedOut, while -1 or 0
    ''' leaves it untouched. Example: 7 on BatchID 123 gives "UPDATE CubeBatches SET ApprovingID=7,
    ''' DateSignedOut=Now() WHERE BatchID=123". The Finally block closes the connection even when
    ''' the command throws, but the exception still reaches the caller.
    ''' </summary>
    Public Sub SaveApproveCube(ByVal ApprovingID As Integer)
        Dim connection As OleDbConnection
        Dim myCommand As OleDbCommand
        Dim myReader As OleDbDataReader

        connection = New OleDbConnection(ConStr)
        myCommand = New OleDbCommand
        myCommand.CommandType = CommandType.Text

        tmp = "UPDATE CubeBatches SET ApprovingID=" & ApprovingID
        If ApprovingID > 0 Then
            tmp &= ", DateSignedOut=Now()"
        End If
        tmp &= " WHERE BatchID=" & NaviBindingSource.Current(PARAMETER_FIELD_NAME)
        myCommand.CommandText = tmp
        myCommand.Connection = connection
        connection.Open()
        Try
            myCommand.ExecuteNonQuery()
        Finally
            connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as SaveApproveCube, but it updates Jobs and matches the current row's JobID.
    ''' </summary>
    Public Sub SaveApproveSoil(ByVal ApprovingID As Integer)
        Dim connection As OleDbConnection
        Dim myCommand As OleDbCommand
        Dim myReader As OleDbDataReader

        connection = New OleDbConnection(ConStr)
        myCommand = New OleDbCommand
        myCommand.CommandType = CommandType.Text

        tmp = "UPDATE Jobs SET ApprovingID=" & ApprovingID
        If ApprovingID > 0 Then
            tmp &= ", DateSignedOut=Now()"
        End If
        tmp &= " WHERE JobID=" & NaviBindingSource.Current("JobID")
        myCommand.CommandText = tmp
        myCommand.Connection = connection
        connection.Open()
        Try
            myCommand.ExecuteNonQuery()
        Finally
            connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes pending CubeBatches edits with an optimistic-concurrency UPDATE. If a row was changed
    ''' in the database since loading, no row matches, Update throws a concurrency exception, and
    ''' the message box shows it.
    ''' </summary>
    Public Sub SaveData()
        Try
            If myDataSet.HasChanges Then
                myDataAdapter.UpdateCommand = New OleDbCommand
                myDataAdapter.UpdateCommand.Connection = connection
                ' OleDb binds "?" placeholders by position. The eleven parameters below must stay
                ' in this order: four current values, then the original BatchID, then an
                ' IsNull/Original pair for each of the three checked columns.
                myDataAdapter.UpdateCommand.CommandText = "UPDATE `CubeBatches` SET `BatchID` = ?, `Rejected?` = ?, `Approved?` = ?, `WhyRejected` = ? WHERE ((`BatchID` = ?) AND ((? = 1 AND `Rejected?` IS NULL) OR (`Rejected?` = ?)) AND ((? = 1 AND `Approved?` IS NULL) OR (`Approved?` = ?)) AND ((? = 1 AND `WhyRejected` IS NULL) OR (`WhyRejected` = ?)))"
                myDataAdapter.UpdateCommand.CommandType = CommandType.Text
                myDataAdapter.UpdateCommand.Parameters.Add(New OleDbParameter(PARAMETER_FIELD_NAME, OleDbType.Integer, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), PARAMETER_FIELD_NAME, System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New OleDbParameter("Rejected?", OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Rejected?", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New OleDbParameter("Approved?", OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Approved?", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New OleDbParameter("WhyRejected", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "WhyRejected", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_BatchID", OleDbType.Integer, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), PARAMETER_FIELD_NAME, System.Data.DataRowVersion.Original, False, Nothing))
                ' With sourceColumnNullMapping True, this parameter becomes 1 when the original
                ' value was null. The "? = 1 AND ... IS NULL" test then matches rows whose column
                ' is still null.
                myDataAdapter.UpdateCommand.Parameters.Add(New OleDbParameter("IsNull_Rejected?", OleDbType.Integer, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Rejected?", System.Data.DataRowVersion.Original, True, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Rejected?", OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Rejected?", System.Data.DataRowVersion.Original, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New OleDbParameter("IsNull_Approved?", OleDbType.Integer, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Approved?", System.Data.DataRowVersion.Original, True, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Approved?", OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Approved?", System.Data.DataRowVersion.Original, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New OleDbParameter("IsNull_WhyRejected", OleDbType.Integer, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "WhyRejected", System.Data.DataRowVersion.Original, True, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_WhyRejected", OleDbType.VarWChar, 0, ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "WhyRejected", System.Data.DataRowVersion.Original, False, Nothing))

                myDataAdapter.Update(myDataSet, "CubeBatches")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Labbie Error in Sub SaveData in " & Name)
        End Try
    End Sub

    Public Sub PerformSend()
        Dim savedReportType As String
        ' GetOutputReport overwrites gReportType, so the caller's value is saved here and restored
        ' at the end.
        savedReportType = gReportType

        If gSearchType = "View/Print" Then
            ' Each step starts from gWherOld, the saved search filter. Example: "ClientIX='X'"
            ' becomes "ClientIX='X' AND [ResultByEmail?]=True AND [EMailed?]=False AND
            ' [Approved?]=True".
            gWhere = gWherOld
            If frmSearch.chkCreateEmails.Checked = True Then
                If gWhere > "" Then
                    gWhere &= " AND "
                End If
                gWhere &= "[ResultByEmail?]=True AND [EMailed?]=False AND [Approved?]=True"
                SQL = "Select DISTINCT Cubes.BatchID FROM (CubeBatches INNER JOIN Cubes ON CubeBatches.BatchID = Cubes.BatchID) WHERE " & gWhere
                tmp = ListValues(SQL)
                ' ListValues' result is placed into an IN list below, so an empty result means
                ' there is nothing to e-mail.
                If tmp > "" Then
                    ' The cmdPrintedMark button only counts the matching batches and, after a Yes,
                    ' flags them as e-mailed. Nothing is sent.
                    If frmSearch.clickedBtn.Name = "cmdPrintedMark" Then
                        SQL = "SELECT Count(BatchID) FROM CubeBatches WHERE " & gWhere
                        I1 = LookupInt(SQL, 0)
                        Msg = "Do you want to mark these " & I1 & " reports as e-mailed?"
                        If vbYes = MsgBox(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Information) Then
                            SQL = "UPDATE CubeBatches Set [Emailed?]=True WHERE " & gWhere
                            Ad.Execute(SQL)
                        End If
                    Else
                        ' gWhere is narrowed to exactly the listed BatchIDs, so anything that
                        ' reads gWhere later sees those batches rather than the flag filter.
                        gWhere = "BatchID IN ( " & tmp & ")"
                        GetOutputReport("ElectronicRpt")
                        SendEmails()
                    End If
                Else
                    Msg = "There are no results to e-mail."
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "No e-mail Results!")
                End If
            End If '----End of Create E-mail
            If frmSearch.chkFaxResults.Checked = True Then
                SQL = "Select DISTINCT Cubes.BatchID FROM (CubeBatches INNER JOIN Cubes ON CubeBatches.BatchID = Cubes.BatchID)"
                ' The fax filter is appended to the saved search filter, not to whatever gWhere
                ' the e-mail step left behind.
                gWhere = gWherOld
                If gWhere > "" Then
                    gWhere &= " AND "
                End If
                gWhere &= "[ResultByFax?]=True AND [Faxed?]=False AND [Approved?]=True"
                tmp = ListValues(SQL & " WHERE " & gWhere)
                If tmp > "" Then
                    If frmSearch.clickedBtn.Name = "cmdPrintedMark" Then
                        SQL = "SELECT Count(BatchID) FROM CubeBatches WHERE " & gWhere
                        I1 = LookupInt(SQL, 0)
                        Msg = "Do you want to mark these " & I1 & " reports as faxed?"
                        If vbYes = MsgBox(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Information) Then
                            SQL = "Update CubeBatches Set [Faxed?]=True WHERE " & gWhere
                            Ad.Execute(SQL)
                        End If
                    Else
                        ' As in the e-mail step, the fax flag filter is replaced by the explicit
                        ' list of matching BatchIDs.
                        gWhere = "BatchID IN ( " & tmp & ")"
                        GetOutputReport("ElectronicRpt")
                        SendFaxes()
                    End If
                Else
                    Msg = "There are no results to fax."
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "No Fax Results!")
                End If
            End If '----End of Fax Result
            If frmSearch.chkPrintPosting.Checked Then
                GetOutputReport("PrintedRpt")
                ' SendPrinting receives the column prefixes for the request flag and the done
                ' flag, plus a label for the messages.
                SendPrinting("[ResultByPost?]=",
                        "[PrintedPost?]=",
                        "for Posting")
            End If '----End of Print for Posting
            If frmSearch.chkResultsCollection.Checked Then
                GetOutputReport("PrintedRpt")
                SendPrinting("[ResultPickUp?]=",
                        "[PrintedPickUp?]=",
                        "for Pick up")
            End If '----End of Print for customer pickup
            If frmSearch.chkPrintFileCopy.Checked Then
                GetOutputReport("FileCopyRpt")
                SendPrinting("[Printed?]=",
                        "",
                        "for File Copy")
            End If '----End of Print File Copy
            ' When no output option is ticked, SendPrinting is called with empty arguments.
            If frmSearch.chkCreateEmails.Checked = False And
                frmSearch.chkFaxResults.Checked = False And
                frmSearch.chkPrintPosting.Checked = False And
                frmSearch.chkResultsCollection.Checked = False And
                frmSearch.chkPrintFileCopy.Checked = False Then
                SendPrinting("",
                        "",
                        "")
            End If

        Else '----End of View/Print gSearchTYpe, so it's a user doing it manually from the Reports menu.
            SendPrinting("",
                 "",
                 "")
        End If

        gReportType = savedReportType
    End Sub

    ''' <summary>
    ''' Reads the user's column named by Report (ElectronicRpt, PrintedRpt or FileCopyRpt). An empty
    ''' or "0" value chooses the report without letterhead; any other value chooses the letterhead
    ''' report.
    ''' </summary>
    Private Sub GetOutputReport(ByVal Report As String)
        SQL = "SELECT " & Report & " FROM Users WHERE UserID=" & gUserID
        tmp = ListValues(SQL)
        If tmp = "0" Or tmp = "" Then
            gReportType = "CubeStrengthReportsNoLetterHead"
        Else
            gReportType = "CubeStrengthWithLetterHead-New"
        End If
    End Sub

    Public Sub PrintCurrentReport()
        Msg = "Are you sure you want to print the current Report?"
        ' Runs only after the user confirms. The selection formula is set before printing, and the
        ' viewer is refreshed afterwards.
        If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Print Current Report?") Then
            myCrystalReportViewer.SelectionFormula = "{InvoiceRptQry.ClientIX} = 'PRO001'"
            myCrystalReportViewer.PrintReport()
            myCrystalReportViewer.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Points the chosen report's first data source at DBPathFile and shows it in the viewer.
    ''' CubeDiary shares the no-letterhead report. Any other type only shows an error and leaves the
    ''' viewer's source unchanged.
    ''' </summary>
    Private Sub SetReportSource()
        Select Case gReportType
            Case "CubeStrengthReportsNoLetterHead", "CubeDiary"
                CubeStrengthNoLtrHead.DataSourceConnections.Item(0).SetConnection("", DBPathFile, False)
                myCrystalReportViewer.ReportSource = CubeStrengthNoLtrHead
            Case "CubeStrengthWithLetterHead-New"
                CubeStrengthLetterHead.DataSourceConnections.Item(0).SetConnection("", DBPathFile, False)
                myCrystalReportViewer.ReportSource = CubeStrengthLetterHead
            Case Else
                Msg = "Unexpected gReportType$='" & gReportType & "' in Sub SetReportSource!"
                Msg &= vbLf & vbLf & "Please report this Error!"
                Msg &= vbLf & "(Press Ctrl+Insert to put this message on the Clipboard)"
                MsgBox(Msg, MsgBoxStyle.Critical, "Program Error in Sub SetReportSource!")
        End Select
    End Sub

    ''' <summary>
    ''' Acts only in View/Print mode and only after a Yes. Sql1 is a SET fragment appended after
    ''' DateReported. Example: "[Printed?]=True" gives "UPDATE CubeBatches SET
    ''' DateReported=Now(),[Printed?]=True WHERE " followed by the current gWhere. Errors are shown,
    ''' not rethrown.
    ''' </summary>
    Private Sub OperationSuccess(ByVal Operation As String, ByVal Sql1 As String)
        If gSearchType = "View/Print" Then
            Msg = "Did all these Reports " & Operation & " Successfully?"
            Msg &= vbLf
            Msg &= vbLf & "If you click YES, these Reports will not appear again in 'View/Print'."
            Msg &= vbLf & "You will still be able to find them using the Reports menu."
            If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Must Labbie mark all pages as 'Printed'?") Then
                Try
                    Dim connection As OleDbConnection
                    Dim myCommand As OleDbCommand
                    Dim myReader As OleDbDataReader

                    connection = New OleDbConnection(ConStr)
                    myCommand = New OleDbCommand()
                    myCommand.CommandType = CommandType.Text
                    myCommand.CommandText = "UPDATE CubeBatches SET DateReported=Now()," & Sql1 & " WHERE " & gWhere
                    myCommand.Connection = connection
                    connection.Open()
                    Try
                        myCommand.ExecuteNonQuery()
                    Finally
                        connection.Close()
                    End Try
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Labbie Error in Sub OperationSuccess")
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the cube diary form modally, so this form waits until it is closed.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCubeDiary.Click
        frmCubeDiary.ShowDialog()
    End Sub
End Class
