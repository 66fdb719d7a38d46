' Lets the user choose open invoices of one test type, check and repair them, and pass the chosen
' set on to invoicing, recalculation or viewing. Rows are loaded into a DataSet through one shared
' OleDb connection and shown in the grid through InvoiceBindingSource, whose filter narrows them
' by test type or client; the first grid column holds each invoice's Select? flag. Before
' invoicing, viewing or recalculating, AreInvoiceItemsOnRightInvoices rebuilds SQLInv from the
' ticked rows, moves misfiled items and recalculates totals, and the later steps
' (UpdateInvoiceDates, AssignRefOur, the report filter) all read that same SQLInv.
' ParseBatchFormat must run after the Setup table is filled and again whenever the test type
' changes, because AssignRefOur uses the fields it sets. Option Compare Text makes the string
' comparisons and InStr calls here case-insensitive.
Option Compare Text

Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Compatibility

Public Class frmInvoiceSummary
    Dim BatchRef As String
    ''' <summary>
    ''' Replaced by a new DataSet on every load; SaveSelection writes its "Invoices" table back
    ''' through InvoicesAdapter.
    ''' </summary>
    Dim InvoicesData As DataSet
    Dim InvoiceBindingSource As New BindingSource
    ''' <summary>
    ''' Kept from the last load so that SaveSelection can update through the same adapter that
    ''' filled the table; it stays Nothing until GetData or getByAmounts has run.
    ''' </summary>
    Dim InvoicesAdapter As OleDbDataAdapter
    ''' <summary>
    ''' Shared by both loaders; each one opens it just for its Fill and closes it again, on error as
    ''' well.
    ''' </summary>
    Dim connection As New OleDbConnection(ConStr)
    Dim ProjectFormat As String
    Dim BatchFormat As String
    ''' <summary>
    ''' Reset period for reference numbering, taken from the cube batch or job settings to match the
    ''' current test type.
    ''' </summary>
    Dim BatResetEvery As Integer
    Dim Total As Integer
    Dim BatchID As Long
    Dim ProjectLength As String
    ''' <summary>
    ''' BatNum, BatMask, BatTag, BatNoStart and BatNoEnd describe the last numbering run found by
    ''' ParseBatchFormat, and AssignRefOur passes them on to build references.
    ''' </summary>
    Dim BatNum As String
    Dim BatMask As String
    Dim BatTag As String
    Dim BatNoStart As Integer
    Dim BatNoEnd As Integer
    Dim ClientRefSize As Integer
    Dim ClientLength As String
    Dim Counter As Integer
    Dim ProjectRefSize As Integer
    Dim CubeID1 As String = ""
    Dim dv As DataView
    Dim comboBox1 As ComboBox
    Dim fClient As Boolean
    Dim dgvCombo As New DataGridViewComboBoxColumn
    Dim Local As String
    ''' <summary>
    ''' Name of the grid column to sort by; it is restored from settings at load and saved by OK, so
    ''' it must match a column Name set in SetupGridColumns.
    ''' </summary>
    Dim SortCol As String = "Client"
    ''' <summary>
    ''' 0 for ascending and 1 for descending, passed to the grid as a ListSortDirection.
    ''' </summary>
    Dim SortOrd As Integer = 0
    Dim OrigCursor As Cursor
    ''' <summary>
    ''' Number of ticked rows found by the last GetGridRows call; the invoicing prompt uses it for
    ''' its count.
    ''' </summary>
    Dim InvCnt As Integer
    Private Sub frmInvoiceSummary_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any error shows a message and then jumps to the closing status update, so the form still
        ' opens.
        On Error GoTo L1

        Dim sExp As String
        StatusBarSet("Opening Invoice Summary form")
        ' Runs the unselected check first, so misfiled items are repaired and totals corrected for
        ' all open invoices of the current type before anything is shown.
        AreInvoiceItemsOnRightInvoices()
        sExp = "No Export," & _
               "Pastel (Price Code order)," & _
               "Pastel (Date order)"
        SetComboListInt(Me.cboPasExport, sExp, False)
        ' The stored export type comes back as a string and is used as the combo index.
        PasExport = GetSetting("Labbie", Me.Name, "PasExport", CStr(0))
        ' "<Loading>" tells cboPasExport_SelectedIndexChanged not to prompt for description
        ' options while the saved index is being restored.
        tmp = "<Loading>"
        Me.cboPasExport.SelectedIndex = PasExport
        tmp = ""
        ' Only the column name is restored here; the direction starts at its field default of
        ' ascending.
        SortCol = GetSetting("Labbie", Me.Name, "SortColumn", SortCol)

        Me.dgvInvoices.DataSource = InvoiceBindingSource
        Me.dgvInvoices.AutoGenerateColumns = False
        Me.dgvInvoices.RowTemplate.Height = 18
        ' The Setup row must be filled before ParseBatchFormat, which reads Setup(0) for the
        ' reference formats and sizes.
        Me.SetupTableAdapter.Connection.ConnectionString = ConStr
        Me.SetupTableAdapter.Fill(Me.LabbieDataSet2.Setup)

        ' Columns are added by hand because auto-generation is off, and the saved sort is applied
        ' once they exist.
        SetupGridColumns()
        ParseBatchFormat()
L0:
        StatusBarSet("Opened Invoice Summary form")
        Exit Sub
L1:
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub frmInvoiceSummary_Load in " & Me.Name)
        Resume L0
        Resume
    End Sub
    Private Sub frmInvoiceSummary_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The Reset Column Widths menu item is only enabled while this form is the active child.
        MDImain.mnuViewResetColumnWidths.Enabled = True
        StatusBarSet("Activated Invoice Summary form")
        SetWindowState(Me, FormWindowState.Normal, "", 1)
    End Sub
    Private Sub frmInvoiceSummary_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        MDImain.mnuViewResetColumnWidths.Enabled = False
        StatusBarSet("")
        ' Window position is saved every time focus leaves, not only when the form is closed.
        SaveWindowState(Me, "", 1)
    End Sub
    ''' <summary>
    ''' Any of the three filter check boxes changing reapplies the view.
    ''' </summary>
    Private Sub Filter(sender As Object, e As EventArgs) Handles chkAmount.CheckedChanged, chkUnfiltered.CheckedChanged, chkProject.CheckedChanged
        UnfilteredFilteredViews()
    End Sub
    Private Sub UnfilteredFilteredViews()
        ' The checks are tested in order, so Unfiltered wins over Project, and Project wins over
        ' Amount.
        If Me.chkUnfiltered.Checked Then
            Me.grpFilterByDate.Enabled = False
            Me.grpFilterByProject.Enabled = False
            ' A leading 0 is put before the type code so the expression stays valid when the text
            ' box is empty: type "2" gives "JobType=02", which compares as 2, and an empty box
            ' gives "JobType=0".
            Me.InvoiceBindingSource.Filter = "JobType=0" & Me.txtTestType.Text
            Me.dgvInvoices.AutoGenerateColumns = False
            GetData()
            ' The buttons that act on rows are enabled only when the filtered view has at least
            ' one invoice.
            Dim bValid As Boolean = (Me.InvoiceBindingSource.Count > 0)
            Me.chkProject.Enabled = bValid
            Me.chkAmount.Enabled = bValid
            Me.cmdSelectAll.Enabled = bValid
            Me.cmdUNSelectAll.Enabled = bValid
            Me.cmdViewInvoices.Enabled = bValid
            Me.cmdInvoiceNow.Enabled = bValid
        ElseIf Me.chkProject.Checked Then
            Me.grpFilterByProject.Enabled = True
            Me.grpFilterByDate.Enabled = False
            Me.ProjectsTableAdapter.Connection.ConnectionString = ConStr
            Me.ProjectsTableAdapter.Fill(Me.LabbieDataSet2.Projects)
            Me.ClientsTableAdapter.Connection.ConnectionString = ConStr
            Me.ClientsTableAdapter.FillBy(Me.LabbieDataSet2.Clients)
            ' Single quotes are doubled so that a client key such as O'Neil stays one string
            ' literal in the filter expression.
            Me.InvoiceBindingSource.Filter = "ClientIX='" & Replace(Me.cboClient.SelectedValue, "'", "''") & "' AND JobType=0" & Me.txtTestType.Text
        ElseIf Me.chkAmount.Checked Then
            Me.grpFilterByProject.Enabled = False
            Me.grpFilterByDate.Enabled = True
        End If
    End Sub
    Private Sub dgvInvItems_DataError(ByVal sender As Object, _
        ByVal e As DataGridViewDataErrorEventArgs)

        e.Cancel = True
    End Sub
    Private Sub cmdSelectAll_Click(sender As Object, e As EventArgs) Handles cmdSelectAll.Click
        ' Cells(0) is the Select column bound to Select?, so these ticks change only the DataSet;
        ' nothing reaches the database until SaveSelection runs.
        For i As Integer = 0 To Me.dgvInvoices.Rows.Count - 1
            If Not CBool(Me.dgvInvoices.Rows(i).Cells(0).Value) Then
                Me.dgvInvoices.Rows(i).Cells(0).Value = True
            End If
        Next
    End Sub

    Private Sub cmdUNSelectAll_Click(sender As Object, e As EventArgs) Handles cmdUNSelectAll.Click
        For i As Integer = 0 To Me.dgvInvoices.Rows.Count - 1
            If CBool(Me.dgvInvoices.Rows(i).Cells(0).Value) Then
                Me.dgvInvoices.Rows(i).Cells(0).Value = False
            End If
        Next
    End Sub

    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        ' Re-filters as soon as another client is chosen; the test type code is appended straight
        ' after "JobType=".
        Me.InvoiceBindingSource.Filter = "ClientIX='" & Replace(Me.cboClient.SelectedValue, "'", "''") & "' AND JobType=" & Me.txtTestType.Text
    End Sub

    Private Sub cmdInvoiceNow_Click(sender As Object, e As EventArgs) Handles cmdInvoiceNow.Click
        'Check Invoices, set columns; assign refs; show Preview; ask to continue
        On Error GoTo L1
        Dim mycell As DataGridViewCell = dgvInvoices.CurrentRow.Cells(2)
        ' Forced mode lets the user cancel invoicing when misfiled items are found; a False result
        ' also covers the case of no ticked rows, and that check also fills SQLInv and InvCnt,
        ' which everything below reads.
        If Not AreInvoiceItemsOnRightInvoices(True, True) Then GoTo L0
        Cursor.Current = Cursors.WaitCursor
        gSearchType = "Invoices"
        gReportType = "InvoiceItems"
        ' Ticks are written to Invoices before the report opens.
        SaveSelection()

        Msg = "Do you want to Preview the " & Plural(InvCnt, "selected Invoice", "") & " now?"
        Msg += vbLf
        Msg += vbLf & "From the Preview, do Invoicing by clicking the 'Envelope'" & _
                        " button on the Toolbar."
        Msg += vbLf & "The following will then take place:"
        Msg += vbLf
        ' Options are saved as one comma-separated string; the keywords "NO PRINT" and "KEEP OPEN"
        ' are found anywhere in it, ignoring case.
        Dim tmp As String = GetSetting("Labbie", "frmInvoiceSummary", "PasExtras", "")
        If InStr(tmp, "NO PRINT") Then
            Msg += vbLf & "Invoices will NOT BE PRINTED (to change this, change the Export type"
            Msg += vbLf & "and remove feature 'NO PRINT', OR untick Tools > No Invoice Printing."
        Else
            Msg += vbLf & "Invoices will be Printed to " & GetSetting("Labbie", "Settings", "Invoice Printer", "the Default Printer")
            Msg += vbLf & "(To change the printer, click Tools > Set Invoice Printer)."
        End If
        If InStr(tmp, "KEEP OPEN") Then
            Msg += vbLf & "Invoices will NOT BE CLOSED (to change this, change the Export type and remove feature 'KEEP OPEN'."
        End If
        Msg += vbLf
        ' The current combo choice is used for the message, but it is only saved to settings by
        ' OK.
        PasExport = Me.cboPasExport.SelectedIndex
        Select Case PasExport
            Case 0
                Msg += vbLf & "NO EXPORT will be done for an Accounting package."
            Case 1
                Msg += vbLf & "Export will be for Pastel Accounting itemised in Price Code order."
            Case 2
                Msg += vbLf & "Export will be for Pastel Accounting itemised in order of Date Cast."
            Case 3
                Msg += vbLf & "Export will be for Pastel Accounting with totals only per Price Code."
            Case Else
                Msg += vbLf & "PROGRAM ERROR: Accounting Package Export Format is NOT RECOGNISED!"
                Msg += vbLf & "(Press Ctrl+Insert to copy this message to the Clipboard)"
        End Select
        ' The description options are only listed when some export is chosen.
        If PasExport <> 0 Then
            If tmp > "" Then
                Msg += vbLf & "Options: " & tmp
            Else
                Msg += vbLf & "There are no Options to be added to the Description."
            End If
        End If
        Msg += vbLf & "(To change Export settings, use 'Export Type' List at top right)."
        If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Preview Selected Invoices?") Then
            StatusBarSet("Assigning References")
            ' Dates and references are written to the selected invoices and their items before the
            ' report is built, so the report reads the updated values.
            UpdateInvoiceDates()
            AssignRefOur()
            StatusBarSet("Creating Invoice report")
            ' The report is limited to the same invoice set checked above, e.g. "Invoices.InvNo IN
            ' (12,15)".
            gWhere = "Invoices.InvNo IN " & SQLInv
            frmReports.AnyReport = New frmReports
            frmReports.AnyReport.Text = "Invoicing"
            StatusBarSet("Showing Invoice report")
            gSearchType = "Invoices"
            gReportType = "InvoiceItems"
            ShowChildForm(MDImain, frmReports.AnyReport)
        Else
            StatusBarSet("Invoicing Cancelled!")
        End If
L0:
        Cursor.Current = Cursors.Default
        Exit Sub
L1:
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub cmdInvoiceNow_Click in " & Me.Name)
        Resume L0
        Resume
    End Sub

    Private Sub cmdViewInvoices_Click(sender As Object, e As EventArgs) Handles cmdViewInvoices.Click
        ' Stops when nothing is ticked; otherwise it repairs and refreshes dates before the
        ' invoice dialog opens.
        If Not AreInvoiceItemsOnRightInvoices(True) Then Exit Sub
        UpdateInvoiceDates()
        frmInvoice.ShowDialog()
    End Sub

    ''' <summary>
    ''' Copies cast, received and reported dates and the reference from the source records onto the
    ''' items of the invoices in SQLInv. Type 0 takes them from CubeBatches through BatchID; every
    ''' other type takes them from Jobs through JobID. SQLInv must already hold a list of invoice
    ''' numbers in brackets.
    ''' </summary>
    Sub UpdateInvoiceDates()
        If Val(Me.txtTestType.Text) = 0 Then
            SQL = "UPDATE InvoiceItems INNER JOIN CubeBatches"
            SQL += " ON InvoiceItems.BatchID=CubeBatches.BatchID"
            SQL += " SET InvoiceItems.CastOn=DateCast, InvoiceItems.ReceivedOn=DateGotCubes"
        Else
            SQL = "UPDATE InvoiceItems INNER JOIN Jobs"
            SQL += " ON InvoiceItems.JobID = Jobs.JobID"
            SQL += " SET InvoiceItems.CastOn=DateOnSite, InvoiceItems.ReceivedOn=DateGotSamples"
        End If
        SQL += ", InvoiceItems.ReportedOn=DateReported"
        SQL += ", InvoiceItems.OurRef=RefOur"
        SQL += " WHERE InvoiceItems.InvNo IN " & SQLInv
        Ad.Execute(SQL)
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        ' Saves layout only; the export type and sort column are not saved on Cancel.
        SaveColumnWidths(Me.Name, Me.dgvInvoices)
        SaveWindowState(Me, "", 1)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds a bracketed SQL list of the InvNo of every ticked row and returns the count through
    ''' InvCnt. With invoices 12 and 15 ticked the loop makes ",12,15", Mid drops the first comma,
    ''' and the result is "(12,15)" with InvCnt 2. With none ticked the result is "()" and InvCnt 0,
    ''' which callers check before using the list.
    ''' </summary>
    Private Function GetGridRows(ByRef InvCnt As Integer)
        Dim SQL As String = ""
        Dim InvNo As Long
        InvCnt = 0
        For j As Integer = 0 To Me.dgvInvoices.Rows.Count - 1
            If CBool(Me.dgvInvoices.Rows(j).Cells(0).Value) Then
                InvNo = CLng(Me.dgvInvoices.Rows(j).Cells("InvNo").Value)
                SQL += "," & InvNo
                InvCnt += 1
            End If
        Next j
        GetGridRows = "(" & Mid(SQL, 2) & ")"
    End Function
    ''' <summary>
    ''' Gives each ticked invoice a new reference from the parsed batch or job format and the
    ''' current time, and stores it in Invoices.RefOur. It relies on the Bat fields set by
    ''' ParseBatchFormat for the same test type.
    ''' </summary>
    Sub AssignRefOur()
        Dim ClientIX As String
        Dim ProjectNo As Integer
        Dim InvNo As Long
        Dim RefOur As String
        Dim SQL As String
        Dim PastelNo As String = ""
        Dim DateFirst As String = ""
        Dim DateLast As String = ""
        Try
            For i As Integer = 0 To Me.dgvInvoices.Rows.Count - 1
                If CBool(Me.dgvInvoices.Rows(i).Cells(0).Value) Then
                    InvNo = CLng(Me.dgvInvoices.Rows(i).Cells("InvNo").Value)
                    ClientIX = CStr(Me.dgvInvoices.Rows(i).Cells("ClientIX").Value)
                    ProjectNo = CInt(Me.dgvInvoices.Rows(i).Cells("ProjectNo").Value)
                    ' Type 0 is numbered as cube batches; every other type is numbered as jobs.
                    If Val(Me.txtTestType.Text) = 0 Then
                        RefOur = RefOurCubeBatch(BatNoStart, BatNoEnd, BatchFormat, BatResetEvery, Now, ClientIX, CStr(ProjectNo), BatNum, BatMask)
                    Else
                        RefOur = RefOurJob(BatNoStart, BatNoEnd, BatchFormat, BatResetEvery, Now, ClientIX, CStr(ProjectNo), BatNum, BatMask)
                    End If
                    SQL = "UPDATE Invoices SET RefOur='" & Replace(RefOur, "'", "''") & "' WHERE InvNo=" & InvNo
                    Ad.Execute(SQL)
                End If
            Next
        Catch ex As Exception
            ' An error stops the loop, so the invoices after the failing row keep their old
            ' reference.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Labbie Error in Sub  in " & Me.Name)
        End Try
    End Sub

    Private Sub cmdView_Click(sender As Object, e As EventArgs) Handles cmdView.Click
        ' Clears any client or type filter so that the amount search result is not hidden by it.
        InvoiceBindingSource.Filter = Nothing
        Try
            ' The text is turned into Double for the call; text that is not a number throws here
            ' and is reported by the Catch.
            getByAmounts(Me.txtFrom.Text, Me.txtTo.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Labbie Error in Sub cmdView_Click in " & Me.Name)
            Exit Sub
        End Try
        ' Zero rows is reported as an information message, not as an error.
        If InvoiceBindingSource.Count = 0 Then
            Msg = "No Invoices where found for your search criteria"
            MsgBox(Msg, MsgBoxStyle.Information, "Labbie Message")
        End If
    End Sub

    ''' <summary>
    ''' View is enabled only when both From and To hold text.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles txtFrom.TextChanged
        If Me.txtFrom.Text = "" Or Me.txtTo.Text = "" Then
            Me.cmdView.Enabled = False
        Else
            Me.cmdView.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule as for From, so either box can be changed first.
    ''' </summary>
    Private Sub txtTo_TextChanged(sender As Object, e As EventArgs) Handles txtTo.TextChanged
        If Me.txtTo.Text = "" Or Me.txtFrom.Text = "" Then
            Me.cmdView.Enabled = False
        Else
            Me.cmdView.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Unlike Cancel, this saves the ticks, the export type and the sort column as well as the
    ''' layout.
    ''' </summary>
    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        SaveSelection()
        PasExport = Me.cboPasExport.SelectedIndex
        SaveSetting("Labbie", Me.Name, "PasExport", CStr(PasExport))
        SaveSetting("Labbie", Me.Name, "SortColumn", SortCol)
        SaveColumnWidths(Me.Name, Me.dgvInvoices)
        SaveWindowState(Me, "", 1)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Writes changed Select? values back to Invoices through the adapter that loaded them. The
    ''' command is built anew on each call, so its parameters never pile up. It needs an earlier
    ''' GetData or getByAmounts; otherwise the adapter is Nothing and the Catch shows the error.
    ''' </summary>
    Sub SaveSelection()
        StatusBarSet("Saving Selection")
        Try
            InvoicesAdapter.UpdateCommand = New OleDbCommand()
            InvoicesAdapter.UpdateCommand.Connection = connection
            ' The WHERE matches a row only if Select? still holds the value loaded into the
            ' DataSet, or is still null when it was null at load, so a row changed by someone else
            ' in the meantime is not overwritten.
            InvoicesAdapter.UpdateCommand.CommandText = "UPDATE `Invoices` SET `Select?` = ? " & _
                "WHERE ((`InvNo` = ?) AND ((? = 1 AND `Select?` IS NULL) OR (`Select?` = ?)))"
            InvoicesAdapter.UpdateCommand.CommandType = CommandType.Text
            ' The parameters fill the placeholders in order: the new value, then the original
            ' InvNo, a null flag, and the original value.
            InvoicesAdapter.UpdateCommand.Parameters.Add(New OleDbParameter("Select?", OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, [Byte]), CType(0, [Byte]), "Select?", DataRowVersion.Current, False, Nothing))
            InvoicesAdapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_InvNo", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, [Byte]), CType(0, [Byte]), "InvNo", DataRowVersion.Original, False, Nothing))
            ' Null mapping makes this parameter 1 when the original Select? was null and 0
            ' otherwise, which picks the IS NULL branch of the WHERE.
            InvoicesAdapter.UpdateCommand.Parameters.Add(New OleDbParameter("IsNull_Select?", OleDbType.[Integer], 0, ParameterDirection.Input, CType(0, [Byte]), CType(0, [Byte]), "Select?", DataRowVersion.Original, True, Nothing))
            InvoicesAdapter.UpdateCommand.Parameters.Add(New OleDbParameter("Original_Select?", OleDbType.[Boolean], 0, ParameterDirection.Input, CType(0, [Byte]), CType(0, [Byte]), "Select?", DataRowVersion.Original, False, Nothing))
            ' Only rows whose Select? changed are sent; if a row matches nothing, the adapter
            ' throws a concurrency error and the Catch reports it.
            InvoicesAdapter.Update(InvoicesData, "Invoices")
            StatusBarSet("Saved Selection")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Labbie Error in Sub  in " & Me.Name)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads every unsent invoice with a positive total, whatever its type, and rebinds it to the
    ''' grid; the binding source filter then narrows the rows shown. The sort in use is saved first
    ''' so that callers can apply it again after the reload.
    ''' </summary>
    Sub GetData()
        ' The grid may not be sorted yet, in which case SortedColumn is Nothing; Resume Next then
        ' keeps the previous SortCol.
        On Error Resume Next
        OrigCursor = Cursor.Current
        Cursor.Current = Cursors.AppStarting
        SortCol = Me.dgvInvoices.SortedColumn.Name
        ' SortOrder is 0 for None, 1 for Ascending and 2 for Descending; subtracting 1 gives
        ' ListSortDirection 0 or 1, and None becomes -1, which is raised to 0.
        SortOrd = Me.dgvInvoices.SortOrder - 1
        If SortOrd < 0 Then SortOrd = 0
        ' From here on errors are reported and the connection is closed.
        On Error GoTo L1
        Dim SQL As String
        SQL = "SELECT Invoices.InvNo, Invoices.RefOur, Invoices.PastelNo, [Select?]," & _
            " Invoices.ClientIX, Invoices.ProjectNo, DateFirst, DateLast, DateSent, TotalExcl," & _
            " VATRate, VATAmt, OurBank, ModifiedBy, ModifiedOn, Projects.Project, Clients.Client" & _
            ", Invoices.JobType" & _
            " FROM ((Invoices INNER JOIN Projects" & _
            " ON Invoices.ClientIX = Projects.ClientIX AND Invoices.ProjectNo = Projects.ProjectNo)" & _
            " INNER JOIN Clients ON Invoices.ClientIX = Clients.ClientIX)" & _
            " WHERE Invoices.DateSent IS NULL AND TotalExcl>0"
        connection.Open()
        InvoicesData = New DataSet()
        InvoicesAdapter = New OleDbDataAdapter(SQL, connection)
        InvoicesAdapter.Fill(InvoicesData, "Invoices")
        ' Turned off after the fill, so the joined result is not checked against table constraints
        ' while rows are edited.
        InvoicesData.EnforceConstraints = False
        InvoiceBindingSource.DataSource = InvoicesData
        InvoiceBindingSource.DataMember = "Invoices"
        connection.Close()
L0:
        Cursor.Current = OrigCursor
        Exit Sub
L1:
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub GetData in " & Me.Name)
        connection.Close()
        Resume L0
        Resume
    End Sub

    ''' <summary>
    ''' Loads unsent invoices of the current test type whose VATAmt falls between the two amounts,
    ''' both ends included, and rebinds them the same way GetData does.
    ''' </summary>
    Private Sub getByAmounts(ByVal AmtFrm As Double, ByVal AmtTo As Double)
        On Error GoTo L1
        Dim SQL As String
        SQL = "SELECT Invoices.InvNo, Invoices.RefOur, Invoices.PastelNo, Invoices.[Select?], Invoices.ClientIX," & _
            " Invoices.ProjectNo, Invoices.DateFirst, Invoices.DateLast, Invoices.DateSent," & _
            "  Invoices.TotalExcl, Invoices.VATRate, Invoices.VATAmt, Invoices.OurBank, Invoices.ModifiedBy, Invoices.ModifiedOn," & _
            " Projects.Project, Clients.Client FROM ((Invoices INNER JOIN Projects " & _
            " ON Invoices.ClientIX = Projects.ClientIX AND Invoices.ProjectNo = Projects.ProjectNo)" & _
            " INNER JOIN Clients ON Invoices.ClientIX = Clients.ClientIX)"
        ' The Between bounds come straight from the Double values, so From must not be greater
        ' than To for any row to match; 100 and 500 give "Between 100 and 500".
        SQL += " WHERE Invoices.DateSent IS NULL AND Invoices.VatAmt Between " & AmtFrm & " and " & AmtTo
        ' Unlike GetData, the type is filtered in SQL here, because the caller has just cleared
        ' the binding source filter.
        SQL += " AND JobType=" & Me.txtTestType.Text
        connection.Open()
        InvoicesData = New DataSet()
        InvoicesAdapter = New OleDbDataAdapter(SQL, connection)
        InvoicesAdapter.Fill(InvoicesData, "Invoices")

        InvoicesData.EnforceConstraints = False

        InvoiceBindingSource.DataSource = InvoicesData
        InvoiceBindingSource.DataMember = "Invoices"
        connection.Close()
L0:
        Exit Sub
L1:
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub getByAmounts in " & Me.Name)
        connection.Close()
        Resume L0
        Resume
    End Sub
    ''' <summary>
    ''' Adds the thirteen grid columns in a fixed order and applies the saved widths and sort. The
    ''' width list below has one value per column in the same order, so adding or moving a column
    ''' means changing both lists.
    ''' </summary>
    Private Sub SetupGridColumns()
        'DataSelect
        Dim chkSelectColumn As New DataGridViewCheckBoxColumn()
        ' This must stay the first column, because the select, unselect and selection-reading
        ' loops all read Cells(0).
        With chkSelectColumn
            .Name = "Select"
            .HeaderText = "Select"
            .DataPropertyName = "Select?"
            .Width = 40
        End With

        Dim DataInvNoColumn As New DataGridViewTextBoxColumn()
        With DataInvNoColumn
            .Name = "InvNo"
            .HeaderText = "Inv No"
            .DataPropertyName = "InvNo"
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .ReadOnly = True
        End With

        'DataClient
        Dim DataClientColumn As New DataGridViewTextBoxColumn()
        With DataClientColumn
            .Name = "Client"
            .HeaderText = "Client"
            .DataPropertyName = "Client"
            .ReadOnly = True
        End With
        'DataProject
        Dim DataProjectColumn As New DataGridViewTextBoxColumn()
        With DataProjectColumn
            .Name = "Project"
            .HeaderText = "Project"
            .DataPropertyName = "Project"
            .ReadOnly = True
        End With

        Dim DataOldestColumn As New DataGridViewTextBoxColumn()
        With DataOldestColumn
            .Name = "Oldest"
            .HeaderText = "Oldest"
            .DataPropertyName = "DateFirst"
            .DefaultCellStyle.Format = "dd/MM/yyyy"
            .ReadOnly = True
        End With

        Dim DataLatestColumn As New DataGridViewTextBoxColumn()
        With DataLatestColumn
            .Name = "Latest"
            .HeaderText = "Latest"
            .DataPropertyName = "DateLast"
            .DefaultCellStyle.Format = "dd/MM/yyyy"
            .ReadOnly = True
        End With

        Dim DataOurRefColumn As New DataGridViewTextBoxColumn()
        With DataOurRefColumn
            .Name = "OurRef"
            .HeaderText = "Our Ref"
            .DataPropertyName = "RefOur"
            .ReadOnly = True
        End With

        Dim DataInvoicedColumn As New DataGridViewTextBoxColumn()
        With DataInvoicedColumn
            .Name = "Invoiced"
            .HeaderText = "Invoiced"
            .DataPropertyName = "DateSent"
            .DefaultCellStyle.Format = "dd/MM/yyyy"
            .ReadOnly = True
            .Visible = False
        End With
        Dim DataInvoiceNoColumn As New DataGridViewTextBoxColumn()
        With DataInvoiceNoColumn
            .Name = "InvoiceNo"
            .HeaderText = "Invoice No"
            .DataPropertyName = "PastelNo"
            .Visible = False
            .ReadOnly = False
        End With

        'TotalExcl
        Dim DataTotalExcVatColumn As New DataGridViewTextBoxColumn()
        With DataTotalExcVatColumn
            .Name = "TotalExcl"
            .HeaderText = "Total Excl"
            .DataPropertyName = "TotalExcl"
            .DefaultCellStyle.Format = "C2"
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .ReadOnly = True
        End With

        'Total Including Vat
        Dim DataTotalIncVatColumn As New DataGridViewTextBoxColumn()
        With DataTotalIncVatColumn
            .Name = "TotalIncl"
            .HeaderText = "Total Incl"
            .DataPropertyName = "VATAmt"
            .DefaultCellStyle.Format = "C2"
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .ReadOnly = True
        End With
        'ClientIX
        Dim DataClientIxColumn As New DataGridViewTextBoxColumn()
        With DataClientIxColumn
            .Name = "ClientIX"
            .HeaderText = "ClientIX"
            .DataPropertyName = "ClientIX"
            .ReadOnly = True
            .Visible = False
        End With
        'ProjectNo as hidden
        Dim DataProjectNoColumn As New DataGridViewTextBoxColumn()
        With DataProjectNoColumn
            .Name = "ProjectNo"
            .HeaderText = "ProjectNo"
            .DataPropertyName = "ProjectNo"
            .ReadOnly = True
            .Visible = False
        End With

        Me.dgvInvoices.Columns.Add(chkSelectColumn)
        Me.dgvInvoices.Columns.Add(DataInvNoColumn)
        Me.dgvInvoices.Columns.Add(DataClientColumn)
        Me.dgvInvoices.Columns.Add(DataProjectColumn)
        Me.dgvInvoices.Columns.Add(DataOldestColumn)
        Me.dgvInvoices.Columns.Add(DataLatestColumn)
        Me.dgvInvoices.Columns.Add(DataOurRefColumn)
        Me.dgvInvoices.Columns.Add(DataInvoicedColumn)
        Me.dgvInvoices.Columns.Add(DataInvoiceNoColumn)
        Me.dgvInvoices.Columns.Add(DataTotalExcVatColumn)
        Me.dgvInvoices.Columns.Add(DataTotalIncVatColumn)
        Me.dgvInvoices.Columns.Add(DataClientIxColumn)
        Me.dgvInvoices.Columns.Add(DataProjectNoColumn)

        ' Saved widths for this form are used when present; the list holds the defaults.
        SetColumnWidths(Me.Name, Me.dgvInvoices, "40,38,180,150,72,72,100,83,83,66,66,66,66")

        If SortOrd < 0 Then SortOrd = 0

        ' Columns(SortCol) finds the column by its Name, so a saved name that is not among these
        ' names makes this line fail.
        Me.dgvInvoices.Sort(Me.dgvInvoices.Columns(SortCol), SortOrd)
    End Sub
    ''' <summary>
    ''' Same default widths as in SetupGridColumns, under the "RESET" key.
    ''' </summary>
    Sub ResetColumnWidths()
        SetColumnWidths("RESET", Me.dgvInvoices, "40,38,180,150,72,72,100,83,83,66,66,66,66")
    End Sub
    ''' <summary>
    ''' Works out where the running number sits inside the reference format of the current test
    ''' type. Client and project placeholders are first widened to their real lengths, so that
    ''' BatNoStart counts character positions as they appear in a finished reference. Each run of
    ''' "0", "#" or letters "A" followed by digits sets BatNoStart, BatNum and BatMask. A later run
    ''' overwrites an earlier one, so the last run found wins.
    ''' </summary>
    Private Sub ParseBatchFormat()
        ProjectFormat = LabbieDataSet2.Setup(0).ProjectRef
        ' Type 0 uses the cube batch format and reset setting; every other type uses the job ones.
        If Val(Me.txtTestType.Text) = 0 Then
            BatchFormat = LabbieDataSet2.Setup(0).BatchRef
            BatResetEvery = LabbieDataSet2.Setup(0).BatResetEvery
        Else
            BatchFormat = LabbieDataSet2.Setup(0).JobRef
            BatResetEvery = LabbieDataSet2.Setup(0).JobResetEvery
        End If

        BatchFormat = Trim(BatchFormat)
        ' When the batch format contains the project, the project format is widened first (its
        ' client part included), and PPP is then replaced by that many P's.
        If BatchFormat.Contains("PPP") Then
            'project contains client; add its letters and no's
            If ProjectFormat.Contains("CCC") Then
                ClientRefSize = LabbieDataSet2.Setup(0).ClientRefNoOfLetters + LabbieDataSet2.Setup(0).ClientRefNoOfNumbers
                ' Setting 3 letters plus 2 numbers gives a size of 5, so "CCC" becomes "CCCCC".
                ClientLength = Strings.Left("CCCCCCCCCCCCCCCCCCCC", ClientRefSize)
                ProjectFormat = Replace(ProjectFormat, "CCC", ClientLength)
            End If
            ' The project placeholder width is the length of the widened project format.
            ProjectRefSize = ProjectFormat.Length
            ProjectLength = Strings.Left("PPPPPPPPPPPPPPPPPPPPPPP", ProjectRefSize)
            BatchFormat = Replace(BatchFormat, "PPP", ProjectLength)
        End If
        If BatchFormat.Contains("CCC") Then
            ClientRefSize = LabbieDataSet2.Setup(0).ClientRefNoOfLetters + LabbieDataSet2.Setup(0).ClientRefNoOfNumbers
            ClientLength = Strings.Left("CCCCCCCCCCCCCCCCCCCC", ClientRefSize)
            BatchFormat = Replace(BatchFormat, "CCC", ClientLength)
        End If


        Try
            ' Counter is moved forward inside the loop to skip each run it has read, and put back
            ' by one so that Next lands on the character just after the run.
            For Counter = 1 To BatchFormat.Length
                Dim c As String = Mid(BatchFormat, Counter, 1)
                ' A run of "0" is the number field; with "XX000" it gives BatNoStart 3, length 3,
                ' BatNum "000" and BatMask "[0-9][0-9][0-9]".
                If c = "0" Then
                    BatTag = "0"
                    BatNoStart = Counter
                    While Mid(BatchFormat, Counter, 1) = "0"
                        Counter = Counter + 1
                    End While
                    BatNoEnd = Counter
                    Counter = Counter - 1
                    BatNoEnd = BatNoEnd - BatNoStart
                    BatNum = Mid(BatchFormat, BatNoStart, BatNoEnd)
                    BatMask = Replace(BatNum, "0", "[0-9]")
                ElseIf c = "#" Then
                    BatTag = "#"
                    BatNoStart = Counter
                    While Mid(BatchFormat, Counter, 1) = "#"
                        Counter = Counter + 1
                    End While
                    BatNoEnd = Counter
                    Counter = Counter - 1
                    BatNoEnd = BatNoEnd - BatNoStart
                    BatNum = Mid(BatchFormat, BatNoStart, BatNoEnd)
                    BatMask = Replace(BatNum, "#", "[0-9]")
                ElseIf c = "A" Then
                    ' A letter prefix counts only when it is followed by another "A" or by a digit
                    ' run; a single "A" followed by anything else is passed over.
                    If Mid(BatchFormat, Counter + 1, 1) = "A" _
                        Or Mid(BatchFormat, Counter + 1, 1) = "0" _
                        Or Mid(BatchFormat, Counter + 1, 1) = "#" Then

                        BatNoStart = Counter
                        While Mid(BatchFormat, Counter, 1) = "A"
                            Counter = Counter + 1
                        End While
                        BatNoEnd = Counter
                        'Labs usually have only 1 or 3 "A" but this code will cater for any number up to
                        'the rest of the format.  eg "AAA"0 or "AAAAA"0.
                        If Mid(BatchFormat, Counter, 1) = "0" Then
                            BatTag = "A0"
                            While Mid(BatchFormat, Counter, 1) = "0"
                                Counter = Counter + 1
                            End While
                            BatNoEnd = Counter
                            Counter = Counter - 1
                            BatNoEnd = BatNoEnd - BatNoStart
                            BatNum = Mid(BatchFormat, BatNoStart, BatNoEnd)
                            BatMask = Replace(BatNum, "A", "[A-Z]")
                            BatMask = Replace(BatMask, "0", "[0-9]")
                        ElseIf Mid(BatchFormat, Counter, 1) = "#" Then
                            BatTag = "A#"
                            While Mid(BatchFormat, Counter, 1) = "#"
                                Counter = Counter + 1
                            End While
                            BatNoEnd = Counter
                            Counter = Counter - 1
                            ' In this case every "#" in the format is turned into "0" before
                            ' BatNum is taken, so BatNum and the stored format use "0" for the
                            ' digits.
                            BatchFormat = Replace(BatchFormat, "#", "0")
                            BatNoEnd = BatNoEnd - BatNoStart
                            BatNum = Mid(BatchFormat, BatNoStart, BatNoEnd)
                            BatMask = Replace(BatNum, "A", "[A-Z]")
                            BatMask = Replace(BatMask, "0", "[0-9]")
                        Else
                            ' Letters with no digits after them are only measured; BatNum and
                            ' BatMask keep their earlier values.
                            BatNoEnd = BatNoEnd - BatNoStart
                            Counter = Counter - 1
                        End If
                    End If
                End If
            Next
            ' Total records the widened length; then the widened placeholders are turned back into
            ' "CCC" and "PPP" so that the format string matches the stored form again.
            Total = BatchFormat.Length
            BatchFormat = Replace(BatchFormat, ClientLength, "CCC")
            BatchFormat = Replace(BatchFormat, ProjectLength, "PPP")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Labbie Error in Sub ParseBatchFormat")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the closed-invoice search only when at least one invoice has a sent date, and shows
    ''' the report only if the search dialog returns OK.
    ''' </summary>
    Private Sub cmdSearch_Click(sender As Object, e As EventArgs) Handles cmdSearch.Click
        tmp = ListValues("SELECT COUNT(*) FROM Invoices WHERE DateSent IS NOT NULL")
        ' The count comes back as text, so it is compared with "0".
        If tmp = "0" Then
            Msg = "There are currently no closed invoices to view"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Closed Invoices")
        Else
            gAction = ""
            gSearch = "Search - Closed Invoices"
            gSearchType = "Invoices"
            gReportType = "ClosedInvoices"
            frmReports.AnyReport = New frmReports
            frmReports.AnyReport.Text = "Closed Invoices"
            frmSearch.ShowDialog()
            If frmSearch.DialogResult = Windows.Forms.DialogResult.OK Then
                ShowChildForm(MDImain, frmReports.AnyReport)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cancelling stops the grid from showing its own error dialog when a cell value cannot be
    ''' shown or parsed.
    ''' </summary>
    Private Sub InvoicesDataGridView_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles dgvInvoices.DataError
        e.Cancel = True
    End Sub

    Private Sub cboPasExport_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPasExport.SelectedIndexChanged
        ' No prompt when there is no export, nor while Load restores the saved index.
        If Me.cboPasExport.SelectedIndex = 0 Then Exit Sub
        If tmp = "<Loading>" Then Exit Sub
        tmp = GetSetting("Labbie", "frmInvoiceSummary", "PasExtras", "")
        Msg = "What Options would you like in the Description?"
        Msg += vbLf & "Options: Header, Date Cast,"
        Msg += vbLf & "   Received, Batch No, Our Ref, Price Code"
        Msg += vbLf
        Msg += vbLf & "Click Cancel or leave blank to get the list."
        ' The first prompt is pre-filled with the saved options; Cancel or a blank answer both
        ' return an empty string, which leads to the second prompt.
        tmp = InputBox(Msg, "Add to Invoice Item Description?", tmp)
        If tmp = "" Then
            Msg = "Remove Options you don't want in the Description:"
            Msg += vbLf & "Click Cancel or leave blank to use nothing."
            Msg += vbLf
            Msg += vbLf & "Options: Header, Date Cast,"
            Msg += vbLf & "   Received, Batch No, Our Ref, Price Code"
            ' The full list also holds the "NO PRINT" and "KEEP OPEN" switches that the invoicing
            ' prompt looks for.
            tmp = "Header, Date Cast, Received, Batch No, Our Ref, Price Code, ditto, NO PRINT, KEEP OPEN"
            tmp = InputBox(Msg, "Edit Invoice Item Description Extras?", tmp)
        End If
        ' Whatever is left, an empty string included, is saved as the options.
        SaveSetting("Labbie", "frmInvoiceSummary", "PasExtras", tmp)
    End Sub

    ''' <summary>
    ''' Saves the ticks, checks and repairs the ticked invoices, recalculates each one in SQLInv,
    ''' then reloads the grid and restores the sort. The status message is taken before SQLInv is
    ''' consumed, so it still shows the full list.
    ''' </summary>
    Private Sub cmdRecalc_Click(sender As Object, e As EventArgs) Handles cmdRecalc.Click
        Dim InvNo As Integer
        Dim SQL As String
        On Error GoTo L1
        Cursor.Current = Cursors.WaitCursor
        errmsg = "Starting Sub cmdRecalc_Click"
        SaveSelection()
        If AreInvoiceItemsOnRightInvoices(True) Then
            errmsg = "Doing Invoice Calculations"
            SQL = "Recalculated Selected Invoices " & SQLInv
            ' The opening bracket is dropped, so "(12,15)" becomes "12,15)".
            SQLInv = Mid(SQLInv, 2)
            While SQLInv > ""
                ' The loop relies on Parse shortening SQLInv on each call; Val reads the leading
                ' digits, so the last piece "15)" still gives 15.
                InvNo = CInt(Val((Parse(SQLInv, ","))))
                SaveInvoiceCalculations(InvNo)
            End While

            errmsg = "calling Sub GetData"
            GetData()
            errmsg = "Setting the Sort as it was"
            ' The reload binds a new DataSet, so the saved sort column and direction are applied
            ' again.
            Me.dgvInvoices.Sort(Me.dgvInvoices.Columns(SortCol), SortOrd)
        Else
            SQL = "Invoices not Recalculated."
        End If
L0:
        Cursor.Current = Cursors.Default
        SetStatus(SQL)
        Exit Sub
L1:
        SQL = ErrorToString() & vbLf & errmsg
        MsgBox(SQL, MsgBoxStyle.Exclamation, "Error in Sub cmdRecalc_Click in " & Me.Name)
        Resume L0
        Resume
    End Sub

    ''' <summary>
    ''' Returns False when nothing is ticked (Selected mode), when the user cancels in Force mode,
    ''' or on any error; otherwise True. It finds invoice items whose source record belongs to a
    ''' different client or project than their open invoice, and with the user's consent moves each
    ''' item to an open invoice of the right client, project and type, creating one if none exists.
    ''' The affected invoices are then recalculated. Every call that gets past the selection check
    ''' ends by recalculating any open invoice of the current type whose total differs from the sum
    ''' of its items.
    ''' </summary>
    Function AreInvoiceItemsOnRightInvoices(Optional ByVal Selected As Boolean = False, Optional ByVal Force As Boolean = False) As Boolean
        'Moves invoice items that are on the wrong invoices and recalculates the invoice totals.
        Dim ProjList As Integer
        Dim ClientIX As String = ""
        Dim ClientFN As String
        Dim ProjectNo As Integer = 0
        Dim ProjectFN As String
        Dim NewInvNo As Integer
        Dim FixList As String
        Dim RepairedList As String
        Dim Invoiceslist As String
        Dim Flags As Integer
        On Error GoTo L3
        OrigCursor = Cursor.Current
        Cursor.Current = Cursors.WaitCursor
        errmsg = "Repairing Invoices: Checking Invoices"
        If Selected Then
            ' In Selected mode SQLInv is rebuilt from the ticked rows here, and callers use it
            ' afterwards.
            SQLInv = GetGridRows(InvCnt)
            If InvCnt = 0 Then
                MsgBox("Please Select at least one Invoice!", MsgBoxStyle.Exclamation, "No Items are Selected!")
                AreInvoiceItemsOnRightInvoices = False
                errmsg = ""
                GoTo L2
            End If
        End If
        AreInvoiceItemsOnRightInvoices = True
        gInvTyp = CInt(Val(Me.txtTestType.Text))
        ' Type 0 items link to CubeBatches by BatchID; every other type links to Jobs by JobID.
        If gInvTyp = 0 Then
            ClientFN = "BatchID"
            ProjectFN = "CubeBatches"
            FixList = "Cubes"
        Else
            ClientFN = "JobID"
            ProjectFN = "Jobs"
            FixList = "Samples"
        End If
        'Get the rows to repair.
        SQL = "SELECT Count(Invoices.InvNo) FROM Invoices"
        ' An item counts as misfiled when its cube batch or job has a different ClientIX or
        ' ProjectNo from its invoice; only unsent invoices are checked.
        SQL += " INNER JOIN (InvoiceItems LEFT JOIN " & ProjectFN
        SQL += " ON InvoiceItems." & ClientFN & " = " & ProjectFN & "." & ClientFN & ")"
        SQL += " ON Invoices.InvNo = InvoiceItems.InvNo"
        SQL += " WHERE (" & ProjectFN & ".ClientIX<>Invoices.ClientIX OR " & ProjectFN & ".ProjectNo<>Invoices.ProjectNo)"
        SQL += " AND Invoices.DateSent Is Null"
        If Selected Then SQL += " AND Invoices.InvNo IN " & SQLInv
        ProjList = LookupInt(SQL, 0)
        ' A count of 0 skips the whole repair and goes on to the totals check below.
        If ProjList <> 0 Then
            Msg = Plural(ProjList, "Invoice Line item is", "Invoice Line items are") & " for the wrong Client or Project!"
            If Selected Then Msg += vbLf & "(Selected Invoices only)"
            Msg += vbLf
            Msg += vbLf & "Is it OK for Labbie to fix this now? (a few seconds)"
            ' Only a forced call can return Cancel and stop invoicing.
            If Force Then
                Flags = MsgBoxStyle.OkCancel Or MsgBoxStyle.Question
                Msg += vbLf & "(Click CANCEL to stop Invoicing)"
            Else
                ' Without Force, answering No skips the repair but still returns True.
                Flags = MsgBoxStyle.YesNo Or MsgBoxStyle.Question
            End If
            'Give user a chance to cancel the fix!
            errmsg = "Repairing Invoices 1/4: Listing Affected Invoices"
            StatusBarSet(errmsg)
            SQL = "SELECT DISTINCT Invoices.InvNo"
            SQL += " FROM Invoices INNER JOIN (InvoiceItems LEFT JOIN " & ProjectFN
            SQL += " ON InvoiceItems." & ClientFN & "=" & ProjectFN & "." & ClientFN & ") ON Invoices.InvNo=InvoiceItems.InvNo"
            SQL += " WHERE (" & ProjectFN & ".ClientIX<>Invoices.ClientIX OR " & ProjectFN & ".ProjectNo<>Invoices.ProjectNo)"
            SQL += " AND Invoices.DateSent Is Null"
            If Selected Then SQL += " AND Invoices.InvNo IN " & SQLInv
            SQL += " ORDER BY Invoices.InvNo"
            ' The list query is built before the question so that a Cancel can show which invoices
            ' still need repairing.
            Select Case MsgBox(Msg, Flags, "Some Invoices are Corrupt.  Fix Now?")
                Case MsgBoxResult.Cancel
                    AreInvoiceItemsOnRightInvoices = False
                    Invoiceslist = ListValues(SQL)
                    Msg = "Invoices cannot be run until they have been repaired:" & vbLf & Invoiceslist
                    MsgBox(Msg, MsgBoxStyle.Information, "Invoicing Aborted!")
                    GoTo L0
                Case MsgBoxResult.Ok, MsgBoxResult.Yes
                ' No (or closing the box) skips the repair and goes on to the totals check.
                Case Else
                    GoTo L0
            End Select

            ' Treated as a comma-separated list of the invoices being repaired; later steps add to
            ' it.
            Invoiceslist = ListValues(SQL)
            errmsg = "Repairing Invoices 2/4: Moving items to Existing Invoices"
            StatusBarSet(errmsg)
            'Find existing invoices to Move ALL items to that client/project 
            SQL = "SELECT InvoiceItems.InvID, Invoices.InvNo, Min(Invoices_1.InvNo) AS NewInvNo"
            SQL += " FROM Invoices INNER JOIN ((InvoiceItems INNER JOIN " & ProjectFN
            SQL += " ON InvoiceItems." & ClientFN & " = " & ProjectFN & "." & ClientFN & ")"
            SQL += " INNER JOIN Invoices AS Invoices_1"
            SQL += " ON (" & ProjectFN & ".ProjectNo = Invoices_1.ProjectNo) AND (" & ProjectFN & ".ClientIX = Invoices_1.ClientIX))"
            SQL += " ON Invoices.InvNo = InvoiceItems.InvNo"
            SQL += " WHERE (" & ProjectFN & ".ClientIX<>Invoices.ClientIX OR " & ProjectFN & ".ProjectNo<>Invoices.ProjectNo)"
            SQL += " AND Invoices.DateSent Is Null AND Invoices_1.DateSent Is Null"
            ' The "0" is joined as text, as in the grid filter, so type 2 gives "JobType=02".
            SQL += " AND Invoices_1.JobType=0" + Me.txtTestType.Text
            If Selected Then SQL += " AND Invoices.InvNo IN (" & Invoiceslist & ")"
            SQL += " GROUP BY InvoiceItems.InvID, Invoices.InvNo"
            SQL += " ORDER BY Invoices.InvNo,InvoiceItems.InvID"
            Dim rs1 As New ADODB.Recordset
            rs1.Open(SQL, Ad)
            While Not rs1.EOF
                NewInvNo = CInt(rs1.Fields("NewInvNo").Value)
                'Move ALL items to an existing invoice for this client and project.
                SQ2 = "UPDATE InvoiceItems SET InvNo=" & NewInvNo
                SQ2 = SQ2 & " WHERE InvID=" & rs1.Fields("InvID").Value
                Ad.Execute(SQ2)
                ' Commas are added around both sides so that invoice 12 does not match inside 112
                ' or 123.
                If InStr("," & Invoiceslist & ",", "," & NewInvNo.ToString & ",") = 0 Then
                    Invoiceslist = Invoiceslist & "," & NewInvNo
                End If
                rs1.MoveNext()
            End While
            rs1.Close()

            errmsg = "Repairing Invoices 3/4: Moving items to New Invoices"
            StatusBarSet(errmsg)
            ' Items still misfiled here have no open invoice yet for their client and project, and
            ' are sorted so that items of the same pair come one after another.
            SQL = "SELECT InvoiceItems.InvID, " & ProjectFN & ".ClientIX, " & ProjectFN & ".ProjectNo" & _
                    " FROM Invoices INNER JOIN (InvoiceItems INNER JOIN " & ProjectFN & _
                    " ON InvoiceItems." & ClientFN & " = " & ProjectFN & "." & ClientFN & ") ON Invoices.InvNo = InvoiceItems.InvNo" & _
                    " WHERE (" & ProjectFN & ".ClientIX<>Invoices.ClientIX OR " & _
                        ProjectFN & ".ProjectNo<>Invoices.ProjectNo) AND Invoices.DateSent Is Null"
            If Selected Then SQL += " AND Invoices.InvNo IN (" & Invoiceslist & ")"
            SQL += " ORDER BY " & ProjectFN & ".ClientIX, " & ProjectFN & ".ProjectNo, InvoiceItems.InvID"
            rs1.Open(SQL, Ad)
            While Not rs1.EOF
                ' ClientIX starts empty and ProjectNo starts at 0, so the first row always looks
                ' up an invoice; after that, a lookup is done only when the pair changes.
                If ClientIX <> rs1.Fields("ClientIX").Value Or _
                    ProjectNo <> rs1.Fields("ProjectNo").Value Then
                    ClientIX = rs1.Fields("ClientIX").Value
                    ProjectNo = rs1.Fields("ProjectNo").Value
                    SQ2 = "SELECT InvNo FROM Invoices WHERE ClientIX='" & Replace(ClientIX, "'", "''")
                    SQ2 = SQ2 & "' AND ProjectNo=" & ProjectNo & " AND DateSent Is Null"
                    SQ2 = SQ2 & " AND Invoices.JobType=0" + Me.txtTestType.Text
                    ' 0 means no open invoice was found for this client, project and type.
                    NewInvNo = LookupInt(SQ2, 0)
                    'No open invoice for this client and project, create one
                    If NewInvNo = 0 Then
                        ' The new invoice takes its VAT rate, notes and bank from Setup, and the
                        ' current user and date as its modified stamp.
                        SQL = "INSERT INTO Invoices ( VATRate, PaymentNote, InvoiceNote, OurBank, ClientIX, ProjectNo, JobType, ModifiedBy, ModifiedOn)"
                        SQL += " SELECT Setup.VATRate, Setup.PaymentNote, Setup.InvoiceNote, Setup.OurBank"
                        SQL += ", '" & Replace(ClientIX, "'", "''") & "', " & ProjectNo
                        SQL += ",0" + Me.txtTestType.Text + ",'"
                        SQL += Replace(gUser, "'", "''") & "', #" & VB6.Format(Now, "dd mmm yyyy") & "# FROM Setup"
                        Ad.Execute(SQL)
                        ' The same lookup is run again to get the number of the invoice just
                        ' inserted, and it is added to the list so that it gets recalculated.
                        NewInvNo = LookupInt(SQ2, 0)
                        Invoiceslist = Invoiceslist & "," & NewInvNo
                    End If
                End If
                SQ2 = "UPDATE InvoiceItems SET InvNo=" & NewInvNo
                SQ2 = SQ2 & " WHERE InvID=" & rs1.Fields("InvID").Value
                Ad.Execute(SQ2)

                rs1.MoveNext()
            End While
            rs1.Close()
            rs1 = Nothing
            errmsg = "Repairing Invoices 4/4: Recalculating Invoices"
            StatusBarSet(errmsg)
            RepairedList = Invoiceslist
            ' Each repaired or newly created invoice is recalculated; the loop relies on Parse
            ' using up the list.
            While Invoiceslist > ""
                NewInvNo = CInt(Val(Parse(Invoiceslist, ",")))
                SaveInvoiceCalculations(NewInvNo)
            End While
            Msg = "The following Invoices have been repaired:" & vbLf & RepairedList
            MsgBox(Msg, MsgBoxStyle.Information, "Repairing of Invoices completed")
        End If
L0:
        'Check total of Invoices matches the sum of the InvoiceItems.
        StatusBarSet("Checking All Invoice Totals")
        ' Finds open invoices of the current type whose TotalExcl is not the sum of Qty times Rate
        ' over their items.
        SQL = "SELECT Invoices.InvNo FROM Invoices INNER JOIN InvoiceItems"
        SQL += " ON Invoices.InvNo = InvoiceItems.InvNo"
        SQL += " WHERE DateSent IS Null"
        SQL += " AND Invoices.JobType=0" + Me.txtTestType.Text
        SQL += " GROUP BY Invoices.InvNo, Invoices.TotalExcl"
        ' Invoices with no items are not joined, so they are never listed here.
        SQL += " HAVING Sum([Qty]*[Rate])<>[TotalExcl]"
        Invoiceslist = ListValues(SQL)
        If Invoiceslist > "" Then
            LogSetStatus(0, "Invoice Summary is Correcting Totals for Invoice No " & Invoiceslist, 0)
            While Invoiceslist > ""
                NewInvNo = CInt(Val(Parse(Invoiceslist, ",")))
                SaveInvoiceCalculations(NewInvNo)
            End While

        End If


        errmsg = "Checking/Repairing Invoices completed"
L2:
        StatusBarSet(errmsg)
        Cursor.Current = OrigCursor
        Exit Function
L3:
        Msg = ErrorToString() & vbLf & errmsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Function AreInvoiceItemsOnRightInvoices in " & Me.Name)
        ' Errors give False, so the invoice actions stop; the cursor is restored at L2.
        AreInvoiceItemsOnRightInvoices = False
        Resume L2
        Resume
    End Function

    ''' <summary>
    ''' Reloads and then applies the saved sort again; a sort column name that is missing from the
    ''' grid is skipped over.
    ''' </summary>
    Private Sub cmdGetData_Click(sender As Object, e As EventArgs) Handles cmdGetData.Click
        GetData()
        If SortOrd < 0 Then SortOrd = 0
        On Error Resume Next
        Me.dgvInvoices.Sort(Me.dgvInvoices.Columns(SortCol), SortOrd)
    End Sub

    ''' <summary>
    ''' Turns the chosen type name into its code 0 to 6 in the hidden text box, then refreshes the
    ''' view and the reference format for that type.
    ''' </summary>
    Private Sub cboTestType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTestType.SelectedIndexChanged
        On Error GoTo L1
        Select Case Me.cboTestType.Text
            Case "Cubes"
                Me.txtTestType.Text = CStr(0)
            Case "Soil Tests"
                Me.txtTestType.Text = CStr(1)
            Case "Aggregate"
                Me.txtTestType.Text = CStr(2)
            Case "Asphalt"
                Me.txtTestType.Text = CStr(3)
            Case "Bitumen"
                Me.txtTestType.Text = CStr(4)
            Case "Rubber"
                Me.txtTestType.Text = CStr(5)
            Case "Cores"
                Me.txtTestType.Text = CStr(6)
            Case Else
                MsgBox("Unknown Choice " & Me.cboTestType.Text, MsgBoxStyle.Exclamation, "Please Report this Program Error in cboTestType_SelectedIndexChanged")
                ' An unknown name falls back to type 1, Soil Tests.
                Me.txtTestType.Text = CStr(1)
        End Select
        UnfilteredFilteredViews()
        ' Errors from ParseBatchFormat are passed over, so a bad format does not stop the type
        ' from changing.
        On Error Resume Next
        ParseBatchFormat()
L0:
        errmsg = ""
        Exit Sub
L1:
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub cboTestType_SelectedIndexChanged in " & Me.Name)

        Resume L0
        Resume
    End Sub

    ''' <summary>
    ''' Reverse mapping of cboTestType_SelectedIndexChanged, so setting the code directly also
    ''' updates the visible name; an unknown code is reset to 1, Soil Tests.
    ''' </summary>
    Private Sub txtTestType_TextChanged(sender As Object, e As EventArgs) Handles txtTestType.TextChanged
        On Error GoTo L1
        Select Case Me.txtTestType.Text
            Case CStr(0)
                Me.cboTestType.Text = "Cubes"
            Case CStr(1)
                Me.cboTestType.Text = "Soil Tests"
            Case CStr(2)
                Me.cboTestType.Text = "Aggregate"
            Case CStr(3)
                Me.cboTestType.Text = "Asphalt"
            Case CStr(4)
                Me.cboTestType.Text = "Bitumen"
            Case CStr(5)
                Me.cboTestType.Text = "Rubber"
            Case CStr(6)
                Me.cboTestType.Text = "Cores"
            Case Else
                MsgBox("Unknown Choice " & Me.txtTestType.Text, MsgBoxStyle.Exclamation, "Please Report this Program Error in txtTestType_TextChanged")
                Me.txtTestType.Text = CStr(1)
                Me.cboTestType.Text = "Soil Tests"
        End Select
L0:
        errmsg = ""
        Exit Sub
L1:
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub txtTestType_TextChanged in " & Me.Name)

        Resume L0
        Resume
    End Sub
End Class
