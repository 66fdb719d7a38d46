' Configures the sample register's grid and test checklist for the chosen reference type, client
' and project. CustomizeSampleGrid reads type flags from RefNumbers to pick the visible sample
' columns through HideSampleColumns and then ShowSampleColumns, and it makes sure a number format
' and reset interval exist before ParseSampleFormat runs. The test checklist is filled for each
' client and project pair. It is then ticked for the current sample, either from an in-memory
' cache (SaveIndex maps a sample key to a slot in SaveList) or from SampleTests. Ticks recorded in
' ItemCheck feed SampleNew and DelWhere, and the shared fLoading flag makes ItemCheck ignore ticks
' the code sets itself; Option Compare Text makes string comparisons here ignore case.
Option Compare Text

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic

Partial Public Class frmSampleRegister
    Inherits System.Windows.Forms.Form

    ' On Load

    Private Sub CustomizeSampleGrid()
        On Error GoTo oops

        ' An unset RefID is taken from the reference combo's selected value; a RefID that is
        ' already set is kept.
        If RefID = Nothing Then RefID = cboSampleRef.SelectedValue

        ErrMsg = "Sub CustomizeSampleGrid(Ref=" & RefID & ")"
        ' Every column is hidden first, then each type flag set in RefNumbers for this RefID turns
        ' its columns back on, so one reference can combine groups.
        HideSampleColumns()

        ' Any nonzero lookup counts as set. Order matters, because each ShowSampleColumns call
        ' sets Layer to its own first flag: with Soil and Asph both set, the Asph call hides Layer
        ' again, and a set Othr flag then shows it back.
        If LookupInt("SELECT [Soil?] FROM RefNumbers WHERE RefID=" & RefID) Then
            ShowSampleColumns(1, 1, 1, 1, 0, 0, 0)
        End If
        If LookupInt("SELECT [Asph?] FROM RefNumbers WHERE RefID=" & RefID) Then
            ShowSampleColumns(0, 0, 0, 0, 1, 1, 1)
        End If
        If LookupInt("SELECT [Othr?] FROM RefNumbers WHERE RefID=" & RefID) Then
            ShowSampleColumns(1, 0, 1, 0, 0, 0, 0)
        End If

        SampleFormat = LookupString("SELECT RefFormat FROM RefNumbers WHERE RefID=" & RefID)
        SampleResetEvery = LookupInt("SELECT ResetAt FROM RefNumbers WHERE RefID=" & RefID)

        ' ResetAt of 0 counts as unset. Answering No supplies the YY/00000 default with a
        ' reset of 1 and ends the loop.
        While SampleFormat = "" Or SampleResetEvery = Nothing
            Msg = "There is no Number Format set for Samples of type " & cboSampleRef.Text
            Msg &= vbLf & "Any " & cboSampleRef.Text & " samples that you enter will be numbered using Format: YY/00000."
            Msg &= vbLf
            Msg &= vbLf & "You should set a Format in " & TICK & " Setup > Reference Numbers " & TICK & " before entering samples."
            Msg &= vbLf & "Would you like to do this now?"
            ' Yes puts the type's name in Tab, opens frmReferences modally and re-reads both
            ' values, so the loop repeats until the dialog has stored both or the user answers No.
            If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Labbie Warning in Sub ParseSampleFormat") = vbYes Then
                Tab = cboSampleRef.Text
                frmReferences.ShowDialog()
                SampleFormat = LookupString("SELECT RefFormat FROM RefNumbers WHERE RefID=" & RefID)
                SampleResetEvery = LookupInt("SELECT ResetAt FROM RefNumbers WHERE RefID=" & RefID)
            Else
                SampleFormat = "YY/00000"
                SampleResetEvery = 1
            End If
        End While

        ' Reached only after the loop, so ParseSampleFormat sees a nonempty format and a nonzero
        ' reset interval.
        ParseSampleFormat()

Done:
        ErrMsg = ""
        Exit Sub
oops:
        If Err.Number = 13 Then Resume Done ' no ReferenceList match, eg Gauge Holes
        Msg = ErrorToString() & vbLf & ErrMsg
        Call MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub CustomizeSampleGrid in " & Me.Name)
        Resume Done
    End Sub

    ''' <summary>
    ''' Chooses columns from a numeric type code rather than RefNumbers; each case names the type in
    ''' the combo, and only codes 1 and 3 read a format and reset from the first Setup row.
    ''' </summary>
    Private Sub CustomizeSampleGrid_OLD(ByVal Typ As Long)
        ErrMsg = "Sub CustomizeSampleGrid(" & Typ & ")"
        On Error GoTo oops

        ' Each pass resets the format to empty and the reset to 1 and then re-reads them, so edits
        ' made in frmReferences are picked up on the next pass. For codes 2, 4, 5 and 6 nothing
        ' assigns a format, so only answering No ends the loop.
        Do
            SampleFormat = ""       ' look up from RefNumbers
            SampleResetEvery = 1    ' look up from RefNumbers

            Select Case Typ
                Case 1
                    cboSampleRef.Text = "Soil Tests"
                    ShowSampleColumns(1, 1, 1, 1, 0, 0, 0)
                    ' Resume Next lets an absent Setup row or a failing field keep the defaults
                    ' instead of jumping to oops; the handler is restored right after.
                    On Error Resume Next
                    SampleFormat = Trim(LabbieDataSet2.Setup(0).SampleRef)
                    SampleResetEvery = LabbieDataSet2.Setup(0).SampleResetEvery
                    On Error GoTo oops
                Case 2
                    cboSampleRef.Text = "Aggregate"
                    ShowSampleColumns(1, 0, 0, 0, 0, 0, 0)
                Case 3
                    cboSampleRef.Text = "Asphalt"
                    ShowSampleColumns(0, 0, 0, 0, 1, 1, 1)
                    On Error Resume Next
                    SampleFormat = Trim(LabbieDataSet2.Setup(0).AsphaltRef)
                    SampleResetEvery = LabbieDataSet2.Setup(0).AsphaltReset
                    On Error GoTo oops
                Case 4
                    cboSampleRef.Text = "Bitumen"
                    ShowSampleColumns(1, 0, 1, 0, 0, 0, 0)
                Case 5
                    cboSampleRef.Text = "Rubber"
                    ShowSampleColumns(0, 0, 1, 0, 0, 0, 0)
                Case 6
                    cboSampleRef.Text = "Cores"
                    ShowSampleColumns(0, 0, 0, 0, 0, 0, 0)
                ' An unknown code is reported, then falls back to the Soil Tests layout with no
                ' format.
                Case Else
                    Msg = "Unknown Choice " & Typ
                    Msg &= vbLf & "Please report this Program Error to support@vendor.example!"
                    Msg &= vbLf & "(Press Ctrl+Insert to put this message on the Clipboard)"
                    Call MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Program Error in CustomizeSampleGrid in " & Me.Name)
                    cboSampleRef.Text = "Soil Tests"
                    ShowSampleColumns(1, 1, 1, 1, 0, 0, 0)
            End Select

            If SampleFormat = "" Then
                Msg = "There is no Number Format set for Samples of type " & cboSampleRef.Text
                Msg &= vbLf & "Any " & cboSampleRef.Text & " samples that you enter will be numbered using Format: YY/00000."
                Msg &= vbLf
                Msg &= vbLf & "You should set a Format in " & TICK & " Setup > Reference Numbers " & TICK & " before entering samples."
                Msg &= vbLf & "Would you like to do this now?"
                If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Labbie Warning in Sub ParseSampleFormat") = vbYes Then
                    Tab = cboSampleRef.Text
                    frmReferences.ShowDialog()
                Else
                    SampleFormat = "YY/00000"
                    SampleResetEvery = 1
                End If
            End If

        Loop While SampleFormat = ""

        ParseSampleFormat()

Done:
        ErrMsg = ""
        Exit Sub
oops:
        Msg = ErrorToString() & vbLf & ErrMsg
        Call MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub CustomizeSampleGrid in " & Me.Name)
        Resume Done
    End Sub

    Sub HideSampleColumns()
        ' Layer serves as the check that the grid's columns exist yet; without them each named
        ' lookup returns Nothing and setting Visible would fail.
        If dgvSamples.Columns("Layer") Is Nothing Then Exit Sub
        dgvSamples.Columns("Layer").Visible = False
        dgvSamples.Columns("LabSite").Visible = False
        dgvSamples.Columns("CemPerc").Visible = False
        dgvSamples.Columns("CemMixType").Visible = False
        dgvSamples.Columns("TruckNo").Visible = False
        dgvSamples.Columns("Lane").Visible = False
        dgvSamples.Columns("TempC").Visible = False
    End Sub

    ''' <summary>
    ''' Each argument is a flag, and nonzero shows that column. Only Layer can be hidden here; the
    ''' others are only turned on, so callers hide everything first through HideSampleColumns.
    ''' </summary>
    Sub ShowSampleColumns(ByVal Layer As Long, ByVal CemPerc As Long, ByVal CemMix As Long, ByVal LabSite As Long, ByVal TruckNo As Long, ByVal Lane As Long, ByVal TempC As Long)
        If dgvSamples.Columns("Layer") Is Nothing Then Exit Sub
        dgvSamples.Columns("Layer").Visible = (Layer <> 0)
        If Layer <> 0 Then dgvSamples.Columns("Layer").Visible = True
        If LabSite <> 0 Then dgvSamples.Columns("LabSite").Visible = True
        If CemPerc <> 0 Then dgvSamples.Columns("CemPerc").Visible = True
        If CemMix <> 0 Then dgvSamples.Columns("CemMixType").Visible = True
        ' Comparing a Long with Nothing compares it with 0, so these three tests match the <> 0
        ' tests above.
        If Not TruckNo = Nothing Then dgvSamples.Columns("TruckNo").Visible = True
        If Not Lane = Nothing Then dgvSamples.Columns("Lane").Visible = True
        If Not TempC = Nothing Then dgvSamples.Columns("TempC").Visible = True
    End Sub

    Sub CustomizeDataGridCombo()
        On Error GoTo oops
        Dim Str As String
        Dim ValA(1) As Object
        ' Tables.Add fails if LabSiteList already exists in bDataSet and sends control to oops, so
        ' this list is built once per data set.
        bDataSet.Tables.Add("LabSiteList")
        bDataSet.Tables("LabSiteList").Columns.Add("LabSite", System.Type.GetType("System.Byte"))
        bDataSet.Tables("LabSiteList").Columns.Add("TypeName", System.Type.GetType("System.String"))
        ' Value and caption pairs. The loop ends only when Str is empty, so each Parse call must
        ' remove the token it returns. Val(" 1") gives 1 because Val skips leading blanks, and the
        ' value is stored in a Byte column.
        Str = "0,Not Stabilised, 1,On Site, 2,In Lab"
        ' LoadDataRow with True adds each row as already accepted; BeginLoadData holds off
        ' notifications and constraint checks until EndLoadData.
        bDataSet.Tables("LabSiteList").BeginLoadData()
        While Str > ""
            ValA(0) = Val(Parse(Str, ","))
            ValA(1) = Parse(Str, ",")
            bDataSet.Tables("LabSiteList").LoadDataRow(ValA, True)
        End While
        bDataSet.Tables("LabSiteList").EndLoadData()
        With dcbLabSite
            .Name = "LabSite"
            .ValueMember = "LabSite"
            .DisplayMember = "TypeName"
            .ToolTipText = "How was the sample Stabilised?"
            .DataSource = bDataSet.Tables("LabSiteList")
        End With
Done:
        Exit Sub
oops:
        Call MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub CustomizeDataGridCombo in " & Me.Name)
        Resume Done
    End Sub

    ''' <summary>
    ''' The static ClientIX and ProjectNo remember the last pair loaded, so repeated combo events
    ''' for the same pair return early. Force sets ProjectNo to -1 so the comparison fails and the
    ''' list reloads.
    ''' </summary>
    Private Sub CheckBoxListSetupForProject(Optional ByVal Force As Boolean = False)
        On Error GoTo oops
        Static ClientIX As String = ""
        Static ProjectNo As Int32 = -1
        ErrMsg = "Sub CheckBoxListSetupForProject"
        ' Not while the form loads (the combos' first rows, before RefID is read): that list would be kept.
        If fLoading Then Exit Sub
        If Force Then ProjectNo = -1
        If IsNothing(cboClient.SelectedValue) Then Exit Sub
        If IsNothing(cboProject.SelectedValue) Then Exit Sub
        If cboClient.SelectedValue = ClientIX And cboProject.SelectedValue = ProjectNo Then Exit Sub
        ClientIX = cboClient.SelectedValue
        ProjectNo = cboProject.SelectedValue
        conn = New OleDbConnection(ConStr)
        Dim SampleTestAdapter As OleDbDataAdapter

        ' OleDb placeholders are positional, so the AddWithValue calls below must stay in ClientIX
        ' then ProjectNo order. ItemTab joins PrIX, BillFor and Description with tabs using the
        ' Access & operator, and Chk starts False on every row.
        Dim SQL As String = "SELECT Prices.PrIX, False AS Chk"
        SQL &= ", Prices.PrIX &'" & vbTab & "'& BillFor &'" & vbTab & "'& Description AS ItemTab"
        SQL &= " FROM (ProjectPrices INNER JOIN Prices ON ProjectPrices.PrIX = Prices.PrIX)"
        SQL &= " WHERE ClientIX=? AND ProjectNo=?"

        ' While the button text is "&More >>", BillFor is limited to general categories plus those
        ' of the set Soil and Asph flags; with only Asph set, the list ends 'Composite','Asphalt'.
        If cmdMoreTests.Text = "&More >>" Then
            SQL &= " AND BillFor IN ('Travel','Visit','Standing','Generic','Composite'"
            If LookupInt("SELECT [Soil?] FROM RefNumbers WHERE RefID=" & RefID) Then
                SQL &= ",'Indicator','Road Ind','Found Ind','Sieve','Atterberg','Hydrometer','MOD','CBR','UCS','Field','Classifications'"
            End If
            If LookupInt("SELECT [Asph?] FROM RefNumbers WHERE RefID=" & RefID) Then
                SQL &= ",'Asphalt'"
            End If
            SQL &= ")"
        End If

        SampleTestAdapter = New OleDbDataAdapter(SQL, conn)
        SampleTestAdapter.SelectCommand.Parameters.AddWithValue("ClientIX", ClientIX)
        SampleTestAdapter.SelectCommand.Parameters.AddWithValue("ProjectNo", ProjectNo)
        SampleTestAdapter.FillLoadOption = LoadOption.OverwriteChanges
        ' Clear fails on the first call, when SampleTestList does not yet exist, so that error is
        ' ignored; Fill then creates the table, and OverwriteChanges replaces held rows with
        ' fetched values.
        On Error Resume Next
        bDataSet.Tables("SampleTestList").Clear()
        On Error GoTo oops
        SampleTestAdapter.Fill(bDataSet, "SampleTestList")
        With CheckBoxListTests
            .DataSource = bDataSet.Tables("SampleTestList")
            .DisplayMember = "ItemTab"
            .ValueMember = "Chk"
            .CheckOnClick = True
        End With
        ' Ticks are applied only after binding, because SetItemChecked works on the bound item
        ' indexes.
        CheckBoxListTickForSample()
        CheckBoxListTests.Visible = True
Done:
        Exit Sub
oops:
        Call MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub CheckBoxListSetupForProject in " & Me.Name)
        Resume Done
    End Sub

    ''' <summary>
    ''' Stores the ticked PrIX values for the sample in SampleNew in the cache. SaveIndex holds
    ''' entries like 'A1':0, that map a sample key to its SaveList slot.
    ''' </summary>
    Private Sub CheckBoxListGetData()
        On Error GoTo oops
        If SampleNew = "" Then Exit Sub ' comming Into Form
        Dim ListFor As String = ""
        Cnt = 0

        SaveIndex = Replace(SaveIndex, "''", "'")
        ' The closing quote keeps 'A1' from matching 'A10'. With SaveIndex 'A1':0,'B2':1, and
        ' SampleNew B2, Idx is 8, Mid from 8 + 5 = 13 gives 1, and Val reads 1.
        Idx = InStr(SaveIndex, "'" & SampleNew & "'")
        If Idx Then
            ListFor = Mid(SaveIndex, Idx + Len("'" & SampleNew & "':"))
            Idx = Val(ListFor) ' elements are strings, but Index acts as Integer
        Else
            ' A sample not yet listed gets a new slot at the end of SaveList, and its key is
            ' appended with that slot number.
            Idx = UBound(SaveList) + 1
            ReDim Preserve SaveList(Idx)
            SaveIndex &= "'" & SampleNew & "':" & Idx & ","
        End If

        ' The slot holds the key followed by each checked PrIX in quotes, such as 'B2':'17','23',
        ' and CheckBoxListTickForSample reads this back.
        ListFor = "'" & SampleNew & "':"

        For Each Itm In CheckBoxListTests.CheckedIndices
            PrIX = CheckBoxListTests.Items(Itm).Item(0)
            ListFor &= "'" & PrIX & "',"
            Cnt += 1
        Next
        SaveList(Idx) = ListFor
        StatusBarSet(Cnt & " added to CheckBoxList for Saving " & ListFor)
        ' Sample takes the current row and SampleNew is cleared, so a repeat call with no new tick
        ' exits at the top.
        If SamplesBindingSource.Current Is Nothing Then
            Sample = ""
        Else
            Sample = SamplesBindingSource.Current("SampleIX").ToString
        End If
        SampleNew = ""
Done:
        Exit Sub
oops:
        Hed = "Error in Sub CheckBoxListGetData in " & Me.Name
        Msg = ErrorToString()
        ' Retry reruns the failing line, Ignore continues after it, and Abort leaves the sub.
        Select Case MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.AbortRetryIgnore, Hed)
            Case MsgBoxResult.Abort
                Resume Done
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Sub

    ''' <summary>
    ''' Ticks the tests of the current sample, using its cached SaveList entry when one exists and
    ''' the SampleTests rows otherwise.
    ''' </summary>
    Private Sub CheckBoxListTickForSample(Optional ByVal Force As Boolean = False)
        On Error GoTo oops
        Dim List As String
        If fLoading Then Exit Sub
        ' Mono moves a list with rows to position -1 as it reloads, and its Current then throws.
        If SamplesBindingSource.Position < 0 OrElse SamplesBindingSource.Current Is Nothing Then
            Sample = ""
            Exit Sub
        Else
            Sample = SamplesBindingSource.Current("SampleIX").ToString
        End If
        ' does it exist?
        SaveIndex = Replace(SaveIndex, "''", "'")
        Idx = InStr(SaveIndex, "'" & Sample & "'")
        If Idx Then
            ' Parse splits off the sample key before the colon into tmp, and removing the quotes
            ' turns 'B2':'17','23', into 17,23,.
            tmp = Mid(SaveIndex, Idx + Len("'" & Sample & "':"))
            Idx = Val(tmp) ' elements are strings, but Index acts as Integer
            List = SaveList(Idx)
            tmp = Parse(List, ":")
            List = Replace(List, "'", "")
        Else
            ' Quotes in the key are doubled so that the SQL string literal stays valid.
            SQL = "SELECT PrIX FROM SampleTests WHERE SampleIX='" & Replace(Sample, "'", "''") & "'"
            List = ListValues(SQL)
        End If
        ' While fLoading is True, CheckBoxListTests_ItemCheck ignores the ticks set here; Done
        ' resets it on a normal exit or Abort.
        fLoading = True
        If List = "" Then ' No Tests
            For Itm = 0 To CheckBoxListTests.Items.Count - 1
                CheckBoxListTests.SetItemChecked(Itm, False)
            Next
        Else
            ' Find tests
            For Itm = 0 To CheckBoxListTests.Items.Count - 1
                PrIX = CheckBoxListTests.Items(Itm).Item(0)
                CheckBoxListTests.SetItemChecked(Itm, ListHas(List, CStr(PrIX)))
            Next
            StatusBarSet("Refreshed CheckBoxList for Sample = " & Sample & " - " & CheckBoxListTests.CheckedItems.Count & " Tests.")
        End If
Done:
        fLoading = False
        Exit Sub
oops:
        Hed = "Error in Sub CheckBoxListTickForSample in " & Me.Name
        Msg = ErrorToString()
        Select Case MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.AbortRetryIgnore, Hed)
            Case MsgBoxResult.Abort
                Resume Done
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Sub

    ''' <summary>
    ''' Matches an item against a comma list whose parts may carry quotes, ignoring spaces and case.
    ''' For 17,23, the trailing empty part never matches a nonblank item.
    ''' </summary>
    Private Function ListHas(ByVal List As String, ByVal Item As String) As Boolean
        For Each Part As String In Split(List, ",")
            If Trim(Replace(Part, "'", "")) = Trim(Item) Then Return True
        Next
        Return False
    End Function

    Private Sub CheckBoxListTests_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles CheckBoxListTests.ItemCheck
        If fLoading Then Exit Sub
        On Error GoTo oops
        If SamplesBindingSource.Current Is Nothing Then
            Sample = ""
        Else
            Sample = SamplesBindingSource.Current("SampleIX").ToString
        End If
        ' With no current sample key the click is reported, but the checkbox still changes.
        If Len(Sample) = 0 Then
            Msg = "Please Enter the Sample Data first!"
            Call MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub CheckBoxListTests_ItemCheck in " & Me.Name)
        ElseIf e.NewValue = CheckState.Checked Then
            ErrMsg = "Added New item"
            StatusBarSet("User Ticked CheckBoxList for Sample = " & Sample)
            SampleNew = Sample
        Else
            ErrMsg = "Removed item: Adding to Deleted 'Where' List"
            PrIX = CheckBoxListTests.Items(e.Index).Item(0)
            ' Each untick appends an OR clause with quotes doubled, so DelWhere grows into a chain
            ' of sample and PrIX pairs to delete.
            DelWhere = DelWhere & " OR (SampleIX='" & Replace(Sample, "'", "''") & "' AND PrIX='" & Replace(PrIX, "'", "''") & "')"
            StatusBarSet("User Unticked CheckBoxList for Sample=" & Sample & " PrIX=" & PrIX)
            SampleNew = Sample
        End If
        ' Either change enables the save button.
        BindNavSaveItem.Enabled = True
Done:
        ErrMsg = ""
        Exit Sub
oops:
        Msg = ErrorToString() & vbLf & ErrMsg
        Msg &= vbLf & vbLf & "SampleIX = " & Sample
        Msg &= vbLf & "PrIX = " & PrIX
        Call MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub CheckBoxListTests_ItemCheck in " & Me.Name)
        Resume Done
    End Sub
End Class
