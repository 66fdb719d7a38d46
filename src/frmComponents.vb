' Maintains the Components table, which pairs each billable "Main Item" price-list entry with the
' tests it "Consists of". The grid and binding source are filled on Load, and both combo columns
' draw their choices from one Prices lookup table. The Dirty flag and the Save button's Enabled
' state together track unsaved edits: cell changes and deletions set them, and only a successful
' SaveAll clears them. FormClosing, OK and SaveAsk read that state to decide whether to save or
' prompt. Option Compare Text makes the column-name string checks below case-insensitive.
Option Compare Text
Option Explicit On
Public Class frmComponents
    ''' <summary>
    ''' True while the grid holds edits not yet written by SaveAll; SaveAsk and cmdOK read it.
    ''' </summary>
    Private Dirty As Boolean
    Private conn As OleDb.OleDbConnection
    ''' <summary>
    ''' Holds the "SampleTestList" lookup table that both combo columns share as their DataSource.
    ''' </summary>
    Dim bDataSet As New DataSet
    ''' <summary>
    ''' True only during form_Load, so the validation and DataError handlers stay silent while the
    ''' grid is being filled.
    ''' </summary>
    Dim fLoading As Boolean
    ''' <summary>
    ''' Two comma-separated default widths, passed to SetColumnWidths on load and again on reset.
    ''' </summary>
    Dim Columns As String = "100,100"

    Private Sub form_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The reset-widths menu item is enabled only while this form is active; Deactivate turns
        ' it off again.
        MDImain.mnuViewResetColumnWidths.Enabled = True
    End Sub

    Private Sub form_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        MDImain.mnuViewResetColumnWidths.Enabled = False
        SaveWindowState(Me, "", 1)
    End Sub

    Private Sub form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Cursor.Current = Cursors.AppStarting
        fLoading = True

        ' This line of code loads data into the 'LabbieDataSet2.Components' table. 
        Try
            ' The adapter takes the shared connection string before Fill, so it reads from the
            ' same database as the lookup query.
            ComponentsTableAdapter.Connection.ConnectionString = ConStr
            Me.ComponentsTableAdapter.Fill(Me.LabbieDataSet2.Components)
            Me.dgvComponents.Sort(dgvComponents.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Catch ex As Exception
            ' On failure the form still opens with an empty grid after this message.
            Msg = ex.Message & vbLf & "on" & vbLf & ConStr
            Msg &= vbLf & vbLf & "No Data can be Shown!"
            If Not IsNothing(ex.InnerException) Then
                Msg &= vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg &= vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, vbCritical, "ComponentsTableAdapter.Fill failed")
        End Try

        Dirty = False
        BindNavSaveItem.Enabled = False
        Me.dgvComponents.RowTemplate.Height = 18

        ' Code for Column Widths
        SetColumnWidths(Name, dgvComponents, Columns)

        CustomizeDataGridCombo()

        ' Dirty and Save are cleared again after setup because GridCellValueChanged sets both on
        ' any cell change, with no fLoading check.
        fLoading = False
        BindNavSaveItem.Enabled = False
        Dirty = False

        Cursor.Current = Cursors.Default
    End Sub
    Private Sub form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BindNavSaveItem.Enabled Then
            ' SaveAsk returns True only for Cancel, which keeps the form open; Yes saves and No
            ' discards.
            e.Cancel = SaveAsk("Closing the Form", True)
        End If
    End Sub

    Sub CustomizeDataGridCombo()
        ErrMsg = "Sub CustomizeDataGridCombo"
        On Error GoTo ErrHandler
        conn = New OleDb.OleDbConnection(ConStr)
        Dim da As OleDb.OleDbDataAdapter

        ' Load DataSet for retrieval of values
        Dim queryString As String = "SELECT PrIX"
        ' Builds the display text, e.g. PrIX "A1" with Description "Sieve" gives "A1  Sieve" (two
        ' spaces).
        queryString &= ", PrIX & '  ' & Description AS ItemDesc"
        queryString &= " FROM Prices"
        da = New OleDb.OleDbDataAdapter(queryString, conn)
        da.Fill(bDataSet, "SampleTestList")

        With PrIX
            .HeaderText = "Main Item"
            .ToolTipText = "Price List item for billing (repeat as needed)"
            ' The grid shows ItemDesc but stores PrIX, and both columns offer the same list.
            .DataSource = bDataSet.Tables("SampleTestList")
            .DisplayMember = "ItemDesc"
            .ValueMember = "PrIX"
        End With
        With PrIX2
            .HeaderText = "Consists of"
            .ToolTipText = "Price List item for each test to be performed as part of Main item"
            .DataSource = bDataSet.Tables("SampleTestList")
            .DisplayMember = "ItemDesc"
            .ValueMember = "PrIX"
        End With

ExitHandler:
        Exit Sub

ErrHandler:
        ' After the message, Resume ExitHandler leaves the Sub, so the combos keep whatever
        ' settings were applied before the error.
        MsgBox(ErrorToString, MsgBoxStyle.Exclamation, _
            "Error in Sub CustomizeDataGridCombo in " & Me.Name)
        Resume ExitHandler
        Resume
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BindNavAddNewItem.Click
        ' Whenever a new Row is added, Dirty is set True (and may already have been)
        ' Save stays disabled until a cell value actually changes (unless earlier changes are
        ' pending), so an added row left untouched cannot be saved on its own.
        If Not Dirty Then BindNavSaveItem.Enabled = False
        ' A new row alone does not enable Save; GridCellValueChanged does that once a value is
        ' entered.
        Dirty = True
    End Sub

    Private Sub BindNavSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BindNavSaveItem.Click
        SaveAll()
    End Sub

    Private Sub SaveAll()
        ' Update the data source underlying the Grid, and if there's an error that can't be corrected,
        ' throw out any changes.
        On Error GoTo ErrHandler
        ' Validate commits the current cell (running CellValidating), EndEdit pushes the row into
        ' the DataTable, and Update then writes the inserts, updates and deletes.
        Me.Validate()
        ' ErrMsg names the step in progress, so the error message shows which of the three calls
        ' failed.
        ErrMsg = "ComponentsBindingSource.EndEdit"
        Me.ComponentsBindingSource.EndEdit()
        ErrMsg = "ComponentsTableAdapter.Update"
        Me.ComponentsTableAdapter.Update(Me.LabbieDataSet2)
        ErrMsg = "LabbieDataSet2.AcceptChanges"
        Me.LabbieDataSet2.AcceptChanges()

        BindNavSaveItem.Enabled = False
        Dirty = False
        MsgBox("Update Successful!", MsgBoxStyle.Information)
ExitHandler:
        Exit Sub

ErrHandler:
        ' The handler skips the reset of Dirty and Save below, so both stay set and the user can
        ' retry.
        Msg = "Data cannot be Saved!" & vbLf & vbLf
        Msg &= ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, _
            "Error in Sub SaveAll")
        Resume ExitHandler
        Resume
    End Sub

    Private Sub GridCellValidating(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs) Handles dgvComponents.CellValidating
        If fLoading Then Exit Sub
        ' ======== Validate cell value on Edit =========
        ' Check Required Cell Values
        If String.IsNullOrEmpty(e.FormattedValue.ToString) Then
            ' An empty cell in any other column appends the hint to whatever Msg already held.
            If dgvComponents.Columns.Item(e.ColumnIndex).Name = "PrIX" Then Msg = "'Main Item' must not be empty."
            If dgvComponents.Columns.Item(e.ColumnIndex).Name = "PrIX2" Then Msg = "'Consists of' must not be empty."
            Msg &= vbLf + "(Press Escape to clear a partially-completed Row)"
            MsgBox(Msg, MsgBoxStyle.Critical, "Labbie Error on CellValidating")
            ' Cancelling keeps focus in the cell until a value is chosen or Escape abandons the
            ' row.
            e.Cancel = True
        Else
            ' ====== Set default value for next row to be added ======
            If dgvComponents.Columns.Item(e.ColumnIndex).Name = "PrIX" Then
                ' The formatted value is the ItemDesc text, e.g. "A1  Sieve", and Parse splits it
                ' on a space; the result becomes the PrIX default so the next new row starts with
                ' the same Main Item.
                Me.LabbieDataSet2.Components.PrIXColumn.DefaultValue = Parse(e.FormattedValue.ToString, " ")
            End If
        End If
    End Sub

    Private Sub Grid_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs) Handles dgvComponents.DataError
        If fLoading Then Exit Sub
        Msg = e.Exception.Message
        Msg &= vbLf & dgvComponents.Columns.Item(e.ColumnIndex).HeaderText
        ' Only reports the error; the event's Cancel and ThrowException settings are left
        ' unchanged.
        Msg &= " Value=" & dgvComponents.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Data Grid Error trapped in Sub Grid_DataError")
    End Sub

    Private Sub GridCellValueChanged(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvComponents.CellValueChanged
        Dirty = True
        BindNavSaveItem.Enabled = True
    End Sub

    Function SaveAsk(ByVal [Event] As String, ByVal CanCancel As Boolean) As Boolean

        ' If there are unsaved changes, prompt before Event.
        ' If user elects not to save, return True to "SaveAsk",
        ' so that calling routine is canceled.

        If Dirty Then
            Msg = "Save Modified Data before " & [Event] & "?"
            Msg &= vbLf & "If you do not save, your changes will be lost!"
            Dim Buttons As Integer
            If CanCancel Then
                Msg = Msg & vbLf & "(Cancel to stop " + [Event] & ")"
                Buttons = CInt(MsgBoxStyle.YesNoCancel)
            Else
                Buttons = CInt(MsgBoxStyle.YesNo)
            End If

            ' Adding MsgBoxStyle.Question to the button style combines the two flags into one
            ' style value.
            Select Case MsgBox(Msg, CType(Buttons + MsgBoxStyle.Question, MsgBoxStyle), "Save Data Now?")
                Case MsgBoxResult.Yes
                    ' After Yes the function falls through and returns False, so the caller goes
                    ' ahead; it also returns False when Dirty is False.
                    SaveAll()
                Case MsgBoxResult.Cancel
                    Return True
            End Select

        End If

    End Function

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindNavDeleteItem.Click
        ' Commits any pending edit first, so Count and the current row reflect it.
        Me.Validate()
        Me.ComponentsBindingSource.EndEdit()
        If Me.ComponentsBindingSource.Count > 0 Then
            Msg = "Are you sure you want to delete the current " & _
            "item?"
            If (MsgBoxResult.Yes = MsgBox(Msg, CType( _
                MsgBoxStyle.YesNo + MsgBoxStyle.Information, MsgBoxStyle), "Delete item?")) _
                Then
                Me.ComponentsBindingSource.RemoveCurrent()
                ' RemoveCurrent only marks the row as deleted in the DataSet; it is written to the
                ' database on the next save.
                Dirty = True
                BindNavSaveItem.Enabled = True
            End If
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancel.Click
        SaveWindowState(Me, "", 1)
        ' Cancel saves layout but not data; if Save is still enabled, FormClosing then asks about
        ' unsaved edits.
        SaveColumnWidths(Me.Name, dgvComponents)
        Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOK.Click
        SaveWindowState(Me, "", 1)
        SaveColumnWidths(Me.Name, dgvComponents)
        ' If SaveAll fails, Save stays enabled, so the Close call that follows still prompts in
        ' FormClosing.
        If Dirty Then SaveAll()
        Close()
    End Sub

    Private Sub cmdResetCols_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdResetCols.Click
        ResetColumnWidths()
    End Sub

    Sub ResetColumnWidths()
        ' Passes "RESET" instead of the form name, together with the default widths string.
        SetColumnWidths("RESET", dgvComponents, Columns)
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        ' Help
        Msg = "In the first column (""Main Item""), specify Price List items that will"
        Msg &= vbLf & "be selected on the Registration form as Tests to be performed."
        Msg &= vbLf & "Repeat on as many rows as are required. In the second column (""Consists of""),"
        Msg &= vbLf & "specify the one actual test to be performed as part of the main item."
        Msg &= vbLf & "For example, a Road Indicator (single Main Item to be billed) might"
        Msg &= vbLf & "consist of (actual tests to be performed) Sieve Analysis, Mechanical analysis,"
        Msg &= vbLf & "Atterberg Limits, MOD, and CBR (5 rows). The (""Consists of"") tests need"
        Msg &= vbLf & "not have prices in the Price List, unless they can also be done separately."
        MsgBox(Msg, MsgBoxStyle.Information, "Help on Test Components")
    End Sub
End Class
