''' <summary>
''' A DataGridView bound to a list whose user's new row works under Mono as in .NET. Mono's grid,
''' when the new row is entered, cancels its own add as it takes the blank row away, then takes
''' the added record's row for the new row and adds a second record (failing on the first one's
''' required fields), or moves to a row it has not shown yet ("y" out of range). Here the record
''' is added first, with the blank row away, and DefaultValuesNeeded is raised for it as .NET does.
''' The row left is ended first too, as .NET does, not halfway through Mono's move (where a list
''' that sorts the committed record anew takes away the row of the cell being entered: "index"
''' out of range in OnCellEnter, or a record added without its key: NoNullAllowedException).
''' </summary>
Public Class BoundGrid
    Inherits DataGridView

    Private Moving, Added, Edited, EditValidated As Boolean

    Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
        If (columnIndex <> CurrentCellAddress.X OrElse rowIndex <> CurrentCellAddress.Y) AndAlso Not ValidateEdit() Then Return False
        EndEmptyEdit()
        If Moving OrElse DataSource Is Nothing OrElse rowIndex < 0 OrElse rowIndex = CurrentCellAddress.Y Then
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End If
        Dim Cm = CType(BindingContext(DataSource, DataMember), CurrencyManager)
        Dim Left = CurrentCellAddress.Y, Count = Rows.Count
        Moving = True
        Try
            ' Where the list moved first (navigator, code), its move has ended the record's edit.
            If Cm.Position = Left AndAlso Not LeaveRow(Cm) Then Return False
            ' A record added for the new row and left empty went again: the rows below it moved up.
            If Rows.Count < Count AndAlso rowIndex > Left Then rowIndex -= 1
            If rowIndex = NewRowIndex Then
                ' The list already holds this row (filled, the grid not yet shown it): no record to add.
                If Cm.Count > rowIndex Then Return False
                AllowUserToAddRows = False
                Cm.AddNew()
                OnDefaultValuesNeeded(New DataGridViewRowEventArgs(Rows(rowIndex)))
                AllowUserToAddRows = True
                Added = True : Edited = False
            End If
        Finally
            Moving = False
        End Try
        ' The list's move (AddNew, a row gone) may have made the clicked cell current already: a click
        ' on another row only enters it, as in .NET; to Mono a click on the current cell begins its
        ' edit (a combo cell drops down, and the click on its button closes it again).
        Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, False)
    End Function

    ''' <summary>
    ''' Leaves the current row as .NET does: a record added for the new row where nothing was typed
    ''' goes again; another is committed, and where that fails DataError is raised: the row stays
    ''' if its handler cancels, else its edit is undone.
    ''' </summary>
    Private Function LeaveRow(ByVal Cm As CurrencyManager) As Boolean
        Dim Keep = True
        Try
            If Not EndEdit() Then Return False
            If Added AndAlso Not Edited Then Keep = False Else Cm.EndCurrentEdit()
        Catch ex As Exception
            Dim Args As New DataGridViewDataErrorEventArgs(ex, Math.Max(CurrentCellAddress.X, 0), Math.Max(CurrentCellAddress.Y, 0), DataGridViewDataErrorContexts.Commit)
            OnDataError(True, Args)
            If Args.Cancel Then Return False
            Keep = False
        End Try
        If Not Keep Then
            ' The added record's row goes with it: no cell of it may stay current.
            If Added Then MyBase.SetCurrentCellAddressCore(-1, -1, True, False, False)
            Cm.CancelCurrentEdit()
        End If
        Added = False : Edited = False
        Return True
    End Function

    ''' <summary>
    ''' Mono's grid parses the value typed before it raises CellValidating, so a value that does not
    ''' parse (a letter in a number) never reaches the form's own check, only DataError. Here
    ''' CellValidating is raised first with the text typed, as .NET does: where it cancels, the edit
    ''' stays (as where Mono's commit fails); else Mono's own raise for this edit goes.
    ''' </summary>
    Private Function ValidateEdit() As Boolean
        If EditValidated OrElse Not IsCurrentCellInEditMode Then Return True
        Dim Args = CType(Activator.CreateInstance(GetType(DataGridViewCellValidatingEventArgs), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {CurrentCell.ColumnIndex, CurrentCell.RowIndex, CurrentCell.EditedFormattedValue}, Nothing), DataGridViewCellValidatingEventArgs)
        OnCellValidating(Args)
        If Args.Cancel Then EditingControl.Focus() Else EditValidated = True
        Return Not Args.Cancel
    End Function

    Protected Overrides Sub OnCellValidating(ByVal e As DataGridViewCellValidatingEventArgs)
        If EditValidated Then EditValidated = False Else MyBase.OnCellValidating(e)
    End Sub

    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
        If e.KeyCode = Keys.Enter AndAlso Not ValidateEdit() Then Return True
        Return MyBase.ProcessDataGridViewKey(e)
    End Function

    ''' <summary>
    ''' Mono's grid fails to parse a cell left empty (a number not typed yet) and gives DataError:
    ''' the edit is ended with Null instead, as .NET does. Called before each of Mono's own ends of
    ''' an edit (a move, a click, focus leaving).
    ''' </summary>
    Private Sub EndEmptyEdit()
        If Not IsCurrentCellInEditMode OrElse Not TypeOf CurrentCell Is DataGridViewTextBoxCell OrElse CurrentCell.ValueType Is GetType(String) OrElse CStr(CurrentCell.EditedFormattedValue) <> "" Then Exit Sub
        Dim Cell = CurrentCell
        CancelEdit()
        EditValidated = False
        If Not IsDBNull(Cell.Value) Then Cell.Value = DBNull.Value
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        ' Mono's click may leave the focus where it was (a button clicked before): the grid takes it, as in .NET.
        If Not ContainsFocus Then Focus()
        If Not ValidateEdit() Then Exit Sub
        EndEmptyEdit()
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnCellValueChanged(ByVal e As DataGridViewCellEventArgs)
        Edited = True
        MyBase.OnCellValueChanged(e)
    End Sub

    ''' <summary>Focus leaving the grid from a new row where nothing was typed takes its record away, as .NET does.</summary>
    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        If Not ValidateEdit() Then Exit Sub
        EndEmptyEdit()
        MyBase.OnLeave(e)
        If Not Added OrElse Edited OrElse Moving Then Exit Sub
        Moving = True
        Try
            LeaveRow(CType(BindingContext(DataSource, DataMember), CurrencyManager))
        Finally
            Moving = False
        End Try
    End Sub

    ''' <summary>
    ''' Mono's grid also takes the list's ItemAdded for a new record being committed as one more
    ''' record and shows it twice: then the rows are read again from the list, or, while the grid
    ''' moves or edits (where that would take away the cell being left or edited), the row it added
    ''' is taken away again (rows show the list by their place, and it is never the current one).
    ''' </summary>
    Protected Overrides Sub OnDataSourceChanged(ByVal e As EventArgs)
        MyBase.OnDataSourceChanged(e)
        Dim List = TryCast(DataSource, System.ComponentModel.IBindingList)
        If List Is Nothing Then Exit Sub
        RemoveHandler List.ListChanged, AddressOf ListChanged
        AddHandler List.ListChanged, AddressOf ListChanged
    End Sub

    Private Sub ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemAdded OrElse sender IsNot DataSource OrElse BindingContext Is Nothing Then Exit Sub
        Dim Cm = CType(BindingContext(DataSource, DataMember), CurrencyManager)
        If Rows.Count <= Cm.Count + If(AllowUserToAddRows, 1, 0) Then Exit Sub
        If Moving OrElse IsCurrentCellInEditMode Then Rows.RemoveAt(Cm.Count) Else Cm.Refresh()
    End Sub

    ''' <summary>
    ''' A value that does not fit its cell (a letter in a number) goes to DataError; where no handler
    ''' takes it, Mono's grid says nothing: show .NET's default dialog.
    ''' </summary>
    Protected Overrides Sub OnDataError(ByVal displayErrorDialogIfNoHandler As Boolean, ByVal e As DataGridViewDataErrorEventArgs)
        EditValidated = False
        Dim Key = GetType(DataGridView).GetField("DataErrorEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        If Key Is Nothing OrElse Events(Key.GetValue(Nothing)) IsNot Nothing Then
            MyBase.OnDataError(displayErrorDialogIfNoHandler, e)
        Else
            MessageBox.Show("The following exception occurred in the DataGridView:" & vbCrLf & vbCrLf & e.Exception.ToString() & vbCrLf & vbCrLf & "To replace this default dialog please handle the DataError event.", "DataGridView Default Error Dialog", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>Mono's combo cell stores the text picked (its DisplayMember): store its ValueMember, as .NET does.</summary>
    Protected Overrides Sub OnCellEndEdit(ByVal e As DataGridViewCellEventArgs)
        Dim Combo = TryCast(Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        If Combo IsNot Nothing AndAlso TypeOf Combo.DataSource Is DataTable AndAlso Combo.DisplayMember <> Combo.ValueMember Then
            Dim Cell = Rows(e.RowIndex).Cells(e.ColumnIndex)
            For Each r As DataRow In CType(Combo.DataSource, DataTable).Rows
                If Equals(r(Combo.DisplayMember), Cell.Value) Then Cell.Value = r(Combo.ValueMember) : Exit For
            Next
        End If
        MyBase.OnCellEndEdit(e)
    End Sub

    ''' <summary>
    ''' Mono's combo cell begins its edit on its list's first item, which the end of the edit stores where
    ''' nothing was picked (a cell made before its column was given its list has none), and puts the text
    ''' shown in a saved row at once (too long for its column): the edit shows the column's list on the
    ''' cell's own value, and the row is in its edit until it is left, as .NET does.
    ''' </summary>
    Protected Overrides Sub OnEditingControlShowing(ByVal e As DataGridViewEditingControlShowingEventArgs)
        Dim Column = TryCast(CurrentCell.OwningColumn, DataGridViewComboBoxColumn)
        If Column IsNot Nothing AndAlso Column.DataSource IsNot Nothing Then
            With CType(e.Control, ComboBox)
                .DataSource = Column.DataSource : .ValueMember = Column.ValueMember : .DisplayMember = Column.DisplayMember
                .SelectedValue = If(CurrentCell.Value, DBNull.Value)
            End With
            If Column.DisplayMember <> Column.ValueMember Then TryCast(CurrentRow.DataBoundItem, System.ComponentModel.IEditableObject)?.BeginEdit()
        End If
        MyBase.OnEditingControlShowing(e)
    End Sub
End Class
