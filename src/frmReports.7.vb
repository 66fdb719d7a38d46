' Runs a batch invoicing pass and invoice reprinting from one form. InvoiceAll walks every record
' in NaviBindingSource from the first one onward. It can write a numbered pair of Pastel import
' CSV files, then prints each invoice and stamps it as sent. OpenCSVFiles and CloseCSVFiles manage
' the shared DebtorFile and DocFile handles that this export uses. cmdOK_Click reprints the
' invoices picked in lstReprint, and both buttons close frm. Option Compare Text makes InStr,
' Replace and Select Case ignore case, so "No Print" still matches "NO PRINT".
Option Compare Text

Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The run goes in a fixed order: confirm a repeat run, rewind to the first record, pick the
    ''' folder and file number, open the CSV files, then loop once per record. Each pass exports,
    ''' prints and closes one invoice.
    ''' </summary>
    Public Sub InvoiceAll()
        'Nov2022 rewritten to use, but not amend, the recordset.  No more batches!
        '28Jul2022 Added Initial Ditto's
        Dim DateCast As Date, DateGot As Date, Done As Integer
        Dim JobID As String, LastInv As Integer
        Dim NewExt As String, NewInv As String, PasDataDir As String
        Dim FileAlreadyOpen As Boolean, OKCancel As String, Others As String, PasExtras As String
        Dim FileEnd As String, Sep As String, Extra As String, PrevPrefix As String, PrevDesc As String
        Dim ItmDesc As String, ItmPrefix As String, ExtrasLeft As String
        Dim VATR As Double

        On Error GoTo BadDan

        ' PasExtras is a comma-separated list of option words. It is edited in memory below, but
        ' the stored setting is never written back.
        PasExtras = GetSetting("Labbie", "frmInvoiceSummary", "PasExtras", "")
        ' The wording here reflects the current NO PRINT and export settings, so the user sees
        ' exactly what a repeat run will do.
        If gReportType = "ClosedInvoices" Then
            Msg = "You have already Processed and Closed the " & Plural(NaviBindingSource.Count, "displayed Invoice", "") & "!"
            Msg = Msg & vbCrLf & "Do you Really want to"
            If InStr(PasExtras, "NO PRINT") > 0 Then
                Msg = Msg & " NOT Print,"
            Else
                Msg = Msg & " Print"
            End If
            If PasExport > 0 Then
                Msg = Msg & " and Export"
            Else
                Msg = Msg & " and NOT export"
            End If
            If NaviBindingSource.Count = 1 Then
                Msg = Msg & " it to file Now?"
            Else
                Msg = Msg & " them to file Now?"
            End If
            OKCancel = MsgBox(Msg, MsgBoxStyle.Question + vbOKCancel, "Repeat Invoicing Now?")
            If OKCancel = vbCancel Then Exit Sub
        End If


        ' The For loop relies on MoveNext from the first record, so starting anywhere else would
        ' skip the earlier invoices.
        If NaviBindingSource.Position > 0 Then
            NaviBindingSource.MoveFirst()
            DisplayInvoice() 'Initial display, no change.
        End If

        If PasExport > 0 Then
            PasDataDir = GetSetting("Labbie", "Settings", "PasDataDir", "")
            ' With no saved folder, FileAlreadyOpen is set to True, which here means "ask for a
            ' folder", so the browser opens on C:\ in the first pass.
            If PasDataDir = "" Then
                FileAlreadyOpen = True
                PasDataDir = "C:" & "\"
            End If
            ' This loop repeats while the user answers No, sending them back to the folder browser
            ' each time.
            Do
                If FileAlreadyOpen Then
                    Me.FolderBrowserDialog1.SelectedPath = PasDataDir
                    If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        PasDataDir = Me.FolderBrowserDialog1.SelectedPath & "\"
                    Else
                        ' Nothing has been opened yet, so exiting here needs no cleanup.
                        frmSendReports.Close()
                        Exit Sub
                    End If
                    SaveSetting("Labbie", "Settings", "PasDataDir", PasDataDir)
                End If


                NewExt = ""
                Others = PasDataDir & "LabbieInv*.csv"
                FileEnd = Dir$(Others)
                LastInv = 0
                ' Mid$ from character 10 skips the nine letters of "LabbieInv", and Val reads the
                ' leading digits. For example, "LabbieInv007.csv" gives 7, and the highest value
                ' is kept.
                While FileEnd > ""
                    If LastInv < Val(Mid$(FileEnd, 10)) Then LastInv = Val(Mid$(FileEnd, 10))
                    FileEnd = Dir()
                End While

                ' Only invoice files are scanned, and the debtor file shares the same number. With
                ' highest 7 this gives "008"; with no files it gives "001".
                NewExt = VB6.Format(1 + LastInv, "000")
                ' Others now holds the debtor file path, which is passed to OpenCSVFiles and shown
                ' again in the closing message.
                Others = PasDataDir & "LabbieCus" & NewExt & ".csv"
                NewInv = PasDataDir & "LabbieInv" & NewExt & ".csv"
                Msg = "Labbie will write to the Pastel folder: " & PasDataDir
                Msg = Msg & vbCrLf & "Invoices will be written to file  LabbieInv" & NewExt & ".csv"
                Msg = Msg & vbCrLf & "Debtors required will be written to LabbieCus" & NewExt & ".csv"
                Msg = Msg & vbCrLf & "for importing into Pastel."
                Msg = Msg & vbCrLf
                Msg = Msg & vbCrLf & "OK to Proceed?"
                Msg = Msg & vbCrLf & "Yes" & vbTab & "= Proceed."
                Msg = Msg & vbCrLf & "No " & vbTab & "= Change the Pastel folder."
                Msg = Msg & vbCrLf & "Cancel" & vbTab & "= Abort!"
                OKCancel = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "Write Pastel Import Files?")
                Select Case OKCancel
                    Case MsgBoxResult.Yes
                        FileAlreadyOpen = False
                    Case MsgBoxResult.No
                        FileAlreadyOpen = True
                    Case MsgBoxResult.Cancel
                        Exit Sub
                End Select
            Loop While FileAlreadyOpen

            ' A failed open jumps to TidyUpAndExit, which closes whatever CloseCSVFiles finds
            ' open.
            If Not OpenCSVFiles(Others, NewInv) Then
                GoTo TidyUpAndExit
            End If

        End If

        SQL = "SELECT VATRate FROM Setup"
        VATR = LookupValue(SQL, 0.14)

        'First.  run through recset to open and close invoices and generate the export files.
        '(Asking to print as it goes, opening each one in Invoice Items.)
        For Counter = 1 To NaviBindingSource.Count
            ' InvNo and Counter are not declared in this method, so they are form or module state
            ' shared with the other routines.
            InvNo = NaviBindingSource.Current.Item("InvNo")
            SetStatus("Invoice " & Counter & " (" & InvNo & ")")

            If PasExport > 0 Then

                'First the Debtor line - passing the InvoiceCode field to the CustomerCode field. 
                'This stops the extra amount being calculated.
                SQL = "SELECT JobID FROM InvoiceItems WHERE InvNo=" & InvNo
                ' The JobID of an item on the invoice decides whether the invoice is treated as
                ' cube batches (zero) or as jobs (non-zero), and that choice picks the joined
                ' table and date columns.
                JobID = LookupInt(SQL, 0)
                SQL = "SELECT InvoiceItems.Description, InvoiceItems.PrIX, InvoiceItems.Qty, InvoiceItems.Rate,"
                If JobID = 0 Then
                    SQL = SQL & " InvoiceItems.Unit, Prices.BillingCode, InvoiceItems.BatchID, DateCast, DateGotCubes"
                    SQL = SQL & " FROM (InvoiceItems LEFT JOIN Prices ON InvoiceItems.PrIX= Prices.PrIX)"
                    SQL = SQL & " LEFT JOIN CubeBatches ON InvoiceItems.BatchID = CubeBatches.BatchID"
                    ' The option names are swapped to suit the invoice type, so one stored list
                    ' works for both. "Date Made" becomes "Date Cast" and "Job No" becomes "Batch
                    ' No". Because PasExtras keeps the change, each invoice swaps back as needed.
                    PasExtras = Replace(PasExtras, "Made", "Cast")
                    PasExtras = Replace(PasExtras, "Job", "Batch")
                    ' SQ2 is completed with each item's BatchID when the "Our Ref" option asks for
                    ' it.
                    SQ2 = "SELECT RefOur FROM CubeBatches WHERE BatchID="
                Else
                    SQL = SQL & " InvoiceItems.Unit, Prices.BillingCode, InvoiceItems.JobID, DateOnSite, DateGotSamples"
                    SQL = SQL & " FROM (InvoiceItems LEFT JOIN Prices ON InvoiceItems.PrIX= Prices.PrIX)"
                    SQL = SQL & " LEFT JOIN Jobs ON InvoiceItems.JobID = Jobs.JobID"
                    PasExtras = Replace(PasExtras, "Cast", "Made")
                    PasExtras = Replace(PasExtras, "Batch", "Job")
                    SQ2 = "SELECT RefOur FROM Jobs WHERE JobID="
                End If
                SQL = SQL & " WHERE InvoiceItems.InvNo=" & InvNo
                ' PasExport 2 orders lines by CastOn first; any other export value orders them by
                ' price index first.
                If PasExport = 2 Then
                    SQL = SQL & " ORDER BY CastOn, InvoiceItems.PrIX"
                Else
                    SQL = SQL & " ORDER BY InvoiceItems.PrIX, CastOn"
                End If

                ' The connection is opened for each invoice and closed after its items. Early
                ' exits rely on TidyUpAndExit to close it.
                Dim SQLCommand As New OleDb.OleDbCommand(SQL, connection)
                connection.Open()
                Dim dataReader As OleDb.OleDbDataReader = SQLCommand.ExecuteReader()
                Dim HasRows As Boolean = True
                GetInvHeaderData()
                ' An empty CustomerCode aborts the whole run, not just this invoice. Later
                ' invoices are left unprinted and unstamped, and the files are closed.
                If CustomerCode = "" Then
                    GoTo TidyUpAndExit
                End If
                WriteDebtor()
                WriteInvHead()
                'Write header for tests
                If InStr(PasExtras, "Header") > 0 Then
                    WriteRemLine("TO THE EXECUTION OF STANDARD")
                    WriteRemLine("LABORATORY TESTS :")
                    WriteRemLine("----------------------------------------")
                End If

                ' Resetting these for each invoice keeps ditto marks from carrying over from the
                ' previous invoice.
                PrevPrefix = ""
                PrevDesc = ""
                'Write separate lines of instructions
                Do While HasRows
                    Do While dataReader.Read()
                        ' ItmDesc holds the description column, and ItmPrefix holds the prefix built
                        ' from the PasExtras options.
                        ItmDesc = dataReader.GetValue(0).ToString
                        CostCode = dataReader.GetValue(1).ToString
                        Qty = dataReader.GetValue(2)
                        UnitPrice = dataReader.GetValue(3)
                        Unit = dataReader.GetValue(4).ToString
                        PriceInc = UnitPrice * (1 + VATR)
                        ' When no Prices row matches, the price index is used as the billing code.
                        If IsDBNull(dataReader.GetValue(5)) Then
                            BillCode = CostCode
                        Else
                            BillCode = dataReader.GetValue(5).ToString
                        End If
                        BatchID = dataReader.GetValue(6).ToString 'JobID for Made Tests
                        ' Column 7 is DateCast or DateOnSite, and column 8 is DateGotCubes or
                        ' DateGotSamples, depending on the branch chosen above.
                        If IsDBNull(dataReader.GetValue(7)) Then DateCast = Nothing Else DateCast = dataReader.GetValue(7)
                        If IsDBNull(dataReader.GetValue(8)) Then DateGot = Nothing Else DateGot = dataReader.GetValue(8)

                        ExtrasLeft = PasExtras
                        ItmPrefix = ""
                        ' The loop ends only when ExtrasLeft is empty, so each Parse call must
                        ' remove the item it returns.
                        Do While ExtrasLeft > ""
                            Sep = ","
                            Extra = Trim(Parse(ExtrasLeft, Sep))
                            'Ditto Start:
                            'Until there are any Ditto facilities, leave this Select Case:
                            Select Case Extra
                                Case "Date Cast"
                                    ItmPrefix = ItmPrefix & "Cast " & VB6.Format(DateCast, "dd/mm") & ", "
                                Case "Date Made"
                                    ItmPrefix = ItmPrefix & "Made " & VB6.Format(DateCast, "dd/mm") & ", "
                                Case "Received"
                                    ItmPrefix = ItmPrefix & "Received " & VB6.Format(DateGot, "dd/mm") & ", "
                                Case "Batch No"
                                    ItmPrefix = ItmPrefix & "Batch " & BatchID & ", "
                                Case "Job No"
                                    ItmPrefix = ItmPrefix & "Job " & BatchID & ", "
                                Case "Our Ref"
                                    SQL = SQ2 & BatchID
                                    ' NewExt is reused here to hold the reference, since the file
                                    ' names were already built.
                                    NewExt = LookupString(SQL)
                                    ItmPrefix = ItmPrefix & "Our Ref " & NewExt & ", "
                                Case "Price Code"
                                    ItmPrefix = ItmPrefix & "Code " & CostCode & ": "
                            End Select
                            'Ditto End.
                        Loop
                        ' Ditto mode blanks parts that repeat the previous line. If both prefix
                        ' and description repeat, the line becomes "ditto". For example, two "Cast
                        ' 05/03, " cube lines give "Cast 05/03, Cube test" and then "ditto".
                        If InStr(PasExtras, "ditto") > 0 Then
                            If ItmPrefix = PrevPrefix Then ItmPrefix = ""
                            If PrevDesc = ItmDesc Then ItmDesc = ""
                            If ItmPrefix & ItmDesc = "" Then ItmPrefix = "ditto"
                        End If
                        WriteInvLine(ItmPrefix & ItmDesc)
                        ' Only a real prefix is remembered, so the comparison is always against
                        ' the last prefix actually written.
                        If ItmPrefix > "" And ItmPrefix <> "ditto" Then PrevPrefix = ItmPrefix
                        If ItmDesc > "" Then PrevDesc = ItmDesc
                    Loop
                    HasRows = dataReader.NextResult()
                Loop
                dataReader.Close()
                connection.Close()

            End If

            ' Done counts every processed record, whether or not it was exported or printed.
            Done += 1
            If InStr(PasExtras, "NO PRINT") = 0 Then
                PrintInvoice(Counter)
            End If
            ' Setting DateSent is what posts (closes) the invoice. This is skipped with KEEP OPEN,
            ' or when the displayed invoices are already closed.
            If InStr(PasExtras, "KEEP OPEN") = 0 And gReportType <> "ClosedInvoices" Then
                SQL = "Update Invoices SET DateSent='" & Now & "' WHERE InvNo=" & InvNo
                Ad.Execute(SQL)
            End If
            ' Moving past the last record is harmless here because the loop ends after Count
            ' passes.
            NaviBindingSource.MoveNext()
            DisplayInvoice()
        Next

        If gReportType = "ClosedInvoices" Then
            Msg = Plural(Done, "Existing Invoice was", "Existing Invoices were")
        Else
            Msg = Plural(Done, "New Invoice was", "New Invoices were") & " Created"
            If InStr(PasExtras, "KEEP OPEN") > 0 Then
                Msg = Msg & ", KEPT OPEN,"
            Else
                Msg = Msg & ", Posted,"
            End If
        End If
        If InStr(PasExtras, "NO PRINT") > 0 Then
            Msg = Msg & " NOT PRINTED"
        Else
            Msg = Msg & " Printed"
        End If
        If PasExport > 0 Then
            Msg = Msg & vbCrLf & "and written to file " & Others
        Else
            Msg = Msg & " and NOT exported."
        End If
        Msg = Msg & vbCrLf
        Msg = Msg & vbCrLf & "Invoice Preview will now close."
        Msg = Msg & vbCrLf & "Invoice Summary will Refresh the List."
        MsgBox(Msg, MsgBoxStyle.Information, "Invoicing Process Complete!")
        LogSetStatus(1, Msg, 0)
        ' Control then falls into TidyUpAndExit, so the files are also closed on normal
        ' completion.
        frmInvoiceSummary.GetData()
        Me.Close()
TidyUpAndExit:
        ' Errors during cleanup are ignored, so a connection that is already closed does no harm.
        On Error Resume Next
        If PasExport > 0 Then connection.Close()
        CloseCSVFiles()
        Exit Sub

' Abort cleans up, Retry re-runs the failing statement, and Ignore carries on with the next one.
BadDan:
        Msg = ErrorToString()
        OKCancel = MsgBox(Msg, MsgBoxStyle.Critical + MsgBoxStyle.AbortRetryIgnore, "Error in Sub InvoiceAll in " & Me.Name)
        Select Case OKCancel
            Case MsgBoxResult.Abort
                GoTo TidyUpAndExit
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select

    End Sub

    ''' <summary>
    ''' Each selected row gets a fresh report object filtered to its InvNo before printing. The
    ''' button stays disabled until every selected invoice has been sent.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click

        Me.cmdOK.Enabled = False 'avoid key repeat
        Dim InvNo As Integer
        For Each row As DataRowView In lstReprint.SelectedItems
            InvNo = row.Row("InvNo")
            InvoiceItems = New rptInvoiceSubtots
            InvoiceItems.SetDataSource(Me.LabbieDataSet2)
            myCrystalReportViewer.ShowGroupTreeButton = False
            myCrystalReportViewer.SelectionFormula = "{InvoiceRptQry.InvNo}= " & InvNo
            myCrystalReportViewer.ReportSource = InvoiceItems
            SetStatus("Invoice " & InvNo)
            PrintInvoice(InvNo)
        Next
        Me.cmdOK.Enabled = True 'avoid key repeat
        Msg = "Did invoices print successfully now?" _
                    & vbLf & "Click 'NO' to select invoices(s) to re-print."
        ' Yes closes frm with an OK result; No leaves it open so other invoices can be picked for
        ' reprinting.
        If (MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Re-Printed Invoices OK?")) Then
            frm.DialogResult = Windows.Forms.DialogResult.OK
            frm.Close()
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        ' This closes frm without setting a DialogResult, unlike the OK path.
        frm.Close()
    End Sub



    ''' <summary>
    ''' Opens the debtor file first and the invoice file second, both in Output mode, which creates
    ''' or truncates them. The handles go into DebtorFile and DocFile for the write routines, and
    ''' the function returns True only when both opens succeed.
    ''' </summary>
    Public Function OpenCSVFiles(ByVal PasDebFile As String, ByVal PasInvFile As String) As Boolean
        'Open files for Writing.
        On Error GoTo BadDan
        BusyWith = "Opening CSV files"
        ' FreeFile is called just before each FileOpen so that the second file gets a different
        ' number.
        DebtorFile = FreeFile()
        FileOpen(DebtorFile, PasDebFile, OpenMode.Output)
        DocFile = FreeFile()
        FileOpen(DocFile, PasInvFile, OpenMode.Output)
        OpenCSVFiles = True

TidyUpAndExit:
        BusyWith = ""
        Exit Function

BadDan:
        OpenCSVFiles = False
        Msg = ErrorToString() & vbLf & BusyWith
        Msg = Msg & vbLf
        ' The hint text is added when the folder is missing. OK retries the failing FileOpen
        ' through Resume, and Cancel returns False.
        If InStr(Msg, "Could not find a part of the path") > 0 Then
            Msg = Msg & vbLf & "The Path does not exist."
            Msg = Msg & vbLf & "Please create it and Click OK, or Cancel the run."
            Msg = Msg & vbLf & "(To use a different Path: Cancel, click the Envelope again, then choose 'NO'.)"
        Else
            Msg = Msg & vbLf & "Please fix the Error and Click OK, or Cancel the run."
        End If
        If MsgBoxResult.Ok = MsgBox(Msg, MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Error in Function OpenCSVFiles") Then
            Resume
        End If
        Resume TidyUpAndExit
    End Function

    ''' <summary>
    ''' A non-zero DebtorFile is taken to mean that the files are open. Both handles are reset to
    ''' zero so a repeated call does nothing, and the return value is never set, so it stays False.
    ''' </summary>
    Public Function CloseCSVFiles() As Boolean
        'Close files.
        If DebtorFile Then
            BusyWith = "Closing CSV files"
            FileClose(DebtorFile)
            DebtorFile = 0
            If DocFile > 0 Then
                FileClose(DocFile)
            End If
            DocFile = 0
            BusyWith = ""
        End If
    End Function

End Class
