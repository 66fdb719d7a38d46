' Edits the LookupTins table (an 8-character TinNo key with an integer Mass) in the dgvTins grid
' through a typed table adapter and the LabbieDataSet2 dataset. On load it queries the table,
' offers to create it when the reported error says it is missing, and then fills the dataset. The
' OK and save buttons write changes back through SaveDataChanges, and the import button refills
' after a modal import. Window state and column widths are saved on deactivate, OK and Cancel and
' restored on activate and load. Option Compare Text makes the InStr test below case-insensitive.
Option Compare Text
Public Class frmTestLookupTins

    Private Sub frmTestLookupTins_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        SetWindowState(Me)
    End Sub

    Private Sub frmTestLookupTins_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'On Error Resume Next
        Cursor.Current = Cursors.AppStarting
        ' ErrMsg is reset before each step so the error handlers can report which step was
        ' running.
        ErrMsg = "Starting Form"

        '===============================
        'Determine if the Table exists. 

        SQL = "SELECT MIN([TinNo]) FROM LookupTins"
        ' The MIN value itself is not used, because Msg is overwritten on the next line.
        Msg = LookupString(SQL)

        ' With no argument, ErrorToString returns the description of the current Err, which the
        ' test below searches.
        Msg = ErrorToString()
        'On Error GoTo L2

        If InStr(Msg, "cannot find the input table") Then
            Msg = "The 'Lookup Tins' Table does not exist yet."
            Msg += vbLf & "Create it now?"
            Msg += vbLf & "(Click Cancel to close the Form)"

            ' Cancel jumps to L1 so the cursor is still reset, and the adapter connection and Fill
            ' are skipped.
            If MsgBox(Msg, MsgBoxStyle.OkCancel + MsgBoxStyle.Question, "Create Table for this Form?") = MsgBoxResult.Cancel Then
                Me.Close()
                GoTo L1
            Else
                ' TinNo is the primary key, so the database rejects rows with a duplicate TinNo.
                SQL = "CREATE TABLE LookupTins ([TinNo] Text(8), PRIMARY KEY (TinNo), [Mass] Integer)"
                StatusBarSet(SQL)
                Ad.Execute(SQL)
            End If

        End If

        '===============================
        'Connect to the Data Table with the new ADO.NET 2.0 Objects.

        ErrMsg = "Conecting LookupTinsTableAdapter with " & ConStr
        ' The connection string is set from ConStr at run time before every Fill.
        Me.LookupTinsTableAdapter.Connection.ConnectionString = ConStr
        ErrMsg = "LookupTinsTableAdapter.Fill"
        ' Fill loads the rows into LabbieDataSet2.LookupTins, the same table that SaveDataChanges
        ' later passes to Update.
        Me.LookupTinsTableAdapter.Fill(Me.LabbieDataSet2.LookupTins)
        ErrMsg = "Final Settings"

        '==========================
        SetColumnWidths(Me.Name, dgvTins, "68,72")
        '==========================

L1:
        'On Error Resume Next
        Cursor.Current = Cursors.Default
        Exit Sub
L2:
        ' Hed and Msg combine the program name, the Err text and the last step recorded in ErrMsg.
        Hed = gProgNam & " Error in Sub frmTestLookupTins_Load in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, Hed)
            Case MsgBoxResult.Abort  'Abort
                'Resume L1
            Case MsgBoxResult.Retry  'Retry
                'Resume
            Case MsgBoxResult.Ignore 'Ignore
                'Resume Next
        End Select
    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'On Error GoTo L1
L0:
        'On Error Resume Next
        Me.Dispose()
        Exit Sub
L1:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub Form_Closing in " & Me.Name)
        'Resume L0
        'Resume
    End Sub

    '==============================================================
    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Data is saved before the widths and before the form closes.
        SaveDataChanges()
        SaveColumnWidths(Me.Name, dgvTins)
        BindNavSaveItem.Enabled = False
        Me.Close()
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Cancel saves no data, so edits still pending in the dataset are dropped when the form
        ' closes.
        SaveColumnWidths(Me.Name, dgvTins)
        SaveWindowState(Me)
        Me.Close()
    End Sub
    Private Sub BindNavSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        SaveDataChanges()
    End Sub

    Private Sub SaveDataChanges()
        'On Error GoTo L1
        ErrMsg = "Validate()"
        ' Validate commits the focused cell's edit, and EndEdit pushes the current row into the
        ' DataTable. Without them, Update could miss the last edit.
        Me.Validate()
        ErrMsg = "LookupTinsBindingSource.EndEdit"
        Me.LookupTinsBindingSource.EndEdit()
        ErrMsg = "LookupTinsTableAdapter.Update(Me.LabbieDataSet2.LookupTins)"
        ' Update writes the added, changed and deleted rows of LookupTins back to the database.
        Me.LookupTinsTableAdapter.Update(Me.LabbieDataSet2.LookupTins)
        StatusBarSet("Saved Lookup Tins")
L0:
        'On Error Resume Next
        Cursor.Current = Cursors.Default
        Exit Sub
L1:
        Hed = gProgNam & " Error in Sub SaveDataChanges in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, Hed)
            Case MsgBoxResult.Abort  'Abort
                'Resume L0
            Case MsgBoxResult.Retry  'Retry
                'Resume
            Case MsgBoxResult.Ignore 'Ignore
                'Resume Next
        End Select
    End Sub
    '==============================================================

    Private Sub frmTestLookupTins_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ' This runs each time the form loses activation, so the state is kept even without Cancel.
        SaveWindowState(Me)
    End Sub

    Private Sub cmdImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdImport.Click
        'On Error GoTo L1
        ErrMsg = "Opening Modal Import form"
        ' The shared gWhere is set to the table name before frmImport opens.
        gWhere = "LookupTins"
        frmImport.ShowDialog()

        'reconnect the DataGridView to the data in the DataSet
        ErrMsg = "Conecting LookupTinsTableAdapter with " & ConStr
        ' ShowDialog blocks until the import form closes, so this refill shows the rows as they
        ' stand after the import.
        Me.LookupTinsTableAdapter.Connection.ConnectionString = ConStr
        ErrMsg = "LookupTinsTableAdapter.Fill"
        Me.LookupTinsTableAdapter.Fill(Me.LabbieDataSet2.LookupTins)
        ErrMsg = "Final Settings"

L0:
        'On Error Resume Next
        Cursor.Current = Cursors.Default
        Exit Sub
L1:
        Hed = gProgNam & " Error in Sub cmdImport_Click in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, Hed)
            Case MsgBoxResult.Abort  'Abort
                'Resume L0
            Case MsgBoxResult.Retry  'Retry
                'Resume
            Case MsgBoxResult.Ignore 'Ignore
                'Resume Next
        End Select
    End Sub

End Class
