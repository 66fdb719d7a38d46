' Lets the user record field test results for samples in a form bound to the FieldData table
' through FieldDataBindingSource. Load fills the FieldData, Samples and SampleTests tables, fills
' the tester list, opens a blank new row and restores the last tester. A row whose SampleIX is
' still empty counts as an unused new row, so save, cancel and the navigation buttons discard it
' with CancelEdit before acting. SaveAllOK commits the current edit and writes FieldData back to
' the database. The fLoading flag, shared by these methods, keeps the go-to combo's handler from
' adding or moving rows while the form is loading, saving or closing.
Option Compare Text

Imports Microsoft.VisualBasic.Compatibility.VB6

Public Class frmTestFieldData

    Private fLoading As Boolean                     'disables changed event on controls during load
    ''' <summary>
    ''' Used in the caption, the window-state calls and the InUse setting key.
    ''' </summary>
    Private myFormNo As Integer = 0                     'Form sequence no.

    Private Sub frmTestField_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        ' Rebuilds the caption on each activation so it shows the form number and the current
        ' sample.
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text

    End Sub

    Private Sub frmFieldData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        On Error GoTo Error_Renamed

        Msg = "Please copy (use Ctrl+Insert) and forward this error message along with the Log file to the developers at support@labdev.example"

        FieldDataTableAdapter.Connection.ConnectionString = ConStr
        FieldDataTableAdapter.Fill(LabbieDataSet2.FieldData)

        SamplesTableAdapter.Connection.ConnectionString = ConStr
        SamplesTableAdapter.Fill(LabbieDataSet2.Samples)

        LabbieDataSet2.SampleTests.Clear()              'blank data is stored in SampleTests
        SampleTestsTableAdapter.Connection.ConnectionString = ConStr
        LabbieDataSet2.SampleTests.Constraints.Clear()
        SampleTestsTableAdapter.Fill(LabbieDataSet2.SampleTests)

        ErrMsg = "Setting Default Values"
        LabbieDataSet2.FieldData.TestDateColumn.DefaultValue = Today
        SQL = "SELECT DISTINCT Tester FROM FieldData"
        ' Only testers with a test in the last 91 days are offered in the tester list.
        SQL = SQL & " WHERE TestDate>#" & Support.Format(Today.AddDays(-91), "dd mmm yyyy") & "#"
        SQL = SQL & " ORDER BY Tester"
        SetComboDataList(cboTester, SQL)

        ErrMsg = "Adding Default Record"
        ' The blank row opened here is the one discarded later if no SampleIX is entered.
        FieldDataBindingSource.AddNew()
        ' Mono's BindingSource stays on the first saved row.
        FieldDataBindingSource.Position = FieldDataBindingSource.Count - 1
        fLoading = True                                                             'disables changed events on controls

        ' fLoading is True at this point, so clearing the go-to combo cannot trigger an add or a
        ' move in its handler.
        cboSampleGoTo.SelectedIndex = -1
        ' Falls back to gUser when no tester has been saved for this form.
        cboTester.Text = GetSetting("Labbie", Me.Name, "Tester", gUser)

        BindNavSaveItem.Enabled = True

' Both success and error paths end here, so fLoading is always reset and the form's handlers
' become active again.
Exit_Sub:
        ErrMsg = ""
        fLoading = False
        Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub

Error_Renamed:
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        GetDataSetErrors(LabbieDataSet2)
        MsgBox(ErrMsg & vbLf & vbLf & "Error caused by data corruption. " & Msg, vbExclamation, "Error in Sub LoadData in " & Me.Name)
        Resume Exit_Sub
        Resume

    End Sub

    Private Sub form_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        On Error GoTo Error_Renamed

        gReportType = ""

        ' Under Option Compare Text this is True for any non-empty tester, so a blank tester never
        ' overwrites the saved one.
        If cboTester.Text > "" Then
            SaveSetting("Labbie", Me.Name, "Tester", cboTester.Text)
        End If                                              'persist Tester

        ' Only form numbers above 1 are added to the key: form 2 clears the setting under the form
        ' name followed by 2, while forms 0 and 1 use the plain form name.
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")

Exit_Sub:
        ErrMsg = ""
        Exit Sub

Error_Renamed:
        Hed = "Error in Sub frmTestField_Closing in " & Me.Name
        Msg = ErrorToString$()
        MsgBox(Msg, vbExclamation, Hed)
        Resume Exit_Sub
        Resume

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        fLoading = True                                     'Flag to bypass form events
        If txtSampleIX.Text = "" Then FieldDataBindingSource.CancelEdit()       'dump the new record
        Me.Close()

    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' On a failed save the form stays open, so the user's entries are kept for correction.
        If SaveAllOK Then 'if current record saved OK then
            fLoading = True                                     'Flag to bypass form events
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Returns True only if every step succeeds. Any error shows ErrMsg, which names the last step
    ''' started, and returns False.
    ''' </summary>
    Public Function SaveAllOK() As Boolean

        On Error GoTo Error_Renamed

        fLoading = True                                     'Flag to bypass form events
        ErrMsg = "Starting Function SaveAllOK"
        ' Stops an untouched blank row from being written to the database.
        If txtSampleIX.Text = "" Then
            FieldDataBindingSource.CancelEdit()             'dump the new record
        End If
        ' Pushes pending control values into the bound row before the edit is ended.
        Me.Validate()

        ErrMsg = "FieldDataBindingSource.EndEdit"
        WriteBoundValues(FieldDataBindingSource)
        ' EndEdit commits the row to the DataTable, and Update then sends the DataTable's changes
        ' to the database, so this order matters.
        FieldDataBindingSource.EndEdit()

        ErrMsg = "FieldDataTableAdapter.Update"
        FieldDataTableAdapter.Update(LabbieDataSet2.FieldData)

        SaveAllOK = True

Exit_Function:
        ErrMsg = ""
        fLoading = False                                    'enables changed events on controls
        Exit Function

Error_Renamed:
        Hed = "Failed to Save - Function SaveAllOK in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, vbExclamation, Hed)
        SaveAllOK = False
        Resume Exit_Function
        Resume

    End Function

    Private Sub BindNavSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        ' Save stays disabled after a successful save, because only Load enables it.
        If SaveAllOK() Then BindNavSaveItem.Enabled = False
    End Sub

    Private Sub BindingNavigatorMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveFirstItem.Click, BindingNavigatorAddNewItem.Click
        ' Moving back, moving to the first row or adding a row first drops the current row if it
        ' has no sample.
        If txtSampleIX.Text = "" Then FieldDataBindingSource.CancelEdit()       'dump the new record
    End Sub

    Private Sub cboSampleGoTo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSampleGoTo.SelectedIndexChanged

        On Error GoTo Error_Renamed

        If fLoading Then GoTo Exit_Sub

        ' Find returns -1 when no FieldData row has the chosen SampleIX, which starts a new test
        ' for that sample.
        Dim ix As Integer = FieldDataBindingSource.Find("SampleIX", cboSampleGoTo.Text)
        If ix = -1 Then
            ' The tester is held in tmp so the new test keeps the same tester.
            tmp = cboTester.Text
            ' The current row is reused if its SampleIX is still empty; otherwise a blank row is
            ' added first, so an existing test is never overwritten.
            If txtSampleIX.Text > "" Then AddNewRow(FieldDataBindingSource)    'add a blank line first
            txtSampleIX.Text = cboSampleGoTo.Text
            If tmp > "" Then cboTester.Text = tmp
            MsgBox("Added New Test for Sample " & txtSampleIX.Text, vbInformation, "New FieldData Test.")
        Else
            If txtSampleIX.Text = "" Then FieldDataBindingSource.CancelEdit()       'dump the new record
            FieldDataBindingSource.Position = ix
        End If

Exit_Sub:
        Exit Sub

Error_Renamed:
        Hed = "Error in Sub cboSampleGoTo_SelectedIndexChanged in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, vbExclamation, Hed)
        Resume Exit_Sub
        Resume

    End Sub

    ''' <summary>
    ''' Binding errors are reported along with the current sample, and the user can keep working.
    ''' </summary>
    Private Sub FieldDataBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles FieldDataBindingSource.DataError
        Msg = e.Exception.ToString
        Msg = Msg & vbLf & "on Sample " & txtSampleIX.Text
        MsgBox(Msg, vbInformation, "FieldDataBindingSource_DataError")
    End Sub

    Private Sub frmTestField_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Window state is saved under the form number, matching the call made when the form is
        ' activated.
        SaveWindowState(Me, "", myFormNo)
    End Sub

    Private Sub txtSampleIX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged
        ' Keeps the caption in step with the sample currently shown.
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
    End Sub
End Class
