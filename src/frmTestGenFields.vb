Option Compare Text
Imports System.Data.OleDb
Public Class frmTestGenFields
    Private Sub frmTestGenFields_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        SetWindowState(Me)
    End Sub

    Private Sub form_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo ErrorRoutine
        SaveColumnWidths(Me.Name, dgvGenFields)
ExitRoutine:
        On Error Resume Next
        ' Reached even when saving the widths fails, so the form is always disposed.
        Dispose()
        Exit Sub
ErrorRoutine:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub Form_Closing in " & Me.Name)
        Resume ExitRoutine
        Resume
    End Sub


    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo ErrorRoutine

        ' Runs first and opens its own connection from ConStr, so it does not depend on the
        ' adapters' connection strings set below.
        PopulatePrIXComboBox()

        'On Error TableAdapters (Directly or after normal table access)
        ErrMsg = "Conecting TableAdapter with " & ConStr
        ' Fill uses each adapter's connection, so the strings must be set before the Fill calls.
        GenFieldsTableAdapter.Connection.ConnectionString = ConStr
        PricesTableAdapter.Connection.ConnectionString = ConStr
        ErrMsg = "on TableAdapter.Fill"
        PricesTableAdapter.Fill(LabbieDataSet2.Prices)
        GenFieldsTableAdapter.Fill(LabbieDataSet2.GenFields)

        ErrMsg = "Final Settings"
        ' The list has 13 widths, one per grid column: 150 for the price item and 100 for each of
        ' the 12 name columns.
        SetColumnWidths(Me.Name, dgvGenFields, "150,100,100,100,100,100,100,100,100,100,100,100,100")

        ''''''''''''''''''''''''''''''''''''''''''''''
ExitRoutine:
        On Error Resume Next
        Cursor.Current = Cursors.Default
        Exit Sub
ErrorRoutine:
        Hed = gProgNam & " Error in Sub Form_Load in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        ' Retry reruns the failing line, Ignore goes on with the next one, and Abort leaves
        ' through ExitRoutine.
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, Hed)
            Case MsgBoxResult.Abort
                Resume ExitRoutine
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Originally Generated from frmTestBacHis.vb
        ' 4 Oct 2008 changed datasource of PrIX ComboBox removed non Generic Tests
        '   and defined lookugp for each
    End Sub

    Private Sub GenFieldsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        SaveDataChanges()
    End Sub
    Private Sub SaveDataChanges()
        On Error GoTo ErrorRoutine
        ''''''''''''''''''''''''''''''''''''''''''''''

        ErrMsg = "Validate()"
        ' Validate commits the cell being edited, and EndEdit commits the current row; without
        ' them the last edit is not sent by Update.
        Me.Validate()

        ErrMsg = "GenFieldsBindingSource.EndEdit()"
        GenFieldsBindingSource.EndEdit()

        ErrMsg = "GenFieldsTableAdapter.Update(Me.LabbieDataSet2.GenFields)"
        GenFieldsTableAdapter.Update(LabbieDataSet2.GenFields)

        StatusBarSet("Saved Generic Fields")
        ''''''''''''''''''''''''''''''''''''''''''''''
ExitRoutine:
        On Error Resume Next
        Cursor.Current = Cursors.Default
        Exit Sub
ErrorRoutine:
        Hed = gProgNam & " Error in Sub SaveDataChanges in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, Hed)
            Case MsgBoxResult.Abort
                Resume ExitRoutine
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                If ErrMsg = "GenFieldsTableAdapter.Update(Me.LabbieDataSet2.GenFields)" Then Resume ExitRoutine
                Resume Next
        End Select
    End Sub

    Public Sub PopulatePrIXComboBox()
        ' Although most changes to Field Names has been completed on
        ' 27  Sep 2008 (Labbie Version 3.xx) the Lookup used for each
        ' item that does not use the general PrIX could only have been done with
        ' Ver.6.0.0.1 which is why I am doing this only now

        ' Check that every PrIX in use is marked as a Generic Test
        Dim SQL As String
        SQL = "SELECT GenFields.PrIX, Prices.Test "
        SQL &= "FROM GenFields LEFT JOIN Prices ON GenFields.[PrIX] = Prices.[PrIX] "
        ' With the LEFT JOIN, a PrIX with no Prices row has a Null Test and fails this test, so
        ' only PrIX values that exist but are not generic are listed.
        SQL &= "WHERE (((Prices.Test)<>'Generic'))"
        SQL = ListValues(SQL)
        ' An empty list means every PrIX in GenFields is a generic test.
        Select Case SQL
            Case ""
                ' correct
            Case SQL
                Msg = "PrIX: " & SQL & " should be marked as generic test"
                Msg &= " on the prices table or completely deleted from this table."
                Msg &= vbLf & vbLf & "Please copy (use Ctrl+Insert) the error message and"
                Msg &= " forward it to the developers at support@devteam.example"
                MsgBox("Please note that " & Msg, MsgBoxStyle.Exclamation, "Referential intergrity error")
        End Select

        ' Populate the PrIX ComboBox with Generic Tests
        Dim PrMedDS As New DataSet
        Dim PrMedCon As New OleDbConnection(ConStr)
        ' ItemDesc shows the PrIX before the description, for example "12: Name", while the stored
        ' value stays the PrIX.
        Dim PrMedSQL As String = "SELECT PrIX, PrIX & ': ' & Description AS ItemDesc"
        PrMedSQL &= " FROM Prices WHERE Test='Generic'"

        Dim PrMedDA As New OleDbDataAdapter(PrMedSQL, PrMedCon)

        PrMedDA.Fill(PrMedDS, "GenericTestList")

        With dcbPrIX
            .Name = "PrIX"
            ' This replaces the designer's Prices source with generic tests only, so a saved PrIX
            ' that is not generic has no matching item and raises DataError in the grid.
            .DataSource = PrMedDS.Tables("GenericTestList")
            .DisplayMember = "ItemDesc"
            .ValueMember = "PrIX"
            .ToolTipText = "Select a Generic Test (to appear here, it must have 'Test'='Generic' in Setup > Price List)"
        End With
    End Sub


    Private Sub frmTestGenFields_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        SaveWindowState(Me)
    End Sub

    Private Sub dgvGenFields_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvGenFields.DataError
        ' PrIX: 1333 should be 'Generic' test on Prices table

        Dim SQL As String
        SQL = "SELECT GenFields.PrIX, Prices.Test "
        SQL &= "FROM GenFields LEFT JOIN Prices ON GenFields.[PrIX] = Prices.[PrIX] "
        SQL &= "WHERE (((Prices.Test)<>'Generic'))"
        ListValues(SQL)
        SQL = ListValues(SQL)
        ' Contains: PrIX & " should be 'Generic' test on Prices table"
        ' All we need do is display this:
        Dim thisDataGridView As DataGridView = DirectCast(sender, DataGridView)

        ' DataError fires when a PrIX value has no entry in the combo list, so the row and the
        ' cell show the non-generic PrIX values from the same query.
        dgvGenFields.Rows(e.RowIndex).ErrorText = "PrIX: " & SQL & " should be 'Generic' test on Prices table"
        dgvGenFields.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "PrIX: " & SQL & " should be 'Generic' test on Prices table"

        ' Suppress the default error dialog and show an inline ErrorText icon instead.
        e.ThrowException = False

    End Sub
End Class
