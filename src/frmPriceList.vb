' Shows a price table in an editable grid bound to a typed dataset and table adapter, and offers
' toolbar actions that rewrite that table directly with SQL. Loading fills the table, applies
' stored column widths and builds a fixed job-type list for the combo column. Cell edits stamp the
' user and time, set Dirty and enable the save button; SaveAll, SaveAsk, OK and form closing all
' check these two flags. SaveAll sends deletions and additions through the adapter but writes
' modified rows with its own UPDATE statements keyed on the original PrIX. The mass delete,
' renumber and reprice actions each call SaveAsk first so pending grid edits are settled, then run
' their SQL and call LoadData to refill the grid.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.Data.OleDb ' Import classes for use with OLE DB provider
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Public Class frmPriceList
    ''' <summary>
    ''' Set by adding, deleting or editing a row and cleared after a successful save or on load;
    ''' SaveAsk and cmdOK only prompt or save while it is True.
    ''' </summary>
    Private Dirty As Boolean

    Private conn As OleDbConnection
    Private bDataSet As New DataSet
    Private daJobTypes As OleDbDataAdapter
    ''' <summary>
    ''' Comma-separated widths handed to SetColumnWidths both on load and by ResetColumnWidths.
    ''' </summary>
    Private PricesColumns As String = _
    "57,70,100,100,200,70,85,90,70,95" 'total = 937

    Private Sub form_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated


        ' The menu's reset command is enabled only while this form is the active one.
        MDImain.mnuViewResetColumnWidths.Enabled = True
    End Sub

    Private Sub form_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        MDImain.mnuViewResetColumnWidths.Enabled = False
        ' The window state is saved on every deactivation, not only through the OK and Cancel
        ' buttons.
        SaveWindowState(Me, "", 1)
    End Sub

    Private Sub form_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.AppStarting
        FollowAddNew(PricesBindingSource)

        Try
            LoadData()
        Catch ex As Exception
            ' LoadData traps its own errors with On Error, so this Catch sees only exceptions that
            ' escape it; ConStr is shown so the user can see which database failed.
            Msg = ex.Message & vbLf & "on" & vbLf & ConStr
            Msg = Msg & vbLf & vbLf & "No Data can be Shown!"
            If Not IsNothing(ex.InnerException) Then
                Msg = Msg & vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg = Msg & vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "PricesTableAdapter.Fill failed")
        End Try
        dgvPrices.RowTemplate.Height = 18

        SetColumnWidths(Me.Name, dgvPrices, PricesColumns)
        ' Called once per load: a second call would add a second table named JobTypeList to
        ' bDataSet, and DataSet.Tables.Add rejects duplicate names.
        CustomizeDataGridCombo()

        ' Clears any Dirty state raised while the grid was being filled, so a freshly opened form
        ' starts with nothing to save.
        Dirty = False
        PricesBindingNavigatorSaveItem.Enabled = False
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Refills Prices from the database and sorts the grid; called on load and after each mass
    ''' action so the grid shows the rewritten table.
    ''' </summary>
    Sub LoadData()

        On Error GoTo L1
        ' Clearing first means rows that no longer exist in the database drop out, instead of
        ' lingering beside the refilled ones.
        LabbieDataSet2.Prices.Clear()

        ' The connection string is reassigned before each fill, so every reload uses ConStr as it
        ' stands at that moment.
        PricesTableAdapter.Connection.ConnectionString = ConStr
        PricesTableAdapter.Fill(LabbieDataSet2.Prices)

        ' Sorting is redone after every refill, ascending on the first grid column.
        dgvPrices.Sort(dgvPrices.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

L0:


        Exit Sub
' The error is reported and Resume L0 leaves the sub; the bare Resume after it is never reached in
' normal flow.
L1:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub LoadData in " & Me.Name)
        Resume L0
        Resume 'for debugging
    End Sub

    Private Sub form_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' This event arises before the Deactivate and Closed events
L0:
        ErrMsg = ""
        If PricesBindingNavigatorSaveItem.Enabled Then 'save data if there is data to save
            ' SaveAsk returns True only for Cancel, so that answer keeps the form open; Yes saves
            ' first, and No closes and discards the edits.
            e.Cancel = SaveAsk("Closing the Form", True)
            StatusBarSet("Closed Pricelist form")
        End If
        On Error GoTo L1

        Exit Sub
L1:
        Hed = "Error in Sub form_FormClosing in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    ''' <summary>
    ''' Builds an in-memory two-column table, an integer code and a display name, and binds it to
    ''' the job-type combo column so the grid stores the code and shows the name.
    ''' </summary>
    Sub CustomizeDataGridCombo()

        'BECAUSE SOOOO SLOW TO DO WITHIN DRAGAG DO MANUALLY HERE, once only
        On Error GoTo L1

        bDataSet.Tables.Add("JobTypeList")
        bDataSet.Tables("JobTypeList").Columns.Add("JobType", Type.GetType("System.Int32"))
        bDataSet.Tables("JobTypeList").Columns.Add("TypeName", Type.GetType("System.String"))


        Dim SQLs As String
        Dim rowValues(1) As Object


        ' Alternating code and name tokens; code 99 shows as "-" and code 0 as "All".
        SQLs = "99,-,0,All, 1,Soil, 2,Aggregate, 3,Asphalt, 4,Bitumen, 5,Rubber, 6,Cores, 7,Cubes"
        ' BeginLoadData suspends notifications and index upkeep while rows load, and EndLoadData
        ' restores them.
        bDataSet.Tables("JobTypeList").BeginLoadData()

        ' Each pass takes two tokens, a number through Val and then a name, so the loop ends only
        ' if Parse removes what it returns from SQLs; for example the first pass yields 99 and
        ' "-".
        Do While SQLs > ""
            rowValues(0) = Val(Parse(SQLs, ","))
            rowValues(1) = Parse(SQLs, ",")
            ' Passing True accepts each row at once, so the list rows hold no pending changes.
            bDataSet.Tables("JobTypeList").LoadDataRow(rowValues, True)
        Loop
        bDataSet.Tables("JobTypeList").EndLoadData()

        With dcbJobType
            .Name = "JobType"
            .HeaderText = "Job Type"
            .ValueMember = "JobType"
            .DisplayMember = "TypeName"
            .ToolTipText = "This is the Type of Job to which this test applies"
            .DataSource = bDataSet.Tables("JobTypeList")
        End With

L0:
        Exit Sub
L1:
        MsgBox(ErrorToString, MsgBoxStyle.Exclamation, "Error in Sub CustomizeDataGridCombo in " & Me.Name)
        Resume L0
        Resume 'for debugging
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Dirty is set so OK will still save the new row, but the save button stays off until a
        ' cell value actually changes.
        Dirty = True
        PricesBindingNavigatorSaveItem.Enabled = False
    End Sub

    Private Sub PricesDGrid_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPrices.CellEndEdit
        ' The current row is stamped with gUser and Now whenever a cell edit ends, even if the
        ' value was left unchanged.
        dgvPrices.CurrentRow.Cells(ModifiedBy.Index).Value = gUser
        dgvPrices.CurrentRow.Cells(ModifiedOn.Index).Value = Now
        StatusBarSet(Msg)
        Msg = "Data Changed: Column " & e.ColumnIndex & " Row " & e.RowIndex
        StatusBarSet(Msg)
    End Sub

    Private Sub PricesBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PricesBindingNavigatorSaveItem.Click
        SaveAll()
    End Sub

    ''' <summary>
    ''' Validate and EndEdit must run first so the cell or row still being edited is committed to
    ''' the table before GetChanges collects it.
    ''' </summary>
    Private Sub SaveAll()
        On Error GoTo L1

        Me.Validate()

        Me.PricesBindingSource.EndEdit()

        Dim deletedRecords As LabbieDataSet2.PricesDataTable = CType(Me.LabbieDataSet2.Prices.GetChanges(DataRowState.Deleted), LabbieDataSet2.PricesDataTable)
        Dim addedRecords As LabbieDataSet2.PricesDataTable = CType(Me.LabbieDataSet2.Prices.GetChanges(DataRowState.Added), LabbieDataSet2.PricesDataTable)
        Dim modifiedRecords As LabbieDataSet2.PricesDataTable = CType(Me.LabbieDataSet2.Prices.GetChanges(DataRowState.Modified), LabbieDataSet2.PricesDataTable)

        ' Deletions go first, so a key freed by a deleted row can be taken by an added row in the
        ' same save.
        If deletedRecords IsNot Nothing Then
            ErrMsg = "Updating deleted Prices"
            PricesTableAdapter.Update(deletedRecords)
            ' Update works on the GetChanges copy, so the bound rows are still marked Deleted;
            ' AcceptChanges on each one removes it from the table.
            For Each dr As DataRow In Me.LabbieDataSet2.Prices.Select("", "", DataViewRowState.Deleted)
                dr.AcceptChanges()
            Next
        End If

        If addedRecords IsNot Nothing Then
            ErrMsg = "Updating New Prices"

            PricesTableAdapter.Update(addedRecords)
            ' Same as for deletions: the bound added rows become Unchanged once the copy has been
            ' written.
            For Each dr As DataRow In Me.LabbieDataSet2.Prices.Select("", "", DataViewRowState.Added)
                dr.AcceptChanges()
            Next
        End If

        If modifiedRecords IsNot Nothing Then

            ErrMsg = "Updating modified Prices"

            Dim row As LabbieDataSet2.PricesRow
            ' Modified rows skip the adapter; each becomes one UPDATE that sets every column and
            ' finds the row by its original PrIX, so a row whose key was edited from 01.02 to
            ' 01.03 is matched by WHERE PrIX='01.02' and given PrIX='01.03'.
            For Each row In modifiedRecords
                SQL = " UPDATE Prices SET"
                ' Single quotes are doubled for SQL string literals, so a value like 5' rod
                ' becomes 5'' rod.
                SQL = SQL & " ModifiedBy='" & Replace(gUser, "'", "''") & "'"
                ' The timestamp is written as text in day, short month, year, hour and minute
                ' form, without seconds.
                SQL = SQL & ", ModifiedOn='" & VB6.Format(row.ModifiedOn, "dd MMM yyyy hh:mm") & "'"
                'next line sometimes gives error !!!
                On Error Resume Next
                ' Code 99, the "-" entry in the combo list, is stored as Null. Under Resume Next,
                ' a failure while reading JobType (a typed row throws when the column is null)
                ' skips this line, so JobType is left out of the UPDATE.
                SQL = SQL & ", JobType=" & IIf(row.JobType = 99, "Null", row.JobType)

                On Error Resume Next 'to cope if Test is null
                ' If row.Test is null, reading it throws and this line is skipped; the nonzero
                ' Err.Number below then appends Test=Null instead.
                SQL = SQL & ", Test='" & Replace(row.Test, "'", "''") & "'"

                If Err.Number <> 0 Then
                    SQL = SQL & ", Test=Null"
                End If

                ' Resume Next is still in force here, so a failure on any of these columns drops
                ' only that column from the statement.
                SQL = SQL & ", TestCode='" & Replace(row.TestCode, "'", "''") & "'"
                SQL = SQL & ", Description='" & SQLQuotes(row.Description) & "'"
                SQL = SQL & ", Unit='" & Replace(row.Unit, "'", "''") & "'"
                ' Rate goes in unquoted, so its text form has to read as a SQL number.
                SQL = SQL & ", Rate=" & row.Rate
                SQL = SQL & ", BillingCode='" & Replace(row.BillingCode, "'", "''") & "'"

                ' Trapping is restored before the key columns, so a failure on PrIX sends the save
                ' to the error handler.
                On Error GoTo L1
                SQL = SQL & ", PrIX='" & Replace(row.PrIX, "'", "''") & "'"
                SQL = SQL & " WHERE PrIX='" & Replace(row("PrIX", DataRowVersion.Original), "'", "''") & "'"
                Ad.Execute(SQL)
            Next
        End If

        ' Needed because the modified rows were written with direct SQL, outside the adapter, so
        ' they are still marked Modified until this call.
        ErrMsg = "LabbieDataSet2.AcceptChanges"
        Me.LabbieDataSet2.AcceptChanges()

        Dirty = False
        PricesBindingNavigatorSaveItem.Enabled = False
        MsgBox("Update Successful!", MsgBoxStyle.Information)
        StatusBarSet("Update Successful!")

L0:
        ' L0 runs after success and after an error alike, disposing whichever change copies were
        ' made.
        If deletedRecords IsNot Nothing Then deletedRecords.Dispose()
        If addedRecords IsNot Nothing Then addedRecords.Dispose()
        If modifiedRecords IsNot Nothing Then modifiedRecords.Dispose()

        Exit Sub
L1:
        ' ErrMsg holds the last stage started, telling the user how far the save got; Dirty and
        ' the save button are left as they were so the save can be retried.
        Msg = "Data cannot be Saved!" & vbLf & vbLf
        Msg = Msg & ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub SaveAll")
        Resume L0
        Resume 'for debugging
    End Sub

    Private Sub PricesDGrid_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvPrices.CellValidating
        ' An empty PrIX only warns and disables saving, and the edit is kept; a non-numeric Rate
        ' also sets e.Cancel, so the cell stays in edit mode until it is corrected or emptied.
        If dgvPrices.Columns.Item(e.ColumnIndex).Name = "PrIX" Then

            '   Confirm that the cell is not empty.
            If String.IsNullOrEmpty(e.FormattedValue.ToString()) Then
                Msg = "'Item' must not be empty"
                MsgBox(Msg, MsgBoxStyle.Critical, "Labbie error message")
                PricesBindingNavigatorSaveItem.Enabled = False
            End If
        End If

        If dgvPrices.Columns.Item(e.ColumnIndex).Name = "Rate" Then

            '   Confirm that the cell is numeric or empty.
            If (Not (IsNumeric(e.FormattedValue.ToString))) And (Not String.IsNullOrEmpty(e.FormattedValue.ToString())) Then
                Msg = "'Rate' must not be a string"
                MsgBox(Msg, MsgBoxStyle.Critical, "Labbie error message")
                e.Cancel = True
                PricesBindingNavigatorSaveItem.Enabled = False
            End If
        End If


    End Sub

    Private Sub PricesDGrid_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPrices.CellValueChanged
        Dirty = True
        PricesBindingNavigatorSaveItem.Enabled = True
    End Sub

    ''' <summary>
    ''' This returns True only when the user picks Cancel. On No nothing is saved, and the caller
    ''' goes on.
    ''' </summary>
    Public Function SaveAsk(ByVal [Event] As String, ByVal CanCancel As Boolean) As Boolean
        ' Returns False when nothing is dirty and after Yes or No; with CanCancel False only Yes
        ' and No are offered, so the result is always False.
        If Dirty Then
            Msg = "Save Modified Data before " & [Event] & "?"
            Msg = Msg & vbLf & "If you do not save, your changes will be lost!"
            Dim Flags As Integer
            If CanCancel Then
                Msg = Msg & vbLf & "(Cancel to stop " & [Event] & ")"
                Flags = MsgBoxStyle.YesNoCancel
            Else
                Flags = MsgBoxStyle.YesNo
            End If
            ' The button and icon flags are added, for example YesNoCancel (3) plus Question (32)
            ' gives 35.
            Select Case MsgBox(Msg, Flags + MsgBoxStyle.Question, "Save Data Now?")
                Case MsgBoxResult.Yes : SaveAll() 'yes
                Case MsgBoxResult.Cancel : Return True
            End Select
        End If
    End Function

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' The pending edit is committed first; RemoveCurrent only marks the row Deleted, and the
        ' database row goes at the next SaveAll.
        Me.Validate()
        Me.PricesBindingSource.EndEdit()

        If Me.PricesBindingSource.Count > 0 Then
            Msg = "Are you sure you want to delete the current item?"
            If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "Delete item?") Then
                PricesBindingSource.RemoveCurrent()
                Dirty = True
                PricesBindingNavigatorSaveItem.Enabled = True
            End If
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        SaveWindowState(Me, "", 1)
        SaveColumnWidths(Me.Name, dgvPrices)

        ' Close raises FormClosing, which still offers to save if the save button is enabled.
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        SaveWindowState(Me, "", 1)
        SaveColumnWidths(Me.Name, dgvPrices)
        ' OK saves without asking; if the save succeeds the save button is off, so FormClosing
        ' does not ask again, but after a failed save it prompts.
        If Dirty Then SaveAll()

        Me.Close()
    End Sub

    Private Sub cmdResetCols_Click(sender As Object, e As EventArgs) Handles cmdResetCols.Click
        ResetColumnWidths()
    End Sub

    Sub ResetColumnWidths()
        ' Passes "RESET" in place of the form name, with the default widths.
        SetColumnWidths("RESET", dgvPrices, PricesColumns)
    End Sub

    Private Sub dgvPrices_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles dgvPrices.DataError
        ' Handling DataError stops the grid from showing its own error dialog; the problem is only
        ' reported in the status bar.
        Msg = "dgvPrices.DataError: Column " & e.ColumnIndex & " Row " & e.RowIndex & " Exception " & e.Exception.ToString
        StatusBarSet(Msg)
    End Sub

    Private Sub tsbApplyDelete_Click(sender As Object, e As EventArgs) Handles tsbApplyDelete.Click
        On Error GoTo L1

        ' Pending grid edits are settled first, because the direct SQL below and the LoadData that
        ' follows would overwrite them.
        If SaveAsk("Doing Mass Deletions", True) Then Exit Sub

        ' AND binds tighter than OR, so the exclusion of 'Del%' keys applies only to the
        ' ticked-checkbox branch; rows with PrIXnew='Delete' are always counted.
        SQ2 = "SELECT Count(PrIX) FROM Prices WHERE PrIXnew='Delete' OR [Delete?]=True AND NOT PrIX LIKE 'Del%'"
        Dim InitCount As Integer = LookupInt(SQ2, 0)
        Msg = "You are about to delete all " & InitCount & " items where PrIXnew='Delete' or the 'Delete?' checkbox is ticked."
        Msg = Msg & vbLf & "Those that cannot be Deleted because of referential integrity will be renumbered as 'Del NN.NN'"
        Msg = Msg & vbLf
        Msg = Msg & vbLf & "This CANNOT BE UNDONE!"
        Msg = Msg & vbLf & "Are you sure? (Make a backup first!)"
        If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Really Apply Mass Deletions?") = MsgBoxResult.No Then Exit Sub

        ' The empty case is checked only after the user has confirmed.
        If InitCount = 0 Then
            MsgBox("No items marked for deletion!", MsgBoxStyle.Exclamation, "Nothing to do!")
            Exit Sub
        End If

        SQL = "DELETE * FROM Prices WHERE PrIXnew='Delete' OR [Delete?]=True"
        Ad.Execute(SQL)


        ' Rows still matching after the DELETE are those the database refused; for example 5
        ' marked with 2 refused gives NewCount 2 and reports 3 deleted and 2 renamed.
        Dim NewCount As Integer = LookupInt(SQ2, 0)
        'Now delete failures to delete and try to rename them Del + #
        If NewCount <> 0 Then
            ' In the SQL, & joins text, so key 01.02 becomes "Del 01.02"; clearing PrIXnew and the
            ' 'Del%' prefix keep these rows out of later counts.
            SQL = "UPDATE Prices SET [PrIXnew]=Null, [Delete?]=True, [PrIX]='Del ' & [PrIX]"
            SQL = SQL & " WHERE ([PrIXnew]='Delete' OR [Delete?]=True) AND [PrIX] Not Like 'Del%';"
            Ad.Execute(SQL)
        End If

        LoadData()
        Msg = Plural(InitCount - NewCount, "item was", "items were") & " Deleted."
        Msg = Msg & vbLf & Plural(NewCount, "item was", "items were") & " retained but Renamed instead."
        MsgBox(Msg, MsgBoxStyle.Information, "Mass Deletions Applied")

L0:
        Exit Sub
L1:
        Msg = "Data cannot be Deleted!"
        Msg = Msg & vbLf & ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub tsbApplyDelete_Click")
        Resume L0
        Resume 'for debugging
    End Sub

    ''' <summary>
    ''' Works in two stages: it first rewrites PrIXnew values into NN.NN form, then renames each
    ''' PrIX to its PrIXnew, in ascending and then descending order, with failing renames skipped so
    ''' a later pass can retry them.
    ''' </summary>
    Private Sub tsbRenumber_Click(sender As Object, e As EventArgs) Handles tsbRenumber.Click
        On Error GoTo L1

        If SaveAsk("Doing Mass Renumbering", True) Then Exit Sub

        SQ2 = "SELECT Count(PrIX) FROM Prices WHERE PrIXnew IS NOT Null AND NOT PrIXnew LIKE 'Del%'"
        SQ2 = SQ2 & " AND NOT PrIX LIKE 'Del%' AND PrIX<>PrIXnew"
        Dim InitCount As Integer = LookupInt(SQ2, 0), rsNum As Integer, OldNum As String, NewNum As String, NewNumWS As String

        Msg = "You will soon Renumber " & Plural(InitCount, "item", "") & " where PrIXnew has a value (<> PrIX and <> Del-)."
        Msg = Msg & vbLf & "All PrIXnew items will first be put into double digits in the format 'NN.NN'."
        Msg = Msg & vbLf
        Msg = Msg & vbLf & "This CANNOT BE UNDONE!"
        Msg = Msg & vbLf & "Are you sure? (Make a backup first!)"
        If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Start Correcting Numbering?") = MsgBoxResult.No Then Exit Sub

        If InitCount = 0 Then
            MsgBox("No items set for Renumbering!", MsgBoxStyle.Exclamation, "Nothing to do!")
            Exit Sub
        End If

        'Remove spaces and add 0 before '.' e.g.  '1.1" -> "01. 1" -> "01.01"

        SQL = "SELECT PrIXnew, PrIX FROM Prices WHERE PrIXnew IS NOT Null AND NOT PrIXnew LIKE 'Del%'"
        SQL = SQL & " AND NOT PrIX LIKE 'Del%'"
        Dim Rs2 As New ADODB.Recordset
        Rs2.Open(SQL, Ad)
        rsNum = 0
        ' Spaces are removed and zeros padded: "3" becomes "03", "2.10" becomes "02.10", and
        ' "12.5" (dot at 3, length 4) becomes "12." & "0" & "5" = "12.05".
        Do While Not Rs2.EOF
            NewNum = Rs2.Fields(0).Value
            OldNum = Rs2.Fields(1).Value
            NewNumWS = Replace(NewNum, " ", "")
            If InStr(NewNumWS, ".") = 0 And Len(NewNumWS) = 1 Then NewNumWS = "0" & NewNumWS
            If InStr(NewNumWS, ".") = 2 Then NewNumWS = "0" & NewNumWS
            If InStr(NewNumWS, ".") = 3 And Len(NewNumWS) = 4 Then NewNumWS = Mid(NewNumWS, 1, 3) & "0" & Mid(NewNumWS, 4)
            ' A target equal to the current key is cleared because there is nothing to rename;
            ' only values the padding actually changed are written back and counted.
            If NewNumWS = OldNum Then 'erase field then
                Ad.Execute("UPDATE Prices SET [PrIXnew]=Null WHERE [PrIX]='" & Replace(OldNum, "'", "''") & "'")
            ElseIf NewNumWS <> NewNum Then
                Ad.Execute("UPDATE Prices SET [PrIXnew]='" & Replace(NewNumWS, "'", "''") & "' WHERE [PrIX]='" & Replace(OldNum, "'", "''") & "'")
                rsNum = rsNum + 1
            End If
            Rs2.MoveNext()
        Loop
        Rs2.Close()
        Rs2 = Nothing
        LoadData()

        Msg = Plural(rsNum, "item was", "items were") & " numbered in double digits in the format 'NN.NN'."
        Msg = Msg & vbLf & "You are now about to Renumber " & Plural(InitCount, "item", "") & " where PrIXnew has a value (<> PrIX and <> Del-)."
        Msg = Msg & vbLf
        Msg = Msg & vbLf & "This CANNOT BE UNDONE!"
        Msg = Msg & vbLf & "Are you sure? (Make a backup first!)"
        If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Really Apply Renumbering?") = MsgBoxResult.No Then Exit Sub

        If InitCount = 0 Then
            MsgBox("No items set for Renumbering!", MsgBoxStyle.Exclamation, "Nothing to do!")
            Exit Sub
        End If

        rsNum = 0
        SQL = "SELECT PrIXnew, PrIX FROM Prices WHERE PrIXnew IS NOT Null AND NOT PrIXnew LIKE 'Del%'"
        SQL = SQL & " AND NOT PrIX LIKE 'Del%' ORDER BY PrIXnew"
        Rs2 = New ADODB.Recordset
        Rs2.Open(SQL, Ad)
        Do While Not Rs2.EOF
            NewNum = Rs2.Fields(0).Value
            OldNum = Rs2.Fields(1).Value
            ' A rename that clashes with an existing key fails; Resume Next skips it and the row
            ' keeps its PrIXnew for the later pass.
            SQ2 = "UPDATE Prices SET [PrIX]='" & Replace(NewNum, "'", "''") & "', [PrIXnew]=Null WHERE [PrIX]='" & Replace(OldNum, "'", "''") & "'"
            On Error Resume Next
            Ad.Execute(SQ2)
            On Error GoTo L1
            ' Adds the number of rows still holding this target in PrIXnew, which is nonzero when
            ' the rename did not take place.
            rsNum = rsNum + LookupInt("SELECT Count(PrIX) FROM Prices WHERE PrIXnew='" & Replace(NewNum, "'", "''") & "'", 0)

            Rs2.MoveNext()
        Loop
        Rs2.Close()
        Rs2 = Nothing

        'Now save them according to the new numbers in REVERSE numerical order starting with 99.99 e.g. 99.99->99.98, 99.98->99.97, 99.01->99.00, 98.99->99.01, 
        'so largest number not used twice, but eventually ALL are used because there is at least one invalid item each time
        'MSAccess ADO does not seem to do Rs.MoveLast Properly
        SQL = SQL & " DESC"
        ' SQL is the ascending query with DESC appended; rows renamed in the first pass now have
        ' PrIXnew Null, so only the rows left over are returned.
        Rs2 = New ADODB.Recordset
        Rs2.Open(SQL, Ad)
        Do While Not Rs2.EOF
            NewNum = Rs2.Fields(0).Value
            OldNum = Rs2.Fields(1).Value
            SQ2 = "UPDATE Prices SET [PrIX]='" & Replace(NewNum, "'", "''") & "', [PrIXnew]=Null WHERE [PrIX]='" & Replace(OldNum, "'", "''") & "'"
            On Error Resume Next
            Ad.Execute(SQ2)
            On Error GoTo L1
            rsNum = rsNum + LookupInt("SELECT Count(PrIX) FROM Prices WHERE PrIXnew='" & Replace(NewNum, "'", "''") & "'", 0)
            Rs2.MoveNext()
        Loop
        Rs2.Close()
        Rs2 = Nothing

        SQ2 = "SELECT Count(PrIX) FROM Prices WHERE PrIXnew IS NOT Null AND NOT PrIXnew LIKE 'Del%'"
        SQ2 = SQ2 & " AND NOT PrIX LIKE 'Del%' AND PrIX<>PrIXnew"
        ' Rows still waiting to be renamed after both passes; if any remain, the user is told to
        ' run the action again.
        Dim NewCount As Integer = LookupInt(SQ2, 0)
        Msg = "We attempted to Renumber " & Plural(InitCount - rsNum, "item", "") & " in two passes."
        Msg = Msg & vbLf & Plural(rsNum, "item", "") & " had clashes."
        Msg = Msg & vbLf & Plural(NewCount, "item was", "items were") & " NOT Renumbered."
        If NewCount <> 0 Then
            Msg = Msg & vbLf & "Try repeating the process!"
        End If
        MsgBox(Msg, MsgBoxStyle.Information, "Renumbering Applied!")

L0:
        ' Reached on success and after errors alike: closes any recordset left open, then refills
        ' the grid.
        If Rs2 IsNot Nothing AndAlso Rs2.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs2.Close()
        LoadData()
        Exit Sub
L1:
        Msg = "Data cannot be Renumbered!"
        Msg = Msg & vbLf & ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub tsbRenumber_Click")
        Resume L0
        Resume 'for debugging
    End Sub

    Private Sub tsbApplyNewPrice_Click(sender As Object, e As EventArgs) Handles tsbApplyNewPrice.Click
        On Error GoTo L1

        If SaveAsk("Doing Mass Price Updates", True) Then Exit Sub

        SQ2 = "SELECT Count(PrIX) FROM Prices WHERE RateNew IS NOT Null"
        Dim InitCount As Integer = LookupInt(SQ2, 0)
        Msg = "You are about to Update " & Plural(InitCount, "item", "") & " to the NEW Prices in the column RateNew."
        Msg = Msg & vbLf
        Msg = Msg & vbLf & "This CANNOT BE UNDONE!"
        Msg = Msg & vbLf & "Are you sure? (Make a backup first!)"
        If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Really Apply Mass Price Updates?") = MsgBoxResult.No Then Exit Sub

        If InitCount = 0 Then
            MsgBox("No items have new Prices!", MsgBoxStyle.Exclamation, "Nothing to do!")
            Exit Sub
        End If

        ' One statement moves every pending RateNew into Rate and clears it; the count reported
        ' afterwards was taken before this update.
        SQL = "UPDATE Prices SET Rate=RateNew, RateNew=Null WHERE RateNew IS NOT Null"
        Ad.Execute(SQL)

        LoadData()

        Msg = Plural(InitCount, "item was", "items were") & " Re-priced."
        Msg = Msg & vbLf
        Msg = Msg & vbLf & "Please remember is that each Project has its own independent price list."
        Msg = Msg & vbLf & "The update just completed changed the Master Price List, but NOT each existing project’s prices:"
        Msg = Msg & vbLf & "They need to be done manually IF they also change (unusual)."
        Msg = Msg & vbLf & "Prices on NEW projects will default to those in the Master Price List at the time."
        MsgBox(Msg, MsgBoxStyle.Information, "Mass Price Update Applied")

L0:
        Exit Sub
L1:
        Msg = "Price Updates cannot be made!"
        Msg = Msg & vbLf & ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub tsbApplyNewPrice_Click")
        Resume L0
        Resume 'for debugging
    End Sub
End Class
