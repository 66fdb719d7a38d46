Option Compare Text

Public Class frmCubeReg
    ' This form includes code to save the open/closed status of the form in the registry, which can
    ' be accessed by calling modCommon.SetWindowState(frmW, , 0, myFormNo) in the calling form.
    '
    ' The code here also makes a connection between the edit grid and the mouse-driven toolbar for
    ' selecting the failure patterns, coupling the properties of both to maintain currency of each.
    ' The transliation from mouse menu setting to text values is done here, rather than having to
    ' do it elsewhere when showing/printing the database record. All other code in the program
    ' will continue to work with the text version only and need not be concerned with, or be
    ' converted for, the new method.
    '
    Private Col As String
    Private Co As Integer
    Private myFormNo As Integer = 0

    Private Sub frmCubeReg_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        MDImain.mnuViewResetColumnWidths.Enabled = True
        MDImain.tsbSearch.Visible = True
        MDImain.tsbSearch.Enabled = True
        modCommon.SetWindowState(Me, FormWindowState.Normal, "", myFormNo)

    End Sub

    Private Sub frmCubeReg_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        dgvGrid.RowHeadersWidth = 24
        Try
            CubesTableAdapter.Connection.ConnectionString = ConStr
            If gWhere > "" Then
                CubesBindingSource.Filter = gWhere
                If InStr(Me.Text, ":") <> 0 Then Me.Text = Parse(Me.Text, ":")
                Me.Text = Me.Text & ": " & gHeading
            End If
            ' The filter is set before Fill, so only matching records are shown once the table
            ' loads.
            CubesTableAdapter.Fill(Me.LabbieDataSet2.Cubes)
            GetGridColumns()
        Catch ex As Exception
            Msg = ex.Message & vbLf & "on" & vbLf & ConStr
            Msg = Msg & vbLf & vbLf & "No Data can be Shown!"
            If Not IsNothing(ex.InnerException) Then
                Msg = Msg & vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg = Msg & vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "CubesTableAdapter.Fill failed") 'show the exception error message caused by connecting to the database
        End Try

        ' There are 18 widths, one per grid column in display order. They are applied even if Fill
        ' failed.
        Call SetColumnWidths(Me.Name, dgvGrid, "49,66,50,83,81,52,51,52,48,64,44,45,46,43,44,57,51,51")
    End Sub

    Private Sub frmCubeReg_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Check to see if the dataset has changes and if so, ask to save?
        Dim modifiedRecords As LabbieDataSet2.CubesDataTable = Nothing
        Try
            Msg = "CubesBindingSource.EndEdit()"
            Me.Validate()
            Me.CubesBindingSource.EndEdit()
            modifiedRecords = Me.LabbieDataSet2.Cubes.GetChanges()
            If Not modifiedRecords Is Nothing Then
                CubesBindingNavigatorSaveItem.Enabled = False
                Msg = "Do you want to save " & Plural(modifiedRecords.Count, " modified Record", "") & "?"
                Select Case MsgBox(Msg, MsgBoxStyle.YesNoCancel, "Save Changes Before Closing?")
                    Case MsgBoxResult.Yes
                        ' Msg names each step before it runs, so the error message shows which
                        ' step failed.
                        Msg = "CubesTableAdapter.Update(modifiedRecords)"
                        CubesTableAdapter.Update(modifiedRecords)
                        Msg = "LabbieDataSet2.AcceptChanges()"
                        Me.LabbieDataSet2.AcceptChanges()
                    Case MsgBoxResult.Cancel
                        e.Cancel = True
                End Select
            End If
        Catch ex As Exception
            Msg = ex.Message & vbLf & "on" & vbLf & Msg
            Msg = Msg & vbLf & vbLf & "Data may not have been Saved!"
            If Not IsNothing(ex.InnerException) Then
                Msg = Msg & vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg = Msg & vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "Error in Sub frmCubeReg_FormClosing - Save failed") 'show the exception error message caused by changing the values
            ' Cancelling the close keeps the unsaved edits open after a failed save.
            e.Cancel = True
        Finally
            If Not modifiedRecords Is Nothing Then modifiedRecords.Dispose()
        End Try

        Call SaveColumnWidths(Me.Name, dgvGrid)
    End Sub

    Public Sub GetGridColumns()
        ' Name each grid column after its data field
        For Co = 0 To dgvGrid.Columns.Count - 1
            Col = dgvGrid.Columns.Item(Co).DataPropertyName
            dgvGrid.Columns.Item(Co).Name = Col
        Next
        dgvGrid.RowTemplate.Height = 18

    End Sub
    Private Sub CubesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CubesBindingNavigatorSaveItem.Click
        ' Validate and EndEdit commit the cell still being edited, otherwise its value would not
        ' reach Update.
        Me.Validate()
        Me.CubesBindingSource.EndEdit()
        Try
            Me.CubesTableAdapter.Update(Me.LabbieDataSet2.Cubes)
            CubesBindingNavigatorSaveItem.Enabled = False
        Catch ex As Exception
            Msg = ex.Message & vbLf & vbLf & "Data may not have been Saved!"
            MsgBox(Msg, MsgBoxStyle.Critical, "CubesTableAdapter.Update failed")
        End Try

    End Sub

    Private Sub toolsTFail_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles toolsTFail.ItemClicked
        ' Translate the icon click to the value to be set in the grid
        Col = e.ClickedItem.Name
        ' Buttons 1 to 3 store their own number, and buttons 4 to 12 store 3 - n as a negative
        ' value. For example, button 4 stores -1 and button 12 stores -9. dgvGrid_RowEnter
        ' reverses this, so the two mappings must change together.
        Co = CInt(Val(Replace(Col, "mnuTFail", "")))
        If Co <= 3 Then
            ' Finding the cell by "FailPattn" only works after GetGridColumns has renamed each
            ' column to its data field. A current row must also exist.
            dgvGrid.CurrentRow.Cells("FailPattn").Value = Co
        Else
            dgvGrid.CurrentRow.Cells("FailPattn").Value = 3 - Co
        End If

        Call SetToolChecked(Co)

    End Sub

    Private Sub dgvGrid_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvGrid.RowEnter
        ' Translate the grid data value to the icon menu to be set in the toolset
        On Error Resume Next
        Co = dgvGrid.Rows(e.RowIndex).Cells("FailPattn").Value
        ' Zero means no pattern has been recorded, and the toolbar checks are left as they are.
        If Co = 0 Then
            Exit Sub
        ElseIf Co < 0 Then
            ' This undoes the click mapping. For example, -1 becomes 4 and -9 becomes 12.
            Co = 3 - Co
        End If

        Call SetToolChecked(Co)

    End Sub

    ''' <summary>
    ''' Clears every button and then checks the one matching Co. Values outside 1 to 12 leave all
    ''' buttons unchecked.
    ''' </summary>
    Private Sub SetToolChecked(ByRef Co As Integer)

        mnuTFail1.Checked = False
        mnuTFail2.Checked = False
        mnuTFail3.Checked = False
        mnuTFail4.Checked = False
        mnuTFail5.Checked = False
        mnuTFail6.Checked = False
        mnuTFail7.Checked = False
        mnuTFail8.Checked = False
        mnuTFail9.Checked = False
        mnuTFail10.Checked = False
        mnuTFail11.Checked = False
        mnuTFail12.Checked = False

        Select Case Co
            Case 1
                mnuTFail1.Checked = True
            Case 2
                mnuTFail2.Checked = True
            Case 3
                mnuTFail3.Checked = True
            Case 4
                mnuTFail4.Checked = True
            Case 5
                mnuTFail5.Checked = True
            Case 6
                mnuTFail6.Checked = True
            Case 7
                mnuTFail7.Checked = True
            Case 8
                mnuTFail8.Checked = True
            Case 9
                mnuTFail9.Checked = True
            Case 10
                mnuTFail10.Checked = True
            Case 11
                mnuTFail11.Checked = True
            Case 12
                mnuTFail12.Checked = True
        End Select

    End Sub

    Private Sub cmdResetCols_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdResetCols.Click

        ResetColumnWidths()

    End Sub

    Public Sub ResetColumnWidths()
        ' "RESET" is passed in place of the form name, with a second set of 18 widths.
        Call SetColumnWidths("RESET", dgvGrid, "44,59,45,75,73,47,46,47,43,102,42,44,50,44,45,71,56,44")

    End Sub

    Private Sub frmCubeReg_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Deactivate
        ' Remove the Reset Column Widths Menu option
        MDImain.mnuViewResetColumnWidths.Enabled = False
        MDImain.tsbSearch.Enabled = False
        modCommon.SaveWindowState(Me, "", myFormNo)

    End Sub

    Private Sub frmCubeReg_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        On Error GoTo NotDefined

        ' Second and later instances of the form keep their number on the key. The first instance
        ' uses the bare form name.
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")

ok:
        ErrMsg = ""
        Exit Sub
NotDefined:
        Hed = "Error in Sub frmCubeReg_FormClosed in " & Me.Name
        Msg = ErrorToString()
        ' Error 5 is reported when the InUse setting is not there to delete.
        If Err.Number = 5 Then
            Msg = Msg & vbLf & "Labbie " & Me.Name & myFormNo & " InUse"
        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume ok
        Resume

    End Sub

End Class
