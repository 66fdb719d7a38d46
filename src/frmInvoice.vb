' Edits invoices and their line items. The invoices whose numbers are in the global SQLInv list
' are loaded with their client and project names. Every invoice item goes into the same DataSet,
' and a DataRelation on InvNo makes the grid follow the invoice chosen in the navigator. GetData
' rebuilds the DataSet and both binding sources and leaves the grid unbound, so each caller binds
' dgvInvItems to InvoiceItemBindingSource again. Grid edits stay in memory until SaveChanges
' pushes them through InvoiceItemsAdapter, while split and delete write to the database with SQL
' and then reload, recalculating each affected invoice first. The global gInvTyp keys items by
' BatchID (0) or JobID (other values), which changes columns, headers, the report button and the
' register form opened.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Public Class frmInvoice

    ''' <summary>
    ''' Master source over the Invoices table; the navigator and the header text boxes follow its
    ''' current row, and the item source hangs off it.
    ''' </summary>
    Private InvoiceBindingSource As BindingSource
    ''' <summary>
    ''' Detail source bound to the master through InvoiceRelation, so it lists only the items whose
    ''' InvNo matches the current invoice.
    ''' </summary>
    Private InvoiceItemBindingSource As BindingSource

    ' Adpaters to populate the master and detail tables.
    Private InvoiceItemsAdapter As OleDbDataAdapter
    ''' <summary>
    ''' Recreated by every GetData call and holds Invoices plus all InvoiceItems rows, so edits not
    ''' yet written are dropped on each reload.
    ''' </summary>
    Private InvoicesData As DataSet
    Private daProducts As OleDbDataAdapter

    ''' <summary>
    ''' Comma-separated list set by dgvInvItems_Validating from BatchIDs with its leading comma
    ''' removed.
    ''' </summary>
    Dim InvCal As String

    ''' <summary>
    ''' Enables the main window's reset-column-widths menu while this form is active;
    ''' frmInvoice_Deactivate disables it again.
    ''' </summary>
    Private Sub frmInvoice_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MDImain.mnuViewResetColumnWidths.Enabled = True
        SetWindowState(Me, FormWindowState.Normal, "", 1)
    End Sub

    ''' <summary>
    ''' BatchID keeps the last nonzero invoice number seen by dgvInvItems_Validating, and BatchIDs
    ''' collects those numbers each prefixed by a comma, such as ",12,15".
    ''' </summary>
    Dim BatchID As Long
    Dim BatchIDs As String
    ''' <summary>
    ''' Order matters: both binding sources must exist before GetData sets their data sources, and
    ''' GetData must set the master's DataMember before the text boxes bind to its column names.
    ''' </summary>
    Private Sub frmInvoice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        dgvInvItems.AutoGenerateColumns = False
        dgvInvItems.AllowUserToAddRows = False
        BindingNavigator1.BindingSource = InvoiceBindingSource

        InvoiceItemBindingSource = New BindingSource
        InvoiceBindingSource = New BindingSource

        ' The report button is shown only when gInvTyp is 0.
        cmdViewReport.Visible = (gInvTyp = 0)


        GetData()
        PopulateInvoices()

        txtInvNo.DataBindings.Clear()
        ' OnPropertyChanged writes each keystroke into the current invoice row, not only when the
        ' box loses focus.
        txtInvNo.DataBindings.Add("Text", InvoiceBindingSource, "InvNo", False, DataSourceUpdateMode.OnPropertyChanged)

        txtClient.DataBindings.Clear()
        txtClient.DataBindings.Add("Text", InvoiceBindingSource, "Client", False, DataSourceUpdateMode.OnPropertyChanged)

        txtProject.DataBindings.Clear()
        txtProject.DataBindings.Add("Text", InvoiceBindingSource, "Project", False, DataSourceUpdateMode.OnPropertyChanged)

        txtDateFirst.DataBindings.Clear()
        ' The date boxes use formatting so values show as day/month/year; the boxes above pass
        ' their text unformatted.
        txtDateFirst.DataBindings.Add("Text", InvoiceBindingSource, "DateFirst", True, DataSourceUpdateMode.OnPropertyChanged, Nothing, "dd/MM/yyyy")

        txtDateLast.DataBindings.Clear()
        txtDateLast.DataBindings.Add("Text", InvoiceBindingSource, "DateLast", True, DataSourceUpdateMode.OnPropertyChanged, Nothing, "dd/MM/yyyy")

        txtClientIX.DataBindings.Clear()
        txtClientIX.DataBindings.Add("Text", InvoiceBindingSource, "ClientIX", False, DataSourceUpdateMode.OnPropertyChanged)

        txtProjectNo.DataBindings.Clear()
        txtProjectNo.DataBindings.Add("Text", InvoiceBindingSource, "ProjectNo", False, DataSourceUpdateMode.OnPropertyChanged)

        txtTotalExc.DataBindings.Clear()
        ' Totals show as currency with two decimals, and 0 is given as the value for a null
        ' column.
        txtTotalExc.DataBindings.Add("Text", InvoiceBindingSource, "TotalExcl", True, DataSourceUpdateMode.OnPropertyChanged, 0, "C2")

        txtTotalInc.DataBindings.Clear()
        ' txtTotalInc shows the VATAmt column.
        txtTotalInc.DataBindings.Add("Text", InvoiceBindingSource, "VATAmt", True, DataSourceUpdateMode.OnPropertyChanged, 0, "C2")
        txtTotalInc.TextAlign = HorizontalAlignment.Right

        ' The navigator is bound to the master source created above, and the grid is bound last
        ' because GetData leaves it unbound.
        BindingNavigator1.BindingSource = InvoiceBindingSource
        dgvInvItems.DataSource = InvoiceItemBindingSource
    End Sub

    ''' <summary>
    ''' Sets DialogResult to OK on every close, whichever path closed the form.
    ''' </summary>
    Private Sub frmInvoice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error GoTo Err_

        Me.DialogResult = DialogResult.OK

Exit_:
        ErrMsg = ""
        Exit Sub
Err_:
        Hed = "Error in Sub frmInvoice_FormClosing in " & Me.Name
        Msg = Err.Description
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_
        Resume
    End Sub

    Private Sub frmInvoice_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Moves the selected items, or the current one, to another unsent invoice of the same client,
    ''' project and job type, creating that invoice from Setup when none exists. Pending grid edits
    ''' are saved, the items' InvNo is rewritten in the database, both invoices are recalculated,
    ''' and the data is reloaded.
    ''' </summary>
    Private Sub cmdSplit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSplit.Click
        On Error GoTo Err_

        Dim cIx As String
        Dim i, InvNo, NewInvNo, Selected, PrjNo As Integer
        Dim SQL As String
        Dim InvC As OleDbCommandBuilder
        Dim InvS As String

        Selected = 0
        InvS = ""
        cIx = txtClientIX.Text
        ' Option Strict Off lets these text-to-Integer assignments convert implicitly; non-numeric
        ' text raises an error handled at Err_.
        PrjNo = txtProjectNo.Text
        InvNo = txtInvNo.Text

        ErrMsg = "Searching for open Invoice for the Client and Project"
        ' Looks for another unsent invoice (DateSent is null); the code takes a LookupInt result
        ' of 0 to mean none was found.
        SQL = "SELECT InvNo FROM Invoices WHERE DateSent IS NULL AND InvNo<>" & InvNo
        SQL = SQL & " AND ProjectNo=" & PrjNo & " AND ClientIX= '" & Replace(cIx, "'", "''") & "'"
        SQL = SQL & " AND JobType=" & gInvTyp
        NewInvNo = LookupInt(SQL, 0)
        If NewInvNo = 0 Then
            Msg = "Do you want to split this invoice into two and move"
            Msg = Msg & vbLf & "the current item in the grid to the new invoice?"
        Else
            ' The invoice numbers are compared only to word the prompt; the move is the same
            ' either way.
            If NewInvNo > InvNo Then
                Msg = "Do you want to move the current item in the grid"
                Msg = Msg & vbLf & "to the newer open invoice for this Client and Project?"
            Else
                Msg = "Do you want to move the current item in the grid"
                Msg = Msg & vbLf & "back to the earlier open invoice for this Client and Project?"
            End If
        End If

        ErrMsg = "Getting  InvID of Selected Invoice Items from InvoiceItems Grid"
        ' Builds the InvId list of selected rows, such as ",7,9"; Mid strips the leading comma
        ' below.
        For i = 0 To dgvInvItems.Rows.Count - 1
            If dgvInvItems.Rows(i).Selected Then
                Selected = Selected + 1
                InvS = InvS & "," & dgvInvItems.Rows(i).Cells("InvId").Value.ToString
            End If
        Next i

        ErrMsg = "Composing Message"
        ' With no row selected, only the current row is moved, and the prompt gains a tip on
        ' selecting several.
        If Selected = 0 Then
            Selected = 1
            InvS = dgvInvItems.CurrentRow.Cells("InvId").Value.ToString
            Msg = Msg & vbLf & "(Tip: To select more than one item, drag over the grey record selectors on the left)"
        Else
            ' With rows selected, the prompt's "current item in the grid" is replaced by the
            ' Plural text for the count.
            Msg = Replace(Msg, "current item in the grid", Plural(Selected, "Selected Item", ""))
            InvS = Mid(InvS, 2)
        End If

        If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Split Labbie Invoice?") Then
            If NewInvNo = 0 Then
                ErrMsg = "creating new invoice for Client " & cIx & " Project " & PrjNo
                ' The new invoice copies VATRate, the notes and the bank from Setup and is stamped
                ' with the user and today's date; quotes in ClientIX and gUser are doubled for the
                ' SQL literals.
                SQL = "INSERT INTO Invoices ( VATRate, PaymentNote, InvoiceNote, OurBank, ClientIX"
                SQL = SQL & ", ProjectNo, JobType, ModifiedBy, ModifiedOn)"
                SQL = SQL & " SELECT Setup.VATRate, Setup.PaymentNote, Setup.InvoiceNote, Setup.OurBank"
                SQL = SQL & ",'" & Replace(cIx, "'", "''") & "', " & PrjNo & "," & gInvTyp & ", '" & Replace(gUser, "'", "''")
                SQL = SQL & "','" & VB6.Format(Now(), "dd mmm yyyy") & "' FROM Setup"
                Ad.Execute(SQL)

                ErrMsg = "Getting new Invoice number"
                ' Reads the new number back, ordered descending so the highest unsent InvNo for
                ' this client, project and job type comes first.
                SQL = "SELECT InvNo FROM Invoices WHERE DateSent IS NULL"
                SQL = SQL & " AND ProjectNo=" & PrjNo & " AND ClientIX= '" & Replace(cIx, "'", "''") & "' AND JobType=" & gInvTyp & " ORDER BY InvNo DESC"
                NewInvNo = LookupInt(SQL, 0)

                ' Adds the new invoice to the loaded list so GetData shows it: "(12,15)" becomes
                ' "(12,15,20)" for NewInvNo 20.
                SQLInv = Replace(SQLInv, ")", "," & NewInvNo & ")")
            End If

            ErrMsg = "Updating changes"
            ' Pending grid edits are written before the SQL UPDATE, so they reach the database
            ' before the reload replaces the DataSet.
            InvC = New OleDbCommandBuilder(InvoiceItemsAdapter)
            InvoiceItemsAdapter.Update(InvoicesData, "InvoiceItems")
            ' Rewrites InvNo in the database directly; the in-memory rows catch up only through
            ' GetData below.
            SQL = "UPDATE InvoiceItems SET InvNo = " & NewInvNo & " WHERE InvID IN (" & InvS & ")"
            Ad.Execute(SQL)

            'do the original calculations
            ErrMsg = "Doing Invoice Calculations"
            ' Both totals change, the source invoice losing items and the target gaining them.
            SaveInvoiceCalculations(InvNo)
            SaveInvoiceCalculations(NewInvNo)

            ErrMsg = "calling Sub GetData"
            GetData()
            ' GetData leaves the grid unbound, so it is bound again here.
            dgvInvItems.DataSource = InvoiceItemBindingSource
        End If

Exit_:
        Exit Sub
Err_:
        ErrMsg = Err.Description & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub cmdSplit_Click")
        Resume Exit_
        Resume
    End Sub

    ''' <summary>
    ''' Rebuilds InvoicesData from the database and rebinds both binding sources to it, keeping the
    ''' master position inside the new list. Callers must bind dgvInvItems to
    ''' InvoiceItemBindingSource afterwards, since the grid is unbound first.
    ''' </summary>
    Private Sub GetData()
        Dim connection As OleDbConnection
        ' Mono: a grid still bound while the lists are reset moves to its old row, past the end of
        ' the new list ("y" out of range). Unbound here; every caller binds it again.
        dgvInvItems.DataSource = Nothing
        ' One connection serves both adapters, and the Finally block closes it even when a Fill
        ' fails.
        connection = New OleDbConnection(ConStr)

        ' Open the connection.
        connection.Open()
        Try

        ' Create a single new DataSet.
        InvoicesData = New DataSet()

        ' Create two new DataAdapters based on the two select statements.
        Dim InvSel As String

        ' The inner joins supply the Project and Client text bound on the form, and they leave out
        ' an invoice with no matching project or client row.
        InvSel = "SELECT Invoices.*, Projects.Project, Clients.Client"
        InvSel = InvSel & " FROM ((Invoices INNER JOIN Projects ON Invoices.ClientIX = Projects.ClientIX"
        InvSel = InvSel & " AND Invoices.ProjectNo = Projects.ProjectNo)"
        InvSel = InvSel & " INNER JOIN Clients ON Invoices.ClientIX = Clients.ClientIX)"
        ' SQLInv is a parenthesised list of invoice numbers such as "(12,15)", which
        ' cmdSplit_Click appends to.
        InvSel = InvSel & " WHERE Invoices.InvNo IN " & SQLInv

        Dim custAdapter As OleDbDataAdapter = New OleDbDataAdapter( _
            InvSel, connection)
        custAdapter.Fill(InvoicesData, "Invoices")

        ' All InvoiceItems rows are loaded, not only those of the listed invoices; the relation
        ' below filters them per invoice.
        InvoiceItemsAdapter = New OleDbDataAdapter("SELECT * FROM InvoiceItems ", connection)
        InvoiceItemsAdapter.Fill(InvoicesData, "InvoiceItems")

        ' Turned off before the relation is added, because items whose invoice is not loaded would
        ' break the foreign-key constraint that the relation creates.
        InvoicesData.EnforceConstraints = False

        ' Open a DataRelation between the two DataTables.
        Dim relation As DataRelation = New DataRelation("InvoiceRelation", _
                InvoicesData.Tables("Invoices").Columns("InvNo"), InvoicesData.Tables("InvoiceItems").Columns("InvNo"))
        InvoicesData.Relations.Add(relation)

        ' Bind the master binding source to the Invoices data
        ' Mono keeps the old position for the new list, which may be shorter (an invoice deleted),
        ' and reads it ("list position"): moved to the new list's last row first, as .NET does.
        If InvoiceBindingSource.Position >= InvoicesData.Tables("Invoices").Rows.Count Then InvoiceBindingSource.Position = InvoicesData.Tables("Invoices").Rows.Count - 1
        InvoiceBindingSource.DataSource = InvoicesData
        InvoiceBindingSource.DataMember = "Invoices"

        ' Bind the details binding source to the master binding source
        ' using the DataRelation name to filter the information in the 
        ' details table based on the current row in the master table. 
        InvoiceItemBindingSource.DataSource = InvoiceBindingSource
        ' The data member is the relation name, so the item list follows the master's current row.
        InvoiceItemBindingSource.DataMember = "InvoiceRelation"
        Finally
            connection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Builds the item grid's columns by hand, since AutoGenerateColumns is off. SetColumnNames
    ''' then renames each column to its DataPropertyName, so other handlers find cells by field
    ''' names such as "BatchID", "JobID", "Del" and "InvID" rather than the names given here.
    ''' </summary>
    Private Sub PopulateInvoices()

        ' instance browsable columns in the DataGridView
        Dim colBatch As New DataGridViewTextBoxColumn()
        Dim colOurRef As New DataGridViewTextBoxColumn()
        Dim colCastOn As New DataGridViewTextBoxColumn()
        Dim colReceivedOn As New DataGridViewTextBoxColumn()
        Dim colReportedOn As New DataGridViewTextBoxColumn()
        Dim colPrIX As New DataGridViewTextBoxColumn()
        Dim colDescription As New DataGridViewTextBoxColumn()
        Dim Qty As New DataGridViewTextBoxColumn
        Dim Rate As New DataGridViewTextBoxColumn
        Dim Unit As New DataGridViewTextBoxColumn
        Dim Price As New DataGridViewTextBoxColumn()
        Dim colDel As New DataGridViewButtonColumn()
        Dim colInvID As New DataGridViewTextBoxColumn()
        Dim colInvNo As New DataGridViewTextBoxColumn()
        Dim colModifiedBy As New DataGridViewTextBoxColumn()
        Dim colModifiedOn As New DataGridViewTextBoxColumn()

        ' initialize the columns
        With colBatch
            ' gInvTyp 0 binds the first column to BatchID; any other type binds it to JobID.
            If gInvTyp = 0 Then
                .Name = "Batch"
                .DataPropertyName = "BatchID"
            Else
                .Name = "Job"
                .DataPropertyName = "JobID"
            End If
            .Visible = True
            .ReadOnly = True
        End With

        With colOurRef
            .HeaderText = "Our Ref"
            .DataPropertyName = "OurRef"
            .ReadOnly = True
        End With

        With colCastOn
            If gInvTyp = 0 Then
                .HeaderText = "Cast On"
            Else
                .HeaderText = "On Site"
            End If
            .DataPropertyName = "CastOn"
            .DefaultCellStyle.Format = "dd/MM/yyyy"
            .ReadOnly = True
        End With

        With colReceivedOn
            .HeaderText = "Received"
            .DataPropertyName = "ReceivedOn"
            .DefaultCellStyle.Format = "dd/MM/yyyy"
            .ReadOnly = True
        End With

        With colReportedOn
            .HeaderText = "Reported"
            .DataPropertyName = "ReportedOn"
            .DefaultCellStyle.Format = "dd/MM/yyyy"
            .ReadOnly = True
        End With

        ' Code and Description stay editable; the date and reference columns above are read-only.
        With colPrIX
            .HeaderText = "Code"
            .DataPropertyName = "PrIX"
        End With

        With colDescription
            .HeaderText = "Description"
            .DataPropertyName = "Description"
        End With


        With Qty
            .Name = "Qty"
            .DataPropertyName = "Qty"
            .HeaderText = "Qty"
        End With

        With Unit
            .Name = "Unit"
            .DataPropertyName = "Unit"
            .HeaderText = "Unit"
            .FillWeight = 100
        End With

        With Rate
            .Name = "Rate"
            .HeaderText = "Rate"
            .DataPropertyName = "Rate"
            .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .DefaultCellStyle.Format = "C2"
        End With

        ' Price is read-only in the grid and is set only by the CellEndEdit and
        ' DataBindingComplete handlers.
        With Price
            .Name = "Price"
            .HeaderText = "Price"
            .DataPropertyName = "Price"
            .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .DefaultCellStyle.Format = "C2"
            .ReadOnly = True
        End With

        ' A button column showing "X" on every row; dgvInvItems_CellContentClick finds it by its
        ' renamed name "Del".
        With colDel
            .Name = "Delete"
            .HeaderText = "Del"
            .DataPropertyName = "Del"
            .Text = "X"
            .UseColumnTextForButtonValue = True
            .FillWeight = 100
        End With

        ' Hidden key columns, from which the split and delete handlers read InvID lists.
        With colInvID
            .Name = "InvID"
            .DataPropertyName = "InvID"
            .Visible = False
        End With

        With colInvNo
            .Name = "InvNo"
            .DataPropertyName = "InvNo"
            .Visible = False
        End With

        With colModifiedOn
            .Name = "ModifiedOn"
            .HeaderText = "Modified On"
            .DataPropertyName = "ModifiedOn"
            .Visible = False
            .ReadOnly = True
        End With

        With colModifiedBy
            .Name = "ModifiedBy"
            .HeaderText = "Modified By"
            .DataPropertyName = "ModifiedBy"
            .Visible = False
            .ReadOnly = True
        End With

        ' add the columns to the grid
        dgvInvItems.Columns.Add(colBatch)
        dgvInvItems.Columns.Add(colOurRef)
        dgvInvItems.Columns.Add(colCastOn)
        dgvInvItems.Columns.Add(colReceivedOn)
        dgvInvItems.Columns.Add(colReportedOn)
        dgvInvItems.Columns.Add(colPrIX)
        dgvInvItems.Columns.Add(colDescription)
        dgvInvItems.Columns.Add(Unit)
        dgvInvItems.Columns.Add(Qty)
        dgvInvItems.Columns.Add(Rate)
        dgvInvItems.Columns.Add(Price)
        dgvInvItems.Columns.Add(colDel)
        dgvInvItems.Columns.Add(colInvNo)
        dgvInvItems.Columns.Add(colInvID)
        dgvInvItems.Columns.Add(colModifiedBy)
        dgvInvItems.Columns.Add(colModifiedOn)
        SetColumnNames()

        ' Twelve default widths, one for each column added before the four hidden ones, in the
        ' same order.
        SetColumnWidths(Me.Name, dgvInvItems, "39,100,68,68,68,40,200,45,34,57,67,25")
    End Sub
    ''' <summary>
    ''' Example: colDel, named "Delete" above, becomes "Del", and the Batch/Job column becomes
    ''' "BatchID" or "JobID".
    ''' </summary>
    Private Sub SetColumnNames()
        For I = 0 To dgvInvItems.Columns.Count - 1
            tmp = dgvInvItems.Columns(I).DataPropertyName
            dgvInvItems.Columns(I).Name = tmp
        Next

        ' The template height applies to rows created after it is set.
        dgvInvItems.RowTemplate.Height = 18
    End Sub
    ''' <summary>
    ''' Passes "RESET" in place of the form name, with the same default widths as PopulateInvoices.
    ''' </summary>
    Public Sub ResetColumnWidths()
        SetColumnWidths("RESET", dgvInvItems, "39,100,68,68,68,40,200,45,34,57,67,25")
    End Sub

    ''' <summary>
    ''' Saves item edits before storing widths and window state and closing.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        SaveChanges()
        SaveColumnWidths(Me.Name, dgvInvItems)
        SaveWindowState(Me, "", 1)
        Me.Close()
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Closes without SaveChanges, so unsaved grid edits are discarded.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        SaveColumnWidths(Me.Name, dgvInvItems)
        SaveWindowState(Me, "", 1)
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Stamps the current row with the user and time after any cell edit. When Qty or Rate was
    ''' edited and both hold values, it also sets Price to Rate × Qty; for example, Rate 12.5 and
    ''' Qty 4 give 50.
    ''' </summary>
    Private Sub dgvInvItems_CellEndEdit(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
    Handles dgvInvItems.CellEndEdit

        Dim ModifiedBy As DataGridViewCell = dgvInvItems.CurrentRow.Cells("ModifiedBy")
        Dim ModifiedOn As DataGridViewCell = dgvInvItems.CurrentRow.Cells("ModifiedOn")
        Dim CQty As DataGridViewCell = dgvInvItems.CurrentRow.Cells("Qty")
        Dim CRate As DataGridViewCell = dgvInvItems.CurrentRow.Cells("Rate")
        Dim CPrice As DataGridViewCell = dgvInvItems.CurrentRow.Cells("Price")
        Dim Qty As Integer
        Dim Rate, Price As Double

        On Error GoTo Err_
        ModifiedBy.Value = gUser
        ModifiedOn.Value = Now()
        If dgvInvItems.Columns(e.ColumnIndex).Name = "Qty" Or _
        dgvInvItems.Columns(e.ColumnIndex).Name = "Rate" Then

            'Calculate the new Price
            If IsDBNull(dgvInvItems.CurrentRow.Cells("Qty").Value) Then
                Exit Sub
            End If
            If IsDBNull(dgvInvItems.CurrentRow.Cells("Rate").Value) Then
                Exit Sub
            End If
            Rate = CDbl(CRate.Value)
            ' Qty is an Integer, so CInt rounds a fractional quantity with halves to even: 2.5
            ' gives 2.
            Qty = CInt(CQty.Value)
            Price = Rate * Qty
            CPrice.Value = Price

        End If

Exit_:
        Exit Sub
Err_:
        ErrMsg = Err.Description
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub dgvInvItems_CellEndEdit")
        Resume Exit_
        Resume
    End Sub

    ''' <summary>
    ''' Covers deletion with the Delete key; answering No cancels it and keeps the row.
    ''' </summary>
    Private Sub dgvInvItems_UserDeletingRow(ByVal sender As Object, _
    ByVal e As DataGridViewRowCancelEventArgs) _
    Handles dgvInvItems.UserDeletingRow

        Msg = "Do you really want to Delete this Invoice Item?"
        If MsgBoxResult.No = MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Selected InvoiceItem?") Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Removing a row of the bound grid deletes its DataRow in InvoicesData, and SaveChanges later
    ''' sends that deletion to the database.
    ''' </summary>
    Private Sub dgvInvItems_CellContentClick(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles dgvInvItems.CellContentClick

        If dgvInvItems.Columns(e.ColumnIndex).Name = "Del" Then
            ' We could not get the grid to delete the whole row, so I did it myself!
            Dim InvoiceItemID As String

            InvoiceItemID = "Do you really want to Delete this Invoice Item?"
            If Not dgvInvItems.CurrentRow.IsNewRow Then
                If MsgBoxResult.Yes = MsgBox(InvoiceItemID, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Selected Invoice Item?") Then
                    dgvInvItems.Rows.Remove(dgvInvItems.CurrentRow)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the grid. If the first row's first cell has a value, the invoice
    ''' number is added once to BatchIDs and InvCal is refreshed. Example: BatchIDs "" and InvNo 12
    ''' give ",12" and InvCal "12"; 12 again is found by InStr and is not added.
    ''' </summary>
    Private Sub dgvInvItems_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dgvInvItems.Validating
        ' Confirm that the cell is not empty.
        Dim Batch As Integer = Val(txtInvNo.Text)
        If dgvInvItems.Rows.Count = 0 Then
            Exit Sub
        End If
        If Not IsDBNull(dgvInvItems.Rows(0).Cells(0).Value) Then
            If Batch <> 0 Then
                BatchID = Batch
            End If

            ' Commas on both sides stop 2 from matching inside 12.
            If InStr(BatchIDs + ",", "," & BatchID & ",") = 0 Then
                BatchIDs = BatchIDs & "," & BatchID
            End If
        End If
        InvCal = Mid(BatchIDs, 2)


    End Sub

    ''' <summary>
    ''' After each binding, puts 0 in null Qty and Rate cells and recomputes Price as Rate × Qty for
    ''' every row, so the shown Price matches those two columns.
    ''' </summary>
    Private Sub dgvInvItems_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgvInvItems.DataBindingComplete
        Dim Qty As Integer
        Dim OldQty As DataGridViewCell = Nothing
        Dim Rate As Double
        Dim OldRate As DataGridViewCell = Nothing
        Dim Price As Double
        Dim OldPrice As DataGridViewCell = Nothing

        For Each row As DataGridViewRow In dgvInvItems.Rows
            If IsDBNull(row.Cells("Qty").Value) Then
                row.Cells("Qty").Value = 0
            End If
            If IsDBNull(row.Cells("Rate").Value) Then
                row.Cells("Rate").Value = 0
            End If

            ' These tests check the cell objects, not their values, so OldQty and OldRate are set
            ' to this row's cells each time.
            If Not IsDBNull(row.Cells("Qty")) Then OldQty = CType(row.Cells("Qty"), DataGridViewCell)
            If Not IsDBNull(row.Cells("Rate")) Then OldRate = CType(row.Cells("Rate"), DataGridViewCell)

            Rate = OldRate.Value
            ' Qty is an Integer here too, so a fractional quantity is rounded before multiplying.
            Qty = OldQty.Value
            Price = Rate * Qty
            row.Cells("Price").Value = Price
        Next row
    End Sub

    ''' <summary>
    ''' Having a handler, even an empty one, stops the grid from showing its default data-error
    ''' dialog.
    ''' </summary>
    Private Sub dgvInvItems_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvInvItems.DataError
    End Sub

    Private Sub cmdResetCols_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdResetCols.Click
        ResetColumnWidths()
    End Sub

    ''' <summary>
    ''' Deletes the selected items, or the current one, with SQL, then recalculates the invoice and
    ''' reloads. When the invoice has no items, it offers to delete the invoice itself, and in both
    ''' cases it restores the grid's sort afterwards.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        On Error GoTo Err_
        Dim cIxs, SQL As String
        Dim SortCol As String
        Dim SortOrd As Boolean
        Dim i, Selected, InvNo As Integer

        Selected = 0
        cIxs = ""

        InvNo = txtInvNo.Text

        ' SortedColumn is Nothing when the grid is unsorted; Resume Next skips that error and
        ' leaves SortCol unset, so no re-sort follows.
        On Error Resume Next
        SortCol = dgvInvItems.SortedColumn.Name
        SortOrd = dgvInvItems.SortOrder = SortOrder.Ascending

        On Error GoTo Err_

        If dgvInvItems.Rows.Count > 0 Then
            ' delete from the invoice grid
            ErrMsg = "Getting InvIDs of Selected Invoice Items from InvoiceItems Grid"
            For i = 0 To dgvInvItems.Rows.Count - 1
                If dgvInvItems.Rows(i).Selected Then
                    Selected = Selected + 1
                    cIxs = cIxs & "," & dgvInvItems.Rows(i).Cells("InvId").Value.ToString
                End If
            Next i

            ErrMsg = "Composing Message"
            If Selected = 0 Then
                Selected = 1
                cIxs = dgvInvItems.CurrentRow.Cells("InvId").Value.ToString
                Msg = "Do you want to Delete the current item in the grid?"
                Msg = Msg & vbLf & "(Tip: To select more than one item, drag over the grey record selectors on the left)"
            Else
                Msg = "Do you want to Delete the " & Plural(Selected, "Selected Item", "") & " in the grid?"
                Msg = Msg & vbLf & "(To re-create them, go back to Cubes Receiving and do Billing again)"
                cIxs = Mid(cIxs, 2)
            End If

            If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Labbie Invoice Items?") Then
                ErrMsg = "Deleting selected invoice items"
                ' Deletes in the database directly; the grid learns of it only through GetData.
                SQL = "DELETE * FROM InvoiceItems WHERE InvID IN (" & cIxs & ")"
                Ad.Execute(SQL)

                'do the original calculations
                ErrMsg = "Doing Invoice Calculations"
                SaveInvoiceCalculations(InvNo)

                ErrMsg = "calling Sub GetData"
                GetData()
                dgvInvItems.DataSource = InvoiceItemBindingSource
            Else
                ' Clearing SortCol skips the re-sort, as nothing was reloaded.
                SortCol = ""
            End If
        Else
            ' The invoice has no items, so the button offers to delete the invoice row itself.
            Msg = "Do you want to Delete this (empty) Invoice?"
            Msg = Msg & vbLf & "Warning: To re-create it, go back to Cubes Receiving and start Billing again."

            If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete WHOLE Labbie Invoice?") Then
                ErrMsg = "Deleting selected empty invoice"
                SQL = "DELETE * FROM Invoices WHERE InvNo=" & InvNo
                Ad.Execute(SQL)

                ErrMsg = "calling Sub GetData"
                ' The deleted number stays in SQLInv; the SELECT finds no row for it, and GetData
                ' moves the position back if it now lies past the end.
                GetData()
                dgvInvItems.DataSource = InvoiceItemBindingSource
            Else
                SortCol = ""
            End If
        End If

        ' An unset SortCol (Nothing) compares equal to "" here, so the sort is skipped.
        If SortCol > "" Then
            If SortOrd Then
                dgvInvItems.Sort(dgvInvItems.Columns(SortCol), System.ComponentModel.ListSortDirection.Ascending)
            Else
                dgvInvItems.Sort(dgvInvItems.Columns(SortCol), System.ComponentModel.ListSortDirection.Descending)
            End If
        End If

Exit_:
        Exit Sub
Err_:
        ErrMsg = Err.Description & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub cmdDelete_Click")
        Resume Exit_
        Resume
    End Sub

    ''' <summary>
    ''' Opens the registration form for the unique BatchIDs or JobIDs of the current and selected
    ''' items, passing the filter and view through gWhere and gReportType. After the dialog it
    ''' reloads and restores the sort.
    ''' </summary>
    Private Sub cmdViewData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdViewData.Click
        On Error GoTo Err_

        Dim Y, A As String
        Dim i As Integer
        Dim SortCol As String
        Dim SortOrd As Boolean
        Dim CC As String

        If gInvTyp = 0 Then CC = "BatchID" Else CC = "JobID"

        ErrMsg = "Getting Unique " & CC & "s of Selected Invoice Items from InvoiceItems Grid"
        ' The current row's ID always comes first, even when it is not selected; a null ID gives
        ' an empty string.
        Y = "," & dgvInvItems.CurrentRow.Cells(CC).Value.ToString
        For i = 0 To dgvInvItems.Rows.Count - 1
            If dgvInvItems.Rows(i).Selected Then
                A = "," & dgvInvItems.Rows(i).Cells(CC).Value.ToString
                ' Appends only IDs not yet present, and the commas keep 5 from matching 15.
                ' Example: current 5 with rows 5 and 8 selected gives "5,8".
                If InStr(Y & ",", A & ",") = 0 Then Y = Y & A
            End If
        Next i
        Y = Mid(Y, 2)

        On Error Resume Next
        SortCol = dgvInvItems.SortedColumn.Name
        SortOrd = dgvInvItems.SortOrder = SortOrder.Ascending

        On Error GoTo Err_

        ErrMsg = "Opening Registration Form for " & CC & " IN (" & Y & ")"
        ' Y is empty only when the current ID is null and no other ID was added, since Mid(",", 2)
        ' is "".
        If Y = "" Then
            MsgBox("No " & CC & "s were found!", MsgBoxStyle.Exclamation, "Error in Sub cmdViewData_Click")
        Else
            If gInvTyp = 0 Then
                gWhere = "BatchID IN (" & Y & ")"
                gReportType = "ViewCube"
                frmCubeReceive.ShowDialog()
            Else
                gWhere = "JobID IN (" & Y & ")"
                ' Each job type 1 to 6 opens the register form with its own report type; any other
                ' value shows an error and opens nothing.
                Select Case gInvTyp
                    Case 1
                        gReportType = "ViewSample"
                    Case 2
                        gReportType = "ViewAggregate"
                    Case 3
                        gReportType = "ViewAsphalt"
                    Case 4
                        gReportType = "ViewBitumen"
                    Case 5
                        gReportType = "ViewRubber"
                    Case 6
                        gReportType = "ViewCores"
                    Case Else
                        gReportType = ""
                        Msg = "Unknown InvType = " & gInvTyp & " !"
                        Msg = Msg & vbLf & "Please report this Program Error to support@vendor.example!"
                        Msg = Msg & vbLf & "(Press Ctrl+Insert to put this message on the Clipboard)"
                        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Program Error in Sub cmdViewData_Click in " & Me.Name)
                End Select
                If gReportType > "" Then frmSampleRegister.ShowDialog()
            End If

            ErrMsg = "calling Sub GetData"
            ' Reloads after the dialog closes, then restores the sort captured before it.
            GetData()
            dgvInvItems.DataSource = InvoiceItemBindingSource

            If SortCol > "" Then
                If SortOrd Then
                    dgvInvItems.Sort(dgvInvItems.Columns(SortCol), System.ComponentModel.ListSortDirection.Ascending)
                Else
                    dgvInvItems.Sort(dgvInvItems.Columns(SortCol), System.ComponentModel.ListSortDirection.Descending)
                End If
            End If

        End If

Exit_:
        Exit Sub
Err_:
        ErrMsg = Err.Description & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub cmdViewData_Click")
        Resume Exit_
        Resume
    End Sub

    ''' <summary>
    ''' Opens a report for the current row: the cube diary by BatchID for gInvTyp 0, otherwise the
    ''' soil summary by JobID.
    ''' </summary>
    Private Sub cmdViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdViewReport.Click
        On Error GoTo Err_

        If dgvInvItems.RowCount = 0 Then Exit Sub

        Dim ID As Integer

        If gInvTyp = 0 Then
            ErrMsg = "Getting BatchIDs of Selected Invoice Item"
            If IsDBNull(dgvInvItems.CurrentRow.Cells("BatchID").Value) Then
                MsgBox("No BatchID selected!", MsgBoxStyle.Exclamation, "Error in Sub cmdViewReport_Click")
            Else
                ' Option Strict Off lets the cell value convert to Integer here.
                ID = dgvInvItems.CurrentRow.Cells("BatchID").Value
                ErrMsg = "Opening Cube Strength Report for BatchID=" & ID
                frmReports.AnyReport = New frmReports
                frmReports.AnyReport.Text = "Compressive Strength Test Report - Cube Diary"
                frmReports.AnyReport.DisplayCubeDiary(ID)
                frmReports.AnyReport.ShowDialog()
            End If
        Else
            ErrMsg = "Getting JobIDs of Selected Invoice Item"
            If IsDBNull(dgvInvItems.CurrentRow.Cells("JobID").Value) Then
                MsgBox("No JobID selected!", MsgBoxStyle.Exclamation, "Error in Sub cmdViewReport_Click")
            Else
                ID = dgvInvItems.CurrentRow.Cells("JobID").Value
                ErrMsg = "Columnar Test Report for JobID=" & ID
                frmReports.AnyReport = New frmReports
                frmReports.AnyReport.Text = "Columnar Test Report"
                ' DisplaySoilReports takes no argument, so the job reaches it through these
                ' globals, set before the call.
                gSearchType = "JobSamples"
                gReportType = "SoilSummary"
                gWhere = "Jobs.JobID=" & ID
                frmReports.AnyReport.DisplaySoilReports()

                frmReports.AnyReport.ShowDialog()

            End If
        End If

Exit_:
        Exit Sub
Err_:
        ErrMsg = Err.Description & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub cmdViewReport_Click")
        Resume Exit_
        Resume
    End Sub

    ''' <summary>
    ''' Disables the menu enabled on activation and saves the window state whenever the form loses
    ''' focus.
    ''' </summary>
    Private Sub frmInvoice_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        MDImain.mnuViewResetColumnWidths.Enabled = False
        SaveWindowState(Me, "", 1)
    End Sub

    ''' <summary>
    ''' Passes the current ClientIX to frmClient through gAction and takes whatever gAction holds
    ''' afterwards as the new ClientIX, which the binding writes into the invoice row. gAction is
    ''' then cleared.
    ''' </summary>
    Private Sub cmdClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClient.Click
        On Error GoTo Err_
        gAction = txtClientIX.Text
        frmClient.ShowDialog()
        txtClient.Refresh()
        txtClientIX.Text = gAction
        gAction = ""
Exit_:
        Exit Sub
Err_:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Error in Sub cmdClient_Click in " & Me.Name)
        Resume Exit_
        Resume
    End Sub

    ''' <summary>
    ''' Passes the client in gWherOld and the project number in gAction. The returned project number
    ''' is taken only when gWherOld still equals the client text and gAction is not empty; both
    ''' globals are cleared afterwards.
    ''' </summary>
    Private Sub cmdProjects_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdProjects.Click
        On Error GoTo Err_

        gWherOld = txtClientIX.Text
        gAction = txtProjectNo.Text
        frmProjects.ShowDialog()
        txtProjectNo.Refresh()
        If gWherOld = txtClientIX.Text And gAction > "" Then
            txtProjectNo.Text = gAction
        End If
        gWherOld = ""
        gAction = ""
Exit_:
        Exit Sub
Err_:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Error in Sub cmdProjects_Click" & " in " & Me.Name)
        Resume Exit_
        Resume
    End Sub

    ''' <summary>
    ''' Recalculates only the current invoice from the database and reloads; grid edits are not
    ''' written first, so the reload replaces them.
    ''' </summary>
    Private Sub cmdRecalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRecalc.Click
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim InvNo As Integer

        InvNo = txtInvNo.Text

        ErrMsg = "Doing Invoice Calculations"
        SaveInvoiceCalculations(InvNo)

        ErrMsg = "calling Sub GetData"
        GetData()
        dgvInvItems.DataSource = InvoiceItemBindingSource

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub
    ''' <summary>
    ''' Writes the grid's edits and deletions of invoice items to InvoiceItems (through the command
    ''' builder, as Split does) and recalculates the totals of the invoices shown.
    ''' </summary>
    Private Sub SaveChanges()
        On Error GoTo Err_
        Dim InvC As OleDbCommandBuilder

        ' Validate and the two EndEdit calls commit a cell still being edited into its DataRow;
        ' without them HasChanges would miss the last edit.
        Me.Validate()
        dgvInvItems.EndEdit()
        InvoiceItemBindingSource.EndEdit()
        ' HasChanges covers both tables; with nothing changed, no recalculation runs.
        If Not InvoicesData.HasChanges Then Exit Sub
        ErrMsg = "Updating changes"
        ' The command builder supplies INSERT, UPDATE and DELETE commands from the adapter's
        ' SELECT * FROM InvoiceItems, and Update opens and closes the connection that GetData left
        ' closed.
        InvC = New OleDbCommandBuilder(InvoiceItemsAdapter)
        InvoiceItemsAdapter.Update(InvoicesData, "InvoiceItems")
        ErrMsg = "Doing Invoice Calculations"
        ' Recalculates every loaded invoice, not only those whose items changed.
        For Each Inv As DataRow In InvoicesData.Tables("Invoices").Rows
            SaveInvoiceCalculations(Inv("InvNo"))
        Next

Exit_:
        Exit Sub
Err_:
        ErrMsg = Err.Description & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub SaveChanges")
        Resume Exit_
    End Sub
End Class
