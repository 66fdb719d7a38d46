' Runs the project maintenance form. On load it fills the setup, client, project and price tables
' from ConStr. It turns the setup's project reference format into a start, length and character
' mask for the project part. When adding a project, it uses these to propose the next reference.
' Activate and Deactivate switch the main window's search and column-reset tools and can jump to a
' project named by another form through shared globals. Saving goes through SaveAll, and closing
' with pending edits asks through SaveAsk, whose True result cancels the close. Option Compare
' Text makes the = comparisons and Select Case below case-insensitive, so a lowercase "a" in the
' format counts as "A".
Option Compare Text
Option Explicit On
Imports System.Data.OleDb

Partial Public Class frmProjects
    Inherits System.Windows.Forms.Form

    Private Sub frmProject_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ex As Exception, Ref As String
        Cursor.Current = Cursors.AppStarting
        Try
            ' Stays True for the whole load and is cleared only after the grid is set up, near the
            ' end of the sub.
            fLoading = True
            ' Mono's price list misses a new project row.
            FollowParent(ProjectPricesBindingSource)
            SetupTableAdapter.Connection.ConnectionString = ConStr 'settings screen
            SetupTableAdapter.Fill(LabbieDataSet2.Setup)
            ClientsTableAdapter.Connection.ConnectionString = ConStr
            ClientsTableAdapter.Fill(LabbieDataSet2.Clients)
            ProjectsTableAdapter.Connection.ConnectionString = ConStr
            ' In add-new mode no projects are read, so the binding source is empty and gets a
            ' fresh row below.
            If Not fAddNewProject Then ProjectsTableAdapter.Fill(LabbieDataSet2.Projects)
            ' These DefaultValue settings are seeded into every row added to Projects afterwards,
            ' including the AddNew just below.
            LabbieDataSet2.Projects.StoreMthsColumn.DefaultValue = 2 'few customers store records for more than 2 months
            LabbieDataSet2.Projects._ResultByEmail_Column.DefaultValue = False
            LabbieDataSet2.Projects._ResultByFax_Column.DefaultValue = False
            LabbieDataSet2.Projects._ResultByPost_Column.DefaultValue = True
            LabbieDataSet2.Projects._ResultByPickUp_Column.DefaultValue = False
            LabbieDataSet2.Projects._Active_Column.DefaultValue = True
            ProjectPricesTableAdapter.Connection.ConnectionString = ConStr
            ProjectPricesTableAdapter.Fill(LabbieDataSet2.ProjectPrices)

            'ClientRefNo = Format of Client portion of Project ID
            'ProjectFormat = Project ID = ClientRefNo + Format of project portion
            ProjectFormat = LabbieDataSet2.Setup(0).ProjectRef
            ProjectFormat = Trim(ProjectFormat) 'in case setup screen it is to Trim it
            If ProjectFormat.Contains("CCC") Then
                ' The letter and digit counts from setup give the width of the client part. For
                ' example, 3 letters plus 2 numbers gives 5.
                ClientRefSize = LabbieDataSet2.Setup(0).ClientRefNoOfLetters + LabbieDataSet2.Setup(0).ClientRefNoOfNumbers
                ' Left returns the whole 20-character string when the size is larger, so the
                ' client placeholder is capped at 20 C's. With size 5 it is "CCCCC".
                ClientLength = Microsoft.VisualBasic.Left("CCCCCCCCCCCCCCCCCCCC", ClientRefSize)
                ' Expands the placeholder to the real client width so that character positions
                ' match real references. For example, "CCC-AA000" becomes "CCCCC-AA000".
                ProjectFormat = Replace(ProjectFormat, "CCC", ClientLength)
            End If
            'First section dealt with project formatting
            Try 'to find the location of the Project in the format of the Project Reference
                ProjNoStart = InStr(ProjectFormat, ProjNum)
                ' Scans for the first run of "0", "#" or "A". Mid beyond the end returns an empty
                ' string, so each inner While stops at the end of the format.
                For Counter = 1 To ProjectFormat.Length
                    Select Case Mid(ProjectFormat, Counter, 1)
                        Case "0"
                            ProjTag = "0"
                            ' Example: in "CCCC###" the first "#" is at 5, Counter runs to 8,
                            ' ProjNoEnd becomes 8-5=3, ProjNum is "###" and the mask is
                            ' "[0-9][0-9][0-9]".
                            ProjNoStart = Counter
                            While Mid(ProjectFormat, Counter, 1) = "0"
                                Counter += 1
                            End While
                            ProjNoEnd = Counter
                            ' Stepping back one leaves Counter on the last character of the run,
                            ' so the For loop's increment resumes just after it.
                            Counter -= 1
                            ProjNoEnd -= ProjNoStart
                            ProjNum = Mid(ProjectFormat, ProjNoStart, ProjNoEnd)
                            ProjMask = Replace(ProjNum, "0", "[0-9]")
                        Case "#"
                            ProjTag = "#"
                            ProjNoStart = Counter
                            While Mid(ProjectFormat, Counter, 1) = "#"
                                Counter += 1
                            End While
                            ProjNoEnd = Counter
                            Counter -= 1
                            ProjNoEnd -= ProjNoStart
                            ProjNum = Mid(ProjectFormat, ProjNoStart, ProjNoEnd)
                            ProjMask = Replace(ProjNum, "#", "[0-9]")
                        Case "A"
                            ' A single "A" followed by anything else is treated as a literal and
                            ' skipped. Only an "A" run that leads into more letters or digits
                            ' starts the project part.
                            If Mid(ProjectFormat, Counter + 1, 1) = "A" Or Mid(ProjectFormat, Counter + 1, 1) = "0" Or Mid(ProjectFormat, Counter + 1, 1) = "#" Then
                                ProjNoStart = Counter
                                While Mid(ProjectFormat, Counter, 1) = "A"
                                    Counter += 1
                                End While
                                ProjNoEnd = Counter
                                ' Trace for "CCCCC-AA000": the start is 7, the A run ends at 9 and
                                ' the 0 run ends at 12. The length is 12-7=5, ProjNum is "AA000"
                                ' and the mask is "[A-Z][A-Z][0-9][0-9][0-9]".
                                If Mid(ProjectFormat, Counter, 1) = "0" Then
                                    ProjTag = "A0"
                                    While Mid(ProjectFormat, Counter, 1) = "0"
                                        Counter += 1
                                    End While
                                    ProjNoEnd = Counter
                                    Counter -= 1
                                    ProjNoEnd -= ProjNoStart
                                    ProjNum = Mid(ProjectFormat, ProjNoStart, ProjNoEnd)
                                    ProjMask = Replace(ProjNum, "A", "[A-Z]")
                                    ProjMask = Replace(ProjMask, "0", "[0-9]")
                                ElseIf Mid(ProjectFormat, Counter, 1) = "#" Then
                                    ProjTag = "A#"
                                    While Mid(ProjectFormat, Counter, 1) = "#"
                                        Counter += 1
                                    End While
                                    ProjNoEnd = Counter
                                    Counter -= 1 'end of Project reference
                                    ' Every "#" in the whole format becomes "0", so later calls
                                    ' receive the letters-plus-zeros form of the format.
                                    ProjectFormat = Replace(ProjectFormat, "#", "0")
                                    ProjNoEnd -= ProjNoStart
                                    ProjNum = Mid(ProjectFormat, ProjNoStart, ProjNoEnd)
                                    ProjMask = Replace(ProjNum, "A", "[A-Z]")
                                    ProjMask = Replace(ProjMask, "0", "[0-9]")
                                Else
                                    ProjNoEnd -= ProjNoStart
                                    Counter -= 1 'end of Project reference
                                End If
                            End If
                    End Select
                Next Counter
                ' Taken while the client part is still expanded, so Total is the full reference
                ' length. In the example above it is 11.
                Total = ProjectFormat.Length
                'Last section changes ProjectFormat from ProjectReference back to setup format
                ProjectFormat = Replace(ProjectFormat, ClientLength, "CCC")
            Catch ex
                MsgBox("Error in format string!", MsgBoxStyle.Critical, "Labbie error in Sub frmProject_Load")
            End Try

            ' Gives the form a row to bind to when nothing was loaded.
            If ProjectsBindingSource.Count = 0 Then
                ProjectsBindingSource.AddNew()
            End If
            If fAddNewProject Then
                cboClient.SelectedValue = tmp 'has value of clientIX set previously
                txtProject.Text = gWherOld 'has value of searched project
                ' Fills in a project number only when the box is still empty.
                If txtProjectNo.Text = "" Then NextProjectNo()
                ' The editing controls are enabled only when the project name, client and project
                ' number all have values.
                If txtProject.Text > "" And cboClient.SelectedValue > "" And txtProjectNo.Text > "" Then
                    EnableControls(True)
                Else
                    EnableControls(False)
                End If
                'This calculates the next Project ID automatically
                Ref = RefMaxProject(ProjNoStart, ProjNoEnd, Total, ProjectFormat, cboClient.SelectedValue, ProjMask)
                ' Alphanumeric project parts are incremented as text. Purely numeric ones go
                ' through Val and CInt, so a result with no leading digits gives 0.
                If ProjTag = "A#" Or ProjTag = "A0" Then
                    txtProjectRef.Text = IncrementAlphaNumeric(Ref, ProjectFormat, ProjNum, Date.Now, cboClient.SelectedValue, "")
                Else
                    txtProjectRef.Text = RefFormat(CInt(Val(Ref)), ProjectFormat, Date.Now, cboClient.SelectedValue, "")
                End If
            End If
            If ProjectsBindingSource.Count <> 1 Then fAddNewClient = False
            ' Set after any AddNew above, so it applies to project rows added from here on.
            LabbieDataSet2.Projects.ProjectDateColumn.DefaultValue = Date.Now
        Catch ex
            ' The message joins the exception text, ConStr and any inner exception and its source.
            ' The statements after End Try still run after the error.
            Msg = ex.Message + vbLf + "on" + vbLf + ConStr
            Msg += vbLf & vbLf & "No Data can be Shown!"
            If Not IsNothing(ex.InnerException) Then
                Msg += vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg += vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "ClientsTableAdapter.Fill failed")
        End Try

        CenterToParent()
        Me.Refresh()
        Me.VScroll = True
        ' Runs even when loading failed, so the grid columns exist in either case.
        SetupProjectPricesGrid()
        fLoading = False
        DataIsDirty(False)
        ' Eight widths are given, one for each of the eight columns SetupProjectPricesGrid adds,
        ' counting the two hidden key columns.
        SetColumnWidths(Name, dgvProjectPrice, "194,70,72,73,121,27,100,150")
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub form_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The add-new flow skips search setup and the record jump entirely.
        If fAddNewProject Then Exit Sub
        MDImain.tsbSearch.Enabled = True
        gSearchType = "Projects"
        gReportType = ""
        gSearch = "Search - " + Me.Text
        ' The name of the MDI child that is active right now is used to decide whether a project
        ' lookup was requested.
        tmp = MDImain.ActiveMdiChild.Name.ToString 'name of caller form
        Dim ix As Integer
        ' Only a request from the cube receive, invoice summary or sample register form moves to a
        ' record. gWherOld carries the client index and gAction the project number.
        If gWherOld > "" _
       AndAlso (tmp = "frmCubeReceive" Or tmp = "frmInvoiceSummary" Or tmp = "frmSampleRegister") Then
            fLoading = True
            ix = FindRecord("ClientIX", "ProjectNo", gWherOld, gAction, ProjectsBindingSource, 1)
            ProjectsBindingSource.Position = ix
            ClientIX = gWherOld
            ' Cleared so the jump happens once and not on every later activation.
            gWherOld = ""
            If ix < 0 Then
                Msg = "Could not Find ClientIX='" & ClientIX & "' ProjectNo='" & gAction & "'"
                Msg += vbLf + "Click the Yellow Plus button to Create a New Project."
                MsgBox(Msg, MsgBoxStyle.Information, "Requested Client Project does not Exist")
            End If
            fLoading = False
        End If
        MDImain.mnuViewResetColumnWidths.Enabled = True
        SetWindowState(Me, FormWindowState.Normal, "", 1)
    End Sub

    Private Sub form_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Undoes what Activated switched on, so search and column reset are only available while
        ' this form is active.
        MDImain.tsbSearch.Enabled = False
        gSearchType = ""
        gReportType = ""
        MDImain.mnuViewResetColumnWidths.Enabled = False
        SaveWindowState(Me, "", 1)
    End Sub

    Private Sub form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim ex As Exception
        ' Resetting the add-new flag here means the next open of the form loads existing projects
        ' again.
        fAddNewProject = False
        fLoading = True
        ' Leaves the current project number in both globals for the form that takes over.
        gTransfer = txtProjectNo.Text
        gAction = txtProjectNo.Text
        Try
            ' The save button being enabled is used as the sign of unsaved edits. Pending edits
            ' are committed first so SaveAsk and SaveAll see them.
            If BindNavSaveItem.Enabled Then
                ClientsBindingSource.EndEdit()
                ProjectsBindingSource.EndEdit()
                ProjectPricesBindingSource.EndEdit()
                ' CanCancel is False, so only Yes or No is offered. SaveAsk returns True when a
                ' save attempt leaves work unsaved, and that cancels the close.
                e.Cancel = SaveAsk("Closing the Form", False)
            End If
        Catch ex
            Msg = ex.Message + vbLf + "on " + ex.Source
            MsgBox(Msg, MsgBoxStyle.Critical, "Update failed")
        End Try
        ' Runs only when the close goes ahead.
        If Not e.Cancel Then DataIsDirty(False)
        SetStatus("Closed Projects form")
    End Sub

    Private Sub SetupProjectPricesGrid()
        ' Errors outside the Resume Next block show a message and leave the sub, which leaves the
        ' grid as far as it got.
        On Error GoTo ErrorHandler
        dgvProjectPrice.AutoGenerateColumns = False 'stops your automatic generation of all other columns
        dgvProjectPrice.RowHeadersWidth = 24
        ' The price list comes from its own connection and adapter, separate from the typed table
        ' adapters.
        conn = New System.Data.OleDb.OleDbConnection(ConStr)
        Dim strSQL As String
        'BUILD DATASET
        strSQL = "SELECT * FROM Prices ORDER BY PrIX ASC"
        daProducts = New OleDbDataAdapter(strSQL, conn)
        'Get your dataadapter dataset
        On Error Resume Next ' ignore if it errors "already contains a definition for..."
        bDataSet.Tables("PricesClientPrices").Clear()
        daProducts.Fill(bDataSet, "PricesClientPrices")
        bDataSet.Tables("PricesClientPrices").Columns.Add("ItemDesc")
        On Error GoTo ErrorHandler
        'you can't modify the columns of the bound dataset, so must
        'create a new table in the ds and copy the columns in manually
        'loop through and add a new column to the combobox
        For Each row As DataRow In bDataSet.Tables("PricesClientPrices").Rows
            ' Builds the drop-down text from the item code, the test and the description,
            ' separated by two spaces and then a colon. For example, "P1", "T1" and "Desc" give
            ' "P1  T1: Desc".
            row.Item("ItemDesc") = row.Item("PrIX") & "  " & row.Item("Test") & ": " & row.Item("Description")
        Next

        ' Columns are defined only once per form instance. Later calls only refresh the price list
        ' above.
        If dgvProjectPrice.Columns.Count <> 0 Then
            Exit Sub
        End If
        ' DEFINE COLUMNS -------------------------------
        'populate your combobox
        ProjectPricesBindingSource.Sort = "PrIX"
        dgvProjectPrice.DataSource = ProjectPricesBindingSource 'tell it which is the master data
        'setting the combo
        Dim IXClient As New DataGridViewTextBoxColumn()
        With IXClient
            .Name = "ClientIX"
            .DataPropertyName = "ClientIX"
            .HeaderText = "Client"
            .Visible = False
        End With

        Dim IXProject As New DataGridViewTextBoxColumn()
        With IXProject
            .Name = "ProjectNo"
            .DataPropertyName = "ProjectNo"
            .HeaderText = "Project"
            .Visible = False
        End With

        Dim PrIXComboBoxColumn As New DataGridViewComboBoxColumn()
        ' The cell stores PrIX but shows the ItemDesc text built above.
        With PrIXComboBoxColumn 'even though prices table contains PrIX text rather than number
            .Name = "PrIX"
            .DataSource = bDataSet.Tables("PricesClientPrices")
            .DisplayMember = "ItemDesc"
            .DataPropertyName = "PrIX" 'bind to the actual column in your datagridview
            .ValueMember = "PrIX"
            .HeaderText = "Item" 'what you want else say "Items"
            .SortMode = DataGridViewColumnSortMode.Automatic
            .MaxDropDownItems = 20
        End With

        Dim RateTextBoxColumn As New DataGridViewTextBoxColumn
        With RateTextBoxColumn
            .Name = "Rate"
            .HeaderText = "Rate"
            .DataPropertyName = "Rate"
            .DefaultCellStyle.Format = "C2"
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        End With

        Dim BillForComboBoxColumn As New DataGridViewComboBoxColumn()
        With BillForComboBoxColumn
            .Name = "BillFor"
            .HeaderText = "Bill For"
            .DataPropertyName = "BillFor"
            .ToolTipText = "Make this Price the Default to Invoice for this Test in the drop-down list"
            .MaxDropDownItems = 20
            'if this tool tip doesn't show in the grid it is probably inheriting it form the parent form
            'in my tablayout under the Data item in the properties make sure that the 'Form Tool Tip Controller' is clear
            SQL = "SELECT DISTINCT Test,JobType FROM Prices ORDER BY JobType,Test"
            tmp = ListValues(SQL)
            ' Makes the list start with a comma. Items are then taken until tmp is empty, so Parse
            ' has to shorten tmp each time or the loop would not end.
            If Mid(tmp, 1, 1) <> "," Then tmp = "," & tmp
            While tmp > ""
                .Items.Add(Parse(tmp, ","))
            End While
        End With

        Dim ModifiedByTextBoxColumn As New DataGridViewTextBoxColumn
        With ModifiedByTextBoxColumn
            .Name = "ModifiedBy"
            .HeaderText = "Modified By"
            .DataPropertyName = "ModifiedBy"
            .ReadOnly = True
        End With

        Dim ModifiedOnTextBoxColumn As New DataGridViewTextBoxColumn
        With ModifiedOnTextBoxColumn
            .Name = "ModifiedOn"
            .HeaderText = "Modified On"
            .DataPropertyName = "ModifiedOn"
            .ReadOnly = True
        End With

        Dim DeleteButtonColumn As New DataGridViewButtonColumn
        With DeleteButtonColumn
            .Name = "Delete"
            .Width = 50
            .DataPropertyName = "Del"
            .HeaderText = "Del"
            .Text = "X"
            .ToolTipText = "Delete this Row"
            ' Every row shows "X" on its button, whatever value is in the bound Del column.
            .UseColumnTextForButtonValue = True
            .FillWeight = 100
        End With

        ' The visible columns come first, in display order, and the two hidden key columns come
        ' last.
        dgvProjectPrice.Columns.Add(PrIXComboBoxColumn)
        dgvProjectPrice.Columns.Add(RateTextBoxColumn)
        dgvProjectPrice.Columns.Add(BillForComboBoxColumn)
        dgvProjectPrice.Columns.Add(ModifiedByTextBoxColumn)
        dgvProjectPrice.Columns.Add(ModifiedOnTextBoxColumn)
        dgvProjectPrice.Columns.Add(DeleteButtonColumn)
        dgvProjectPrice.Columns.Add(IXClient)
        dgvProjectPrice.Columns.Add(IXProject)
        dgvProjectPrice.DataSource = ProjectPricesBindingSource
        dgvProjectPrice.RowTemplate.Height = 18
ErrorExit:
        Exit Sub
ErrorHandler:
        MsgBox(ErrorToString, MsgBoxStyle.Exclamation, "Error in Sub SetupProjectPricesGrid in " & Name)
        Resume ErrorExit
        Resume
    End Sub
    Private Sub BindNavSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        On Error GoTo ErrorHandler
        ' Saving goes ahead only when ValidateProjectTxt returns False and both the project and
        ' the client index boxes have text. Otherwise the click does nothing.
        If Not ValidateProjectTxt() Then
            If txtProject.Text = "" Or txtClientIX.Text = "" Then
                Exit Sub
            Else
                Validate()
                ProjectsBindingSource.EndEdit()
                ProjectPricesBindingSource.EndEdit()
                If LabbieDataSet2.HasChanges Then SaveAll()
                ' The dirty state follows whatever SaveAll left behind, so a failed save keeps the
                ' save button live.
                DataIsDirty(LabbieDataSet2.HasChanges)
            End If
        End If
ErrorExit:
        Exit Sub
ErrorHandler:
        Msg = ErrorToString() & vbLf & "Ignore and continue?"
        ' Cancel leaves the sub. OK carries on with the statement after the one that failed.
        If MsgBoxResult.Cancel = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Error in Sub BindingNavigatorDeleteItem_Click in " & Name) Then
            Resume ErrorExit 'user can choose cancel in case err.number > 1
        Else
            Resume Next 'if no error branch err.number=0 for to Resume next
        End If
        Resume
    End Sub
    ''' <summary>
    ''' Returns True to tell the caller to stop its action. It falls through to the Boolean default
    ''' of False when nothing is pending, when the user answers No, or when Yes saves everything.
    ''' </summary>
    Public Function SaveAsk(ByVal [Event] As String, ByVal CanCancel As Boolean) As Boolean
        If BindNavSaveItem.Enabled Then
            Msg = "Save Modified Data before " + [Event] + "?"
            Msg += vbLf & "If you do not save, your changes will be lost!"
            Dim Default2 As MsgBoxStyle
            If CanCancel Then
                Msg += vbLf & "(Cancel to stop " & [Event] & ")"
                Default2 = MsgBoxStyle.YesNoCancel
            Else 'client is being transferred
                Default2 = MsgBoxStyle.YesNo
                ' Without a cancel option, focus moves to the client box on frmCubeReceive and its
                ' project list is disabled.
                frmCubeReceive.cboClient.Focus()
                frmCubeReceive.cboProject.Enabled = False
            End If
            Select Case MsgBox(Msg, Default2 + vbDefaultButton1 + vbQuestion, "Save Data Now?")
                Case MsgBoxResult.Yes
                    ' When ValidateProjectTxt returns True, the project name is cleared and
                    ' focused, and the caller is stopped instead of saving.
                    If Not ValidateProjectTxt() Then
                        SaveAll()
                        ' SaveAll can be told to ignore or abort after an error, so remaining
                        ' changes are checked before letting the caller go on.
                        If LabbieDataSet2.HasChanges Then Return True 'cancel the closure, changes are still unsaved
                    Else
                        txtProject.Focus()
                        txtProject.Text = ""
                        Return True 'cancel the closure of this form
                    End If
                Case MsgBoxResult.Cancel
                    Return True 'cancel the closure of this and maybe also the MyClient form
            End Select
        End If
    End Function
    ''' <summary>
    ''' Writes only the Projects table; price grid changes are written by SaveAll. The form stays
    ''' marked modified while anything is left unsaved, a failed update included.
    ''' </summary>
    Private Sub SaveProject()
        Dim ex As Exception
        'Update does not work if Projects Key fields are edited
        'They have to be deleted and inserted!
        Try
            ' Validate commits the value in the focused control, and EndEdit then finishes the
            ' current row so Update sees it.
            Validate()
            ProjectsBindingSource.EndEdit()
            ProjectsTableAdapter.Update(LabbieDataSet2.Projects)
        Catch ex
            Msg = ex.Message + vbLf + "on " + ex.Source
            MsgBox(Msg, MsgBoxStyle.Critical, "Update failed")
        End Try
        ' Any row left unsaved keeps the form marked modified.
        DataIsDirty(LabbieDataSet2.HasChanges)
    End Sub

    Private Sub SaveAll()
        'There is a special order to saving deletes, adds, modifies
        'Even when foreign keys have cascading updates turned on, this sometimes
        'causes an exception. So delete bottom of hierarchy first and work upwards
        '-------------------------------------------
        On Error GoTo ErrorHandler
        ' Each step first records its own name in ErrMsg so the error message can say which step
        ' failed.
        ErrMsg = "Validating before saving Projects" : Validate()
        ErrMsg = "WriteBoundValues before saving Projects" : WriteBoundValues(ProjectsBindingSource)
        ErrMsg = "ProjectsBindingSource.EndEdit before saving Projects" : ProjectsBindingSource.EndEdit()
        ErrMsg = "ProjectPricesBindingSource.EndEdit before saving Projects" : ProjectPricesBindingSource.EndEdit()
        ' GetChanges returns Nothing when no row is in that state, which is why each Update below
        ' checks for Nothing first.
        ErrMsg = "Create delProjects before saving Projects" : Dim delProjects As LabbieDataSet2.ProjectsDataTable = LabbieDataSet2.Projects.GetChanges(DataRowState.Deleted)
        ErrMsg = "Create newProjects before saving Projects" : Dim newProjects As LabbieDataSet2.ProjectsDataTable = LabbieDataSet2.Projects.GetChanges(DataRowState.Added)
        ErrMsg = "Create modProjects before saving Projects" : Dim modProjects As LabbieDataSet2.ProjectsDataTable = LabbieDataSet2.Projects.GetChanges(DataRowState.Modified)
        ' Deleted price rows go first, because they belong to projects that may be deleted next.
        ErrMsg = "ProjectPricesTableAdapter.Update(deleted ProjectPrices)" : Me.ProjectPricesTableAdapter.Update(Me.LabbieDataSet2.ProjectPrices.Select("", "", DataViewRowState.Deleted))
        ' Project deletes, then adds, then edits are sent from separate copies of the changed
        ' rows. The rows in LabbieDataSet2.Projects keep their change state after these copies are
        ' written.
        ErrMsg = "ProjectsTableAdapter.Update(delProjects)" : If Not delProjects Is Nothing Then ProjectsTableAdapter.Update(delProjects)
        ErrMsg = "ProjectsTableAdapter.Update(newProjects)" : If Not newProjects Is Nothing Then ProjectsTableAdapter.Update(newProjects)
        ErrMsg = "ProjectsTableAdapter.Update(modProjects)" : If Not modProjects Is Nothing Then ProjectsTableAdapter.Update(modProjects)
        ' The deleted price rows were already sent above, so this pass writes the added and
        ' modified price rows.
        ErrMsg = "ProjectPricesTableAdapter.Update(Me.LabbieDataSet2.ProjectPrices)" : Me.ProjectPricesTableAdapter.Update(Me.LabbieDataSet2.ProjectPrices)
        ErrMsg = "LabbieDataSet2.AcceptChanges" : Me.LabbieDataSet2.AcceptChanges() 'Accept changes otherwise .HasChanges=True next time they save any changes
        MsgBox("Update Successful!", MsgBoxStyle.Information, "Projects saved")
ErrorExit:
        ' Disposal errors are ignored here so the handler is not re-entered on the way out.
        On Error Resume Next
        If Not delProjects Is Nothing Then delProjects.Dispose()
        If Not newProjects Is Nothing Then newProjects.Dispose()
        If Not modProjects Is Nothing Then modProjects.Dispose()
        Exit Sub
ErrorHandler:
        Msg = "Data cannot be Saved!" & vbLf
        Msg &= vbLf & ErrorToString() & vbLf & "on " & ErrMsg
        ' A related-records error gets extra guidance about the cascade settings between Projects
        ' and the dependent table.
        If InStr(ErrorToString(), "includes related records") <> 0 Then
            Msg += vbLf
            Msg += vbLf & "Programmer must fix Labbie Database by setting Cascade Update ON between Projects and the above table."
            Msg += vbLf & "Please report this PROGRAM ERROR to support@vendor.example!"
            Msg += vbLf & "(Press Ctrl+Insert to put this message on the Clipboard)"
        End If
        ' Abort leaves through ErrorExit and disposes the copies. Retry runs the failing statement
        ' again, and Ignore skips it, so later steps still run and the success message can still
        ' appear.
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Critical, "Error in Sub SaveAll in " & Name)
            Case MsgBoxResult.Abort : Resume ErrorExit
            Case MsgBoxResult.Retry : Resume
            Case MsgBoxResult.Ignore : Resume Next
        End Select
    End Sub

End Class
