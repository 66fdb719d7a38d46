' Moves keyboard focus between the data-entry fields of the CBR test form, copies mould numbers
' onto the penetration sheet, keeps the caption in step with the sample field, and loads the
' form's CBR table from the database. Up, Down and Enter walk the moisture, compaction and
' penetration fields in a fixed order. One shared handler covers most fields by looking up the
' sender's position in ordered lists. Separate handlers carry the penetration sequence on from
' txtPenNRB889 through the txtPenProc column. LoadData empties the CBR table and then calls
' LoadDataExt, which refills it using the shared SQL and gWhere values.
Option Compare Text
Option Strict Off
Option Explicit On

Partial Public Class frmTestCBR
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' This field is in the third list of Chain_KeyDown but not in that handler's Handles clause,
	''' so this handler alone routes its keys. Down or Enter leaves the list and enters the
	''' txtPenNRB952 and txtPenProc fields, which no list contains.
	''' </summary>
	Private Sub txtPenNRB889_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenNRB889.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenNRB825.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenNRB952.Focus()
		End Select
	End Sub
				
	Private Sub txtPenNRB952_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenNRB952.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenNRB889.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc063.Focus()
		End Select
	End Sub
				
	''' <summary>
	''' Up from the first txtPenProc field goes back to txtPenNRB952, so the NRB and Proc columns
	''' form one continuous sequence.
	''' </summary>
	Private Sub txtPenProc063_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc063.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenNRB952.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc127.Focus()
		End Select
	End Sub
				
	Private Sub txtPenProc127_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc127.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenProc063.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc190.Focus()
		End Select
	End Sub
				
	Private Sub txtPenProc190_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc190.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenProc127.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc254.Focus()
		End Select
	End Sub
				
	Private Sub txtPenProc254_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc254.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenProc190.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc317.Focus()
		End Select
	End Sub
				
	Private Sub txtPenProc317_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc317.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenProc254.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc381.Focus()
		End Select
	End Sub
				
	Private Sub txtPenProc381_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc381.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenProc317.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc444.Focus()
		End Select
	End Sub
				
	Private Sub txtPenProc444_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc444.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenProc381.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc508.Focus()
		End Select
	End Sub
				
	Private Sub txtPenProc508_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc508.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenProc444.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc571.Focus()
		End Select
	End Sub
				
	Private Sub txtPenProc571_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc571.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenProc508.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc635.Focus()
		End Select
	End Sub
				
	Private Sub txtPenProc635_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc635.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenProc571.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc698.Focus()
		End Select
	End Sub
				
	Private Sub txtPenProc698_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc698.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenProc635.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc762.Focus()
		End Select
	End Sub
				
	Private Sub txtPenProc762_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc762.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenProc698.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc825.Focus()
		End Select
	End Sub
				
	Private Sub txtPenProc825_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc825.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenProc762.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc889.Focus()
		End Select
	End Sub
				
	Private Sub txtPenProc889_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc889.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenProc825.Focus()
			Case System.Windows.Forms.Keys.Down, System.Windows.Forms.Keys.Enter
				txtPenProc952.Focus()
		End Select
	End Sub
				
	''' <summary>
	''' This is the end of the penetration sequence: only Up is handled, so Down or Enter here
	''' leaves focus where it is.
	''' </summary>
	Private Sub txtPenProc952_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPenProc952.KeyDown
		Select Case e.KeyCode
			Case System.Windows.Forms.Keys.Up
				txtPenProc889.Focus()
		End Select
	End Sub

	''' <summary>
	''' The moisture, compaction and penetration fields chain column by column in the same way:
	''' Up moves back, Down or Enter moves on. The penetration chain ends in txtPenNRB889 above.
	''' </summary>
	Private Sub Chain_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
		cboTin1.KeyDown, txtTinNo1.KeyDown, txtMassTinWet1.KeyDown, txtMassTinDry1.KeyDown, txtMassTin1.KeyDown, txtMC1.KeyDown, _
		cboTin2.KeyDown, txtTinNo2.KeyDown, txtMassTinWet2.KeyDown, txtMassTinDry2.KeyDown, txtMassTin2.KeyDown, txtMC2.KeyDown, _
		txtAMC.KeyDown, txtpH.KeyDown, cboMouldNo1.KeyDown, txtMould1.KeyDown, txtMassMouldWet1.KeyDown, txtMassMould1.KeyDown, _
		txtMassWet1.KeyDown, txtMouldVol1.KeyDown, txtWetDens1.KeyDown, txtDryDens1.KeyDown, txtPercComp1.KeyDown, cboMouldNo2.KeyDown, _
		txtMould2.KeyDown, txtMassMouldWet2.KeyDown, txtMassMould2.KeyDown, txtMassWet2.KeyDown, txtMouldVol2.KeyDown, txtWetDens2.KeyDown, _
		txtDryDens2.KeyDown, txtPercComp2.KeyDown, cboMouldNo3.KeyDown, txtMould3.KeyDown, txtMassMouldWet3.KeyDown, txtMassMould3.KeyDown, _
		txtMassWet3.KeyDown, txtMouldVol3.KeyDown, txtWetDens3.KeyDown, txtDryDens3.KeyDown, txtPercComp3.KeyDown, txtStartSwell1.KeyDown, _
		txtFinalSwell1.KeyDown, txtPercSwell1.KeyDown, txtStartSwell2.KeyDown, txtFinalSwell2.KeyDown, txtPercSwell2.KeyDown, txtStartSwell3.KeyDown, _
		txtFinalSwell3.KeyDown, txtPercSwell3.KeyDown, txtMDD.KeyDown, txtOMC.KeyDown, txtPenMod063.KeyDown, txtPenMod127.KeyDown, _
		txtPenMod190.KeyDown, txtPenMod254.KeyDown, txtPenMod317.KeyDown, txtPenMod381.KeyDown, txtPenMod444.KeyDown, txtPenMod508.KeyDown, _
		txtPenMod571.KeyDown, txtPenMod635.KeyDown, txtPenMod698.KeyDown, txtPenMod762.KeyDown, txtPenMod825.KeyDown, txtPenMod889.KeyDown, _
		txtPenMod952.KeyDown, txtPenNRB063.KeyDown, txtPenNRB127.KeyDown, txtPenNRB190.KeyDown, txtPenNRB254.KeyDown, txtPenNRB317.KeyDown, _
		txtPenNRB381.KeyDown, txtPenNRB444.KeyDown, txtPenNRB508.KeyDown, txtPenNRB571.KeyDown, txtPenNRB635.KeyDown, txtPenNRB698.KeyDown, _
		txtPenNRB762.KeyDown, txtPenNRB825.KeyDown
		' Each inner array is one navigation order. Every listed control appears in exactly one
		' array, so at most one iteration finds the sender. The arrays are built anew on each key
		' press, so changing the order only means editing them here.
		For Each Chain As Control() In New Control()() { _
				New Control() {cboTin1, txtTinNo1, txtMassTinWet1, txtMassTinDry1, txtMassTin1, txtMC1, cboTin2, txtTinNo2, _
					txtMassTinWet2, txtMassTinDry2, txtMassTin2, txtMC2, txtAMC, txtpH}, _
				New Control() {cboMouldNo1, txtMould1, txtMassMouldWet1, txtMassMould1, txtMassWet1, txtMouldVol1, txtWetDens1, txtDryDens1, _
					txtPercComp1, cboMouldNo2, txtMould2, txtMassMouldWet2, txtMassMould2, txtMassWet2, txtMouldVol2, txtWetDens2, _
					txtDryDens2, txtPercComp2, cboMouldNo3, txtMould3, txtMassMouldWet3, txtMassMould3, txtMassWet3, txtMouldVol3, _
					txtWetDens3, txtDryDens3, txtPercComp3, txtStartSwell1, txtFinalSwell1, txtPercSwell1, txtStartSwell2, txtFinalSwell2, _
					txtPercSwell2, txtStartSwell3, txtFinalSwell3, txtPercSwell3, txtMDD, txtOMC}, _
				New Control() {txtPenMod063, txtPenMod127, txtPenMod190, txtPenMod254, txtPenMod317, txtPenMod381, txtPenMod444, txtPenMod508, _
					txtPenMod571, txtPenMod635, txtPenMod698, txtPenMod762, txtPenMod825, txtPenMod889, txtPenMod952, txtPenNRB063, _
					txtPenNRB127, txtPenNRB190, txtPenNRB254, txtPenNRB317, txtPenNRB381, txtPenNRB444, txtPenNRB508, txtPenNRB571, _
					txtPenNRB635, txtPenNRB698, txtPenNRB762, txtPenNRB825, txtPenNRB889}}
			' Array.IndexOf compares the sender with each control by reference and returns -1 when
			' the sender is not in this array; that array is then skipped.
			Dim i As Integer = Array.IndexOf(Chain, sender)
			If i < 0 Then Continue For
			' The index bounds stop movement at either end of a list. For example, txtMassTin1
			' sits at index 4 of the first list, so Up focuses txtMassTinDry1 at index 3. txtpH
			' sits at index 13, the last of 14, so Down or Enter there does nothing.
			If e.KeyCode = Keys.Up And i > 0 Then Chain(i - 1).Focus()
			If (e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter) And i < Chain.Length - 1 Then Chain(i + 1).Focus()
		Next
	End Sub

	''' <summary>
	''' The copy is one-way and runs only on this click, so later edits to txtMould1 to txtMould3 do
	''' not reach the penetration fields until the button is pressed again.
	''' </summary>
	Private Sub cmdRefreshPene_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefreshPene.Click
		' Copies the mould numbers from the Compaction Data sheet.
		txtPMould1.Text = txtMould1.Text
		txtPMould2.Text = txtMould2.Text
		txtPMould3.Text = txtMould3.Text
	End Sub

    Private Sub txtSampleIX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged
        ' The caption is rebuilt on every keystroke from what Parse returns for the current
        ' caption and ":", followed by myFormNo and the sample text.
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
    End Sub

    Public Sub LoadData()
        ' Any error jumps to the handler below, which shows the message. The form stays open and
        ' nothing is retried.
        On Error GoTo Err_Renamed

        'Clear the Dataset CBR table
        'Normal call to LoadData for this form
        fLoading = True

        ' The table is emptied before the refill so it holds only the rows from this query and not
        ' those rows merged with the ones already loaded.
        Me.LabbieDataSet2.CBR.Clear()

        LoadDataExt()
        Exit Sub
Err_Renamed:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub LoadData in " & Me.Name)
        Exit Sub
    End Sub
    Public Sub LoadDataExt()
        On Error GoTo Err_Renamed
        Dim da As OleDb.OleDbDataAdapter

        ' Msg is set before any statement that can fail, so the error handler always has the
        ' support text to add to its message box.
        Msg = "Please copy (use Ctrl+Insert) and forward error message along with the Log file to the developers at support@vendor.example"
        'Reload the form
        fLoading = True
        ' The query selects all columns. When gWhere is non-empty it is appended unchanged as the
        ' WHERE clause, so the caller must supply valid SQL there.
        SQL = "SELECT * FROM CBR"
        If gWhere > "" Then SQL = SQL & " WHERE " & gWhere

        ' The adapter is given the connection string, not an open connection, so Fill opens its
        ' own connection and closes it again when it finishes.
        da = New OleDb.OleDbDataAdapter(SQL, ConStr)
        da.Fill(Me.LabbieDataSet2.CBR)
        da = Nothing
        ' fLoading goes back to False only on success. If Fill fails, execution jumps past this
        ' line and the flag keeps whatever value it had.
        fLoading = False

Exit_Renamed:
        Exit Sub
Err_Renamed:
        ' The new error text is placed in front of whatever ErrMsg already held, so earlier text
        ' stays in the message below it.
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        GetDataSetErrors(Me.LabbieDataSet2)
        MsgBox(ErrMsg & vbLf & vbLf & "Error caused by data corruption. " & Msg, MsgBoxStyle.Exclamation, "Error in Sub LoadDataExt in " & Me.Name)
        ' Execution goes on at Exit_Renamed, which leaves the sub, so the load is not retried.
        Resume Exit_Renamed
        Resume
    End Sub

End Class
