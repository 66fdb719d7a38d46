' Builds and checks the "Our Reference" and cube reference formats for this form, handles adding
' and viewing cube batches, and deletes cubes from the grid. ParseBatchFormat and ParseCubeFormat
' scan a format string and store their results in shared fields: the start position and length of
' the incrementing counter, the counter text (BatNum, CubeNum) and a LIKE-style mask.
' BatchReference reads the batch fields to fill txtOurRef, so ParseBatchFormat has to run first.
' The binding-source events use fAdding and fClientProject to switch the form between adding and
' locked viewing. Option Compare Text makes string comparisons, Select Case and InStr ignore case,
' so "a" matches Case "A".
Option Compare Text
#Region "Imports"
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Imports ADODB
Imports FAXCOMEXLib
Imports System.Data.OleDb
Imports System.ComponentModel
#End Region

' ************************************************************************************************
'
' Name:		frmCubeReceive (partial)
'
' ************************************************************************************************
Partial Public Class frmCubeReceive
    Inherits System.Windows.Forms.Form

    Private t As String

#Region "CubeReference Handling"
    '                        * =Literal, must match
    '                        _ =Must be an underscore
    '                        ' =Start of literal text, until next '
    '                        0 =Number with leading zeros after this
    '                        # =Number with spaces after this
    '                        A =Alpha, MUST be follow by 0 or # to show in which case the sequence runs AAA(00000) thru to ZZZ(99999)

    Public Sub ParseBatchFormat()

        ' If anything in the scan throws, the user sees one message and the shared fields keep
        ' whatever values were set before the failure.
        Try
            OurRefHasProjNo = False

            ' PPP and CCC are widened to runs as long as the real project and client references,
            ' so that character positions in the scan match positions in a generated reference.
            If BatchFormat.Contains("PPP") Then
                OurRefHasProjNo = True
                'If Format contains Client specific format CCCCaaaa
                If ProjectFormat.Contains("CCC") Then
                    'Change CCC to Client format CCCCaaaa, the ordinary ProjectFormat section
                    ClientRefSize = LabbieDataSet2.Setup(0).ClientRefNoOfLetters + LabbieDataSet2.Setup(0).ClientRefNoOfNumbers
                    ' Left caps the run at the 20 letters in the literal, so a ClientRefSize above
                    ' 20 still gives 20 Cs. With 4 letters and 4 numbers this gives CCCCCCCC.
                    ClientLength = Microsoft.VisualBasic.Left("CCCCCCCCCCCCCCCCCCCC", ClientRefSize)
                    ProjectFormat = Replace(ProjectFormat, "CCC", ClientLength, 1, -1, CompareMethod.Text)
                End If
                ' The project length is measured while CCC is expanded. For example, CCC-000
                ' becomes CCCCCCCC-000, which gives 12. The next line puts CCC back so
                ' ProjectFormat keeps its placeholder.
                ProjectRefSize = ProjectFormat.Length
                ProjectFormat = Replace(ProjectFormat, ClientLength, "CCC", 1, -1, CompareMethod.Text)
                ProjectLength = Microsoft.VisualBasic.Left("PPPPPPPPPPPPPPPPPPPPPPP", ProjectRefSize)
                ' PPP becomes a run of ProjectRefSize Ps, capped at 23. With the example above,
                ' PPP/0000 becomes twelve Ps, then /0000.
                BatchFormat = Replace(BatchFormat, "PPP", ProjectLength, 1, -1, CompareMethod.Text)
            End If
            'Old Batches don't have the Project format
            If BatchFormat.Contains("CCC") Then
                OurRefHasProjNo = True
                'Change CCC to Client format CCCCAAAA, the ordinary ProjectFormat section
                ClientRefSize = LabbieDataSet2.Setup(0).ClientRefNoOfLetters + LabbieDataSet2.Setup(0).ClientRefNoOfNumbers
                ClientLength = Microsoft.VisualBasic.Left("CCCCCCCCCCCCCCCCCCCC", ClientRefSize)
                BatchFormat = Replace(BatchFormat, "CCC", ClientLength, 1, -1, CompareMethod.Text)
            End If

            ' Counter is moved inside the loop to skip whole runs. The upper bound is read once,
            ' which holds because replacements inside the loop keep the length the same.
            ' Characters other than a quote, 0, # and A fall through the Select unchanged.
            For Counter = 1 To BatchFormat.Length
                Select Case Mid(BatchFormat, Counter, 1)
                    Case "'"
                        I = BatchFormat.IndexOf("'", Counter)
                        If I >= 0 Then
                            Counter = I + 1
                        End If
                    Case "0"
                        'Numeric Increments
                        ProjTag = "0"
                        ' Trace for twelve Ps, a slash, then 0000: the run starts at 14. The While
                        ' stops at 18, where Mid returns an empty string, so the length is 4.
                        ' BatNum becomes 0000 and BatMask becomes [0-9][0-9][0-9][0-9]. A later
                        ' run overwrites these fields, so the last run scanned wins.
                        BatNoStart = Counter
                        While Mid(BatchFormat, Counter, 1) = "0"
                            Counter += 1
                        End While
                        BatNoEnd = Counter
                        Counter -= 1
                        BatNoEnd -= BatNoStart
                        'Examples -
                        BatNum = Mid(BatchFormat, BatNoStart, BatNoEnd)
                        'Projects (ProjMask)   = [0-9][0-9][0-9]
                        BatMask = Replace(BatNum, "0", "[0-9]", 1, -1, CompareMethod.Text)
                    ' Handled like the 0 run, but ProjTag records that the number is padded with
                    ' spaces instead of zeros.
                    Case "#"
                        'Numeric Increments
                        ProjTag = "#"
                        BatNoStart = Counter
                        While Mid(BatchFormat, Counter, 1) = "#"
                            Counter += 1
                        End While
                        BatNoEnd = Counter
                        Counter -= 1
                        BatNoEnd -= BatNoStart
                        'Examples -
                        BatNum = Mid(BatchFormat, BatNoStart, BatNoEnd)
                        'Projects (ProjMask)   = [0-9][0-9][0-9]
                        BatMask = Replace(BatNum, "#", "[0-9]", 1, -1, CompareMethod.Text)
                    ' An A run counts only when an A, 0 or # follows it. The start, length and
                    ' mask then cover the letters and digits together, for example AA000 with mask
                    ' [A-Z][A-Z][0-9][0-9][0-9].
                    Case "A"
                        '2-Tag Increments - we have to combine with next Tag
                        If Mid(BatchFormat, Counter + 1, 1) = "A" Or Mid(BatchFormat, Counter + 1, 1) = "0" Or Mid(BatchFormat, Counter + 1, 1) = "#" Then
                            'get the next Char
                            BatNoStart = Counter
                            While Mid(BatchFormat, Counter, 1) = "A" : Counter += 1 : End While
                            BatNoEnd = Counter
                            If Mid(BatchFormat, Counter, 1) = "0" Then
                                'Numeric Increments
                                ProjTag = "A0"
                                While Mid(BatchFormat, Counter, 1) = "0" : Counter += 1 : End While
                                BatNoEnd = Counter
                                Counter -= 1
                                BatNoEnd -= BatNoStart
                                'Examples -
                                BatNum = Mid(BatchFormat, BatNoStart, BatNoEnd)
                                'Projects (ProjMask) = [A-Z][0-9][0-9][0-9][0-9][0-9]
                                BatMask = Replace(BatNum, "A", "[A-Z]", 1, -1, CompareMethod.Text)
                                BatMask = Replace(BatMask, "0", "[0-9]", 1, -1, CompareMethod.Text)
                            ElseIf Mid(BatchFormat, Counter, 1) = "#" Then
                                'Numeric Increments
                                ProjTag = "A#"
                                While Mid(BatchFormat, Counter, 1) = "#" : Counter += 1 : End While
                                BatNoEnd = Counter
                                Counter -= 1
                                ' Every # in the whole BatchFormat becomes 0, not only this run.
                                ' That is why BatNum is taken after the change and only 0 is
                                ' turned into [0-9].
                                BatchFormat = Replace(BatchFormat, "#", "0", 1, -1, CompareMethod.Text)
                                BatNoEnd -= BatNoStart
                                'Examples -
                                BatNum = Mid(BatchFormat, BatNoStart, BatNoEnd)
                                'Projects (ProjMask) = [A-Z][0-9][0-9][0-9][0-9][0-9]
                                BatMask = Replace(BatNum, "A", "[A-Z]", 1, -1, CompareMethod.Text)
                                BatMask = Replace(BatMask, "0", "[0-9]", 1, -1, CompareMethod.Text)
                            Else
                                ' A letters-only run leaves BatNum and BatMask unchanged. Counter
                                ' steps back so Next lands on the character after the letters.
                                BatNoEnd -= BatNoStart
                                Counter -= 1
                            End If 'Must be 0
                        End If

                End Select
            Next

            ' Total is the length with placeholders expanded, which is the full length of a
            ' generated reference.
            Total = BatchFormat.Length

            ' This collapses the expanded runs back to CCC and PPP, so the stored format keeps its
            ' placeholders.
            BatchFormat = Replace(BatchFormat, ClientLength, "CCC", 1, -1, CompareMethod.Text)
            BatchFormat = Replace(BatchFormat, ProjectLength, "PPP", 1, -1, CompareMethod.Text)

        Catch ex As Exception
            MsgBox("Error in format string in Sub ParseBatchFormat")
        End Try

    End Sub

    Public Sub ParseCubeFormat()

        Try
            ' ErrMsg records how far the parse got, including the current position, so an error
            ' report can show where it stopped.
            ErrMsg = "Working out Cube Reference: 1"
            Dim SpaceFormatLength As Long = CubeFormat.Length
            Dim SpaceFormat As String = Microsoft.VisualBasic.Left("___________________________", SpaceFormatLength)
            ' Trimming before the scan means CubeTotal and every position exclude leading and
            ' trailing spaces.
            CubeFormat = Trim(CubeFormat)
            For Counter3 = 1 To CubeFormat.Length
                ErrMsg = "Working out Cube Reference: 1, Counter3=" & Counter3 & "/" & CubeFormat.Length
                Select Case Mid(CubeFormat, Counter3, 1)
                    Case "'"
                        ' Skips quoted literal text in the same way as in ParseBatchFormat, using
                        ' a zero-based search from the character after the quote.
                        I = CubeFormat.IndexOf("'", Counter3)
                        If I >= 0 Then
                            Counter3 = I + 1
                        End If
                    Case "0"
                        ' Example: for 0000, CubeNoStart is 1, CubeNoEnd becomes the length 4, and
                        ' CubeMask becomes four [0-9] groups.
                        CubeNoStart = Counter3
                        While Mid(CubeFormat, Counter3, 1) = "0"
                            Counter3 += 1
                        End While
                        CubeNoEnd = Counter3
                        Counter3 -= 1
                        CubeNoEnd -= CubeNoStart
                        'Examples -
                        CubeNum = Mid(CubeFormat, CubeNoStart, CubeNoEnd)
                        'Projects (ProjMask)   = [0-9][0-9][0-9]
                        CubeMask = Replace(CubeNum, "0", "[0-9]", 1, -1, CompareMethod.Text)

                    ' Unlike the batch parser, only A or 0 may follow here, and # is not treated
                    ' as a counter.
                    Case "A"
                        '2-Tag Increments - we have to combine with next Tag
                        If Mid(CubeFormat, Counter3 + 1, 1) = "A" Or Mid(CubeFormat, Counter3 + 1, 1) = "0" Then
                            'get the next Char
                            CubeNoStart = Counter3
                            While Mid(CubeFormat, Counter3, 1) = "A" : Counter3 += 1 : End While
                            CubeNoEnd = Counter3
                            If Mid(CubeFormat, Counter3, 1) = "0" Then
                                'Numeric Increments
                                While Mid(CubeFormat, Counter3, 1) = "0" : Counter3 += 1 : End While
                                CubeNoEnd = Counter3
                                Counter3 -= 1
                                CubeNoEnd -= CubeNoStart
                                'Examples -
                                NumberPart = Mid(CubeFormat, CubeNoStart, CubeNoEnd)
                                ' NumberPart and CubeNum get the same letters-plus-digits text,
                                ' for example A00000.
                                CubeNum = Mid(CubeFormat, CubeNoStart, CubeNoEnd)
                                'Projects (ProjMask) = [A-Z][0-9][0-9][0-9][0-9][0-9]
                                CubeMask = Replace(CubeNum, "0", "[0-9]", 1, -1, CompareMethod.Text)
                                CubeMask = Replace(CubeMask, "A", "[A-Z]", 1, -1, CompareMethod.Text)
                            Else
                                CubeNoEnd -= CubeNoStart
                                Counter3 -= 1
                            End If 'Must be 0
                        End If
                End Select
            Next

            ' CubeTotal is the trimmed length of the format.
            CubeTotal = CubeFormat.Length

        Catch ex As Exception
            MsgBox("Error in format string in Sub ParseCubeFormat")
        End Try

    End Sub
#End Region

    Private Sub BatchReference()
        'Calculate missing values for the "Our Reference" for the whole Batch - project ref, number of Projects in Batch
        On Error GoTo L1

        Dim o As OleDbConnection
        Dim cmd As OleDbCommand

        Dim proj As String
        Dim pp As String

        proj = ""
        ' Returns early while the app is busy starting, when client or project is not chosen, or
        ' when Our Reference already has text, so a value typed by the user is never overwritten.
        If Cursor.Current = Cursors.AppStarting Then Exit Sub
        If IsNothing(cboClient.SelectedValue) Then Exit Sub
        If IsNothing(cboProject.SelectedValue) Then Exit Sub
        If txtOurRef.Text > "" Then Exit Sub

        'Open separate Connection for this
        o = New OleDbConnection(ConStr)
        ' The separate OleDb connection is disposed at Done, including after an Abort from the
        ' error dialog.
        o.Open()

        cmd = New OleDbCommand("SELECT ProjectRef FROM Projects WHERE ClientIX=? AND ProjectNo=?", o)
        cmd.Parameters.AddWithValue("@ClientIX", cboClient.SelectedValue)
        cmd.Parameters.AddWithValue("@ProjectNo", cboProject.SelectedValue)
        ' If there is no matching row, ExecuteScalar gives Nothing. VB compares Nothing as equal
        ' to an empty string, so a missing row follows the same path as a blank ProjectRef below.
        If Not IsDBNull(cmd.ExecuteScalar) Then proj = cmd.ExecuteScalar

        If proj = "" Then
            pp = RefMaxProject(ProjNoStart, ProjNoEnd, Total2, ProjectFormat, cboClient.SelectedValue, ProjMask)

            ' In ParseBatchFormat the counter text looks like AA000 when it holds letters, so
            ' finding A0 or A# here selects the alphanumeric increment. Otherwise pp is turned
            ' into a plain number with Val.
            If InStr(ProjNum, "A#") > 0 Or InStr(ProjNum, "A0") > 0 Then
                proj = IncrementAlphaNumeric(pp, ProjectFormat, ProjNum, dtpDateGotCubes.Value, cboClient.SelectedValue, "")
            Else
                proj = RefFormat(Val(pp), ProjectFormat, dtpDateGotCubes.Value, cboClient.SelectedValue, "")
            End If

            Msg = "Project '" & cboProject.Text & "' does not have a Project Reference."
            Msg += vbLf & vbLf & "Please edit or accept this default Reference:"

            ' The suggested reference is filled in for the user to edit. Cancel returns an empty
            ' string, so nothing is saved.
            proj = InputBox(Msg, "Labbie Project Reference?", proj)
            If proj > "" Then
                SQL = "UPDATE Projects SET ProjectRef=? WHERE ClientIX=? AND ProjectNo=?"
                Dim upd As New ADODB.Command
                ' The update goes through the ADODB connection Ad, not o. Its positional
                ' parameters follow the order of the question marks: reference, client, project.
                upd.ActiveConnection = Ad
                upd.CommandText = SQL
                upd.Execute(, New Object() {proj, cboClient.SelectedValue, cboProject.SelectedValue})
            End If
        End If

        ' Depends on the BatNoStart, BatNoEnd, BatNum and BatMask values left by ParseBatchFormat.
        txtOurRef.Text = RefOurCubeBatch(BatNoStart, BatNoEnd, BatchFormat, BatResetEvery, dtpDateGotCubes.Value, _
                cboClient.SelectedValue, cboProject.SelectedValue, BatNum, BatMask)

Done:
        If Not IsNothing(o) Then o.Dispose()
        ErrMsg = ""
        Exit Sub

L1:
        Hed = "Error in Sub BatchReference in " & Name
        Msg = "Error " & Err.Number & vbLf & ErrorToString()
        ' Abort goes to Done to dispose the connection, Retry runs the failing statement again,
        ' and Ignore continues with the statement after it.
        Select Case MsgBox(Msg, (MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question), Hed)
            Case MsgBoxResult.Abort : Resume Done
            Case MsgBoxResult.Retry : Resume
            Case MsgBoxResult.Ignore : Resume Next
        End Select

    End Sub

    Private Sub BindNavSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        SaveDataChanges()
    End Sub

    Private Sub CubeBatchesBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles CubeBatchesBindingSource.AddingNew
        ' Puts the form into add mode: controls are unlocked, EnableControls is passed False, and
        ' the Edit Data button is hidden.
        fAdding = True
        LockAllControls(False)
        EnableControls(False)
        ' While fClientProject is True, CurrentChanged does not lock the controls again when the
        ' new row becomes current.
        fClientProject = True
        NDays = 7
        tsbEditData.Visible = False
        gReportType = "EnterCube"
    End Sub

    Private Sub CubeBatchesBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CubeBatchesBindingSource.CurrentChanged

        Try
            ' Only a row that already has a BatchID, and only outside add mode, is locked for
            ' viewing with Edit Data offered.
            If txtBatchID.Text > "" Then
                If fClientProject = False Then
                    tsbEditData.Visible = True
                    LockAllControls(True)
                End If
            End If
        Catch ex As Exception
            Msg = ex.Message & vbLf & "on " & ex.Source
            If Not IsNothing(ex.InnerException) Then
                Msg += vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg += vbLf & "at: " & ex.InnerException.Source

            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "CubeBatchesBindingSource.CurrentChanged failed")
        End Try

        ' Runs after the Try, so fMoving is cleared even when the handler fails.
        fMoving = False

    End Sub

    Private Sub SetDefaultCubeIX()
        'Show the next free Cube specimen ref.
        SQL = "SELECT Max(CubeIX) FROM Cubes WHERE CubeIX LIKE '" & CubeYr & Star & "'"
        MsgBox(SQL)
        tmp1 = LookupString(SQL)
        ' The number part is read from the fourth character on. For example, ABC00041 gives 41,
        ' which becomes 42 and is formatted as ABC00042.
        CubeID = Val(Mid(tmp1, 4)) + 1
        tmp = CubeYr & VB6.Format(CubeID, "00000")
        ' New rows added to Cubes start with this next free reference and the date currently shown
        ' in dtpDateCast.
        LabbieDataSet2.Cubes.CubeIXColumn.DefaultValue = tmp
        LabbieDataSet2.Cubes.DateCastColumn.DefaultValue = dtpDateCast.Value
    End Sub

    Private Sub dgvCubes_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCubes.CellContentClick
        'Delete Button Click Event

        If dgvCubes.Columns(e.ColumnIndex).Name = "Del" Then
            Msg = "Do you really want to Delete this Cube?"
            ' A read-only grid means the form is locked, so the user is told to use Edit Data
            ' instead of deleting.
            If dgvCubes.ReadOnly Then
                Msg = "The grid is locked.  Click 'Edit Data' at the top of the form to edit Cubes."
                MsgBox(Msg, MsgBoxStyle.Exclamation, "Can't Delete Cubes now!")
                Exit Sub
            End If
            ' The grid's placeholder new row cannot be removed, so clicks on its Del cell are
            ' ignored.
            If Not dgvCubes.CurrentRow.IsNewRow Then
                If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Selected Cube?") Then
                    dgvCubes.Rows.Remove(dgvCubes.CurrentRow)
                End If
            End If
        End If

    End Sub

End Class
