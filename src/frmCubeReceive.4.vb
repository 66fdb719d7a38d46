Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmCubeReceive
    Inherits System.Windows.Forms.Form

#Region "Batch navigator and buttons"
    Private Sub BindNavNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavNewItem.Click
        gReportType = "EnterCube"
    End Sub

    Private Sub BindNavMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavMoveFirst.Click, BindNavMovePrevious.Click, BindNavMoveNext.Click, BindNavMoveLast.Click
        ' The batch moved to is shown locked, as a saved batch (see CurrentChanged).
        fMoving = True
        If Me.cboProject.Text = "" And Me.cboClient.Text = "" Then Me.CubeBatchesBindingSource.RemoveCurrent()
        fAdding = False
        fClientProject = False
        gReportType = "ViewCube"
    End Sub

    Private Sub BindNavPosition_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindNavPosition.Click
        ' The position is selected, so that the number of the batch wanted can be typed over it.
        BindNavPosition.SelectAll()
    End Sub

    Private Sub BindNavDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavDelete.Click
        If Me.CubeBatchesBindingSource.Current Is Nothing Then Exit Sub
        If MsgBoxResult.Yes = MsgBox("Do you really want to Delete this Batch and all its Cubes?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete current record?") Then
            Me.CubeBatchesBindingSource.RemoveCurrent()
            SaveDataChanges()
        End If
        If Me.CubeBatchesBindingSource.Count = 0 Then Me.CubeBatchesBindingSource.AddNew()
    End Sub

    Private Sub tsbEditData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEditData.Click
        ' Checked unlocks the saved batch for editing, and keeps it unlocked while it stays current.
        fClientProject = tsbEditData.Checked
        LockAllControls(Not tsbEditData.Checked)
    End Sub

    Private Sub cmdResetCols_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetCols.Click
        ResetColumnWidths()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Saves the batch with its cubes and billing, then closes; a failed save keeps the form open.
        Me.Validate()
        SaveDataChanges()
        If Me.LabbieDataSet2.HasChanges Then Exit Sub
        Me.BindNavSaveItem.Enabled = False
        cmdCancel_Click(sender, e)
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Leaves without saving; the window and column layout are kept.
        Me.BindNavSaveItem.Enabled = False
        SaveWindowState(Me, "", myFormNo)
        SaveColumnWidths(Me.Name, Me.dgvCubes)
        SaveColumnWidths(Me.Name, Me.dgvBilling)
        Me.Close()
    End Sub

    Private Sub cmdClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClient.Click
        ' gAction shows the current client on frmClient; the list is refilled on return.
        gAction = txtClientIX.Text
        frmClient.ShowDialog()
        Me.ClientsTableAdapter.Fill(Me.LabbieDataSet2.Clients)
        cboClient.SelectedValue = gAction
        gAction = ""
    End Sub

    Private Sub cmdProjects_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjects.Click
        ' gWherOld and gAction show the current client and project on frmProjects; the list is
        ' refilled on return and the project kept when the client is unchanged.
        gWherOld = txtClientIX.Text
        gAction = cboProject.SelectedValue & ""
        frmProjects.ShowDialog()
        Me.ProjectsTableAdapter.Fill(Me.LabbieDataSet2.Projects)
        If gWherOld = txtClientIX.Text And gAction > "" Then cboProject.SelectedValue = CInt(gAction)
        gWherOld = ""
        gAction = ""
        BillingGridUpdate()
    End Sub

    Private Sub cmdOurRefBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOurRefBack.Click
        ' Shows the last previous Our Ref and moves the others along; the current one goes last.
        tmp = txtOurRef.Text
        txtOurRef.Text = OurRef1
        OurRef1 = OurRef2
        OurRef2 = OurRef3
        If tmp > "" Then OurRef3 = tmp
    End Sub

    Private Sub cmdOurRefNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOurRefNext.Click
        ' The current Our Ref goes onto the list for Back, and the next one is worked out.
        If txtOurRef.Text > "" And txtOurRef.Text <> OurRef1 Then OurRef3 = OurRef2 : OurRef2 = OurRef1 : OurRef1 = txtOurRef.Text
        txtOurRef.Text = ""
        BatchReference()
    End Sub

    Private Sub cmdEnterCubes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnterCubes.Click
        ' The batch is put on its list first, so that its cubes can be added.
        WriteBoundValues(Me.CubeBatchesBindingSource)
        Me.CubeBatchesBindingSource.EndEdit()
        ' (Mono's BindingSource leaves a new row of a DataView uncommitted.)
        If Me.CubeBatchesBindingSource.Current IsNot Nothing Then CType(Me.CubeBatchesBindingSource.Current, DataRowView).EndEdit()
        tabCubes.SelectedTab = tbCubes
        tabCubes.BringToFront()
        dgvCubes.Focus()
    End Sub

    Private Sub cmdDuplicateBatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDuplicateBatch.Click
        ' A new batch with the details entered on this form for the current one, and its own Our Ref.
        If Me.CubeBatchesBindingSource.Current Is Nothing Then Exit Sub
        Me.Validate()
        Dim Src As DataRowView = Me.CubeBatchesBindingSource.Current
        fDuplicateFlg = True
        Dim Dup As DataRowView = Me.CubeBatchesBindingSource.AddNew()
        For Each Fld As String In Split("ClientIX ProjectNo RefYour DateOnSitePlan DateCast DateOnSiteReal DateGotCubes DateCubesWet Position ReqdMPa Weather Temp Supplier Truck WeighBridge TravelTime km MadeBy DelivBy Other EngSpec Subcont SeeTest? SubconOK? ResultByFax? ResultPickup? ResultByEMail? ResultByPost? SlumpSpec SlumpMeasd")
            Dup(Fld) = Src(Fld)
        Next
        Me.CubeBatchesBindingSource.EndEdit()
        fDuplicateFlg = False
        BatchReference()
    End Sub

    Private Sub cmdDuplicate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDuplicate.Click
        ' A copy of the current cube with the next Our Ref.
        If Me.CubesBindingSource1.Current Is Nothing Then
            MsgBox("There is no current cube to duplicate", MsgBoxStyle.Exclamation, "Can't Duplicate Cube!")
            Exit Sub
        End If
        Dim Src As DataRowView = Me.CubesBindingSource1.Current
        Dim Dup As DataRowView = Me.CubesBindingSource1.AddNew()
        For Each Fld As String In Split("ClientRef Size Size2 DateCast Days DateDue Condition DayMPa")
            Dup(Fld) = Src(Fld)
        Next
        Dup("CubeIX") = NextCubeIX()
        Me.CubesBindingSource1.EndEdit()
        BindNavSaveItem.Enabled = True
    End Sub
#End Region

#Region "Client, project and batch fields"
    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        ' Shows the client's projects; a client without projects is offered a new one.
        If IsNothing(cboClient.SelectedValue) Or (Cursor.Current = Cursors.AppStarting And Not fLoading) Then Exit Sub
        If Not fLoading Then Me.txtClientIX.Text = Me.cboClient.SelectedValue
        ' Also while a batch loads (as the search opens it), so that it finds its project among its own client's.
        Me.ProjectsBindingSource.Filter = "ClientIX='" & Replace(cboClient.SelectedValue, "'", "''") & "'"
        If fLoading Or fMoving Then Exit Sub
        If Me.cboProject.Items.Count > 0 Then
            cboProject.Enabled = True
            cmdProjects.Enabled = True
            EnableControls(True)
        ElseIf MsgBoxResult.Ok = MsgBox(cboClient.Text & " does not have any projects." & vbLf & "Would you like to enter a new project now?", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Create New Project?") Then
            cmdProjects_Click(sender, e)
        End If
    End Sub

    Private Sub cboClient_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClient.TextChanged
        ' Typed client text that matches no client clears and locks the project.
        If IsNothing(cboClient.SelectedValue) Then
            cboProject.Text = Nothing
            cboProject.Enabled = False
        End If
    End Sub

    Private Sub cboClient_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClient.LostFocus
        ' A typed client that is not in the list can be entered as a new client.
        If fLoading Or Not IsNothing(cboClient.SelectedValue) Or cboClient.Text = "" Then Exit Sub
        tmp = cboClient.Text
        If MsgBoxResult.Yes = MsgBox("Do you want to enter a new CLIENT " & vbLf & ControlChars.Quote & tmp & ControlChars.Quote & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Create New Client?") Then
            Dim frm As New frmClient
            frm.fAddNewClient = True
            frm.ShowDialog()
            Me.ClientsTableAdapter.Fill(Me.LabbieDataSet2.Clients)
            cboClient.SelectedIndex = cboClient.FindStringExact(tmp)
        Else
            cboClient.ResetText()
            EnableControls(False)
        End If
        cboClient.Focus()
    End Sub

    Private Sub cboProject_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboProject.SelectedIndexChanged
        ' A project chosen for a new batch gives the billing prices and the batch's Our Ref.
        If fLoading Or IsNothing(cboClient.SelectedValue) Or IsNothing(cboProject.SelectedValue) Then Exit Sub
        BillingGridUpdate()
        If fMoving Or Not fAdding Or Cursor.Current = Cursors.AppStarting Then Exit Sub
        cmdOurRefNext_Click(sender, e)
    End Sub

    Private Sub cboProject_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboProject.SelectionChangeCommitted
        ' SelectedIndexChanged has already given the prices and Our Ref: the batch has changed.
        BindNavSaveItem.Enabled = True
    End Sub

    Private Sub cboProject_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboProject.TextChanged
        ' Without a project the batch fields stay disabled, but a project can still be typed.
        If fLoading Or fMoving Then Exit Sub
        EnableControls(cboProject.Text > "")
        cboProject.Enabled = True
    End Sub

    Private Sub cboProject_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboProject.LostFocus
        ' A typed project that is not in the list can be entered on the Projects form.
        If fLoading Or Not fAdding Or cboProject.Text = "" Or cboProject.FindStringExact(cboProject.Text) > -1 Then Exit Sub
        If MsgBoxResult.Yes = MsgBox("Do you want to add a new project named " & cboProject.Text & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Create New Project?") Then
            cmdProjects_Click(sender, e)
        Else
            cboProject.ResetText()
        End If
    End Sub

    Private Sub dtpDateGotCubes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDateGotCubes.ValueChanged
        ' Cubes are numbered by the year they are received in: a received date in another year
        ' gives the new batch that year's cube numbers and a new Our Ref.
        If fLoading Or fMoving Or Not fAdding Then Exit Sub
        If VB6.Format(dtpDateGotCubes.Value, "yy/") = CubeYr Then Exit Sub
        CubeYr = VB6.Format(dtpDateGotCubes.Value, "yy/")
        cmdOurRefNext_Click(sender, e)
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ' New cubes take the picked date as their CubeDate (Now until a date is picked).
        Me.LabbieDataSet2.Cubes.CubeDateColumn.DefaultValue = DateTimePicker1.Value
    End Sub

    Private Sub txtBatchID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBatchID.TextChanged
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & "-" & txtBatchID.Text
    End Sub

    Private Sub tabCubes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabCubes.SelectedIndexChanged
        ' The billing tab shows the current project's prices.
        If tabCubes.SelectedTab Is TbBilling Then BillingGridUpdate()
    End Sub

    Private Sub ChangedText(ByVal sender As Object, ByVal e As System.EventArgs) Handles PositionTextBox1.ModifiedChanged, WeatherTextBox.ModifiedChanged, _
            TempTextBox.ModifiedChanged, TruckTextBox.ModifiedChanged, WeighBridgeTextBox.ModifiedChanged, OtherTextBox1.ModifiedChanged, EngSpecTextBox1.ModifiedChanged, _
            SubcontTextBox1.ModifiedChanged, mtxTravelTime.ModifiedChanged, txtContactName.ModifiedChanged, txtContactCell.ModifiedChanged, _
            txtReqdMPa.ModifiedChanged, txtSlumpSpec.ModifiedChanged, txtSlumpMeasd.ModifiedChanged
        BindNavSaveItem.Enabled = True
    End Sub

    Private Sub Number_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TempTextBox.Validating, txtReqdMPa.Validating, _
            txtSlumpSpec.Validating, txtSlumpMeasd.Validating, cbokm.Validating
        ' These fields hold numbers: other text is refused, with a note beside the box.
        e.Cancel = sender.Text > "" And Not IsNumeric(sender.Text)
        If e.Cancel Then ErrorProvider1.SetError(sender, "Please enter a number.")
    End Sub

    Private Sub Entry_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TempTextBox.Validated, txtReqdMPa.Validated, _
            txtSlumpSpec.Validated, txtSlumpMeasd.Validated, cbokm.Validated, cboDelivBy.Validated, cboMadeBy.Validated, cboSupplier.Validated
        ErrorProvider1.SetError(sender, "")
        BindNavSaveItem.Enabled = True
    End Sub

    Private Sub PrevValues_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDelivBy.GotFocus, cboMadeBy.GotFocus, cbokm.GotFocus
        ' The list offers the values given before on this project; km also offers the project's km.
        If IsNothing(cboClient.SelectedValue) Or IsNothing(cboProject.SelectedValue) Then Exit Sub
        Dim cbo As ComboBox = sender
        Dim Txt As String = cbo.Text
        Dim Fld As String = cbo.DataBindings(0).BindingMemberInfo.BindingField
        Dim da As New OleDbDataAdapter("SELECT DISTINCT " & Fld & " FROM CubeBatches WHERE ClientIX=? AND ProjectNo=? AND " & Fld & " Is Not Null", ConStr)
        da.SelectCommand.Parameters.AddWithValue("@ClientIX", cboClient.SelectedValue)
        da.SelectCommand.Parameters.AddWithValue("@ProjectNo", cboProject.SelectedValue)
        Dim dt As New DataTable
        da.Fill(dt)
        cbo.Items.Clear()
        For Each r As DataRow In dt.Rows : cbo.Items.Add(r(0).ToString) : Next
        If cbo Is cbokm AndAlso Not IsDBNull(Me.ProjectsBindingSource.Current("Km")) Then cbo.Items.Add(Me.ProjectsBindingSource.Current("Km").ToString)
        cbo.Text = Txt
    End Sub

    Private Sub cboSupplier_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSupplier.GotFocus
        tmp = cboSupplier.Text
        FillSupplierList()
        cboSupplier.Text = tmp
    End Sub

    Private Sub List_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboDelivBy.MouseDoubleClick, cboMadeBy.MouseDoubleClick, _
            cbokm.MouseDoubleClick, cboSupplier.MouseDoubleClick
        sender.DroppedDown = True
    End Sub
#End Region

#Region "Cube and billing grids"
    Private Function NextCubeIX() As String
        ' One more than the highest Our Ref of this year among the cubes held, saved or not.
        tmp1 = Me.LabbieDataSet2.Cubes.Compute("MAX(CubeIX)", "CubeIX LIKE '" & CubeYr & "*'").ToString
        Return CubeYr & (Val(Mid(tmp1, Len(CubeYr) + 1)) + 1).ToString("00000")
    End Function

    Private Function DueDate(ByVal DateCast As Date, ByVal Days As Long) As Date
        ' The test day, or the first day after it that is not a holiday.
        DueDate = DateCast.Date.AddDays(Days)
        Do While QueryColumn("SELECT Holidate FROM Holidays WHERE [DayOff?]=True AND Holidate=?", DueDate).Count > 0
            DueDate = DueDate.AddDays(1)
        Loop
    End Function

    Private Sub CubesBindingSource1_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles CubesBindingSource1.AddingNew
        ' A new cube starts as dgvCubes_DefaultValuesNeeded fills it (Mono's grid never raises that event).
        With Me.LabbieDataSet2.Cubes
            .CubeIXColumn.DefaultValue = NextCubeIX()
            .DateCastColumn.DefaultValue = dtpDateCast.Value
            .DaysColumn.DefaultValue = NDays
            .DateDueColumn.DefaultValue = DueDate(dtpDateCast.Value, NDays)
        End With
    End Sub

    Private Sub dgvCubes_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgvCubes.DefaultValuesNeeded
        ' A new cube takes the next Our Ref, the batch's cast date, and the size and test day of the
        ' cube entered before it.
        With e.Row
            .Cells("CubeIX").Value = NextCubeIX()
            .Cells("DateCast").Value = dtpDateCast.Value
            .Cells("Days").Value = NDays
            .Cells("DateDue").Value = DueDate(dtpDateCast.Value, NDays)
            If Size1 > 0 Then .Cells("Size").Value = Size1
            If Size2 > 0 Then .Cells("Size2").Value = Size2
        End With
    End Sub

    Private Sub dgvCubes_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCubes.CellEndEdit
        ' The test date follows the test day, which (like the size) becomes the default for the next cube.
        With dgvCubes.Rows(e.RowIndex)
            Select Case dgvCubes.Columns(e.ColumnIndex).Name
                Case "Days"
                    NDays = Val(.Cells("Days").Value & "")
                    If Not IsDBNull(.Cells("DateCast").Value) Then .Cells("DateDue").Value = DueDate(CDate(.Cells("DateCast").Value), NDays)
                Case "Size" : Size1 = Val(.Cells("Size").Value & "")
                Case "Size2" : Size2 = Val(.Cells("Size2").Value & "")
            End Select
        End With
        BindNavSaveItem.Enabled = True
    End Sub

    Private Sub dgvCubes_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvCubes.DataError
        MsgBox(e.Exception.Message, MsgBoxStyle.Exclamation, "Error in Cube " & dgvCubes.Columns(e.ColumnIndex).HeaderText)
        e.Cancel = True
    End Sub

    Private Sub dgvCubes_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvCubes.CellValidating
        ' A typed value that can't be stored in the cube's field is refused, and the cell kept for another.
        Dim Col As DataColumn = Me.LabbieDataSet2.Cubes.Columns(dgvCubes.Columns(e.ColumnIndex).DataPropertyName)
        If Not dgvCubes.IsCurrentCellDirty Or Col Is Nothing Or e.FormattedValue & "" = "" Then Exit Sub
        Try
            Convert.ChangeType(e.FormattedValue, Col.DataType)
        Catch
            MsgBox("Please enter a valid " & dgvCubes.Columns(e.ColumnIndex).HeaderText, MsgBoxStyle.Critical)
            e.Cancel = True
        End Try
    End Sub

    Private Sub dgvCubes_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCubes.CellValueChanged
        BindNavSaveItem.Enabled = True
    End Sub

    Private Sub dgvCubes_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles dgvCubes.UserDeletingRow
        e.Cancel = MsgBoxResult.No = MsgBox("Do you really want to Delete this Cube?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Selected Cube?")
    End Sub

    Private Sub dgvBilling_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvBilling.DataError
        e.Cancel = True
    End Sub

    Private Sub dgvBilling_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBilling.CellContentClick
        If e.RowIndex < 0 OrElse dgvBilling.Columns(e.ColumnIndex).DataPropertyName <> "Del" Then Exit Sub
        If dgvBilling.ReadOnly Then
            MsgBox("The grid is locked.  Click 'Edit Data' at the top of the form to edit the Billing.", MsgBoxStyle.Exclamation, "Can't Delete Bill Items now!")
        ElseIf Not dgvBilling.CurrentRow.IsNewRow Then
            If MsgBoxResult.Yes = MsgBox("Do you really want to Delete this Line?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Selected Bill Item?") Then dgvBilling.Rows.Remove(dgvBilling.CurrentRow)
        End If
    End Sub

    Private Sub dgvBilling_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvBilling.CellEndEdit
        ' An edited line is stamped with the invoice, user and time, and its total follows Qty and Rate.
        On Error GoTo L1
        With dgvBilling.Rows(e.RowIndex)
            .Cells("InvNo").Value = InvNo
            .Cells("ModifiedBy").Value = gUser
            .Cells("ModifiedOn").Value = Now
            If dgvBilling.Columns(e.ColumnIndex).Name = "Qty" Or dgvBilling.Columns(e.ColumnIndex).Name = "Rate" Then
                .Cells("Total").Value = Math.Round(Val(.Cells("Rate").Value & "") * Val(.Cells("Qty").Value & ""), 2)
            End If
        End With
        BindNavSaveItem.Enabled = True
        Exit Sub
L1:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub dgvBilling_CellEndEdit in " & Name)
    End Sub

    Private Sub dgvBilling_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgvBilling.CellBeginEdit
        ' BillingGridUpdate fills a fresh table, so the item list is rebound to it before each edit.
        If dgvBilling.Columns(e.ColumnIndex) Is dgvCombo Then dgvCombo.DataSource = bDataSet.Tables("ThisProjectPrices")
    End Sub

    Private Sub dgvBilling_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgvBilling.EditingControlShowing
        ' The grid reuses its item list, so it is joined to ComboBox_SelectedIndexChanged once.
        If Not TypeOf e.Control Is ComboBox Then Exit Sub
        RemoveHandler CType(e.Control, ComboBox).SelectionChangeCommitted, AddressOf ComboBox_SelectedIndexChanged
        AddHandler CType(e.Control, ComboBox).SelectionChangeCommitted, AddressOf ComboBox_SelectedIndexChanged
    End Sub

    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' The chosen price gives the line its description, unit and rate, and the quantity it bills
        ' for (the batch's cubes or its km).
        Dim Price() As DataRow = bDataSet.Tables("ThisProjectPrices").Select("PrIX = '" & Replace(sender.SelectedValue & "", "'", "''") & "'")
        If Price.Length = 0 Then Exit Sub
        With dgvBilling.CurrentRow
            .Cells("Description").Value = Price(0)("Description")
            .Cells("Unit").Value = Price(0)("Unit")
            .Cells("Rate").Value = Price(0)("Rate")
            .Cells("Qty").Value = IIf(Price(0)("BillFor") & "" = "Sample", Me.CubesBindingSource1.Count, IIf(Price(0)("BillFor") & "" = "Travel", Val(cbokm.Text), 0))
            .Cells("Total").Value = Math.Round(Val(.Cells("Rate").Value & "") * Val(.Cells("Qty").Value & ""), 2)
        End With
    End Sub

    Private Sub dgvBilling_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dgvBilling.Validating
        ' The invoices of the batch's billing lines are gathered for the invoice calculation (InvCal).
        If dgvBilling.Rows.Count <= 1 Then Exit Sub
        If InvNo <> 0 Then BatchID = InvNo
        If InStr(BatchIDs & ",", "," & BatchID & ",") = 0 Then BatchIDs &= "," & BatchID
        InvCal = Mid(BatchIDs, 2)
    End Sub
#End Region

End Class
