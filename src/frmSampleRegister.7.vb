' Builds and maintains the billing grid for the current client and project, and keeps it in step
' with the Invoices, ProjectPrices and SampleTests tables. BillingGridUpdate first makes sure an
' open invoice number exists through LookUpInvoiceNo, then reloads the project's prices into the
' "ThisProjectPrices" table of bDataSet. BillingGridSetup builds the grid columns once, and
' BillingGridRecalc uses that table to derive quantities and totals for each price. The grid's
' edit and click events keep totals and the invoice, user and time stamps current. ScalarQuery,
' ScalarInt and ExecuteQuery run positional-parameter OleDb commands, each on its own short-lived
' connection. With Option Compare Text, string comparisons and InStr searches here ignore case, so
' a BillFor of "travel" still matches "Travel".
Option Compare Text

Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmSampleRegister
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Private Variables "
#End Region

    Private Sub BillingGridSetup()

        ErrMsg = "Sub BillingGridSetup"
        ' Columns are only built while the grid is empty, so repeated calls cannot add duplicate
        ' columns.
        If dgvBilling.ColumnCount <> 0 Then Exit Sub

        ' Without this, binding to InvoiceItemsBindingSource would add an extra column for every
        ' field of the item rows.
        dgvBilling.AutoGenerateColumns = False

        ' The combo column stores PrIX in the invoice item and shows the computed "Items" text
        ' from the price query, which is PrIX, two spaces, then Description.
        With dgvCombo
            .DataSource = bDataSet.Tables("ThisProjectPrices")
            .DisplayMember = "Items"
            .DataPropertyName = "PrIX"
            .ValueMember = "PrIX"
            .HeaderText = "Item"
        End With

        dv = New DataView(bDataSet.Tables("ThisProjectPrices"))

        ' Add columns to the grid
        dgvBilling.Columns.Add(dgvCombo)

        Dim dgvDescCol As New DataGridViewTextBoxColumn
        With dgvDescCol
            .DataPropertyName = "Description"
            .HeaderText = "Description"
        End With

        Dim dgvUnitCol As New DataGridViewTextBoxColumn
        With dgvUnitCol
            .DataPropertyName = "Unit"
            .HeaderText = "Unit"
        End With

        Dim dgvQtCol As New DataGridViewTextBoxColumn
        With dgvQtCol
            .DataPropertyName = "Qty"
            .HeaderText = "Qty"
        End With

        Dim dgvRateCol As New DataGridViewTextBoxColumn

        With dgvRateCol
            .DataPropertyName = "Rate"
            .HeaderText = "Rate"
            .Name = "Rate"
            ' C2 formats only the display as currency; the stored Rate value is unchanged.
            .DefaultCellStyle.Format = "C2"
        End With

        Dim dgVDtotCol As New DataGridViewTextBoxColumn
        With dgVDtotCol
            .HeaderText = "Total"
            .DataPropertyName = "Total"
            .Name = "Total"
            .DefaultCellStyle.Format = "C2"
            .ReadOnly = True
        End With

        ' The button shows "X" in every row, and dgvBilling_CellContentClick recognises it by the
        ' Name "Delete".
        Dim DeleteColumn As New DataGridViewButtonColumn
        With DeleteColumn
            .Name = "Delete"
            .DataPropertyName = "Del"
            .HeaderText = "Del"
            .Text = "X"
            .UseColumnTextForButtonValue = True
        End With

        Dim InvCol As New DataGridViewTextBoxColumn
        With InvCol
            .DataPropertyName = "InvNo"
            .HeaderText = "InvNo"
            .Name = "InvNo"
            .Visible = False
        End With

        Dim modOnCol As New DataGridViewTextBoxColumn
        With modOnCol
            .DataPropertyName = "ModifiedOn"
            .HeaderText = "Modified On"
            .Name = "ModifiedOn"
            .Visible = False
            .ReadOnly = True
        End With

        Dim modByCol As New DataGridViewTextBoxColumn
        With modByCol
            .DataPropertyName = "ModifiedBy"
            .HeaderText = "Modified By"
            .Name = "ModifiedBy"
            .Visible = False
            .ReadOnly = True
        End With

        ErrMsg = "Sub BillingGridSetup - adding Columns"
        ' Add order fixes the cell indexes used elsewhere: 0 item, 1 description, 2 unit, 3 qty, 4
        ' rate, 5 total, 6 delete, 7 InvNo, 8 ModifiedBy, 9 ModifiedOn.
        dgvBilling.Columns.Add(dgvDescCol)
        dgvBilling.Columns.Add(dgvUnitCol)
        dgvBilling.Columns.Add(dgvQtCol)
        dgvBilling.Columns.Add(dgvRateCol)
        dgvBilling.Columns.Add(dgVDtotCol)
        dgvBilling.Columns.Add(DeleteColumn)
        dgvBilling.Columns.Add(InvCol)
        dgvBilling.Columns.Add(modByCol)
        dgvBilling.Columns.Add(modOnCol)
        ' Binding comes after every column is added, so each DataPropertyName maps onto an item
        ' field.
        dgvBilling.DataSource = InvoiceItemsBindingSource
        dgvCombo.DataSource = bDataSet.Tables("ThisProjectPrices")
    End Sub

    Public Sub BillingGridUpdate()
        On Error GoTo gridError
        ' Every table in bDataSet is dropped before the guards run, so after an early exit there
        ' is no "ThisProjectPrices" table at all.
        bDataSet.Tables.Clear()

        ' An unset client value compares equal to "" here as well, so it also stops the reload.
        If cboClient.SelectedValue = "" Then Exit Sub

        If cboProject.SelectedValue Is Nothing Then Exit Sub

        If cboProject.SelectedValue = -1 Then Exit Sub

        ' This runs before the prices load, so InvNo is set, or a new invoice is created, before
        ' any item row is stamped with it.
        LookUpInvoiceNo()

        ErrMsg = "Sub BillingGridUpdate: Refresh Billing data"

        conn = New OleDb.OleDbConnection(ConStr)
        Dim str As String

        str = "SELECT Prices.PrIX, Prices.Description, Prices.TestCode, Prices.Unit, ProjectPrices.Rate, ProjectPrices.BillFor"
        str &= ", Prices.PrIX & '  ' & Prices.Description AS Items"
        str &= " FROM (ProjectPrices INNER JOIN Prices ON ProjectPrices.PrIX = Prices.PrIX)"
        ' OleDb ignores the parameter names, so the two values must be added in the order
        ' ClientIX, then ProjectNo.
        str &= " WHERE ClientIX=? AND ProjectNo=?"
        str &= " ORDER BY Prices.PrIX"

        daProducts = New OleDb.OleDbDataAdapter(str, conn)
        daProducts.SelectCommand.Parameters.AddWithValue("@ClientIX", cboClient.SelectedValue)
        daProducts.SelectCommand.Parameters.AddWithValue("@ProjectNo", cboProject.SelectedValue)
        daProducts.Fill(bDataSet, "ThisProjectPrices")

        ' When the project has no prices, the combo is left unchanged and the table stays empty.
        If bDataSet.Tables("ThisProjectPrices").Rows.Count < 1 Then Exit Sub

        dgvCombo.DataSource = bDataSet.Tables("ThisProjectPrices")

gridFinished:
        Exit Sub

gridError:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub BillingGridUpdate in " & Name)
        Resume gridFinished
        Resume
    End Sub

    Private Sub BillingGridRecalc()
        On Error GoTo RecalcError
        Dim Ct As Integer
        Dim Qty As Single
        Dim BillFor As String
        Dim Rate As Double
        Dim Tot As Double
        Dim r As DataRow
        Dim PrIX As String
        Dim sampleArgs As New System.Collections.Generic.List(Of Object)

        ' Each price row gets a quantity from its BillFor kind; Qty stays 0 unless a case sets it.
        For Each r In bDataSet.Tables("ThisProjectPrices").Rows

            PrIX = r("PrIX")
            Qty = 0
            If IsDBNull(r("BillFor")) Then
                BillFor = ""
            Else
                BillFor = r("BillFor")
            End If
            Select Case BillFor
                Case "Travel"
                    ' Val reads only the leading number, so "12.5 km" gives 12.5 and an empty box
                    ' gives 0.
                    Qty = Val(txtKm.Text)
                Case "Visit"
                    ' A True comparison is -1 in VB, so negating it gives 1 visit when any km is
                    ' entered and 0 otherwise.
                    Qty = -(Val(txtKm.Text) > 0)
                Case "Standing"
                    ' Standing prices jump ahead with Qty 0, so their total is 0 and no grid line
                    ' is added or changed.
                    GoTo nextLine
                Case Else
                    fLoading = True
                    SQ1 = ""
                    sampleArgs.Clear()
                    SamplesBindingSource.MoveFirst()
                    For Ct = 1 To SamplesBindingSource.Count
                        Sample = SamplesBindingSource.Current("SampleIX").ToString
                        ' SaveIndex holds entries such as 'S12':3, where the number after the
                        ' colon indexes SaveList; for that entry tmp starts "3", so Idx becomes 3
                        ' and Lst becomes SaveList(3).
                        Idx = InStr(SaveIndex, "'" & Sample & "'")
                        If Idx Then
                            tmp = Mid(SaveIndex, Idx + Len("'" & Sample & "':"))
                            Idx = Val(tmp)
                            Lst = SaveList(Idx)
                            ' Each cached sample whose test list contains the quoted PrIX adds one
                            ' to the quantity.
                            If InStr(Lst, "'" & PrIX & "'") Then
                                Qty += 1
                            End If
                        Else
                            ' Samples without a cache entry are collected, with one "?"
                            ' placeholder each, so they can be counted in one database query.
                            SQ1 &= ",?"
                            sampleArgs.Add(Sample)
                        End If
                        SamplesBindingSource.MoveNext()
                    Next Ct
                    fLoading = False
                    SamplesBindingSource.MoveFirst()
                    If SQ1 > "" Then
                        ' Mid drops the leading comma: two uncached samples give ",?,?", which
                        ' becomes IN(?,?), and the arguments are sample 1, sample 2, then PrIX,
                        ' matching the placeholder order.
                        SQL = "SELECT Count(PrIX) FROM SampleTests WHERE SampleIX IN(" & Mid(SQ1, 2) & ") AND PrIX=?"
                        sampleArgs.Add(PrIX)
                        Lst = Convert.ToString(ScalarQuery(SQL, sampleArgs.ToArray()))
                        Qty += Val(Lst)
                    End If
            End Select
nextLine:
            If IsDBNull(r("Rate")) Then Rate = 0 Else Rate = r("Rate")
            ' Example: a rate of 12.5 and a quantity of 3 give a total of 37.5.
            Tot = Math.Round(Rate * Qty, 2)
            ' A zero total leaves the grid as it is, so an existing line whose quantity has
            ' dropped to 0 keeps its earlier values.
            If Tot <> 0 Then
                I1 = -1
                ' The first grid row whose item cell equals this PrIX is the line to update.
                For Ct = 0 To dgvBilling.Rows.Count - 1
                    If Not IsDBNull(dgvBilling.Rows(Ct).Cells(0).Value) Then
                        If dgvBilling.Rows(Ct).Cells(0).Value = PrIX Then
                            I1 = Ct
                            Exit For
                        End If
                    End If
                Next
                If I1 > -1 Then

                    ' Rows are only rewritten when the total has changed, so the audit stamps and
                    ' the Save button are left alone otherwise.
                    If dgvBilling.Rows(I1).Cells(5).Value <> Tot Then
                        dgvBilling.Rows(I1).Cells(3).Value = Qty
                        dgvBilling.Rows(I1).Cells(5).Value = Tot
                        dgvBilling.Rows(I1).Cells(8).Value = gUser
                        dgvBilling.Rows(I1).Cells(9).Value = Now
                        BindNavSaveItem.Enabled = True
                    End If
                Else
                    ' With n item rows plus the grid's trailing new-row placeholder, Rows.Count is
                    ' n+1; AddNew places the new item at index n, which is Ct - 1.
                    Ct = dgvBilling.Rows.Count

                    dgvBilling.DataSource.AddNew()

                    dgvBilling.Rows(Ct - 1).Cells(0).Value = r("PrIX")
                    If Not IsDBNull(r("Description")) Then dgvBilling.Rows(Ct - 1).Cells(1).Value = r("Description")
                    If Not IsDBNull(r("Unit")) Then dgvBilling.Rows(Ct - 1).Cells(2).Value = r("Unit")
                    dgvBilling.Rows(Ct - 1).Cells(3).Value = Qty
                    dgvBilling.Rows(Ct - 1).Cells(4).Value = Rate
                    dgvBilling.Rows(Ct - 1).Cells(5).Value = Tot
                    dgvBilling.Rows(Ct - 1).Cells(7).Value = InvNo
                    dgvBilling.Rows(Ct - 1).Cells(8).Value = gUser
                    dgvBilling.Rows(Ct - 1).Cells(9).Value = Now

                    ' Ends the binding source's edit so the filled-in new row is kept in the item
                    ' list.
                    dgvBilling.DataSource.EndEdit()

                    BindNavSaveItem.Enabled = True
                End If
            End If
        Next
RecalcFinished:
        Exit Sub

RecalcError:
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub BillingGridRecalc in " & Name)
        Resume RecalcFinished
        Resume
    End Sub

    Private Sub cmdBilling_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBilling.Click
        On Error GoTo clickError
        Cursor.Current = Cursors.WaitCursor

        ' Quantities are recalculated before the checks below, so the RowCount test sees the
        ' refreshed lines.
        BillingGridRecalc()

        ' Check that the project has prices assigned
        SQL = "SELECT Count(PrIX) FROM ProjectPrices"
        SQL &= " WHERE ClientIX=? AND ProjectNo=?"
        ' A missing selection is replaced by "" or 0, so the count query still runs and returns 0
        ' instead of failing.
        I = ScalarInt(SQL, If(cboClient.SelectedValue, ""), If(cboProject.SelectedValue, 0))

        If I = 0 Then
            Msg = "There are no Prices set for this Project."
            Msg &= vbLf & "To set Project Prices, click on the [...] button next to the"
            Msg &= vbLf & "Project name above, and then go to the Project's Billing tab."
            MsgBox(Msg, MsgBoxStyle.Information, "This Project has no Prices!")
        ElseIf dgvBilling.RowCount = 1 Then
            Msg = "There are no Billing for this Job."
            Msg &= vbLf & "There are Project Prices, but they may not be applicable"
            Msg &= vbLf & "to these tests, or you have not entered any Sample tests yet."
            Msg &= vbLf & ""
            Msg &= vbLf & "To check Project Prices, click on the [...] button next to the"
            Msg &= vbLf & "Project name above, and then go to the Project's Billing tab."
            MsgBox(Msg, MsgBoxStyle.Information, "This Job has no Billing!")

        End If
' Reached on both the normal path and the error path, so the wait cursor is always restored.
clickFinished:
        Cursor.Current = Cursors.Default
        Exit Sub

clickError:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub cmdBilling_Click in " & Name)
        Resume clickFinished
        Resume
    End Sub

    Private Sub dgvBilling_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgvBilling.CellBeginEdit
        If e.ColumnIndex = 0 Then
            ' Rebinding on each item edit picks up the table that BillingGridUpdate rebuilds after
            ' clearing the data set.
            dgvCombo.DataSource = bDataSet.Tables("ThisProjectPrices")
        End If
    End Sub

    Private Sub dgvBilling_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvBilling.DataError
        ' Handling this event stops the grid from showing its default data-error dialog, for
        ' example when a stored PrIX is not in the loaded price list.
        e.Cancel = True
    End Sub

    Private Sub dgvBilling_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgvBilling.EditingControlShowing
        If dgvBilling.CurrentCell.ColumnIndex = 0 Then
            Dim cb As ComboBox = CType(e.Control, ComboBox)
            ' The grid reuses the same editing ComboBox between edits, so removing the handler
            ' first keeps it attached only once.
            RemoveHandler cb.SelectionChangeCommitted, AddressOf ComboBox_SelectedIndexChanged
            AddHandler cb.SelectionChangeCommitted, AddressOf ComboBox_SelectedIndexChanged
        End If
    End Sub

    Private Sub ComboBox_SelectedIndexChanged( _
        ByVal sender As Object, _
        ByVal e As EventArgs)
        On Error GoTo LookupError
        ' This function handles the selected item changed on the combo box
        Dim currentRow As DataGridViewRow
        Dim descCell As DataGridViewCell
        Dim unitCell As DataGridViewCell
        Dim rateCell As DataGridViewCell
        Dim qtyCell As DataGridViewCell
        Dim lineTotalCell As DataGridViewCell
        Dim invNoCell As DataGridViewCell
        Dim modByCell As DataGridViewCell
        Dim modOnCell As DataGridViewCell

        comboBox1 = CType(sender, ComboBox)

        currentRow = dgvBilling.CurrentRow
        descCell = currentRow.Cells(1)
        unitCell = currentRow.Cells(2)
        qtyCell = currentRow.Cells(3)
        rateCell = currentRow.Cells(4)
        lineTotalCell = currentRow.Cells(5)
        invNoCell = currentRow.Cells(7)
        modByCell = currentRow.Cells(8)
        modOnCell = currentRow.Cells(9)

        Dim amtD As Double = 0.0
        Dim amtI As Integer = 0

        If bDataSet.Tables("ThisProjectPrices").Rows.Count <= 0 Then Exit Sub

        dv = New DataView(bDataSet.Tables("ThisProjectPrices"))

        ' Single quotes in the value are doubled so that the filter string stays valid.
        dv.RowFilter = "PrIX = '" & Convert.ToString(comboBox1.SelectedValue).Replace("'", "''") & "'"

        If dv.Count <= 0 Then Exit Sub

        If Not IsDBNull(dv(0)("Description")) Then
            descCell.Value = dv(0)("Description").ToString
        Else
            descCell.Value = ""
        End If

        If Not IsDBNull(dv(0)("Unit")) Then
            unitCell.Value = dv(0)("Unit").ToString
        Else
            unitCell.Value = ""
        End If

        If Not IsDBNull(dv(0)("Rate")) Then
            rateCell.Value = dv(0)("Rate").ToString
        Else
            rateCell.Value = 0
        End If

        If Not IsDBNull(dv(0)("BillFor")) Then
            If dv(0)("BillFor").ToString = "Sample" Then
                ' One is subtracted for the grid's new-row placeholder, so the quantity equals the
                ' number of sample rows.
                qtyCell.Value = dgvSamples.RowCount - 1
            ElseIf dv(0)("BillFor").ToString = "Travel" Then
                If txtKm.Text = "" Then
                    qtyCell.Value = 0
                Else
                    qtyCell.Value = txtKm.Text
                End If
            Else
                qtyCell.Value = 0
            End If
        Else
            qtyCell.Value = 0
        End If

        amtD = rateCell.Value
        ' The quantity is converted to Integer, so a km entry of "12.6" becomes 13; non-numeric
        ' text raises an error that is caught below.
        amtI = qtyCell.Value

        ' Example: a rate of 12.50 and a quantity of 3 give 37.5. This total, unlike the other
        ' paths, is not rounded.
        lineTotalCell.Value = amtD * amtI

        invNoCell.Value = InvNo
        modByCell.Value = gUser
        modOnCell.Value = Now

LookupFinished:
        Exit Sub

LookupError:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub ComboBox_SelectedIndexChanged in " & Name)
        Resume LookupFinished
    End Sub

    Private Sub dgvBilling_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBilling.CellContentClick
        On Error GoTo BillLabError
        If dgvBilling.Columns(e.ColumnIndex).Name = "Delete" Then
            Dim strMsg As String = "Do you really want to Delete this Line?"
            ' A read-only grid blocks deletion and shows a warning instead of asking for
            ' confirmation.
            If dgvBilling.ReadOnly Then
                strMsg = "The grid is locked.  Click 'Edit Data' at the top of the form to edit Samples."
                MsgBox(strMsg, MsgBoxStyle.Exclamation, "Can't Delete Samples now!")
            ElseIf Not dgvBilling.CurrentRow.IsNewRow Then
                If MsgBoxResult.Yes = MsgBox(strMsg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Selected Bill Item?") Then
                    dgvBilling.Rows.Remove(dgvBilling.CurrentRow)
                End If
            End If
        End If
BillLabFinished:
        Exit Sub

BillLabError:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub dgvBilling_CellContentClick in " & Name)
        Resume BillLabFinished
    End Sub

    Private Sub dgvSamples_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvSamples.UserDeletingRow
        Msg = "Do you really want to Delete this Sample?"
        If MsgBoxResult.No = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Selected Sample?") Then
            ' Answering No cancels the delete, so the sample row stays.
            e.Cancel = True
        End If
    End Sub

    Private Sub LookUpInvoiceNo()
        On Error GoTo lookupError
        ErrMsg = "Sub lookUpInvoiceNo"

        ' First check if there's already an invoice (and invNo) for this project & client & Report still lists it as open
        If cboProject.SelectedValue Is Nothing Then Exit Sub

        ' DateSent IS NULL limits the search to unsent invoices; ExecuteScalar returns the first
        ' row, so with ORDER BY DateFirst the earliest open invoice wins.
        SQL = "SELECT InvNo FROM Invoices WHERE DateSent IS NULL"
        SQL &= " AND ProjectNo=?"
        SQL &= " AND ClientIX=?"
        SQL &= " AND JobType=? ORDER BY DateFirst"

        ' The values are passed in placeholder order: project, then client, then job type, which
        ' differs from the price query's order.
        InvNo = ScalarInt(SQL, cboProject.SelectedValue, cboClient.SelectedValue, RefID)

        ' ScalarInt returns 0 when there is no matching row, so 0 means a new invoice is needed.
        If InvNo = 0 Then
            ' Insert a new line in the Invoice table and record the auto-number InvNO
            SQ2 = "INSERT INTO Invoices ( VATRate, PaymentNote, InvoiceNote, OurBank, ClientIX, ProjectNo, JobType, ModifiedBy, ModifiedOn)"
            ' INSERT…SELECT copies the default notes, VAT rate and bank from Setup, adding one
            ' invoice for each Setup row.
            SQ2 &= " SELECT Setup.VATRate, Setup.PaymentNote, Setup.InvoiceNote, Setup.OurBank"
            SQ2 &= ", ?, ?"
            SQ2 &= ", ?, ?, ? FROM Setup"

            ' ModifiedOn is stored as text in "dd mmm yyyy" form.
            ExecuteQuery(SQ2, cboClient.SelectedValue, cboProject.SelectedValue, RefID, gUser, VB6.Format(Now, "dd mmm yyyy"))

            ' The same lookup is run again to read back the auto-numbered InvNo of the row just
            ' inserted.
            InvNo = ScalarInt(SQL, cboProject.SelectedValue, cboClient.SelectedValue, RefID)
        End If
LookUpEnd:
        Exit Sub

lookupError:
        Hed = "Error in Sub lookUpInvoiceNo in " & Name
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, Hed)
        Resume LookUpEnd
        Resume

    End Sub

    Private Function NewCommand(ByVal sql As String, ByVal cn As OleDb.OleDbConnection, ByVal values() As Object) As OleDb.OleDbCommand
        Dim cmd As New OleDb.OleDbCommand(sql, cn)
        For Each v As Object In values
            ' Every value becomes a positional "?" parameter in array order, and Nothing is sent
            ' as DBNull.
            cmd.Parameters.AddWithValue("?", If(v, DBNull.Value))
        Next
        Return cmd
    End Function

    Private Function ScalarQuery(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        ' Using closes the connection even if the query throws.
        Using cn As New OleDb.OleDbConnection(ConStr)
            Using cmd As OleDb.OleDbCommand = NewCommand(sql, cn, values)
                cn.Open()
                ' ExecuteScalar returns the first column of the first row, or Nothing when no row
                ' matches.
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Function ScalarInt(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        ' Passing the values array to a ParamArray parameter hands over the array itself rather
        ' than wrapping it.
        Dim v As Object = ScalarQuery(sql, values)
        If v Is Nothing OrElse IsDBNull(v) Then Return 0
        ' CInt rounds a fractional result to the nearest integer, with halves going to the even
        ' number.
        Return CInt(v)
    End Function

    Private Sub ExecuteQuery(ByVal sql As String, ByVal ParamArray values() As Object)
        Using cn As New OleDb.OleDbConnection(ConStr)
            Using cmd As OleDb.OleDbCommand = NewCommand(sql, cn, values)
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Sub dgvBilling_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBilling.CellEndEdit
        Dim TestCodeCell As DataGridViewCell
        Dim modOnCell As DataGridViewCell
        Dim qtyCell As DataGridViewCell
        Dim rateCell As DataGridViewCell
        Dim lineTotalCell As DataGridViewCell
        Dim rate As Double = 0.0
        Dim qt As Integer = 0

        ' Index 8 is the ModifiedBy column, so this cell receives the user name.
        TestCodeCell = dgvBilling.CurrentRow.Cells(8)
        modOnCell = dgvBilling.CurrentRow.Cells(9)

        qtyCell = dgvBilling.CurrentRow.Cells(3)
        rateCell = dgvBilling.CurrentRow.Cells(4)
        lineTotalCell = dgvBilling.CurrentRow.Cells(5)

        On Error GoTo RecalcError
        ' Any finished cell edit stamps the row with the invoice number, the user and the time.
        dgvBilling.CurrentRow.Cells(7).Value = InvNo
        TestCodeCell.Value = gUser
        modOnCell.Value = Now
        ' The column is read from CurrentCell, and only Qty (3) or Rate (4) edits trigger a
        ' recomputed total.
        If dgvBilling.CurrentCell.ColumnIndex = 4 Or dgvBilling.CurrentCell.ColumnIndex = 3 Then
            If Not IsDBNull(rateCell.Value) Then rate = rateCell.Value
            ' The quantity is held as an Integer, so a rate of 10 with "2.5" entered gives qt 2
            ' and a total of 20.
            If Not IsDBNull(qtyCell.Value) Then qt = qtyCell.Value
            lineTotalCell.Value = Math.Round(rate * qt, 2)
        End If
        BindNavSaveItem.Enabled = True

CellEndEditFinished:
        Exit Sub

RecalcError:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub dgvBilling_CellEndEdit in " & Name)
        Resume CellEndEditFinished
    End Sub

    Private Sub dgvBilling_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dgvBilling.Validating
        On Error GoTo gridValidateError

        ' A grid holding only the placeholder row adds nothing to the job list.
        If dgvBilling.Rows.Count <= 1 Then Exit Sub

        If IsDBNull(dgvBilling.Rows(0).Cells(0)) Then
        Else
            If InvNo <> 0 Then JobID = InvNo

            ' Wrapping both sides in commas avoids partial matches: with JobIDs ",12" and JobID 1,
            ' ",12," does not contain ",1,", so ",1" is appended.
            If InStr(JobIDs & ",", "," & JobID & ",") = 0 Then JobIDs &= "," & JobID
        End If

        ' Mid drops the leading comma, so ",12,1" becomes "12,1".
        InvCal = Mid(JobIDs, 2)

GridValidateFinished:
        Exit Sub

gridValidateError:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub dgvBilling_Validating in " & Name)
        Resume GridValidateFinished
    End Sub

End Class
