Option Compare Text

Imports System.Data.OleDb

''' <summary>
''' The cube crushing diary: the cubes due for crushing up to today that have no tester yet. The
''' tester enters the crushing results; the strength is worked out from the load and the cube's
''' sides, and saving writes the results to Cubes, so the cube leaves the diary. Opened with
''' gReportType "Rejected" it lists the cubes of rejected batches instead, to correct their
''' results; saving them takes the batch off the rejected list.
''' </summary>
Public Class frmCubeDiary
    Private myFormNo As Integer = 0
    Private fRejected As Boolean
    Private Loading As Boolean
    Private Diary As DataTable
    ' Grid columns: field, heading, read-only (R) or entered (E).
    Private ReadOnly GridCols() As String = {"CubeIX|Our Ref.|R", "BatchID|Batch|R", "Client|Client|R", _
        "ClientRef|Client Ref.|R", "DateCast|Date Cast|R", "DateDue|Date to Test|R", "Days|Test Day|R", _
        "Size|Side 1|E", "Size2|Side 2|E", "Mass|Mass|E", "Load|Load (kN)|E", "DayMPa|MPa|R", _
        "FailPattn|Failure|E", "DateDone|Date Done|E", "LabTester|Tester|E", "Press|Press|E", "Scale|Scale|E", _
        "WhyRejected|Reason Rejected|R"}

    Private Sub frmCubeDiary_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MDImain.mnuViewResetColumnWidths.Enabled = True
        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
    End Sub

    Private Sub frmCubeDiary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        fRejected = (gReportType = "Rejected")
        If fRejected Then Me.Text = "Rejected Cube Batches: Correct the Crushing Results"
        LoadData()
        SetColumnWidths(Me.Name & IIf(fRejected, "Rejected", ""), dgvCubes, DefaultWidths())
    End Sub

    Public Sub LoadData()
        Try
            Loading = True
            SQL = "SELECT Cubes.CubeIX, Cubes.BatchID, Clients.Client, Cubes.ClientRef, Cubes.DateCast, Cubes.DateDue,"
            SQL &= " Cubes.Days, Cubes.[Size], Cubes.Size2, Cubes.Mass, Cubes.Load, Cubes.DayMPa, Cubes.FailPattn,"
            SQL &= " Cubes.DateDone, Cubes.LabTester, Cubes.Press, Cubes.Scale"
            If fRejected Then SQL &= ", CubeBatches.WhyRejected"
            SQL &= " FROM (CubeBatches INNER JOIN Cubes ON CubeBatches.BatchID = Cubes.BatchID)"
            SQL &= " INNER JOIN Clients ON CubeBatches.ClientIX = Clients.ClientIX"
            If fRejected Then
                SQL &= " WHERE CubeBatches.[Rejected?]=True"
            Else
                ' As in the crushing diary reports: a cube without a tester is not crushed yet.
                SQL &= " WHERE Cubes.LabTester IS NULL AND Cubes.DateDue<?"
            End If
            SQL &= " ORDER BY Cubes.DateDue, Cubes.CubeIX"
            Dim Adapter As New OleDbDataAdapter(SQL, ConStr)
            If Not fRejected Then Adapter.SelectCommand.Parameters.AddWithValue("@DateDue", Today.AddDays(1))
            Diary = New DataTable("Cubes")
            Adapter.Fill(Diary)
            dgvCubes.DataSource = Diary
            For Each Col As String In GridCols
                Dim Parts() As String = Split(Col, "|")
                If dgvCubes.Columns.Contains(Parts(0)) Then
                    With dgvCubes.Columns(Parts(0))
                        .HeaderText = Parts(1)
                        .ReadOnly = (Parts(2) = "R")
                        If Parts(0) Like "Date*" Then .DefaultCellStyle.Format = "dd/MM/yyyy"
                    End With
                End If
            Next
            lblCount.Text = Plural(Diary.Rows.Count, IIf(fRejected, "Cube of Rejected Batches", "Cube due for Crushing"), _
                IIf(fRejected, "Cubes of Rejected Batches", "Cubes due for Crushing"))
        Catch ex As Exception
            Msg = ex.Message & vbLf & "on" & vbLf & SQL
            Msg = Msg & vbLf & vbLf & "No Data can be Shown!"
            MsgBox(Msg, MsgBoxStyle.Critical, "Error in Sub LoadData in " & Me.Name)
        End Try
        Loading = False
        cmdSave.Enabled = False
    End Sub

    ''' <summary>
    ''' The compressive strength in MPa: the load in kN over the loaded face (Side 1 by Side 2 in mm;
    ''' a cube with no Side 2 is square). Blank until the load and the sides are entered.
    ''' </summary>
    Private Function CubeMPa(ByVal Row As DataRowView) As Object
        Dim Load As Double = Val(Row("Load").ToString)
        Dim Side1 As Double = Val(Row("Size").ToString)
        Dim Side2 As Double = Val(Row("Size2").ToString)
        If Side2 = 0 Then Side2 = Side1
        If Load = 0 Or Side1 = 0 Then Return DBNull.Value
        Return Math.Round(Load * 1000 / (Side1 * Side2), 1)
    End Function

    Private Sub dgvCubes_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCubes.CellValueChanged
        If Loading Or e.RowIndex < 0 Then Exit Sub
        Dim Row As DataRowView = dgvCubes.Rows(e.RowIndex).DataBoundItem
        Select Case dgvCubes.Columns(e.ColumnIndex).Name
            Case "Load", "Size", "Size2"
                Row("DayMPa") = CubeMPa(Row)
                ' The day and the tester default to today and the user entering the result.
                If IsDBNull(Row("DateDone")) Then Row("DateDone") = Today
                If IsDBNull(Row("LabTester")) Then Row("LabTester") = gUser
        End Select
        cmdSave.Enabled = True
    End Sub

    Private Sub dgvCubes_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvCubes.DataError
        MsgBox("'" & dgvCubes.Columns(e.ColumnIndex).HeaderText & "': " & e.Exception.Message, MsgBoxStyle.Exclamation, "Invalid Value")
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        If SaveResults() Then LoadData()
    End Sub

    ''' <summary>
    ''' Writes the results of the changed cubes to Cubes, and marks their batches not printed. A cube
    ''' that has a tester now leaves the diary when it is loaded again.
    ''' </summary>
    Private Function SaveResults() As Boolean
        Dim Fields() As String = {"Size", "Size2", "Mass", "Load", "DayMPa", "DayMPa", "FailPattn", "DateDone", "LabTester", "Press", "Scale", "CubeIX"}
        Dim Changed As DataTable
        Try
            If Diary Is Nothing Then Return True
            Me.Validate()
            dgvCubes.EndEdit()
            Me.BindingContext(Diary).EndCurrentEdit()
            Changed = Diary.GetChanges(DataRowState.Modified)
            If Changed Is Nothing Then Return True
            Using Conn As New OleDbConnection(ConStr)
                Conn.Open()
                For Each Row As DataRow In Changed.Rows
                    ' Strength holds the same MPa as DayMPa, the strength on the day of crushing.
                    Dim Cmd As New OleDbCommand("UPDATE Cubes SET [Size]=?, Size2=?, Mass=?, Load=?, DayMPa=?, Strength=?," & _
                        " FailPattn=?, DateDone=?, LabTester=?, Press=?, Scale=? WHERE CubeIX=?", Conn)
                    For Each F As String In Fields
                        Cmd.Parameters.AddWithValue("@" & F, Row(F))
                    Next
                    Cmd.ExecuteNonQuery()
                    ' The batch's results are ready for approval and printing (a rejected batch is rejected no more).
                    Cmd = New OleDbCommand("UPDATE CubeBatches SET [Printed?]=False" & IIf(fRejected, ", [Rejected?]=False", "") & " WHERE BatchID=?", Conn)
                    Cmd.Parameters.AddWithValue("@BatchID", Row("BatchID"))
                    Cmd.ExecuteNonQuery()
                Next
            End Using
            StatusBarSet(Plural(Changed.Rows.Count, "Cube Result", "Cube Results") & " saved.")
            Diary.AcceptChanges()
            cmdSave.Enabled = False
            Return True
        Catch ex As Exception
            Msg = ex.Message & vbLf & vbLf & "The Results may not have been Saved!"
            MsgBox(Msg, MsgBoxStyle.Critical, "Error in Function SaveResults in " & Me.Name)
            Return False
        End Try
    End Function

    Private Sub frmCubeDiary_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If cmdSave.Enabled Then
            Msg = "Do you want to save the Crushing Results you have entered?"
            Select Case MsgBox(Msg, MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, "Save Changes Before Closing?")
                Case MsgBoxResult.Yes
                    e.Cancel = Not SaveResults()
                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select
        End If
        If Not e.Cancel Then SaveColumnWidths(Me.Name & IIf(fRejected, "Rejected", ""), dgvCubes)
    End Sub

    Private Sub frmCubeDiary_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        MDImain.mnuViewResetColumnWidths.Enabled = False
        SaveWindowState(Me, "", myFormNo)
    End Sub

    Private Sub frmCubeDiary_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error Resume Next
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")
        ' A dialog is only hidden when it closes: the next one starts afresh.
        Me.Dispose()
    End Sub

    Private Function DefaultWidths() As String
        Return "72,45,120,80,75,75,40,45,45,50,55,45,45,75,70,55,55" & IIf(fRejected, ",200", "")
    End Function

    Public Sub ResetColumnWidths()
        SetColumnWidths("RESET", dgvCubes, DefaultWidths())
    End Sub

End Class
