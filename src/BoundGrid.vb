''' <summary>
''' A DataGridView bound to a list whose user's new row works under Mono as in .NET. Mono's grid,
''' when the new row is entered, cancels its own add as it takes the blank row away, then takes
''' the added record's row for the new row and adds a second record (failing on the first one's
''' required fields), or moves to a row it has not shown yet ("y" out of range). Here the record
''' is added first, with the blank row away, and DefaultValuesNeeded is raised for it as .NET does.
''' </summary>
Public Class BoundGrid
    Inherits DataGridView

    Private Adding As Boolean

    Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
        If Adding OrElse DataSource Is Nothing OrElse rowIndex < 0 OrElse rowIndex <> NewRowIndex Then
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
        End If
        Dim Cm = CType(BindingContext(DataSource, DataMember), CurrencyManager)
        ' The list already holds this row (filled, the grid not yet shown it): no record to add.
        If Cm.Count > rowIndex Then Return False
        Adding = True
        Try
            AllowUserToAddRows = False
            Cm.AddNew()
            OnDefaultValuesNeeded(New DataGridViewRowEventArgs(Rows(rowIndex)))
        Finally
            AllowUserToAddRows = True
            Adding = False
        End Try
        Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
    End Function

    ''' <summary>
    ''' Mono's grid also takes the list's ItemAdded for a new record being committed as one more
    ''' record and shows it twice: then the rows are read again from the list.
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
        If Rows.Count > Cm.Count + If(AllowUserToAddRows, 1, 0) Then Cm.Refresh()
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
End Class
