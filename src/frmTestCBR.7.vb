' Saves the CBR test form's pending edits back to the database and reports the outcome to the
' user. The edit on the form is committed into the CBR DataTable of LabbieDataSet2, then split
' into copies of the deleted, added and modified rows, which are written in that order. Deleted
' and added rows go through the generated CBRTableAdapter; modified rows go through an
' OleDbDataAdapter built on the spot whose UPDATE binds its values by position. ErrMsg is
' overwritten before each step and shown by StatusBarSet and by the error dialog, and fLoading
' stays True from entry until the common exit at Done. Option Compare Text makes the string tests
' here case-insensitive, including the test of the error message text.
Option Compare Text

Imports System.Data.OleDb

Partial Public Class frmTestCBR
    Inherits Form

    ''' <summary>
    ''' Returns True only when every step ran and the sample number box still holds text at the end.
    ''' The VB default return value is False, so the no-sample-number path, the "may not have saved"
    ''' path and an Abort from the error dialog all return False unless True was already assigned.
    ''' </summary>
    Public Function SaveAllOK() As Boolean
        ' Every runtime error from here on jumps to ErrorHandler, and the step label in ErrMsg at
        ' that moment tells the user which stage failed. Retry and Ignore in the handler resume
        ' inside this body, so the steps below can be re-entered or skipped part-way.
        On Error GoTo ErrorHandler
        ' Raised for the whole save and lowered only at Done. Every exit passes through Done: the
        ' normal end, Abort from the dialog, and Retry or Ignore once they finish the body.
        fLoading = True
        ' Each step overwrites this label before it runs, so if an error occurs, the dialog shows
        ' the last label set rather than a history of steps.
        ErrMsg = "Starting Function SaveAllOK"
        ' With no sample number there is nothing to key the row on, so the edit on the current
        ' item is cancelled first. EndEdit below then has no pending changes from this unnamed
        ' record to commit.
        If txtSampleIX.Text = "" Then
            ' CancelEdit discards only the binding source's current uncommitted edit. Rows already
            ' changed in the DataTable before this point keep their changed state.
            CBRBindingSource.CancelEdit()
        End If
        ' Raises validation on the control that has focus, so a value still being typed there is
        ' pushed through its data binding before the row is committed.
        Me.Validate()
        ' WriteBoundValues also runs under this label, so an error raised inside it is reported to
        ' the user as the EndEdit step.
        ErrMsg = "CBRBindingSource.EndEdit"
        ' Runs with the binding source before EndEdit. Anything it writes to the current row is
        ' therefore part of what EndEdit commits and what GetChanges later finds.
        WriteBoundValues(CBRBindingSource)
        ' Commits the current item into the CBR DataTable, which marks that row Added or Modified.
        ' The GetChanges calls below sort rows only by that state, so a row still in edit would
        ' not be picked up.
        CBRBindingSource.EndEdit()
        ' The Else branch replaces this label before any database call, so it is shown only if the
        ' sample number check itself is reached with an error pending.
        ErrMsg = "CBRTableAdapter.Update"
        ' Checked again after the cancel, validate and commit steps. An empty box here stops the
        ' whole save, and no row of any state is sent to the database.
        If txtSampleIX.Text = "" Then
            ' Nothing is written and the function returns False. AcceptChanges is skipped as well,
            ' so every changed row in the dataset stays pending for a later save.
            MsgBox("Unable to Save! Please choose a sample number from the top list, or type one and press Enter.", _
                MsgBoxStyle.Exclamation, "No Sample Number!")
            'Don't save anything if no SampleIX
        Else
            '-----------------------------------------------------------
            ErrMsg = "Getting lists of Deletions, New, and Modified"
            ' GetChanges returns a new table holding copies of only the rows in the given state,
            ' or Nothing when there are none. Updates run against these copies, which is why
            ' AcceptChanges on the real dataset is needed afterwards.
            Dim udtCBR_Deleted As LabbieDataSet2.CBRDataTable = CType(LabbieDataSet2.CBR.GetChanges(DataRowState.Deleted), LabbieDataSet2.CBRDataTable)
            ' Copy of the rows added since the last AcceptChanges; Nothing when no row is in the
            ' Added state.
            Dim udtCBR_New As LabbieDataSet2.CBRDataTable = CType(LabbieDataSet2.CBR.GetChanges(DataRowState.Added), LabbieDataSet2.CBRDataTable)
            ' Copy of the rows edited since the last AcceptChanges. This includes the row just
            ' committed by EndEdit when it already existed in the database.
            Dim udtCBR_Modified As LabbieDataSet2.CBRDataTable = CType(LabbieDataSet2.CBR.GetChanges(DataRowState.Modified), LabbieDataSet2.CBRDataTable)
            '-----------------------------------------------------------
            If Not udtCBR_Deleted Is Nothing Then
                ' Deletions are sent first, then inserts, then edits. Each pass is skipped when
                ' its copy is Nothing.
                ErrMsg = "Updating deleted CBR"
                ' The adapter issues its delete command once for each row in the copy. Rows it
                ' completes are accepted inside the copy, so a Retry after a failure resends only
                ' the rows still marked Deleted there.
                CBRTableAdapter.Update(udtCBR_Deleted)
                ' Shows the label of the pass that just completed, not a count of the rows it
                ' wrote.
                StatusBarSet(ErrMsg)
            End If
            ' A table with no added rows comes back as Nothing rather than an empty table, so this
            ' test is what skips the pass.
            If Not udtCBR_New Is Nothing Then
                ' New rows go through the generated adapter's insert command. A new sample
                ' number's first save always takes this path, never the hand-built UPDATE below.
                ErrMsg = "Updating New CBR"
                ' Rows are inserted one at a time. If one fails and the user picks Retry, only the
                ' rows of this copy still marked Added are sent again.
                CBRTableAdapter.Update(udtCBR_New)
                ' Reached only after every added row in the copy has been inserted or the error on
                ' one was ignored.
                StatusBarSet(ErrMsg)
            End If
            ' Modified rows bypass CBRTableAdapter. They are written by the adapter assembled
            ' below, which has only an UpdateCommand. Only this copy of Modified rows is passed to
            ' it, so it never needs an insert or delete command.
            If Not udtCBR_Modified Is Nothing Then
                ' Any error from here to the end of this block, including one from building the
                ' parameters, is reported under this label.
                ErrMsg = "Updating modified CBR"
                'Change InitAdapter to fix "Query is too complex" error:
                ' -Comment out BeginInit and EndInit statements.
                ' -Change InitCommandCollection to InitCommandCollectionALT where applicable.
                ' -Change InitAdapter to InitAdapterALT
                ' -Add After InitCommandCollection:      InitCommandCollectionALT()
                ' -Add After InitConnection:      InitConnection_ALT()
                ' -After End Sub add Private Sub InitConnection_ALT()
                'True except never comment out  Me._commandCollection(0).Connection = New  
                ' -After Sub InitAdapter add Private Sub InitCommandCollectionALT()
                conn = New System.Data.OleDb.OleDbConnection(ConStr)
                '-----------------------------------------------------------
                ErrMsg = "Creating New OleDbDataAdapter()"
                ' A fresh adapter and command are created on each save that has modified rows. The
                ' parameter list therefore starts empty, whereas appending to an earlier command's
                ' list would duplicate entries and shift every position. The adapter opens the
                ' connection for the Update call and closes it again when it found it closed.
                myDataAdapter = New OleDbDataAdapter
                ' The UPDATE statement is the only command this adapter has.
                myDataAdapter.UpdateCommand = New OleDbCommand
                ' The connection made from ConStr just above. Nothing else in this function opens
                ' or closes it.
                myDataAdapter.UpdateCommand.Connection = conn
                ' OleDb matches parameters to the ? markers by position only, never by name. There
                ' are 114 markers in the SET list and one in the WHERE clause, and the 115 Add
                ' calls below must follow exactly this column order. SampleIX is not in the SET
                ' list, so this command never changes the key. Matching on the key alone means the
                ' stored row is overwritten whatever its other columns hold. A row that matches
                ' nothing makes the adapter raise a concurrency error.
                myDataAdapter.UpdateCommand.CommandText = "UPDATE `CBR` SET `PrIX` = ?, `Tester` = ?, `TestDate` = ?, `MDD` = ?, `OMC` = ?, `TinNo1` = ?, `MassTinWet1` = ?, `MassTinDry1` = ?, `MassTin1` = ?, `MC1` = ?, `TinNo2` = ?, `MassTinWet2` = ?, `MassTinDry2` = ?, `MassTin2` = ?, `MC2` = ?, `AMC` = ?, `Mould1` = ?, `MassMouldWet1` = ?, `StartSwell1` = ?, `FinalSwell1` = ?, `MassMould1` = ?, `MassWet1` = ?, `MouldVol1` = ?, `WetDens1` = ?, `DryDens1` = ?, `PercComp1` = ?, `PercSwell1` = ?, `Mould2` = ?, `MassMouldWet2` = ?, `StartSwell2` = ?, `FinalSwell2` = ?, `MassMould2` = ?, `MassWet2` = ?, `MouldVol2` = ?, `WetDens2` = ?, `DryDens2` = ?, `PercComp2` = ?, `PercSwell2` = ?, `Mould3` = ?, `MassMouldWet3` = ?, `StartSwell3` = ?, `FinalSwell3` = ?, `MassMould3` = ?, `MassWet3` = ?, `MouldVol3` = ?, `WetDens3` = ?, `DryDens3` = ?, `PercComp3` = ?, `PercSwell3` = ?, `PenMod063` = ?, `PenMod127` = ?, `PenMod190` = ?, `PenMod254` = ?, `PenMod317` = ?, `PenMod381` = ?, `PenMod444` = ?, `PenMod508` = ?, `PenMod571` = ?, `PenMod635` = ?, `PenMod698` = ?, `PenMod762` = ?, `PenMod825` = ?, `PenMod889` = ?, `PenMod952` = ?, `PenNRB063` = ?, `PenNRB127` = ?, `PenNRB190` = ?, `PenNRB254` = ?, `PenNRB317` = ?, `PenNRB381` = ?, `PenNRB444` = ?, `PenNRB508` = ?, `PenNRB571` = ?, `PenNRB635` = ?, `PenNRB698` = ?, `PenNRB762` = ?, `PenNRB825` = ?, `PenNRB889` = ?, `PenNRB952` = ?, `PenProc063` = ?, `PenProc127` = ?, `PenProc190` = ?, `PenProc254` = ?, `PenProc317` = ?, `PenProc381` = ?, `PenProc444` = ?, `PenProc508` = ?, `PenProc571` = ?, `PenProc635` = ?, `PenProc698` = ?, `PenProc762` = ?, `PenProc825` = ?, `PenProc889` = ?, `PenProc952` = ?, `ModXint` = ?, `ModSlope` = ?, `ModUse` = ?, `NRBXint` = ?, `NRBSlope` = ?, `NRBUse` = ?, `ProcXint` = ?, `ProcSlope` = ?, `ProcUse` = ?, `Method` = ?, `CBRMod` = ?, `CBRNRB` = ?, `CBRProc` = ?, `CBR100` = ?, `CBR98` = ?, `CBR97` = ?, `CBR95` = ?, `CBR93` = ?, `CBR90` = ?, `Swell` = ? WHERE `SampleIX` = ?"
                ' Plain SQL text, not a stored query.
                myDataAdapter.UpdateCommand.CommandType = System.Data.CommandType.Text
                ' Arguments are name, type, size, direction, precision, scale, source column, row
                ' version, null mapping and value. For each row, the adapter copies that row's
                ' Current value of the source column into the parameter. A size of 0 leaves the
                ' length to each value.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PrIX", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PrIX", System.Data.DataRowVersion.Current, False, Nothing))
                ' Text column. The parameter name only labels the parameter and plays no part in
                ' binding; position does.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Tester", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Tester", System.Data.DataRowVersion.Current, False, Nothing))
                ' Bound as an OLE DB date, so the DataRow's date value is passed as a date rather
                ' than as text.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("TestDate", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TestDate", System.Data.DataRowVersion.Current, False, Nothing))
                ' Numeric results are bound as Single, which keeps about seven significant digits.
                ' If the MDD and OMC Add lines were swapped, each value would land in the other's
                ' column with no error, since both are Single.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MDD", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MDD", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("OMC", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "OMC", System.Data.DataRowVersion.Current, False, Nothing))
                ' The tin identifiers are text. The masses, moisture contents and the AMC value
                ' that follow are Single.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("TinNo1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TinNo1", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassTinWet1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassTinWet1", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassTinDry1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassTinDry1", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassTin1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassTin1", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MC1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MC1", System.Data.DataRowVersion.Current, False, Nothing))
                ' The second tin repeats the first tin's five columns in the same order, matching
                ' the SET list.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("TinNo2", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "TinNo2", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassTinWet2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassTinWet2", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassTinDry2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassTinDry2", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassTin2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassTin2", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MC2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MC2", System.Data.DataRowVersion.Current, False, Nothing))
                ' AMC sits between the second tin group and the first mould group, exactly as in
                ' the SET list.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("AMC", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "AMC", System.Data.DataRowVersion.Current, False, Nothing))
                ' Start of the first of three mould groups. Each group has 11 columns: the mould
                ' identifier as text, then 10 Single values ending with PercSwell.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mould1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Mould1", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassMouldWet1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassMouldWet1", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartSwell1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "StartSwell1", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("FinalSwell1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FinalSwell1", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassMould1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassMould1", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassWet1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassWet1", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MouldVol1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MouldVol1", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("WetDens1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "WetDens1", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("DryDens1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "DryDens1", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PercComp1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PercComp1", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PercSwell1", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PercSwell1", System.Data.DataRowVersion.Current, False, Nothing))
                ' The second mould group, in the same 11-column order as the first.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mould2", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Mould2", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassMouldWet2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassMouldWet2", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartSwell2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "StartSwell2", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("FinalSwell2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FinalSwell2", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassMould2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassMould2", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassWet2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassWet2", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MouldVol2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MouldVol2", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("WetDens2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "WetDens2", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("DryDens2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "DryDens2", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PercComp2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PercComp2", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PercSwell2", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PercSwell2", System.Data.DataRowVersion.Current, False, Nothing))
                ' The third mould group. This is the last place that text parameters appear before
                ' the WHERE key.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Mould3", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Mould3", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassMouldWet3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassMouldWet3", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("StartSwell3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "StartSwell3", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("FinalSwell3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "FinalSwell3", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassMould3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassMould3", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MassWet3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MassWet3", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("MouldVol3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "MouldVol3", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("WetDens3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "WetDens3", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("DryDens3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "DryDens3", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PercComp3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PercComp3", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PercSwell3", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PercSwell3", System.Data.DataRowVersion.Current, False, Nothing))
                ' Start of three runs of 15 Single parameters each, for the Mod, NRB and Proc
                ' prefixes. Within each run the suffixes go from 063 up to 952, as in the SET
                ' list.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod063", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod063", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod127", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod127", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod190", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod190", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod254", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod254", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod317", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod317", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod381", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod381", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod444", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod444", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod508", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod508", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod571", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod571", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod635", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod635", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod698", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod698", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod762", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod762", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod825", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod825", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod889", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod889", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenMod952", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenMod952", System.Data.DataRowVersion.Current, False, Nothing))
                ' The NRB run starts here. Its 15 positions follow the Mod run, which also ends at
                ' suffix 952.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB063", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB063", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB127", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB127", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB190", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB190", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB254", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB254", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB317", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB317", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB381", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB381", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB444", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB444", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB508", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB508", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB571", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB571", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB635", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB635", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB698", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB698", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB762", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB762", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB825", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB825", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB889", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB889", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenNRB952", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenNRB952", System.Data.DataRowVersion.Current, False, Nothing))
                ' The Proc run, the last of the three 15-column runs. It is followed by the
                ' intercept, slope and use columns.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc063", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc063", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc127", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc127", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc190", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc190", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc254", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc254", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc317", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc317", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc381", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc381", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc444", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc444", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc508", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc508", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc571", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc571", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc635", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc635", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc698", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc698", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc762", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc762", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc825", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc825", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc889", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc889", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("PenProc952", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "PenProc952", System.Data.DataRowVersion.Current, False, Nothing))
                ' For each prefix in turn the order is Xint, Slope, Use, repeated for Mod, NRB and
                ' Proc. That makes nine positions in all.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ModXint", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ModXint", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ModSlope", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ModSlope", System.Data.DataRowVersion.Current, False, Nothing))
                ' The Use flags are bound as an unsigned one-byte integer, so the value in the row
                ' must fit in 0 to 255.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ModUse", System.Data.OleDb.OleDbType.UnsignedTinyInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ModUse", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("NRBXint", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NRBXint", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("NRBSlope", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NRBSlope", System.Data.DataRowVersion.Current, False, Nothing))
                ' Same one-byte binding as ModUse, at the middle slot of the NRB triple.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("NRBUse", System.Data.OleDb.OleDbType.UnsignedTinyInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "NRBUse", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ProcXint", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ProcXint", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ProcSlope", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ProcSlope", System.Data.DataRowVersion.Current, False, Nothing))
                ' Last of the three Use flags. Method follows it with the same one-byte type.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("ProcUse", System.Data.OleDb.OleDbType.UnsignedTinyInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "ProcUse", System.Data.DataRowVersion.Current, False, Nothing))
                ' Method is bound as an unsigned byte like the Use flags, unlike the Single result
                ' columns that follow.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Method", System.Data.OleDb.OleDbType.UnsignedTinyInt, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Method", System.Data.DataRowVersion.Current, False, Nothing))
                ' The three result columns are bound in the order Mod, NRB, Proc, matching the SET
                ' list.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBRMod", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CBRMod", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBRNRB", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CBRNRB", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBRProc", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CBRProc", System.Data.DataRowVersion.Current, False, Nothing))
                ' The six CBR columns run from 100 down to 90 in this order. Putting them in
                ' another order would silently write each value to a different column.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBR100", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CBR100", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBR98", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CBR98", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBR97", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CBR97", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBR95", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CBR95", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBR93", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CBR93", System.Data.DataRowVersion.Current, False, Nothing))
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("CBR90", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "CBR90", System.Data.DataRowVersion.Current, False, Nothing))
                ' Swell is the 114th and last SET placeholder. Any column added to the SET list
                ' needs its Add call in the matching position before the key parameter.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Swell", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Swell", System.Data.DataRowVersion.Current, False, Nothing))
                ' Fills the WHERE marker from the Original version of SampleIX, the key as it was
                ' last loaded or accepted. The row is therefore found by that key even if its
                ' current value differs.
                myDataAdapter.UpdateCommand.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SampleIX", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "SampleIX", System.Data.DataRowVersion.Original, False, Nothing))
                ' Runs the UPDATE once per row of the modified copy. Rows that succeed are
                ' accepted only inside the copy, and on a Retry after a failure the rows still
                ' marked Modified are sent again.
                myDataAdapter.Update(udtCBR_Modified)
                ' Reached after all modified rows were written, or after the user chose Ignore on
                ' a failure.
                StatusBarSet(ErrMsg)
            End If
            ' Runs whether each pass succeeded or was skipped with Ignore after an error. Rows
            ' from an ignored failure are then marked unchanged just like the saved ones.
            ErrMsg = "LabbieDataSet2.AcceptChanges"
            ' Marks every row in all tables of LabbieDataSet2 Unchanged and drops rows marked
            ' Deleted. Without it, the next save would send the same deletes, inserts and updates
            ' again, because the passes above updated only the copies.
            LabbieDataSet2.AcceptChanges()
            '-----------------------------------------------------------
            ErrMsg = "Cleaning up after Save"
            ' The three change tables are separate copies from GetChanges. Disposing them leaves
            ' the rows of LabbieDataSet2 itself untouched.
            If Not udtCBR_Deleted Is Nothing Then
                udtCBR_Deleted.Dispose()
            End If
            ' Skipped when GetChanges returned Nothing because there were no added rows.
            If Not udtCBR_New Is Nothing Then
                udtCBR_New.Dispose()
            End If
            ' Disposes only the copy passed to the hand-built adapter; the adapter itself stays
            ' assigned until the next save replaces it.
            If Not udtCBR_Modified Is Nothing Then
                udtCBR_Modified.Dispose()
            End If
            ' The box held a sample number when the save began, so an empty box here means one of
            ' the steps above cleared it. The result is then reported as doubtful and the function
            ' returns False.
            If txtSampleIX.Text = "" Then
                ' Built across several lines with vbLf separators so the message box shows three
                ' lines.
                Msg = "Update may not have been Successful?  Sample Number lost!"
                Msg = Msg & vbLf & "Please report this Error!"
                Msg = Msg & vbLf & "(Press 'Print Screen' to copy the Screen to the Clipboard)"
                ' Shown after AcceptChanges has already run, so the rows are no longer pending and
                ' will not be resent by the next save.
                MsgBox(Msg, MsgBoxStyle.Exclamation, "CBR May Not Have Saved!")
            Else
                ' Assigning to the function name sets the return value without leaving. Execution
                ' still continues to Done, which resets the shared flags.
                SaveAllOK = True
                ' The modal box pauses here until the user dismisses it. Only after that is the
                ' status bar updated.
                MsgBox("Update Successful!", MsgBoxStyle.Information, "CBR Saved.")
                StatusBarSet("CBR Updated Successfully!")
            End If
        End If
' Common exit for the normal end and for Abort from the error dialog. Clearing ErrMsg keeps a
' stale step label from appearing in a later message.
Done:
        ' Cleared here so that a caller reading ErrMsg after the call finds no step name left
        ' over.
        ErrMsg = ""
        ' Lowered on every exit, matching the True set on entry.
        fLoading = False
        ' Without this, control would fall through into ErrorHandler after a normal save.
        Exit Function
' Entered only through On Error. The Resume statements below need an active error, so this label
' must not be reached by falling through.
ErrorHandler:
        ' The dialog title includes the form's Name, so the same handler text identifies which
        ' form raised the error.
        Hed = "Failed to Save - Function SaveAllOK in " & Name
        ' With no argument, ErrorToString returns the message of the error that brought control
        ' here.
        Msg = ErrorToString()
        ' Option Compare Text makes this test ignore case, but the text must otherwise match
        ' exactly, including the final period. Any other message skips the extra lines.
        If Msg = "Query is too complex." Then
            Msg = Msg & vbLf & "Programmer must edit LabbieDataSet2.Designer.vb - CBRTableAdapter - Sub InitAdapter"
            Msg = Msg & vbLf & "per instructions at end of Function SaveAllOK in frmTestCBR."
            Msg = Msg & vbLf
        End If
        ' The step label goes last. A failure showing "Updating modified CBR", for example, points
        ' to the hand-built adapter rather than CBRTableAdapter.
        Msg = Msg & vbLf & ErrMsg
        ' The answer decides where execution resumes. The box offers only Abort, Retry and Ignore,
        ' so one of the three cases always matches.
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, Hed)
            ' Abort leaves through Done. The function returns False unless True was already
            ' assigned before the error.
            Case MsgBoxResult.Abort
                Resume Done
            ' Resume runs again the exact statement that failed and nothing before it. For
            ' example, a failed myDataAdapter.Update is retried with the same copy and parameters.
            Case MsgBoxResult.Retry
                Resume
            ' Resume Next carries on from the statement after the failing one. An ignored Update
            ' still lets AcceptChanges run and the success message appear.
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Function

End Class
