' Shows the cube batches, their cubes and the billing lines in a data-entry form, and saves them
' to the database. LoadData fills the batch table, filters it by gWhere and locks the form until
' editing is turned on with LockAllControls. BillingGridSetup builds the billing columns and
' bDataSet once; BillingGridUpdate needs that dataset, so it must run after setup.
' BillingGridUpdate then loads the project's prices and sets InvNo to the client and project's
' open invoice. SaveAsk and SaveDataChanges write batches, cubes and invoice items in that order,
' and recalculate invoice InvNo when it is set. The fLoading flag is raised while loading or
' saving.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCubeReceive
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkApproved As System.Windows.Forms.CheckBox
    Friend WithEvents cmdOurRefNext As System.Windows.Forms.Button
    Friend WithEvents cmdOurRefBack As System.Windows.Forms.Button
    Friend WithEvents cmdDuplicateBatch As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SizeSqre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CubeDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DayMPa As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Delete As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker

#Region "Declarations"
    Public foundIndex As Integer
    Private CubeID As Long
    Private CubeYr As String
    Dim tmp1 As String
    Dim Co As Integer
    Dim CubeIX As String
    Dim Loading As Boolean
    Dim Dirty As Boolean
    Dim ClientsPro As String
    Dim NDays As Long
    Dim Size1 As Long
    Dim Size2 As Long
    Dim fDateAsked As Boolean
    Public Shared ComboValue As String
    Public fClientProject As Boolean
    ''' <summary>
    ''' Cleared both by LoadData and by a successful save.
    ''' </summary>
    Dim fAdding As Boolean
    Dim fMoving As Boolean
    Public tmp2 As String
    Dim BatResetEvery As Integer
    Dim CubeResetEvery As Integer
    Dim ProjectFormat As String
    Dim ProjNum As String
    Dim ProjMask As String
    Dim ProjTag As String
    Dim BatchFormat As String
    Dim BatNum As String
    Dim BatMask As String
    Dim CubeFormat As String
    Dim CubeNum As String
    Dim CubeMask As String
    Dim ProjNoStart As Integer
    Dim ProjNoEnd As Integer
    Dim BatNoStart As Integer
    Dim BatNoEnd As Integer
    Dim CubeNoStart As Integer
    Dim CubeNoEnd As Integer
    Dim Total As Integer
    Dim TotalClient As Integer
    Dim Count As Integer
    Dim BatchID As Long
    Dim BatchIDs As String
    Dim Length2 As Integer
    Dim StartIndex2 As Integer
    Dim Total2 As Integer
    Dim TotalClient2 As Integer
    Dim Counter As Integer
    Dim Counter2 As Integer
    Dim Counter3 As Integer
    Dim ClientRefSize As Integer
    Dim ClientRefSize2 As Integer
    Dim ClientLength As String
    Dim ClientLength2 As String
    Dim ProjectLength As String
    Dim ProjectRefSize As Integer
    Dim CubeTotal As Integer
    Dim NumberPart As String
    Dim CubeID1 As String

    Dim dv As DataView
    Dim comboBox1 As ComboBox
    Dim bBindingSource As BindingSource
    Dim bDataAdapter As OleDb.OleDbDataAdapter
    Dim da As OleDb.OleDbDataAdapter
    Dim daProducts As OleDb.OleDbDataAdapter
    Dim conn As OleDb.OleDbConnection
    ''' <summary>
    ''' Created once by BillingGridSetup. BillingGridUpdate refills its ThisProjectPrices table, and
    ''' it stays Nothing until the setup has run.
    ''' </summary>
    Dim bDataSet As DataSet
    Dim b2BindingSource As BindingSource
    Dim b2DataAdapter As OleDb.OleDbDataAdapter
    ''' <summary>
    ''' The open invoice that billing lines go on, set by BillingGridUpdate and read by
    ''' SaveDataChanges. A value of 0 means no invoice has been found yet, and then no invoice
    ''' totals are recalculated.
    ''' </summary>
    Dim InvNo As Integer
    Dim InvCal As String
    Dim dgvCombo As DataGridViewComboBoxColumn
    Dim Local As String
    Dim Clientb As String
    Dim fDuplicateFlg As Boolean
    ''' <summary>
    ''' True while LoadData or SaveDataChanges is running. It is reset on both the success path and
    ''' the error path.
    ''' </summary>
    Dim fLoading As Boolean

    'Variables for Loading  Os-Travel Info
    Private d As BindingSource
    Private WasLocked As Boolean
    Private OurRefHasProjNo As Boolean
    Private OurRef1 As String
    Private OurRef2 As String
    Private OurRef3 As String
    Private button As String
    Private Client1 As String
    Private Project1 As String
    Private NewCubeID As String
    Private OldCubeID As String   'only used when moving
    Private move1 As String
    Private myFormNo As Integer

#End Region


#Region "Loading, billing grid and saving"
    ''' <summary>
    ''' Loads the cube batches for viewing; the search (gWhere, on the CubeBatches fields) picks
    ''' the batches shown. The batches come up locked until 'Edit Data' is clicked.
    ''' </summary>
    Public Sub LoadData()
        Try
            fLoading = True
            ErrMsg = "CubeBatchesTableAdapter.Fill(Me.LabbieDataSet2.CubeBatches)"
            ' The whole CubeBatches table is filled; the search is applied afterwards on the
            ' binding source, not in the SQL. An empty gWhere removes the filter, so every batch
            ' is shown.
            Me.CubeBatchesTableAdapter.Fill(Me.LabbieDataSet2.CubeBatches)
            Me.CubeBatchesBindingSource.Filter = gWhere
            fAdding = False
            fClientProject = False
            gReportType = "ViewCube"
            tsbEditData.Visible = True
            ' Freshly loaded batches are always shown read-only.
            LockAllControls(True)
        Catch ex As Exception
            Msg = ex.Message & vbLf & ErrMsg & vbLf & vbLf & "No Data can be Shown!"
            MsgBox(Msg, MsgBoxStyle.Critical, "Error in Sub LoadData in " & Me.Name)
        End Try
        ' Placed outside the Try so the flag is cleared even after a failed fill.
        fLoading = False
    End Sub

    ''' <summary>
    ''' The billing grid: the project's price items, their description, unit, quantity, rate and
    ''' total, and a delete button; the invoice and who changed the line last are kept hidden.
    ''' </summary>
    Private Sub BillingGridSetup()
        ' Columns already exist after the first call, so repeated calls add nothing and keep the
        ' same bDataSet.
        If dgvBilling.ColumnCount <> 0 Then Exit Sub
        dgvBilling.AutoGenerateColumns = False
        bDataSet = New DataSet
        dgvCombo = New DataGridViewComboBoxColumn
        With dgvCombo
            .DisplayMember = "Items"
            .DataPropertyName = "PrIX"
            .ValueMember = "PrIX"
            .HeaderText = "Item"
        End With
        dgvBilling.Columns.Add(dgvCombo)
        ' Each entry is DataProperty|Header|Format. For example, "Rate|Rate|C2" gives a Rate
        ' column shown as currency with two decimals, while Description has an empty format and is
        ' shown as stored.
        For Each Col As String In Split("Description|Description|,Unit|Unit|,Qty|Qty|,Rate|Rate|C2,Total|Total|C2", ",")
            Dim Parts() As String = Split(Col, "|")
            Dim TextCol As New DataGridViewTextBoxColumn
            TextCol.DataPropertyName = Parts(0)
            TextCol.HeaderText = Parts(1)
            TextCol.DefaultCellStyle.Format = Parts(2)
            TextCol.ReadOnly = (Parts(0) = "Total")
            dgvBilling.Columns.Add(TextCol)
        Next
        Dim DeleteColumn As New DataGridViewButtonColumn
        With DeleteColumn
            .DataPropertyName = "Del"
            .HeaderText = "Del"
            .Text = "X"
            .UseColumnTextForButtonValue = True
        End With
        dgvBilling.Columns.Add(DeleteColumn)
        ' Split with no delimiter splits on spaces, giving three hidden columns: InvNo, ModifiedBy
        ' and ModifiedOn.
        For Each Hidden As String In Split("InvNo ModifiedBy ModifiedOn")
            Dim HiddenCol As New DataGridViewTextBoxColumn
            HiddenCol.DataPropertyName = Hidden
            HiddenCol.HeaderText = Hidden
            HiddenCol.Visible = False
            dgvBilling.Columns.Add(HiddenCol)
        Next
        dgvBilling.DataSource = InvoiceItemsBindingSource
    End Sub

    ''' <summary>
    ''' Gives the billing grid the price items of the batch's project, and finds the open cube
    ''' invoice of the client and project that new lines go on (making one if there is none).
    ''' </summary>
    Public Sub BillingGridUpdate()
        ' Any error below jumps to gridError, which shows the error together with the step
        ' recorded in ErrMsg and then leaves the sub.
        On Error GoTo gridError
        If IsNothing(cboClient.SelectedValue) Or IsNothing(cboProject.SelectedValue) Then Exit Sub
        If bDataSet Is Nothing Then Exit Sub
        ' Clearing the tables drops the previous project's prices before the new ones are filled.
        bDataSet.Tables.Clear()

        ErrMsg = "Sub BillingGridUpdate: Looking up the open Invoice"
        conn = New OleDb.OleDbConnection(ConStr)
        conn.Open()
        ' OleDb parameters are matched by position, not by name, so they must be added in the
        ' order of the question marks. ExecuteScalar returns the first row, which is the unsent
        ' invoice with the earliest DateFirst.
        Dim Find As New OleDb.OleDbCommand("SELECT InvNo FROM Invoices WHERE DateSent IS NULL AND ProjectNo=? AND ClientIX=? AND JobType=0 ORDER BY DateFirst", conn)
        Find.Parameters.AddWithValue("@ProjectNo", cboProject.SelectedValue)
        Find.Parameters.AddWithValue("@ClientIX", cboClient.SelectedValue)
        ' When there is no match the scalar is Nothing; concatenating it with "" gives "", and
        ' Val("") gives 0.
        InvNo = Val(Find.ExecuteScalar() & "")
        If InvNo = 0 Then
            Dim Make As New OleDb.OleDbCommand("INSERT INTO Invoices ( VATRate, PaymentNote, InvoiceNote, OurBank, ClientIX, ProjectNo, JobType, ModifiedBy, ModifiedOn)" & _
                " SELECT Setup.VATRate, Setup.PaymentNote, Setup.InvoiceNote, Setup.OurBank, ?, ?, 0, ?, ? FROM Setup", conn)
            Make.Parameters.AddWithValue("@ClientIX", cboClient.SelectedValue)
            Make.Parameters.AddWithValue("@ProjectNo", cboProject.SelectedValue)
            Make.Parameters.AddWithValue("@ModifiedBy", gUser)
            Make.Parameters.AddWithValue("@ModifiedOn", Now)
            Make.ExecuteNonQuery()
            ' The same lookup is run again to read the number of the row just inserted, so it
            ' depends on that row matching the lookup's conditions.
            InvNo = Val(Find.ExecuteScalar() & "")
        End If
        conn.Close()

        ErrMsg = "Sub BillingGridUpdate: Refresh Billing data"
        SQL = "SELECT Prices.PrIX, Prices.Description, Prices.TestCode, Prices.Unit, ProjectPrices.Rate, ProjectPrices.BillFor"
        ' Items joins the price number and description with two spaces. It is the text the Item
        ' combo shows, while PrIX is the value it stores.
        SQL &= ", Prices.PrIX & '  ' & Prices.Description AS Items"
        SQL &= " FROM (ProjectPrices INNER JOIN Prices ON ProjectPrices.PrIX = Prices.PrIX)"
        SQL &= " WHERE ClientIX=? AND ProjectNo=?"
        SQL &= " ORDER BY Prices.PrIX"
        daProducts = New OleDb.OleDbDataAdapter(SQL, ConStr)
        daProducts.SelectCommand.Parameters.AddWithValue("@ClientIX", cboClient.SelectedValue)
        daProducts.SelectCommand.Parameters.AddWithValue("@ProjectNo", cboProject.SelectedValue)
        daProducts.Fill(bDataSet, "ThisProjectPrices")
        ' Binding the combo here limits each billing line's Item choices to the prices of the
        ' current client and project.
        dgvCombo.DataSource = bDataSet.Tables("ThisProjectPrices")

gridFinished:
        Exit Sub

gridError:
        MsgBox(ErrorToString() & vbLf & ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub BillingGridUpdate in " & Name)
        Resume gridFinished
    End Sub

    ''' <summary>The suppliers of earlier batches, for the Supplier list.</summary>
    Private Sub FillSupplierList()
        Dim Suppliers As New DataTable
        Try
            ' Suppliers that are null are left out, and each name appears once, sorted.
            Dim Adapter As New OleDb.OleDbDataAdapter("SELECT DISTINCT Supplier FROM CubeBatches WHERE Supplier Is Not Null ORDER BY Supplier", ConStr)
            Adapter.Fill(Suppliers)
            ' The list is cleared only after the query has succeeded, so a failed query leaves the
            ' old list in place.
            cboSupplier.Items.Clear()
            For Each Row As DataRow In Suppliers.Rows
                cboSupplier.Items.Add(Row(0).ToString)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Error in Sub FillSupplierList in " & Me.Name)
        End Try
    End Sub

    ''' <summary>
    ''' Offers to save the changes before [Event]. True (keep the form open) after Cancel or a
    ''' failed save.
    ''' </summary>
    Private Function SaveAsk(ByVal [Event] As String) As Boolean
        ' Validate commits the value of the control being edited before the binding sources end
        ' their edits.
        Me.Validate()
        ' A new batch without a client was never started.
        If txtClientIX.Text = "" Then Me.CubeBatchesBindingSource.CancelEdit()
        Me.CubeBatchesBindingSource.EndEdit()
        Me.CubesBindingSource1.EndEdit()
        Me.InvoiceItemsBindingSource.EndEdit()
        ' With nothing changed the user is not asked, and False lets the action go on.
        If Not Me.LabbieDataSet2.HasChanges Then Return False
        Msg = "Save Modified Data before " & [Event] & "?"
        Msg = Msg & vbLf & "If you do not save, your changes will be lost!"
        Msg = Msg & vbLf & "(Cancel to stop " & [Event] & ")"
        Select Case MsgBox(Msg, vbExclamation + vbYesNoCancel, "Save Data Now?")
            Case MsgBoxResult.Yes
                SaveDataChanges()
                ' SaveDataChanges calls AcceptChanges only when every step succeeds. After a
                ' failed save HasChanges is still True, so the form stays open.
                Return Me.LabbieDataSet2.HasChanges
            Case MsgBoxResult.Cancel
                Return True
        End Select
        ' Reached after No: the changes are left unsaved and the action goes on.
        Return False
    End Function

    ''' <summary>
    ''' Saves the batch, its cubes and its billing lines (the database deletes the cubes of a
    ''' deleted batch with it).
    ''' The totals of the invoice are worked out again. After an error the changes stay unsaved.
    ''' </summary>
    Private Sub SaveDataChanges()
        On Error GoTo L1
        ' Stays True until L0, which both the success path and the error path reach.
        fLoading = True
        ErrMsg = "Validate"
        Me.Validate()
        If txtClientIX.Text = "" Then Me.CubeBatchesBindingSource.CancelEdit()
        ErrMsg = "EndEdits"
        WriteBoundValues(Me.CubeBatchesBindingSource)
        Me.CubeBatchesBindingSource.EndEdit()
        ' (Mono's BindingSource leaves a new row of a DataView uncommitted.)
        If Me.CubeBatchesBindingSource.Current IsNot Nothing Then CType(Me.CubeBatchesBindingSource.Current, DataRowView).EndEdit()
        Me.CubesBindingSource1.EndEdit()
        Me.InvoiceItemsBindingSource.EndEdit()
        ErrMsg = "Updating Cube Batches"
        LogSetStatus(2, ErrMsg)
        ' Batches are written before cubes, and cubes before invoice items, so a new batch row
        ' goes out ahead of its cubes.
        Me.CubeBatchesTableAdapter.Update(Me.LabbieDataSet2.CubeBatches)
        ErrMsg = "Updating Cubes"
        LogSetStatus(2, ErrMsg)
        Me.CubesTableAdapter.Update(Me.LabbieDataSet2.Cubes)
        ErrMsg = "Updating Invoice Items"
        LogSetStatus(2, ErrMsg)
        Me.InvoiceItemsTableAdapter.Update(Me.LabbieDataSet2.InvoiceItems)
        ' Recalculates the totals of the invoice that BillingGridUpdate found or made for this
        ' client and project.
        If InvNo > 0 Then SaveInvoiceCalculations(InvNo)
        ' Only reached when no update raised an error; an error jumps to L1 first, so the dataset
        ' keeps reporting changes.
        Me.LabbieDataSet2.AcceptChanges()
        BindNavSaveItem.Enabled = False
        fAdding = False
        StatusBarSet("Saved Cube Batch " & txtBatchID.Text)
L0:
        fLoading = False
        ErrMsg = ""
        Exit Sub
' Logs the message and shows it with the failed step, then Resume L0 clears fLoading and ErrMsg.
L1:
        Msg = ErrorToString() & vbLf & ErrMsg
        LogSetStatus(2, Msg)
        MsgBox(Msg & vbLf & vbLf & "The Data has not been Saved!", MsgBoxStyle.Exclamation, "Error in Sub SaveDataChanges in " & Me.Name)
        Resume L0
    End Sub

    ''' <summary>
    ''' Locks (True) a saved batch for viewing, or unlocks it for editing: the batch fields become
    ''' read-only or disabled, and so do the cube and billing grids.
    ''' </summary>
    Private Sub LockAllControls(ByVal fLocked As Boolean)
        ' Only the direct children of the two frames are changed; controls nested inside further
        ' containers keep their state.
        For Each Frame As Control In New Control() {fraMain, fraOther}
            For Each Ctl As Control In Frame.Controls
                ' Text boxes are made read-only rather than disabled, so their text can still be
                ' selected and copied while locked.
                If TypeOf Ctl Is TextBoxBase Then
                    CType(Ctl, TextBoxBase).ReadOnly = fLocked
                ElseIf TypeOf Ctl Is ComboBox Or TypeOf Ctl Is CheckBox Or TypeOf Ctl Is DateTimePicker Then
                    Ctl.Enabled = Not fLocked
                End If
            Next
        Next
        cmdOurRefNext.Enabled = Not fLocked
        cmdOurRefBack.Enabled = Not fLocked
        cmdDuplicate.Enabled = Not fLocked
        dgvCubes.ReadOnly = fLocked
        dgvBilling.ReadOnly = fLocked
        ' The Edit Data button shows as checked whenever the form is unlocked.
        tsbEditData.Checked = Not fLocked
    End Sub

    ''' <summary>
    ''' Enables the batch details once a client and project are chosen (False until then); the
    ''' client can always be chosen.
    ''' </summary>
    Private Sub EnableControls(ByVal fEnabled As Boolean)
        For Each Ctl As Control In fraMain.Controls
            ' Labels keep their look, and the client combo, client button and Cancel stay usable
            ' so a client can still be chosen or the entry dropped.
            If Not TypeOf Ctl Is Label And Ctl IsNot cboClient And Ctl IsNot cmdClient And Ctl IsNot cmdCancel Then Ctl.Enabled = fEnabled
        Next
        tabCubes.Enabled = fEnabled
        cmdEnterCubes.Enabled = fEnabled
    End Sub

    Public Sub ResetColumnWidths()
        SetColumnWidths("RESET", Me.dgvCubes, "77,65,41,43,79,77,80,121,32")
        ' Nine widths are given for the cube grid and seven for the billing grid. The billing
        ' grid's seven are as many as the visible columns BillingGridSetup adds: the combo, the
        ' five text columns and Del.
        SetColumnWidths("RESET", Me.dgvBilling, "164,216,41,33,51,58,32")
    End Sub
#End Region

End Class
