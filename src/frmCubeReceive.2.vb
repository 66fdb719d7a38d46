' Runs the cube-receiving form. On load it points each table adapter at ConStr, fills the lookup
' tables, sets column defaults and seeds new batch IDs. It then either opens a new batch or loads
' and filters existing ones, depending on gReportType. Reference formats from the first Setup row
' are parsed into shared positions and masks. Activation hands the main window's search button
' back to this form, and closing asks to save while the save button is enabled. Option Compare
' Text makes the string comparisons below (Select Case, =) case-insensitive, so "a" matches "A".
Option Compare Text
Imports Microsoft.VisualBasic.Compatibility

Partial Class frmCubeReceive
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs whenever the form becomes active, so the shared search globals and Client1/Project1
    ''' point back at this form after another window has used them.
    ''' </summary>
    Private Sub frmCubeReceive_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        'sets the current form for the Search Button and its ToolTips.
        MDImain.tsbSearch.Visible = True
        MDImain.tsbSearch.Enabled = True
        gSearchType = "CubeBatches"
        gSearch = "Search" & Me.Text

        ' ClosingForm sets fLoading to True and move1 to "move"; activation clears both again.
        fLoading = False
        Client1 = Me.cboClient.Text
        Project1 = Me.cboProject.Text
        move1 = ""
        MDImain.mnuViewResetColumnWidths.Enabled = True
        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        ' The title is rebuilt from Parse(title, ":") plus ": ", the form number, "-" and the
        ' batch ID.
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & "-" & txtBatchID.Text
    End Sub

    Private Sub frmCbReceive_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim frm As frmReferences

        Cursor.Current = Cursors.AppStarting
        ' ErrMsg is updated before each step so that the Catch message names the step that failed.
        ErrMsg = "Starting Sub frmCbReceive_Load"
        Me.cboClient.Focus()
        Try
            ' Two-digit year followed by "/", formatted from today's date.
            CubeYr = VB6.Format(Today, "yy/")
            ErrMsg = "Connecting ClientsTableAdapter with " & ConStr
            Me.ClientsTableAdapter.Connection.ConnectionString = ConStr
            ErrMsg = "ClientsTableAdapter.Fill(Me.LabbieDataSet2.Clients)"
            Me.ClientsTableAdapter.Fill(Me.LabbieDataSet2.Clients)
            ErrMsg = "Connecting CubesTableAdapter with " & ConStr
            Me.CubesTableAdapter.Connection.ConnectionString = ConStr
            ErrMsg = "CubesTableAdapter.Fill(Me.LabbieDataSet2.Cubes)"
            Me.CubesTableAdapter.Fill(Me.LabbieDataSet2.Cubes)
            ErrMsg = "Connecting ProjectsTableAdapter with " & ConStr
            Me.ProjectsTableAdapter.Connection.ConnectionString = ConStr
            ErrMsg = "ProjectsTableAdapter.Fill(Me.LabbieDataSet2.Projects)"
            Me.ProjectsTableAdapter.Fill(Me.LabbieDataSet2.Projects)
            ErrMsg = "Connecting SetupTableAdapter with " & ConStr
            Me.SetupTableAdapter.Connection.ConnectionString = ConStr
            ErrMsg = "SetupTableAdapter.Fill(Me.LabbieDataSet2.Setup)"
            Me.SetupTableAdapter.Fill(Me.LabbieDataSet2.Setup)
            ErrMsg = "Connecting InvoiceItemsTableAdapter with " & ConStr
            Me.InvoiceItemsTableAdapter.Connection.ConnectionString = ConStr
            ErrMsg = "InvoiceItemsTableAdapter.Fill(Me.LabbieDataSet2.InvoiceItems)"
            Me.InvoiceItemsTableAdapter.Fill(Me.LabbieDataSet2.InvoiceItems)
            ErrMsg = "Connecting CubeBatchesTableAdapter with " & ConStr
            ' The CubeBatches adapter only gets its connection here; unlike the tables above, it
            ' is not filled.
            Me.CubeBatchesTableAdapter.Connection.ConnectionString = ConStr

            ErrMsg = "BillingGridSetup: Add Columns to dgvBilling DataGridView"
            BillingGridSetup()

            ErrMsg = "Setting Default Values"
            ' Column defaults apply to rows added afterwards, including the AddNew in the
            ' "EnterCube" branch.
            LabbieDataSet2.CubeBatches.DateGotCubesColumn.DefaultValue = Today
            LabbieDataSet2.CubeBatches.DateCastColumn.DefaultValue = Today
            LabbieDataSet2.CubeBatches.DateOnSitePlanColumn.DefaultValue = Today
            LabbieDataSet2.CubeBatches.DateOnSiteRealColumn.DefaultValue = Today
            LabbieDataSet2.CubeBatches.DateCubesWetColumn.DefaultValue = Now
            LabbieDataSet2.CubeBatches._Printed_Column.DefaultValue = True
            LabbieDataSet2.CubeBatches.BatchDateColumn.DefaultValue = DateTime.Now
            LabbieDataSet2.Cubes.CubeDateColumn.DefaultValue = Now
            ' New batches get IDs counting up by 1 from the seed NextKeyID returns, so local IDs
            ' continue from the stored keys.
            LabbieDataSet2.CubeBatches.BatchIDColumn.AutoIncrement = True
            LabbieDataSet2.CubeBatches.BatchIDColumn.AutoIncrementStep = 1
            I = NextKeyID("CubeBatches", "BatchID", "")
            LabbieDataSet2.CubeBatches.BatchIDColumn.AutoIncrementSeed = I

            ' Mono: the bindings format the new batch's Nulls before it is shown (else the list's later
            ' events stop), and the cubes follow the batch.
            FormatBindings(Me)
            FollowParent(Me.CubesBindingSource1)
            Select Case gReportType
                Case "EnterCube"
                    Me.CubeBatchesBindingSource.AddNew()
                Case "ViewCube", "ViewCubeCubeDiary"
                    Me.LoadData()
                    ' gWhere is the caller's condition; it filters the loaded batches in the view
                    ' modes.
                    Me.CubeBatchesBindingSource.Filter = gWhere
                    Me.BillingGridUpdate()
                    ' No selected client after filtering is taken to mean no batch matched gWhere.
                    If IsNothing(Me.cboClient.SelectedValue) Then MsgBox("No data for the condition: " & gWhere & vbLf & "Please check your selection!", MsgBoxStyle.Critical, "No Cube Batches found!")
                Case Else
                    ' An unknown report type only warns; loading goes on with neither a new nor a
                    ' loaded batch.
                    Msg = "Unknown Search Type 2 ='" & gReportType & "'"
                    Msg = Msg & vbLf & "(Press Ctrl+Insert to copy this message to the Clipboard)"
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "Program Error in Sub frmCbReceive_Load in " & Me.Name)
            End Select
            ' Mono's grid bound its columns before the cubes list knew its fields: bind it again.
            dgvCubes.DataSource = Nothing
            dgvCubes.DataSource = Me.CubesBindingSource1
            FillSupplierList()

            ErrMsg = "Getting Ref Formats"
            ' Needs at least one Setup row; without one this throws and the Catch reports that no
            ' data can be shown.
            ProjectFormat = Trim(Me.LabbieDataSet2.Setup.Item(0).ProjectRef)
            BatchFormat = Trim(Me.LabbieDataSet2.Setup.Item(0).BatchRef)
            CubeFormat = Trim(Me.LabbieDataSet2.Setup.Item(0).CubeRef)
            BatResetEvery = Me.LabbieDataSet2.Setup.Item(0).BatResetEvery
            CubeResetEvery = Me.LabbieDataSet2.Setup.Item(0).CubeResetEvery
            frm = New frmReferences
            ' The formats must be read above before these parsers use them.
            ParseProjectFormat()
            ParseBatchFormat()
            ParseCubeFormat()
        Catch ex As Exception
            Msg = ex.Message & vbLf & ErrMsg
            Msg = Msg & vbLf & vbLf & "No Data can be Shown!"
            If Not IsNothing(ex.InnerException) Then
                Msg = Msg & vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg = Msg & vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "Error in Sub frmCbReceive_Load in " & Me.Name)
        End Try
        ' Runs after the Try whether or not loading failed.
        Me.BindNavSaveItem.Enabled = True
        ' Enter Cube Data lies over the tabs until it is clicked.
        Me.cmdEnterCubes.BringToFront()
        Me.dgvBilling.AutoGenerateColumns = False
        SetGridColNames()
        ' Each comma-separated number is the width of one grid column, in order.
        SetColumnWidths(Me.Name, Me.dgvCubes, "77,65,41,43,79,77,80,121,32")
        SetColumnWidths(Me.Name, Me.dgvBilling, "164,216,41,33,51,58,32")

        ' While the database is locked, no new batches or cube rows can be added.
        Me.BindNavNewItem.Enabled = Not gDBLocked
        Me.dgvCubes.AllowUserToAddRows = Not gDBLocked

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub ClosingForm(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        fLoading = True
        move1 = "move"
        If Me.BindNavSaveItem.Enabled Then
            ' The close is cancelled if SaveAsk returns True; otherwise it is allowed.
            e.Cancel = SaveAsk("Closing the Form")
        End If
        ' Disposed only when the close goes ahead.
        If Not e.Cancel Then Me.Dispose()
        Exit Sub
ErrHandler:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub ClosingForm on " & Me.Name)
        Resume Next
    End Sub

    ''' <summary>
    ''' Names each grid column after its bound field, so other code can look columns up by field
    ''' name.
    ''' </summary>
    Private Sub SetGridColNames()
        With Me
            ' The loop counter Co is a member of the form, reached through With Me.
            For .Co = 0 To .dgvCubes.Columns.Count - 1
                tmp = .dgvCubes.Columns(.Co).DataPropertyName
                .dgvCubes.Columns(.Co).Name = tmp
            Next
            .dgvCubes.RowTemplate.Height = 18
            For .Co = 0 To .dgvBilling.Columns.Count - 1
                tmp = .dgvBilling.Columns(.Co).DataPropertyName
                .dgvBilling.Columns(.Co).Name = tmp
            Next
            .dgvBilling.RowTemplate.Height = 18
        End With
        tmp = ""
    End Sub

    ''' <summary>
    ''' Finds the numeric part of the project reference format and sets ProjTag, ProjNoStart,
    ''' ProjNoEnd (its length), ProjNum and ProjMask. Positions are 1-based and relative to the
    ''' format with "CCC" expanded.
    ''' </summary>
    Private Sub ParseProjectFormat()
        If ProjectFormat.Contains("CCC") Then
            ' The client code takes letters plus numbers characters. For example, 3 letters and 2
            ' numbers turn "CCC" into "CCCCC" (capped at 20 by Left).
            ClientRefSize = (Me.LabbieDataSet2.Setup.Item(0).ClientRefNoOfLetters + Me.LabbieDataSet2.Setup.Item(0).ClientRefNoOfNumbers)
            ClientLength = Strings.Left("CCCCCCCCCCCCCCCCCCCC", ClientRefSize)
            ProjectFormat = Replace(ProjectFormat, "CCC", ClientLength)
        End If
        Try
            ' The For limit is fixed at the start. Counter2 is moved inside the loop to skip runs
            ' it has consumed, and each numeric run found overwrites the results of any earlier
            ' one.
            For Counter2 = 1 To ProjectFormat.Length
                Select Case Mid(ProjectFormat, Counter2, 1)
                    Case "'"
                        I = ProjectFormat.IndexOf("'", Counter2)
                        If I > 0 Then Counter2 = I + 1
                    Case "0"
                        ProjTag = "0"
                        ProjNoStart = Counter2
                        ' Mid past the end returns "", which ends the run. For "PR-0000", the
                        ' start is 4 and the loop stops at 8, giving a length of 4, ProjNum "0000"
                        ' and ProjMask "[0-9][0-9][0-9][0-9]".
                        Do While Mid(ProjectFormat, Counter2, 1) = "0"
                            Counter2 = Counter2 + 1
                        Loop
                        ProjNoEnd = Counter2
                        ' Counter2 steps back to the last zero so that Next moves to the first
                        ' character after the run.
                        Counter2 = Counter2 - 1
                        ProjNoEnd = ProjNoEnd - ProjNoStart
                        ProjNum = Mid(ProjectFormat, ProjNoStart, ProjNoEnd)
                        ProjMask = Replace(ProjNum, "0", "[0-9]")
                    Case "#"
                        ProjTag = "#"
                        ProjNoStart = Counter2
                        Do While Mid(ProjectFormat, Counter2, 1) = "#"
                            Counter2 = Counter2 + 1
                        Loop
                        ProjNoEnd = Counter2
                        Counter2 = Counter2 - 1
                        ProjNoEnd = ProjNoEnd - ProjNoStart
                        ProjNum = Mid(ProjectFormat, ProjNoStart, ProjNoEnd)
                        ProjMask = Replace(ProjNum, "#", "[0-9]")
                    Case "A"
                        ' An "A" counts only when followed by another "A", a "0" or a "#". A lone
                        ' letter elsewhere in the format is ignored.
                        If Mid(ProjectFormat, Counter2 + 1, 1) = "A" _
                                Or Mid(ProjectFormat, Counter2 + 1, 1) = "0" _
                                Or Mid(ProjectFormat, Counter2 + 1, 1) = "#" Then
                            ProjNoStart = Counter2
                            Do While Mid(ProjectFormat, Counter2, 1) = "A"
                                Counter2 = Counter2 + 1
                            Loop
                            ProjNoEnd = Counter2
                            If Mid(ProjectFormat, Counter2, 1) = "0" Then
                                ProjTag = "A0"
                                Do While Mid(ProjectFormat, Counter2, 1) = "0"
                                    Counter2 = Counter2 + 1
                                Loop
                                ProjNoEnd = Counter2
                                Counter2 = Counter2 - 1
                                ' For "AA000", the start is 1 and the end is 6, giving a length of
                                ' 5 and the mask "[A-Z][A-Z][0-9][0-9][0-9]".
                                ProjNoEnd = ProjNoEnd - ProjNoStart
                                ProjNum = Mid(ProjectFormat, ProjNoStart, ProjNoEnd)
                                ProjMask = Replace(ProjNum, "A", "[A-Z]")
                                ProjMask = Replace(ProjMask, "0", "[0-9]")
                            ElseIf Mid(ProjectFormat, Counter2, 1) = "#" Then
                                ProjTag = "A#"
                                Do While Mid(ProjectFormat, Counter2, 1) = "#"
                                    Counter2 = Counter2 + 1
                                Loop
                                ProjNoEnd = Counter2
                                Counter2 = Counter2 - 1
                                ' Every "#" in the whole format becomes "0", not just this run.
                                ' The length is unchanged, so the positions stay valid.
                                ProjectFormat = Replace(ProjectFormat, "#", "0")
                                ProjNoEnd = ProjNoEnd - ProjNoStart
                                ProjNum = Mid(ProjectFormat, ProjNoStart, ProjNoEnd)
                                ProjMask = Replace(ProjNum, "A", "[A-Z]")
                                ProjMask = Replace(ProjMask, "0", "[0-9]")
                            Else
                                ' Letters not followed by digits only set ProjNoEnd to their
                                ' count. ProjNum and ProjMask keep their earlier values.
                                ProjNoEnd = ProjNoEnd - ProjNoStart
                                Counter2 = Counter2 - 1
                            End If
                        End If
                End Select
            Next Counter2
            ' Total2 is the length with the client code expanded.
            Total2 = ProjectFormat.Length
            ' Puts "CCC" back in place of the expanded client code, but the positions found above
            ' stay relative to the expanded length.
            ProjectFormat = Replace(ProjectFormat, ClientLength, "CCC")
        Catch ex As Exception
            ' Any error leaves whatever values were set before it and shows only this generic
            ' message.
            MsgBox("Error in format string in Sub ParseProjectFormat")
        End Try
    End Sub
End Class
