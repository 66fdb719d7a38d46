' Edits the per-project price rows of the ProjectPrices table in a grid whose columns are built in
' code, with client and project picked from combo columns. Load fills four tables through the
' shared connection string, adds the columns, then binds the grid. After binding, and again
' whenever a project cell starts editing, that cell's project list is filtered to the client in
' the same row. Edits stamp the user and time into the audit columns. Changes are written by
' SaveAll, either from OK or from the save prompt raised in FormClosing.
Option Compare Text
Imports System.Windows.Forms
Public Class frmProjectPrices
    'set variables
    Private Dirty As Boolean
    'grid columns
    Dim dgvFilter As New DataGridViewComboBoxColumn
    Dim dgvCombo As New DataGridViewComboBoxColumn
    ''' <summary>
    ''' Client combo column. SetGridColumns configures it and adds it as grid column 0, which the
    ''' filtering code reads by index.
    ''' </summary>
    Dim buttons As New DataGridViewComboBoxColumn

    ''' <summary>
    ''' Replaced by a new Projects view each time a project cell is filtered; each cell keeps its
    ''' own view as its DataSource.
    ''' </summary>
    Dim dv As DataView
    Dim ds As New DataSet

    Private Sub PricesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Pushes the in-progress cell value into the DataTable so Update sees it; without this
            ' the last edit is lost.
            ProjectPricesBindingSource.EndEdit()
            ProjectPricesTableAdapter.Update(LabbieDataSet2.ProjectPrices)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Labbie Error in Sub  in " & Me.Name)
        End Try
    End Sub


    Private Sub frmProjectPrices_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' The main window's reset-widths menu item is enabled while this form is active, and
        ' Deactivate disables it again.
        MDImain.mnuViewResetColumnWidths.Enabled = True
        SetWindowState(Me, FormWindowState.Normal, "", 1)
    End Sub

    Private Sub frmProjectPrices_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        MDImain.mnuViewResetColumnWidths.Enabled = False
        SaveWindowState(Me, "", 1)
    End Sub


    Private Sub frmProjectPrices_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error GoTo ErrHnd
        ' Committing first makes the current edit count in HasChanges. SaveAsk then returns True
        ' to cancel closing.
        ProjectPricesBindingSource.EndEdit()
        Dirty = Me.LabbieDataSet2.HasChanges
        e.Cancel = SaveAsk("Closing the Form", True)
CleanUp:
        ErrMsg = ""
        Exit Sub
ErrHnd:
        Hed = "Error in Sub frmProjectPrices_FormClosing in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume CleanUp
        Resume
    End Sub

    Private Sub frmProjectPrices_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Windows.Forms.Cursor.Current = Cursors.AppStarting
        'load tables
        Me.dgvProjectPrices.AutoGenerateColumns = False
        ' Each adapter gets ConStr before its Fill, so all four tables load from the same
        ' database.
        Me.ProjectPricesTableAdapter.Connection.ConnectionString = ConStr
        Me.ProjectPricesTableAdapter.Fill(Me.LabbieDataSet2.ProjectPrices)
        Me.ProjectsTableAdapter.Connection.ConnectionString = ConStr
        Me.ProjectsTableAdapter.Fill(Me.LabbieDataSet2.Projects)
        Me.ClientsTableAdapter.Connection.ConnectionString = ConStr
        Me.ClientsTableAdapter.FillByDistinct(Me.LabbieDataSet2.Clients)
        Me.PricesTableAdapter.Connection.ConnectionString = ConStr
        Me.PricesTableAdapter.Fill(Me.LabbieDataSet2.Prices)


        'add columns to grid
        SetGridColumns()
        ' Seven widths, one for each column in the order SetGridColumns adds them.
        SetColumnWidths(Me.Name, dgvProjectPrices, "114,107,81,69,71,107,28")

        Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs after the grid binds. Each data row's project combo gets a view restricted to the
    ''' client key in column 0.
    ''' </summary>
    Private Sub DataGridView_DataBindingComplete(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgvProjectPrices.DataBindingComplete
        ' don't populate combo values until after the fill has completed
        Dim rowCount As Integer = dgvProjectPrices.Rows.Count - 1

        For Each row As DataGridViewRow In dgvProjectPrices.Rows

            If row.Index = rowCount Then
                Exit For
            End If

            Dim pcell As DataGridViewComboBoxCell = TryCast(dgvProjectPrices(1, row.Index), DataGridViewComboBoxCell)

            If pcell IsNot Nothing Then
                Dim Client As String = dgvProjectPrices(0, row.Index).Value.ToString

                dv = New DataView(LabbieDataSet2.Projects)
                ' Quotes are doubled so that a key such as O'Neil becomes 'O''Neil' inside the
                ' filter expression.
                dv.RowFilter = "ClientIX='" & Replace(Client, "'", "''") & "'"
                pcell.DataSource = dv
            Else
                Exit For
            End If

        Next

    End Sub

    ''' <summary>
    ''' Columns are added in a fixed order (client, project, rate, bill for, modified by, modified
    ''' on, delete). Other handlers address them by indices 0, 1, 4 and 5.
    ''' </summary>
    Private Sub SetGridColumns()

        With buttons
            .DataSource = Me.LabbieDataSet2.Clients
            .DisplayMember = "Client"
            .DataPropertyName = "ClientIX"
            .ValueMember = "ClientIX"
            .HeaderText = "Client"
        End With

        ' This starting view is unfiltered, so any stored ProjectNo can display before
        ' DataBindingComplete narrows each row.
        dv = New DataView(LabbieDataSet2.Projects)

        With dgvFilter
            .DataSource = dv
            .Width = 150
            .DisplayMember = "Project"
            .DataPropertyName = "ProjectNo"
            .ValueMember = "ProjectNo"
            .HeaderText = "Project"
        End With

        Dim Price As New DataGridViewTextBoxColumn

        With Price
            .HeaderText = "Rate"
            .Width = 100
            .FillWeight = 100
            .DataPropertyName = "Rate"
            ' Shows the rate as currency with two decimals; for example, 12.5 becomes 12.50 with
            ' the culture's symbol.
            .DefaultCellStyle.Format = "C2"
        End With

        Dim BillFor As New DataGridViewComboBoxColumn

        With BillFor
            .HeaderText = "Bill For"
            .Width = 100
            .FillWeight = 100
            .DataPropertyName = "BillFor"
            ' This list is fixed. A stored BillFor value outside it raises a grid DataError, which
            ' DataGridView_DataError cancels.
            .Items.Add("Cube")
            .Items.Add("Set")
            .Items.Add("Travel")
            .Items.Add("Visit")
        End With

        Dim ModifiedBy As New DataGridViewTextBoxColumn

        With ModifiedBy
            .HeaderText = "Modified By"
            .Width = 100
            .FillWeight = 100
            .DataPropertyName = "ModifiedBy"
            ' Read-only here because CellEndEdit and DoubleClick fill this column.
            .ReadOnly = True
        End With

        Dim ModifiedOn As New DataGridViewTextBoxColumn

        With ModifiedOn
            .HeaderText = "Modified On"
            .Width = 100
            .DataPropertyName = "ModifiedOn"
            .FillWeight = 100
            .ReadOnly = True
        End With

        Dim dgvButtons As New DataGridViewButtonColumn

        With dgvButtons
            ' CellContentClick matches this name; Option Compare Text makes that test
            ' case-insensitive.
            .Name = "Delete"
            .Width = 50
            .DataPropertyName = "Del"
            .HeaderText = "Del"
            .Text = ("X")
            ' Every button shows X, whatever the Del field holds.
            .UseColumnTextForButtonValue = True
            .FillWeight = 100
        End With


        dgvProjectPrices.Columns.Add(buttons)
        dgvProjectPrices.Columns.Add(dgvFilter)
        dgvProjectPrices.Columns.Add(Price)
        dgvProjectPrices.Columns.Add(BillFor)
        dgvProjectPrices.Columns.Add(ModifiedBy)
        dgvProjectPrices.Columns.Add(ModifiedOn)
        dgvProjectPrices.Columns.Add(dgvButtons)

        ' Binding happens after the columns exist so DataPropertyName matching applies. It also
        ' raises DataBindingComplete.
        dgvProjectPrices.DataSource = ProjectPricesBindingSource
        dgvProjectPrices.RowTemplate.Height = 18

    End Sub


    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        SaveWindowState(Me, "", 1)
        SaveColumnWidths(Me.Name, dgvProjectPrices)
        ' Saves before Close, so FormClosing prompts only if the save left changes pending.
        SaveAll()
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Nothing is saved here, but FormClosing still offers to save pending changes.
        SaveWindowState(Me, "", 1)
        SaveColumnWidths(Me.Name, dgvProjectPrices)
        Me.Close()
    End Sub

    Private Sub DataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProjectPrices.CellContentClick
        ' Header clicks report index -1 and are ignored.
        If e.ColumnIndex < 0 OrElse e.RowIndex < 0 Then Exit Sub
        If dgvProjectPrices.Columns(e.ColumnIndex).Name = "Delete" Then
            Dim Msg As String = "Do you really want to Delete this Project Price?"
            ' Acts on CurrentRow. The new-row placeholder has no data row to remove, so it is
            ' skipped.
            If dgvProjectPrices.CurrentRow.IsNewRow = False Then
                If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Selected Project Price?") Then
                    ' Removing a bound row marks its DataRow deleted; the next Update sends the
                    ' delete.
                    dgvProjectPrices.Rows.Remove(dgvProjectPrices.CurrentRow)
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Errors are only shown, not rethrown. After a failed Update, HasChanges stays True, which
    ''' SaveAsk checks.
    ''' </summary>
    Private Sub SaveAll()
        Try
            ProjectPricesBindingSource.EndEdit()
            ProjectPricesTableAdapter.Update(LabbieDataSet2.ProjectPrices)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Labbie Error in Sub  in " & Me.Name)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True to cancel the caller's action. Style 3 is YesNoCancel and 4 is YesNo. When
    ''' nothing is dirty, on No, or on Yes with a successful save, it returns False.
    ''' </summary>
    Function SaveAsk(ByVal [Event] As String, ByVal CanCancel As Boolean) As Boolean
        'function returns true to cancel!
        Dim L As Integer
        If Dirty Then
            Msg = "Save Modified Data before " & [Event] & "?"
            Msg &= vbLf & "If you do not save, your changes will be lost!"
            If CanCancel Then
                Msg &= vbLf & "(Cancel to stop " & [Event] & ")"
                L = 3
            Else
                L = 4
            End If
            ' Question is 32, so the style is 35 (YesNoCancel) when cancelling is allowed, or 36
            ' (YesNo) otherwise.
            Select Case MsgBox(Msg, MsgBoxStyle.Question + L, "Save Data Now?")
                Case MsgBoxResult.Yes
                    SaveAll()
                    ' If the save failed and changes remain, the caller's action is cancelled so
                    ' the edits are not lost.
                    If CanCancel AndAlso Me.LabbieDataSet2.HasChanges Then Return True
                Case MsgBoxResult.Cancel
                    Return True
            End Select
        End If
    End Function

    ''' <summary>
    ''' Cancelling suppresses the grid's default error dialog, for example for a value missing from
    ''' a combo list.
    ''' </summary>
    Private Sub DataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvProjectPrices.DataError
        'my answer to a complex problem somewhere...
        e.Cancel = True
    End Sub


    Private Sub DataGridView_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgvProjectPrices.CellBeginEdit
        ' Column 1 is the project combo. Its list is refiltered on every edit, so it follows a
        ' client just changed in column 0.
        If e.ColumnIndex = 1 Then
            Dim prcell As DataGridViewComboBoxCell = TryCast(dgvProjectPrices(e.ColumnIndex, e.RowIndex), DataGridViewComboBoxCell)
            If prcell IsNot Nothing Then
                Dim ClientId As String = dgvProjectPrices(0, dgvProjectPrices.CurrentRow.Index).Value.ToString

                dv = New DataView(LabbieDataSet2.Projects)
                dv.RowFilter = "ClientIX = '" & Replace(ClientId, "'", "''") & "'"
                prcell.DataSource = dv
            End If
        End If
    End Sub

    Private Sub DataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProjectPrices.CellEndEdit
        ' Columns 4 and 5 are Modified By and Modified On. They are stamped after any cell edit in
        ' the current row.
        dgvProjectPrices.CurrentRow.Cells(4).Value = gUser
        dgvProjectPrices.CurrentRow.Cells(5).Value = Now
    End Sub

    ''' <summary>
    ''' This path covers the Delete key; answering No keeps the row.
    ''' </summary>
    Private Sub DataGridView_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvProjectPrices.UserDeletingRow
        Msg = "Do you really want to Delete this Project Price?"
        If MsgBoxResult.No = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Selected Project Price?") Then
            e.Cancel = True
        End If
    End Sub

    Private Sub DataGridView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvProjectPrices.DoubleClick
        ' A double-click stamps the row even when no value changed, which makes the row count as
        ' modified.
        dgvProjectPrices.CurrentRow.Cells(4).Value = gUser
        dgvProjectPrices.CurrentRow.Cells(5).Value = Now
    End Sub

    Private Sub cmdResetCols_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetCols.Click
        ResetColumnWidths()
    End Sub
    ''' <summary>
    ''' Applies the same default widths used in Load, passing "RESET" in place of the form name.
    ''' </summary>
    Public Sub ResetColumnWidths()
        SetColumnWidths("RESET", dgvProjectPrices, "114,107,81,69,71,107,28")
    End Sub

End Class
