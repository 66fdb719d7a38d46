Option Compare Text

Imports System.Data.DataTableReader
Imports System.Data.DataTable
Imports Labbie.GetSampleInfo
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmSampleRegister
    Inherits System.Windows.Forms.Form
    '
    '==================================================================
    '   Form for Partial Class frmSampleRegister - make sure the 
    '   ------- declaration is the same on all parts of the form.
    '==================================================================
    '
    Private SampleIX As String = ""  ' Holds the Sample Index code for the selected Sample.
    Private bRowDeleted As Boolean  ' Used for _RowDeleted event
    Private NDays As Long = 7 'Note number of days from journal in GetNumDays
    Private Size1 As Int64 = 150, Size2 As Int64 = 150 ' Splitter initial settings
    Private fDateAsked As Boolean = False   ' Asked for Date since form activated?
    Private fFirstProject As Boolean = False ' First Project in Selector Combo selected during Form_Load?
    Private fAdding As Boolean = False       ' Controls adding booking in times
    Private fMoving As Boolean = False       ' Controls moving line to another job
    Private bRemove As Boolean = False       ' Is this item to be removed from the list?
    Private NumberPart As String = ""
    Private SampleID1 As String = ""
    '
    ' .NET Bindingsource (general purpose data storage)
    ' See .NET bindingsource class for more details
    ' Used along with DataSet bDataSet to transfer sample data
    ' (Also has Sort and Filter property)                          
    Private bBindingSource As New System.Windows.Forms.BindingSource
    Private bDataSet As New DataSet  ' .NET dataset (general purpose data storage)
    Private b2BindingSource As New BindingSource

    Dim dgvCombo As New DataGridViewComboBoxColumn
    '
    Private fDuplicateFlg As Boolean = False ' Set Duplicate called from our form btn RATHER than menu or others
    Private fLoading As Boolean = True
    Private d As New BindingSource
    Private CopyTests As String = ""    ' For copying Billables from one job to another
    '
    Dim SamplesWidths As String = "70,80,20,80,100,50,50,100,80,60,50,40,80,60,50,50"

    Dim BillingWidths As String = "164,216,41,33,51,58,32" ' Must set these two widths by code
    Dim SampleTestWid As String = "50,230"
    '
    Private Suppress As String = "" ' Equate field names to be suppressed
    Private SuppCnt As Int16 = 0
    Dim SaveIndex As String = ""
    Dim DelWhere As String = ""

    Public myFormNo As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub SetCheckBoxDefaults()
        On Error GoTo ErrHandler
        ' ============================================================
        '   Set default tickboxes to match current project defaults
        ' ============================================================
        If ProjectsBindingSource.Current("ResultByEmail?") = "True" Then
            JobsBindingSource.Current("ResultByEmail?") = "True"
        Else
            JobsBindingSource.Current("ResultByEmail?") = "False"
        End If
        '
        If ProjectsBindingSource.Current("ResultByFax?") = "True" Then
            JobsBindingSource.Current("ResultByFax?") = "True"
        Else
            JobsBindingSource.Current("ResultByFax?") = "False"
        End If
        '
        If ProjectsBindingSource.Current("ResultByPickUp?") = "True" Then
            ' The project field is "ResultByPickUp?" but the job field is "ResultPickUp?". The
            ' names differ between the two tables.
            JobsBindingSource.Current("ResultPickUp?") = "True"
        Else
            JobsBindingSource.Current("ResultPickUp?") = "False"
        End If
        If ProjectsBindingSource.Current("ResultByPost?") = "True" Then
            JobsBindingSource.Current("ResultByPost?") = "True"
        Else
            JobsBindingSource.Current("ResultByPost?") = "False"
        End If
        '
ExitHere:
        Exit Sub
ErrHandler:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, _
               "Error in Sub SetCheckBoxDefaults in " & Me.Name)
        Resume ExitHere
    End Sub

    Private Sub cmdDuplicate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDuplicate.Click
        On Error GoTo ErrHandler
        '===============================================================
        '   Duplicate last row in Gridview dgvSamples for multi-entry
        '===============================================================
        Dim SampRow As String = ""
        If dgvSamples.Rows.Count > 1 Then
            '
            TestsCopy(False) ' Copy the previous sample's tests, if any
            '
            For j = 0 To dgvSamples.ColumnCount - 1
                ' The cell values are captured before AddNew, because AddNew makes the new, empty
                ' row current.
                SampRow = SampRow & dgvSamples.CurrentRow.Cells(j).Value.ToString & ControlChars.Tab
            Next
            '
            ' Add new sample to dataset of last sample;
            '
            SamplesBindingSource.AddNew()
            ' Mono's BindingSource does not move to the row AddNew adds (.NET does).
            SamplesBindingSource.Position = SamplesBindingSource.Count - 1

            ' Every value was followed by a tab, so Split yields one extra empty element. For
            ' example, 3 columns give 4 elements, and the loop stops at Length-2.
            Dim SampCol() As String = SampRow.Split(ControlChars.Tab)
            For j = 0 To SampCol.Length - 2
                '!! Suppress assigning value if blank - otherwise other
                '   datasources assume a blank first item in the combo
                If SampCol(j) > "" Then
                    '
                    If dgvSamples.Columns(j).Name = "SampleIX" Then
                        ' The SampleIX column always gets a freshly numbered reference rather than
                        ' a copy of the source row's.
                        GetNextSampleIX()
                        dgvSamples.CurrentRow.Cells(j).Value = SampleIX
                    Else
                        dgvSamples.CurrentRow.Cells(j).Value = SampCol(j)
                    End If
                Else
                    dgvSamples.CurrentRow.Cells(j).Value = System.DBNull.Value
                End If
                '
            Next
            ' An edit is opened and ended on the current cell so the grid commits the values
            ' assigned above.
            dgvSamples.BeginEdit(True)
            dgvSamples.EndEdit()
            '
            ' Paste tests, if any
            '
            TestsPaste(False) ' Paste the previous sample's tests, if any
            '
        Else
            Msg = "There is no current row to duplicate"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Can't Duplicate Row!")
        End If
ExitHere:
        Exit Sub
ErrHandler:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, _
               "Error in Sub cmdDuplicate_Click in " & Me.Name)
        Resume ExitHere
    End Sub

    Private Sub GetNextSampleIX()
        '=======================================================================
        '   Increment Sample Number part of SampleIX according to User Column
        '   Settings for "Sample Format"
        '=======================================================================
        ErrMsg = "Working out Sample Reference: 3 - Increment AlphaNumeric"
        ' SampleFormat must be set before the pattern is built. CustomizeSampleGrid is called when
        ' it is Nothing.
        If SampleFormat Is Nothing Then
            CustomizeSampleGrid()
        End If
        ' A SampleIX starting with ">" is taken, less the ">", as the reference to increment from.
        ' In that case the table is not searched for the current maximum.
        If SampleIX.StartsWith(">") Then
            SampleIX = Mid(SampleIX, 2)
        Else
            SampleIX = ""
            ' Restrict check for duplicate samples' SampleIX to those
            ' with the same Reset condition as the new Sample being created;
            Select Case SampleResetEvery
                ' The duplicate search is limited to samples made in the same period as
                ' dtpDateMade: from 1 January of that year up to 1 January of the next.
                Case 1  ' Yearly
                    SQL = "DateMade>='1/1/" & Year(dtpDateMade.Value) & "' AND "
                    SQL = SQL & "DateMade<'1/1/" & 1 + Year(dtpDateMade.Value) & "'"
                Case 2  ' Monthly
                    ' The monthly range runs from the 1st of the made month up to MonthEnd of the
                    ' made date.
                    SQL = "DateMade>='" & _
                        VB6.Format(dtpDateMade.Value, "1 mmm yyyy") & "' AND DateMade<'" & _
                        VB6.Format(MonthEnd(dtpDateMade.Value), "dd mmm yyyy") & "'"
                Case Else   ' No restriction
                    SQL = ""
            End Select
            '
            tmp = SampleFormat
            ' The LIKE pattern is built from SampleFormat: "\A0" becomes "A%", "A0" becomes "%%",
            ' every other "0" becomes "%", and spaces are removed. Single quotes become double
            ' quotes so VB6.Format emits the quoted text literally. DataTable's LIKE takes wildcards
            ' only at the ends, so the pattern is cut after its first "%" (the length test keeps the shape).
            tmp = Replace(tmp, "\A0", "A%")
            tmp = Replace(tmp, "A0", "%%")
            tmp = Replace(tmp, "0", "%")
            tmp = Replace(tmp, " ", "")
            tmp = Replace(tmp, "'", Chr(34))
            ' The pattern is formatted with dtpDateMade, so any date parts in it
            ' come from the made date.
            tmp = VB6.Format(dtpDateMade.Value, tmp)
            SQL = SQL & " AND SampleIX LIKE '" & Strings.Left(tmp, InStr(tmp & "%", "%")) & "'"
            ' The length must also match, so MAX only compares references of the same shape as the
            ' format. Longer ones with suffixes are skipped.
            SQL = SQL & " AND LEN(SampleIX)=" & Len(tmp)
            ' When the reset rule adds no date range, this drops the leading " AND " that the LIKE
            ' clause started with.
            If Mid(SQL, 1, 5) = " AND " Then SQL = Mid(SQL, 6)
            '
            On Error GoTo ErrorHandler1
            ' With no matching sample, Compute returns DBNull; assigning it to the String raises
            ' error 13, which ErrorHandler1 resumes past. SampleIX stays "" and the count starts
            ' from 0.
            SampleIX = LabbieDataSet2.Samples.Compute("MAX(SampleIX)", SQL)
        End If
        '
        ' SampleIX examples are:
        ' 2006-HB-209-LAB2-FREE-RR-BJ-b1-rerun
        ' 2005-HB-0001-LAB1-B2B-RR-BJ
        ' 2005-HB-0002-LAB2-PROJ-ABC-BJ-b22
        ' Find out which portion of these corresponds to chars 6-9 of "HB\A0RR\A0BJ"
        '
        ' Also, note that SampleFormat and JobFormat are like this: VV\A0TT\A0\0RRRrrr
        ' NumberPart is the numberic component of the String: "HB\A00209RR\A0BJ"
        ' In it's simplest form to extract a number from a fixed position in a String;
        ' we have the number now, in pos 1-4, starting one to the right of \A0
        '
        ' Example (some shortcuts have been assumed here that also work okay):
        ' "PHB/0003/TJ7\A0\0RRRrrr"
        ' write as: SampleFormat "[PHB/]\A0[\0RRRrrr]"
        '                        "0795/HB/0003"   "TJ0795/003"
        On Error GoTo ErrorHandler
        ' The previous candidate is fed back in on each pass, so the number keeps climbing until
        ' no sample in Samples already has that SampleIX.
        Do
            If SampleIX = "" Then
                SampleIX = 0   ' set to start our count at 0
                SampleID1 = 0  ' and match existing functions
            Else
                ' Mid's third argument is a length, so SampleNoEnd is used here as the count of
                ' characters taken from SampleNoStart.
                SampleID1 = Mid(SampleIX, SampleNoStart, SampleNoEnd)
            End If
            ' SampleIncrement:=NumberAsString eg 9Z to A0
            ' SampleID1:=increment of Number eg 0009Z to 0010
            '
            If SampleFormat.Contains("A0") And Not SampleFormat.Contains("\A0") Then
                ' eg. A\A0BC or A0\A0BC
                SampleIX = IncrementAlphaNumeric(SampleID1, SampleFormat, _
                                                 SampleNum, dtpDateMade.Value, "", "")
            Else
                ' Val reads leading digits only, so "0009Z" gives 9.
                SampleIX = RefFormat(Val(SampleID1), SampleFormat, dtpDateMade.Value, "", "")
            End If
            SQL = "SampleIX='" & SampleIX & "'"

            '   Make sure it doesn't already exist (keep incrementing it if it does)
        Loop Until Information.IsDBNull(LabbieDataSet2.Samples.Compute("MAX(SampleIX)", SQL))
ExitHere:
        Exit Sub
' Only error 13 is resumed here. Any other error falls through to ErrorHandler, which shows it and
' leaves.
ErrorHandler1:
        If Err.Number = 13 Then
            Resume Next
        End If
ErrorHandler:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, _
               "Error in Sub GetNextSampleIX in " & Me.Name)
        Resume ExitHere
        Resume
    End Sub

    Private Sub tabSamples_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabSamples.SelectedIndexChanged
        On Error GoTo ErrHandler
        ' Billing is only recalculated on the second tab, and only when there are invoice items.
        If tabSamples.SelectedIndex = 1 Then
            If InvoiceItemsBindingSource.Count > 0 Then
                BillingGridRecalc()
            End If
        End If
ExitHere:
        Exit Sub
ErrHandler:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, _
               "Error in Sub tabSamples_SelectedIndexChanged in " & Me.Name)
        Resume ExitHere
    End Sub

    Private Sub cboProject_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProject.SelectedIndexChanged
        On Error GoTo ErrHandler
        '====================================================================================
        '   Get job reference and look for tests for the project (by that reference)
        '   Each Bill_To Inventory location has a unique inc_in and not_in list
        '   For both the Count is 3, but the test add and remove lists are different
        '
        '   TESTS /REPORTING BOOKED IN  BILLING ITEMS
        '      15  W.Water [ 32] bak/sup  5 aeh  10
        '      20  Road Sed 1[ 32] po4    5 rst  10
        '      20  Road Sed 2[ 32] no3    5 rst  10
        '     Each item is an InventoryID of a different project, tests, and sites
        '
        '   WHEN A SAMPLE IS BEING BOOKED IN; need list of test for that project.
        '      15  W.Water [ 32] bak/sup  5 aeh  10
        '      20  Road Sed 1[ 32] po4    5 rst  10
        '      20  Road Sed 2[ 32] no3    5 rst  10
        '
        '      15  W.Water [ 32] bak/sup 5 aeh
        '      20  Road Sed 1[ 32] po4   5 rst
        '      20  Road Sed 2[ 32] no3   5 rst
        '===================================================================================
        If cboClient.SelectedValue = Nothing Or cboProject.SelectedValue = Nothing Then Exit Sub
        ' Display billing justification in case it is needed
        Call CheckBoxListSetupForProject(False)
        '
        ' Setup billing for current project
        '
        BillingGridUpdate()
        ' Billing is refreshed even while a line is being moved or the app is starting. Only the
        ' job reference step is skipped.
        If fMoving _
           OrElse Cursor.Current = Cursors.AppStarting Then Exit Sub
        LogSetStatus(2, "Client=" & cboClient.Text & ", Project=" & _
                       cboProject.Text & ", Job=" & txtJobID.Text, 0)
        ' The current reference goes onto the back history before a new one is made.
        MaybeClearOurRef()
        JobReference()

ExitHere:
        Exit Sub
ErrHandler:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, _
               "Error in Sub cboProject_SelectedIndexChanged in " & Me.Name)
        Resume ExitHere
    End Sub

    Private Sub cmdClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClient.Click
        On Error GoTo ErrHandler
        '====================================================================
        '   Include the current Client when the Client form appears
        '   Refresh Combo with data from the form when it disappears
        '   Make sure the original client remains as the selected Client
        '====================================================================
        gAction = txtClientIX.Text
        ' gAction carries the current client into frmClient. It is restored to txtClientIX
        ' afterwards, then cleared.
        frmClient.ShowDialog()
        cboClient.Refresh()
        txtClientIX.Text = gAction
        gAction = ""
ExitHere:
        Exit Sub
ErrHandler:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, _
               "Error in Sub cmdClient_Click in " & Me.Name)
        Resume ExitHere
        Resume
    End Sub

    Private Sub cmdProjects_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdProjects.Click
        On Error GoTo ErrHandler
        '====================================================================
        '   Include the current ClientID & Project when the Project form 
        '   appears.  Refresh Combo with data from the form when it 
        '   disappears.  Make sure the current project remains the selected 
        '   Project.
        '====================================================================
        gWherOld = txtClientIX.Text
        gAction = cboProject.SelectedValue
        frmProjects.ShowDialog()
        cboProject.Refresh()
        ' The project is reselected only when the client is unchanged and a project had been
        ' selected.
        If gWherOld = txtClientIX.Text And gAction > "" Then
            cboProject.SelectedValue = gAction
        End If
        gWherOld = ""
        gAction = ""
        Call CheckBoxListSetupForProject(True)
        BillingGridUpdate()

ExitHere:
        Exit Sub
ErrHandler:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, _
               "Error in Sub cmdProjects_Click in " & Me.Name)
        Resume ExitHere
        Resume
    End Sub

    Private Sub cmdResetCols_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetCols.Click
        '========================================================================
        '   Reset the column widths on request to those hard-coded in the form
        '   Proc
        '========================================================================
        ResetColumnWidths()
    End Sub

    Sub ResetColumnWidths()

        On Error GoTo ErrHandler
        SetColumnWidths("RESET", dgvSamples, SamplesWidths)
        SetColumnWidths("RESET", dgvBilling, BillingWidths)
        SetColumnWidths("RESET", dgvBilling, SampleTestWid)
        ' The splitter goes back to a fixed 445 pixels along with the column widths.
        SplitContainer1.SplitterDistance = 445

ExitHere:
        ErrMsg = ""
        Exit Sub
ErrHandler:
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, _
               "Error in Sub ResetColumnWidths in " & Me.Name)
        Resume ExitHere
        Resume

    End Sub

    Private Sub cmdTestsCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestsCopy.Click
        TestsCopy(True)
    End Sub

    Private Sub TestsCopy(ByVal TellUs As Boolean)
        '=========================================================================
        '   Copy billing items into CopyTests string and initialise new items
        '=========================================================================
        On Error GoTo ErrHandler
        '
        CopyTests = ""
        If CheckBoxListTests.Items.Count = 0 Then
            Msg = "There are no Tests for this Project!"
            Msg = Msg & vbLf & "Click [...] next to Project, go to the Billing Tab,"
            Msg = Msg & vbLf & "Add the required tests to the list and then return here."
            MsgBox(Msg, MsgBoxStyle.Information, "No Tests to Copy!")
            '
        ElseIf CheckBoxListTests.CheckedItems.Count = 0 Then
            Msg = "There are no Tests Selected for this Sample!"
            Msg = Msg & vbLf & "Tick the required tests in the list and then copy again."
            Msg = Msg & vbLf & "(Remember, you can Duplicate a Sample with its tests)"
            If TellUs Then MsgBox(Msg, MsgBoxStyle.Information, "No Selected Tests to Copy!")
            '
        Else
            For Itm = 0 To CheckBoxListTests.Items.Count - 1
                PrIX = CheckBoxListTests.Items(Itm).Item(0)
                If CheckBoxListTests.GetItemChecked(Itm) Then
                    ' This gives a comma-terminated list of each ticked item's first field, such
                    ' as "12,15,".
                    CopyTests = CopyTests & PrIX & ","
                End If
            Next
        End If
ExitHere:
        Exit Sub
ErrHandler:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, _
               "Error in Sub TestsCopy in " & Me.Name)
        Resume ExitHere
        Resume
    End Sub

    Private Sub cmdTestsPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTestsPaste.Click
        TestsPaste(True)
    End Sub

    Private Sub TestsPaste(ByVal TellUs As Boolean)
        '=========================================================================
        '   Paste items from CopyTests string into existing checkboxItems array
        '=========================================================================
        Dim NotFound As String
        Dim MatchFound As Boolean
        Dim tmp As String, item As String
        '
        On Error GoTo ErrHandler
        '
        Sample = SamplesBindingSource.Current("SampleIX").ToString
        If CopyTests = "" Then
            Msg = "There are no Tests to Paste."
            Msg = Msg & vbLf & "Tick the required tests in the list for one Sample,"
            Msg = Msg & vbLf & "then Click 'Copy Tests' and Paste again."
            Msg = Msg & vbLf & "Otherwise just Duplicate a Sample with its tests."
            If TellUs Then MsgBox(Msg, MsgBoxStyle.Information, "No Tests to Paste!")
        Else
            NotFound = ""
            tmp = CopyTests
            I = 0
            ' fLoading is held True while ticking so that handlers testing it return early.
            fLoading = True
            Do While tmp > ""
                item = Parse(tmp, ",")
                MatchFound = False
                ' The search resumes at the last match, so copied codes must be in list order. For
                ' a list A,B,C and copy "C,A,", C is ticked but A is reported as not found.
                For Itm = I To CheckBoxListTests.Items.Count - 1
                    If item = CheckBoxListTests.Items(Itm).Item(0) Then
                        CheckBoxListTests.SetItemChecked(Itm, True)
                        I = Itm
                        MatchFound = True
                        Exit For
                    End If
                Next
                If Not MatchFound Then
                    NotFound = NotFound & ", " & item
                End If
            Loop
            fLoading = False
            If NotFound > "" Then
                ' NotFound is built as ", 12, 15". Mid(...,2) drops the first comma, so the
                ' message reads "Items not Found: 12, 15".
                MsgBox("Items not Found:" & Mid(NotFound, 2), MsgBoxStyle.Exclamation, _
                       "Unable to Paste some Tests!")
            End If
            '
            SampleNew = Sample  ' This is giving +ve next item when Dataset.Move called
        End If
ExitHere:
        Exit Sub
ErrHandler:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, _
               "Error in Sub TestsPaste in " & Me.Name)
        Resume ExitHere
        Resume
    End Sub

    Private Sub SamplesBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SamplesBindingSource.PositionChanged
        ' Errors are ignored here, so moving between rows never raises a message box.
        On Error Resume Next
        Call CheckBoxListGetData()
        Call CheckBoxListTickForSample(False)
    End Sub

    Private Sub SplitContainer1_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles SplitContainer1.SplitterMoved
        SplitContainerNote("SplitterMoved")
    End Sub
    Sub SplitContainerNote(ByVal Ms As String)
        Msg = Ms & " SplitContainer1.Width:" & SplitContainer1.Width
        Msg = Msg & ", SplitterDist:" & SplitContainer1.SplitterDistance
        Msg = Msg & ", Panel1.Width:" & SplitContainer1.Panel1.Width
        Msg = Msg & ", Panel2.Width:" & SplitContainer1.Panel2.Width
        Debug.Print(Msg)
    End Sub

    Private Sub cboSampleRef_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSampleRef.SelectedIndexChanged
        On Error GoTo ErrHandler
        '=================================================================================
        '   Set the Cost Centre to that appropriate to the SampleRef via RefNumbers
        '=================================================================================
        If fLoading Then Exit Sub   ' No point until we have the new samples data
        CustomizeSampleGrid()  ' Check the column shortcuts are still valid
        RefID = cboSampleRef.SelectedValue
        CenID = LookupInt("SELECT InCentre FROM RefNumbers WHERE RefID=" & RefID, 0)
        ' A zero from LookupInt means no centre was found, so the cost centre is left as it is.
        If CenID Then cboCostCentRef.SelectedValue = CenID
ExitHere:
        ErrMsg = ""
        Exit Sub
ErrHandler:
        ' Type-mismatch errors (13) end the handler silently, with no message.
        If Err.Number = 13 Then Resume ExitHere
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, _
               "Error in Sub cboSampleRef_SelectedIndexChanged in " & Me.Name)
        Resume ExitHere
        Resume
    End Sub

    Private Sub BatchIDLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub cboCostCentRef_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCostCentRef.SelectedIndexChanged
        If fLoading Then Exit Sub   ' No point until we have the new samples data
        On Error GoTo ErrHandler
        CenID = cboCostCentRef.SelectedValue
        ' The cost centre ID is used as the RefID, which sets the job format and reset rule for
        ' later references.
        JobFormat = LookupString("SELECT RefFormat FROM RefNumbers WHERE RefID=" & CenID)
        JobResetEvery = LookupInt("SELECT ResetAt FROM RefNumbers WHERE RefID=" & CenID, 0)
        Call ParseJobFormat()
ExitHere:
        Exit Sub
ErrHandler:
        ' Type-mismatch errors (13) end the handler silently. Other errors show any earlier ErrMsg
        ' text below the error.
        If Err.Number = 13 Then Resume ExitHere
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, _
               "Error in Sub cboCostCentRef_SelectedIndexChanged")
        Resume ExitHere
    End Sub

    Private Sub txtOurRef_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtOurRef.MouseDoubleClick
        JobReference()
    End Sub

    Private Sub cmdMoreTests_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMoreTests.Click
        ' The button caption doubles as its state, so the texts here must match the ones set
        ' below.
        If cmdMoreTests.Text = "&More >>" Then
            cmdMoreTests.Text = "&Less <<"
            ToolTip1.SetToolTip(cmdMoreTests, "Show only Tests for this Project with a 'Bill for' relevant to " & cboSampleRef.Text)
        Else
            cmdMoreTests.Text = "&More >>"
            ToolTip1.SetToolTip(cmdMoreTests, "Show ALL Tests on the billing list for this Project (Project [...] > Biling tab).")
        End If
        Call CheckBoxListSetupForProject(True)
    End Sub

    Private Sub cmdOurRefBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOurRefBack.Click
        '= = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = =
        '   Back shows the most recent previous reference and shifts the others along,
        '   keeping the current one at the end of the list
        '= = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = =
        tmp = txtOurRef.Text
        ' Going back shows OurRef1 and shifts the others down one place. A non-blank current
        ' reference goes to OurRef3. For example, current X with A,B,C shows A and leaves B,C,X.
        txtOurRef.Text = OurRef1
        OurRef1 = OurRef2
        OurRef2 = OurRef3
        If tmp > "" Then OurRef3 = tmp
    End Sub

    Private Sub cmdOurRefNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOurRefNext.Click
        If txtOurRef.Text > "" Then PushOurRef()
        txtOurRef.Text = ""
        JobReference()
    End Sub

    Public Sub MaybeClearOurRef()
        If txtOurRef.Text > "" Then PushOurRef()
        txtOurRef.Text = ""
    End Sub

    Public Sub PushOurRef()
        '= = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = =
        '   Push the current reference onto OurRef1 - 3, dropping the oldest one.
        '= = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = =
        If OurRef1 = txtOurRef.Text Or txtOurRef.Text = "" Then Exit Sub
        ' For example, pushing X onto A,B,C gives X,A,B, and C is dropped.
        OurRef3 = OurRef2
        OurRef2 = OurRef1
        OurRef1 = txtOurRef.Text
        cmdOurRefBack.Enabled = True
    End Sub

End Class
