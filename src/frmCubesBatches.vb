Option Compare Text

Imports System.Data.OleDb

''' <summary>
''' Shows batches from CubeBatches in the upper grid and, in the lower grid, only the Cubes rows
''' whose BatchID matches the batch currently selected above.
''' </summary>
Public Class frmCubesBatches

    Private masterDataGridView As New DataGridView
    Private masterBindingSource As New BindingSource

    Private detailsDataGridView As New DataGridView
    Private detailsBindingSource As New BindingSource

    ''' <summary>
    ''' Goes into the settings section name only when above 1, so with 0 or 1 the section is the
    ''' bare form name, and with 2 it is Me.Name followed by 2.
    ''' </summary>
    Dim myFormNo As Integer = 0

    Public Sub New()
        InitializeComponent()

        masterDataGridView.Name = "masterGrid"
        detailsDataGridView.Name = "detailsGrid"
        masterDataGridView.Dock = DockStyle.Fill
        detailsDataGridView.Dock = DockStyle.Fill

        ' The horizontal split puts the master grid above the details grid; both grids and the
        ' container fill their space.
        Dim splitContainer As New SplitContainer
        splitContainer.Dock = DockStyle.Fill
        splitContainer.Orientation = Orientation.Horizontal
        splitContainer.Panel1.Controls.Add(masterDataGridView)
        splitContainer.Panel2.Controls.Add(detailsDataGridView)
        Me.Controls.Add(splitContainer)

        ' If the caption already contains a colon, it is first passed through Parse with ":", and
        ' then ": " and gHeading are appended.
        If InStr(Text, ":", CompareMethod.Text) <> 0 Then
            Me.Text = Parse(Text, ":")
        End If
        Text = Text & ": " & gHeading
    End Sub

    Private Sub frmCubesBatches_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo ErrorHandler

        ' Removes the InUse value under the Labbie application, in the section built from the form
        ' name and number.
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")

OneExit:
        ErrMsg = ""
        Exit Sub

ErrorHandler:
        Hed = "Error in Sub frmCubesBatches_FormClosed in " & Me.Name
        Msg = ErrorToString()
        ' Error 5 is an invalid procedure call or argument, so the setting path is added to the
        ' message to show which key was involved.
        If Err.Number = 5 Then
            Msg = Msg & vbLf & "Labbie " & Me.Name & myFormNo & " InUse"
        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Hed)
        ' After the message, control resumes at OneExit, which clears ErrMsg and ends the handler
        ' without retrying.
        Resume OneExit

    End Sub
    Private Sub form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        On Error GoTo ErrorHandler
        ' FormClosing fires before FormClosed, so both grids' widths are saved under the same form
        ' name while the grids still exist.
        SaveColumnWidths(Me.Name, masterDataGridView)
        SaveColumnWidths(Me.Name, detailsDataGridView)

OneExit:
        ErrMsg = ""
        Exit Sub

ErrorHandler:
        Hed = "Error in Sub form_FormClosing in " & Me.Name
        Msg = ErrorToString()
        If Err.Number = 5 Then
            Msg = Msg & vbLf & "Labbie " & Me.Name & myFormNo & " InUse"
        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Hed)
        Resume OneExit

    End Sub

    Private Sub form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        masterDataGridView.Focus()
        detailsDataGridView.Focus()

        ' Initialize the DataGridView.
        ' The data comes first: Mono's grids bound before their lists knew their fields got no columns.
        GetData()
        masterDataGridView.DataSource = masterBindingSource
        detailsDataGridView.DataSource = detailsBindingSource

        ' The master columns are sized to their content once, but AllCells mode keeps the details
        ' columns resizing as each new master row swaps in a different set of cube rows.
        masterDataGridView.AutoResizeColumns()
        detailsDataGridView.AutoSizeColumnsMode = _
            DataGridViewAutoSizeColumnsMode.AllCells

        masterDataGridView.AllowUserToOrderColumns = True
        masterDataGridView.AllowUserToResizeColumns = True
        masterDataGridView.AllowUserToAddRows = False
        masterDataGridView.AllowUserToDeleteRows = False
        detailsDataGridView.AllowUserToOrderColumns = True
        detailsDataGridView.AllowUserToResizeColumns = True
        detailsDataGridView.AllowUserToAddRows = False
        detailsDataGridView.AllowUserToDeleteRows = False

        masterDataGridView.RowTemplate.Height = 18
        detailsDataGridView.RowTemplate.Height = 18
        masterDataGridView.RowHeadersWidth = 20
        detailsDataGridView.RowHeadersWidth = 20

        ' Freezes columns 0 to 2 so they stay in view while scrolling sideways; the count check
        ' skips this when GetData failed and the grid has no columns.
        If masterDataGridView.Columns.Count > 2 Then masterDataGridView.Columns(2).Frozen = True
        If detailsDataGridView.Columns.Count > 2 Then detailsDataGridView.Columns(2).Frozen = True

        ' Each comma list gives one width per column position, in order. ResetColumnWidths repeats
        ' the same lists, so a change here must be made there too.
        SetColumnWidths(Me.Name, masterDataGridView, "71,68,79,74,115,115,109,102,115,99,579,80,109,59,100,96,93,85,77,46,95,89,58,76,72,59,71,78,82,87,86,93,73,105,94,72,77,81,52,104,90,115,91,65,62,464,55,82,57,48,73,87,76,66,61")
        SetColumnWidths(Me.Name, detailsDataGridView, "67,71,75,76,75,81,52,56,76,57,56,73,72,73,75,58,59,80,115,58")
    End Sub
    ''' <summary>
    ''' Both tables are filled into one DataSet and linked by BatchID. On any failure a message is
    ''' shown and the binding sources stay unbound, so both grids remain empty.
    ''' </summary>
    Private Sub GetData()
        ' Create a DataSet.
        Try
            Dim connection As New OleDbConnection(ConStr)

            ' Create a DataSet.
            Dim data As New DataSet
            data.Locale = System.Globalization.CultureInfo.InvariantCulture

            ' Add data from the CubeBatches table to the DataSet.
            SQL = "SELECT * FROM CubeBatches"
            If gWhere > "" Then SQL = SQL & " WHERE " & gWhere
            Dim masterDataAdapter = _
                New OleDbDataAdapter(SQL, connection)
            masterDataAdapter.Fill(data, "CubeBatches")

            ' Add data from the Cubes table to the DataSet.
            SQL = "SELECT * FROM Cubes"
            ' The details query reuses the same filter through a subquery, so only cubes of the
            ' loaded batches are fetched.
            If gWhere > "" Then SQL = SQL & " WHERE BatchID IN (SELECT BatchID FROM CubeBatches WHERE " & gWhere & ")"
            Dim detailsDataAdapter = _
                New OleDbDataAdapter(SQL, connection)
            detailsDataAdapter.Fill(data, "Cubes")

            ' Establish a relationship between the two tables.
            Dim relation As New DataRelation("BatchesAndCubes",
                data.Tables("CubeBatches").Columns("BatchID"),
                data.Tables("Cubes").Columns("BatchID"))
            ' By default, adding the relation also adds a foreign-key constraint, so Add throws if
            ' a loaded Cubes row has a BatchID with no loaded batch; the catch below then reports
            ' it.
            data.Relations.Add(relation)

            ' Bind the master data connector to the CubeBatches table.
            masterBindingSource.DataSource = data
            masterBindingSource.DataMember = "CubeBatches"

            ' Bind the details data connector to the master data connector,
            ' using the DataRelation name to filter the information in the 
            ' details table based on the current row in the master table. 
            detailsBindingSource.DataSource = masterBindingSource
            ' Using the relation name as DataMember makes the details list follow the master's
            ' current row.
            detailsBindingSource.DataMember = "BatchesAndCubes"

        Catch ex As Exception
            Msg = ex.Message & vbLf & "on" & vbLf & ConStr
            Msg = Msg & vbLf & vbLf & "No Data can be Shown!"
            If Not IsNothing(ex.InnerException) Then
                Msg = Msg & vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg = Msg & vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Sub GetData failed")

        End Try
    End Sub
    Public Sub ResetColumnWidths()
        ' These are the same default lists as in form_Load, but "RESET" is passed where the form
        ' name usually goes.
        SetColumnWidths("RESET", masterDataGridView, "71,68,79,74,115,115,109,102,115,99,579,80,109,59,100,96,93,85,77,46,95,89,58,76,72,59,71,78,82,87,86,93,73,105,94,72,77,81,52,104,90,115,91,65,62,464,55,82,57,48,73,87,76,66,61")
        SetColumnWidths("RESET", detailsDataGridView, "67,71,75,76,75,81,52,56,76,57,56,73,72,73,75,58,59,80,115,58")
    End Sub

    Private Sub form_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        On Error GoTo ErrorHandler

        ' The reset menu item is enabled only while this form is active, because form_Deactivate
        ' disables it again.
        MDImain.mnuViewResetColumnWidths.Enabled = True
        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)

OneExit:
        ErrMsg = ""
        Exit Sub

ErrorHandler:
        Hed = "Error in Sub form_Activated in " & Me.Name
        Msg = ErrorToString()
        If Err.Number = 5 Then
            Msg = Msg & vbLf & "Labbie " & Me.Name & myFormNo & " InUse"
        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Hed)
        Resume OneExit
    End Sub
    Private Sub form_Deactivate(sender As Object, e As System.EventArgs) Handles MyBase.Deactivate
        MDImain.mnuViewResetColumnWidths.Enabled = False
        ' Window state is saved on every deactivation, with the same empty string and form number
        ' that form_Activated passes to SetWindowState.
        SaveWindowState(Me, "", myFormNo)
    End Sub

End Class
