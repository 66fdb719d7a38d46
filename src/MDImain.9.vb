' Menu handlers on the main MDI form, mostly for opening reports. Most report handlers fill shared
' values (gSearch, gSearchType, gReportType, gWhere, gHeading, gAction) and then either show
' frmSearch modally and open a new frmReports child when it returns OK, or pass a search title,
' search type and report type to ShowChildFormSearch. The cube list handler reads cubes for one
' year prefix over the open connection Ad, builds tab-separated text with a blank line for each
' skipped number, and copies it to the clipboard. Reconnect closes Ad and calls OpenDatabase
' again.
Option Compare Text
Option Strict Off
Option Explicit On
Imports ADODB
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class MDImain
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Each row gets CubeIX, Client, ProjectNo and BatchID, and the last row gives the count.
    ''' Orphaned cubes are counted and reported in the closing message.
    ''' </summary>
    Private Sub mnuReportCubeList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportCubeList.Click
        'produces a list of existing Cube Numbers in order so that it is easy to pick up an integrity check ie those Cube numbers which were
        'never assigned (skipped), maybe because there were 2 batches entered with the same Cube Index - a common issue.
        Dim DB As ADODB.Recordset
        Dim CubeList As String
        Dim NextCube As Integer
        Dim CNo As Integer
        Dim ThisCube As Integer
        Dim Since As Date
        Dim Orph As Long

        On Error GoTo ErrorHandler

        Msg = "This will produce a list of existing Cube Numbers in"
        Msg = Msg & ControlChars.Lf & "order, with gaps, client ID and Project number."
        Msg = Msg & ControlChars.Lf & "It will be put on the Clipboard, ready for pasting."
        Msg = Msg & ControlChars.Lf & "This could take a few minutes."
        Msg = Msg & ControlChars.Lf & "Please run this at least once a month."
        Msg = Msg & ControlChars.Lf
        Msg = Msg & ControlChars.Lf & "Run for which Year prefix?"
        ' The default answer is the current year from its third character on, so 2024 offers "24".
        ' A cancelled or empty answer returns "" and exits before any query runs.
        tmp = InputBox(Msg, "Cube List Integrity Check", Mid(Year(Today).ToString(), 3))
        If tmp = "" Then Exit Sub

        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' LEFT JOIN keeps cubes whose BatchID has no row in CubeBatches. For those cubes ClientIX
        ' and ProjectNo come back null, and the loop counts them as orphans.
        SQL = "SELECT CubeIX, ClientIX, ProjectNo, Cubes.BatchID FROM Cubes LEFT JOIN CubeBatches"
        SQL = SQL & " ON Cubes.BatchID=CubeBatches.BatchID"
        ' Single quotes in the typed prefix are doubled so they stay inside the SQL literal. The
        ' pattern is the prefix, a slash, then the % wildcard, e.g. "24/%".
        SQL = SQL & " WHERE CubeIX LIKE '" & Replace(tmp, "'", "''") & "/%'"
        SQL = SQL & " ORDER BY CubeIX"
        DB = New ADODB.Recordset
        DB.Open(SQL, Ad)
        Since = Today
        ' The header row carries today's date in the CubeIX column, then the other column titles.
        CubeList = Since.ToString("d MMM yyyy") & ControlChars.Tab & "Client" & ControlChars.Tab & "Proj No"
        CubeList = CubeList & ControlChars.Tab & "BatchID"
        ' NextCube = 0 means no cube has been read yet, so no gap lines are written before the
        ' first row.
        NextCube = 0
        CNo = 0
        Orph = 0
        Do While DB.EOF = False
            ' The number is read from the fourth character on, after a two-character prefix and
            ' the slash: "24/0153" gives 153. A non-numeric remainder makes CInt fail and jumps to
            ' ErrorHandler.
            ThisCube = CInt(Mid(DB.Fields(0).Value, 4))
            ' Writes one empty line per missing number. If the previous cube was 150, NextCube is
            ' 151; reading 153 adds two blank lines, for 151 and 152. A repeated number leaves
            ' NextCube above ThisCube, so no gap line is added and both rows are listed.
            Do While NextCube < ThisCube And NextCube > 0
                CubeList = CubeList & ControlChars.Lf
                NextCube = NextCube + 1
            Loop
            CubeList = CubeList & ControlChars.Lf & DB.Fields(0).Value
            CubeList = CubeList & ControlChars.Tab & DB.Fields(1).Value     'Client
            CubeList = CubeList & ControlChars.Tab & DB.Fields(2).Value     'ProjectNo
            CubeList = CubeList & ControlChars.Tab & DB.Fields(3).Value     'BatchID
            ' A null Client marks the cube as orphaned, either because no batch matched or because
            ' the batch has no client.
            If IsDBNull(DB.Fields(1).Value) Then Orph = Orph + 1
            NextCube = ThisCube + 1

            ' CNo counts only database rows; blank gap lines are not included in the count.
            CNo = CNo + 1
            DB.MoveNext()
        Loop
        CubeList = CubeList & ControlChars.Lf & "COUNT:" & ControlChars.Tab & CStr(CNo)
        DB.Close()
        DB = Nothing
        ' The clipboard is cleared before the whole list is set as plain text.
        My.Computer.Clipboard.Clear()
        My.Computer.Clipboard.SetText(CubeList)
        System.Windows.Forms.Cursor.Current = Cursors.Default

        Msg = CStr(CNo) & " Cube numbers placed on Clipboard.  Now swap to Excel and paste."
        If Orph <> 0 Then Msg = Msg & ControlChars.Lf & ControlChars.Lf & "WARNING: " & Orph & " cubes are orphaned from their batch (missing Client)!"
        MsgBox(Msg, MsgBoxStyle.Information, "Finished Cube List Integrity Check for " & tmp)

        Exit Sub

ErrorHandler:
        System.Windows.Forms.Cursor.Current = Cursors.Default
        ' DB is Nothing if the error came before the recordset was created. It is closed only
        ' while its state includes adStateOpen, because closing an unopened recordset would raise
        ' again inside the handler.
        If Not DB Is Nothing Then
            If (DB.State And ObjectStateEnum.adStateOpen) <> 0 Then DB.Close()
            DB = Nothing
        End If
        Hed = "Error in Sub mnuReportCubeList_Click in " & Name
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, Hed)
        ' The heading and message are kept together in the shared ErrMsg after the user has seen
        ' them.
        ErrMsg = Hed & ": " & ErrMsg
        Exit Sub

    End Sub
	
    Private Sub mnuResultSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuResultSummary.Click
        On Error GoTo ResultSummaryErr
        'Opens a generic soil summary
        ErrMsg = "Opening Soil Summary Report"
        ' gWhere is cleared so a filter left by an earlier report is not carried into this search.
        gWhere = ""
        gSearch = "Search - Soil Summary Report"
        gSearchType = "Samples"
        gReportType = "SoilSummary 0:2"
        frmSearch.ShowDialog()
        ' The report form is created and shown only when the search dialog ends with OK;
        ' cancelling leaves the globals set but opens nothing.
        If frmSearch.DialogResult = System.Windows.Forms.DialogResult.OK Then
            frmReports.AnyReport = New frmReports
            frmReports.AnyReport.Text = "Soil Summary Report"
            ShowChildForm(Me, frmReports.AnyReport)
        End If
        Exit Sub
ResultSummaryErr:
        ErrMsg = ErrorToString() & ControlChars.Lf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub mnuResultSummary_Click")
        Exit Sub
    End Sub
	
    ''' <summary>
    ''' Three indicator menu items share this handler, and late binding on sender.text works because
    ''' Option Strict is Off.
    ''' </summary>
    Private Sub mnuResultFoundIndic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuResultIndicRoad.Click, mnuResultIndicFoundExt.Click, mnuResultIndicFound.Click
        On Error GoTo FoundIndicErr
        'Opens a Found Indicators report

        ErrMsg = "Opening " & sender.text & " Report"
        gSearch = "Search - " & sender.text & " Report"
        gSearchType = "Samples"
        ' The report type is "Indic" plus the first five characters of the menu text, trimmed. For
        ' example, "Road Indicators" gives "Road ", so the type becomes "IndicRoad 0:2".
        gReportType = Trim(("Indic" & Mid(sender.text, 1, 5))) & " 0:2"
        ' InStr returns a position, and any non-zero value counts as True. So any caption
        ' containing "CBR" (case-insensitive under Option Compare Text) switches to the combined
        ' indicator report.
        If InStr(sender.text, "CBR") Then
            gReportType = "IndicatorAll 0:2"
        End If
        frmSearch.ShowDialog()
        If frmSearch.DialogResult = System.Windows.Forms.DialogResult.OK Then
            frmReports.AnyReport = New frmReports
            frmReports.AnyReport.Text = sender.text & " Report"
            ShowChildForm(Me, frmReports.AnyReport)
        End If
        Exit Sub
FoundIndicErr:
        ErrMsg = ErrorToString() & ControlChars.Lf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub mnuResultFoundIndic_Click")
        Exit Sub
    End Sub
	
    Private Sub mnuResultMDD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuResultMDD.Click
        On Error GoTo MDDErr
        'reports MDD results
        ErrMsg = "Opening " & sender.text & " Report"
        gSearch = "Search - " & sender.text & " Report"
        ' Unlike the dialog-based handlers, this one creates the report form first and leaves the
        ' search and the display to ShowChildFormSearch, with search type "Samples" and report
        ' "MOD 0:2".
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Maximum Dry Density Report"
        ShowChildFormSearch(Me, frmReports.AnyReport, gSearch, "Samples", "MOD 0:2")
        Exit Sub
MDDErr:
        ErrMsg = ErrorToString() & ControlChars.Lf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub mnuResultMDD_Click")
        Exit Sub
    End Sub
	
    Private Sub mnuResultColumnar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuResultColumnar.Click, mnuResultColumnar2.Click
        On Error GoTo FrmReslt1Err
        ErrMsg = "Opening " & sender.text & " Report"
        gSearch = "Search - " & sender.text & " Report"
        frmReports.AnyReport = New frmReports
        ' Both columnar menu items reach here, and the window caption is the clicked item's text
        ' prefixed with "Soil ".
        frmReports.AnyReport.Text = "Soil " & sender.text
        ShowChildFormSearch(Me, frmReports.AnyReport, gSearch, "Samples", "SoilColumnar 0:2")
        Exit Sub
FrmReslt1Err:
        ErrMsg = ErrorToString() & ControlChars.Lf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub mnuResultColumnar_Click")
        Exit Sub
    End Sub
	
    Private Sub mnuResultFieldData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuResultFieldData.Click
        On Error GoTo FieldDataErr
        'Field Data Sheet (details logged)
        gSearch = "Search - " & sender.text & " Report"
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Field Data Report"
        ' The field sheets search on "JobSamples" rather than "Samples".
        ShowChildFormSearch(Me, frmReports.AnyReport, gSearch, "JobSamples", "SoilFieldData 0:2")
        Exit Sub
FieldDataErr:
        ErrMsg = ErrorToString() & ControlChars.Lf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub mnuResultFieldData_Click")
        Exit Sub
    End Sub
	
    Private Sub mnuResultFieldDiag_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuResultFieldDiag.Click
        On Error GoTo FieldDiagErr
        'Field Dialog Sheet (nothing logged)
        gSearch = "Search - " & sender.text & " Report"
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Field Dialog Report"
        ShowChildFormSearch(Me, frmReports.AnyReport, gSearch, "JobSamples", "SoilFieldDiag 0:2")
        Exit Sub
FieldDiagErr:
        ErrMsg = ErrorToString() & ControlChars.Lf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub mnuResultFieldDiag_Click")
        Exit Sub
    End Sub
	
    Private Sub mnuFileReconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileReconnect.Click
        'Seems that sometimes - after error - the database link gets lost.
        If DBPathFile = "" Then
            Msg = "Path and File not set: Use File > Open!"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "No File to Reconnect!")
            Exit Sub
        End If
        If Not Ad Is Nothing Then
            ' The connection is closed only when its state shows it open. It is then released so
            ' that OpenDatabase starts from a fresh object.
            If (Ad.State And ObjectStateEnum.adStateOpen) <> 0 Then Ad.Close()
        End If
        Ad = Nothing
        OpenDatabase()
    End Sub
	
    Private Sub mnuReportCubeSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportCubeSummary.Click
        ' No search dialog is shown here; the globals are set and the report opens directly.
        gSearch = "Search - CubeMonthstats"
        gSearchType = "CubeMonthstats"
        gReportType = "CubeMonthstats"
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Cube Month stats Report"
        ShowChildForm(Me, frmReports.AnyReport)
        Exit Sub
    End Sub

    Private Sub mnuCubeReceiveData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCubeReceiveData.Click
        gSearch = "Search - CubeReceive"
        gSearchType = "CubeReceivingRD1"
        gReportType = "CubeReceivingRD1"
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Cube received"
        ' ShowChildFormSearch is given an empty search title and the report type
        ' "CubeReceivingR1". The shared globals, by contrast, hold "CubeReceivingRD1".
        ShowChildFormSearch(Me, frmReports.AnyReport, "", "CubeReceivingRD1", "CubeReceivingR1")
        Exit Sub
    End Sub

    Private Sub mnuCubeReceiveBlank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCubeReceiveBlank.Click
        gSearch = "Search - CubeReceive"
        gSearchType = "CubeReceivingR1"
        gReportType = "CubeReceivingR1"
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Cube received"
        ShowChildForm(Me, frmReports.AnyReport)
        Exit Sub
    End Sub

    Private Sub mnuReportCubeCrushingDiaryPast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportCubeCrushingDiaryPast.Click
        gSearchType = "rptCubeDiary1"
        gReportType = "CubeDiaryOld"
        ' The filter is a #-delimited date literal of today in "d mmmm yyyy" form, selecting cubes
        ' whose DateDue is strictly before today.
        gWhere = "DateDue<#" & VB6.Format(Today, "d mmmm yyyy") & "#"
        gHeading = "Cubes Due " & VB6.Format(Today, "d mmmm yyyy")
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Past Crushing Diary"
        ShowChildForm(Me, frmReports.AnyReport)
        Exit Sub
    End Sub

    Private Sub mnuReportCubeCrushingDiaryMissedCubes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportCubeCrushingDiaryMissedCubes.Click
        gSearchType = "rptCubeDiary1"
        gReportType = "CubeDiaryOld"
        gWhere = "DateDue<#" & VB6.Format(Today, "d mmmm yyyy") & "#"
        ' gAction starts with a space so it can be appended after the filter, and it orders the
        ' cubes by due date, then by cube number.
        gAction = " Order by DateDue, CubeIX"
        gHeading = "Cubes Due " & VB6.Format(Today, "d mmmm yyyy")
        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Missed Cubes (cubes never tested)"
        ShowChildForm(Me, frmReports.AnyReport)
        Exit Sub
    End Sub
	
    Private Sub mnuOtherReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOtherReport.Click
        On Error GoTo ErrorHandler
        'Opens an Others search
        ErrMsg = "Opening " & sender.text & " Report"
        gSearch = "Search - " & sender.text & " Report"
        ' The frmReports form itself is passed here, not a new AnyReport instance, with search
        ' type "JobSamples" and report "OtherColumnar 0:8".
        ShowChildFormSearch(Me, frmReports, gSearch, "JobSamples", "OtherColumnar 0:8")
        Exit Sub
ErrorHandler:
        ErrMsg = ErrorToString() & ControlChars.Lf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub mnuOtherReport_Click")
        Exit Sub
    End Sub
End Class
