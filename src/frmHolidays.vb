' Maintains the Holidays table through a grid bound to a typed dataset and table adapter, and
' rolls the latest year's holidays forward by one year. Load fills and sorts the grid only after
' GetGridColumns has found each column's index by its data property, and later handlers read those
' indexes. Edits, deletes, Add New and date picks set the shared Dirty flag and enable Save.
' SaveAll writes through the adapter, and SaveAsk checks Dirty when the form closes. The copy
' action bypasses the dataset, inserts rows directly with SQL and then closes the form; Option
' Compare Text makes its holiday-name comparisons ignore case.
Option Compare Text
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Public Class frmHolidays
    Private Col As String
    ''' <summary>
    ''' Column indexes set by GetGridColumns, so code finds cells by field rather than by grid
    ''' position; Co doubles as that method's loop counter.
    ''' </summary>
    Dim Co, Ro, CoHDate, CoHName, CoDayOff, CoFDate, CoModBy, CoModOn As Integer
    ''' <summary>
    ''' Dirty is the unsaved-changes flag that SaveAsk reads. Cell edits, deletes, Add New and date
    ''' picks set it, and Load and a successful SaveAll clear it.
    ''' </summary>
    Dim Loading, Dirty As Boolean
    Dim hol As Integer
    ''' <summary>
    ''' Enables the reset-widths menu while this form is active; Deactivate disables it again and
    ''' saves the window state.
    ''' </summary>
    Private Sub frmHolidays_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        MDImain.mnuViewResetColumnWidths.Enabled = True
        SetWindowState(Me, FormWindowState.Normal, "", 1)
    End Sub
    Private Sub frmHolidays_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The connection string must be set before Fill, or the adapter has nothing to connect
            ' to.
            Me.HolidaysTableAdapter.Connection.ConnectionString = ConStr
            ' Mono's grid takes a row added to its list (the Fill's first one too) for its own new row
            ' and adds a blank one (a null Holidate): it shows no new row, and rows come from Add New.
            Me.dgvHolidays.AllowUserToAddRows = False
            Me.HolidaysTableAdapter.Fill(Me.LabbieDataSet2.Holidays)
            ' Must run before the Sort below, which needs CoHDate.
            GetGridColumns()
            Me.dgvHolidays.Sort(dgvHolidays.Columns(CoHDate), System.ComponentModel.ListSortDirection.Ascending)
            LabbieDataSet2.Holidays.ModifiedByColumn.DefaultValue = gUser
            ' DefaultValue stores the value, so new rows get the Load time, not their own creation
            ' time, unless a date pick stamps ModifiedOn afresh.
            LabbieDataSet2.Holidays.ModifiedOnColumn.DefaultValue = Now()
            LabbieDataSet2.Holidays._DayOff_Column.DefaultValue = True
            LabbieDataSet2.Holidays._FixedDate_Column.DefaultValue = True
        Catch ex As Exception
            Msg = ex.Message & vbLf & "on" & vbLf & ConStr
            Msg = Msg & vbLf & vbLf & "No Data can be Shown!"
            If Not IsNothing(ex.InnerException) Then
                Msg = Msg & vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg = Msg & vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "Error in frmHolidays_Load")
        End Try
        ' Runs whether or not Load failed, so an empty form starts clean with Save disabled.
        Dirty = False
        BindingNavigatorSaveItem.Enabled = False
    End Sub
    Private Sub BindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorSaveItem.Click
        SaveAll()
    End Sub
    ''' <summary>
    ''' Matches columns by DataPropertyName, so the indexes stay right in whatever order the columns
    ''' appear. It also renames each column to its field and sets friendlier headers.
    ''' </summary>
    Public Sub GetGridColumns()
        For Co = 0 To dgvHolidays.Columns.Count - 1
            Col = dgvHolidays.Columns(Co).DataPropertyName
            dgvHolidays.Columns(Co).Name = Col
            Select Case Col
                Case "Holidate"
                    CoHDate = Co
                Case "Holiday"
                    CoHName = Co
                Case "DayOff?"
                    CoDayOff = Co
                    dgvHolidays.Columns(Co).HeaderText = "Day Off?"
                Case "FixedDate?"
                    CoFDate = Co
                    dgvHolidays.Columns(Co).HeaderText = "Fixed Date"
                Case "ModifiedBy"
                    CoModBy = Co
                    dgvHolidays.Columns(Co).HeaderText = "Modified By"
                Case "ModifiedOn"
                    CoModOn = Co
                    dgvHolidays.Columns(Co).HeaderText = "Modified On"
            End Select
        Next
        dgvHolidays.RowTemplate.Height = 18
        ' Six widths, one for each of the six handled fields.
        SetColumnWidths(Me.Name, dgvHolidays, "114,96,74,120,88,101")
    End Sub
    ''' <summary>
    ''' The date picker only shows after Add New, and its changes only reach the grid while it is
    ''' enabled.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        HolidateDateTimePicker.Visible = True
        HolidateDateTimePicker.Enabled = True
        lblHolidate.Visible = True
        Dirty = True
        BindingNavigatorSaveItem.Enabled = True
    End Sub
    Private Sub HolidateDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HolidateDateTimePicker.ValueChanged
        ' Mono's date picker raises no TextChanged when a date is picked.
        If HolidateDateTimePicker.Enabled Then HolidateDateTimePicker_TextChanged(sender, e)
    End Sub
    Private Sub HolidateDateTimePicker_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HolidateDateTimePicker.TextChanged
        'Here we are finding the columns we want to 
        'populate with the same values by column name 
        'so no matter in what order they are in
        ' Mono's grid gives a row added to its empty list no current cell.
        If dgvHolidays.CurrentRow Is Nothing Then dgvHolidays.CurrentCell = dgvHolidays.Rows(HolidaysBindingSource.Position).Cells(CoHDate)
        ' Stamping ModifiedBy and ModifiedOn here means each date pick records who set it and
        ' when. These writes also raise CellValueChanged.
        CType(dgvHolidays.CurrentRow.Cells(CoHDate), DataGridViewCell).Value = HolidateDateTimePicker.Text
        CType(dgvHolidays.CurrentRow.Cells(CoModBy), DataGridViewCell).Value = gUser
        CType(dgvHolidays.CurrentRow.Cells(CoModOn), DataGridViewCell).Value = Now()
        Dirty = True
        BindingNavigatorSaveItem.Enabled = True
    End Sub
    Private Sub SaveAll()
        ' The picker is hidden even if the save below fails, so the user must press Add New again
        ' to pick another date.
        HolidateDateTimePicker.Enabled = False
        HolidateDateTimePicker.Visible = False
        lblHolidate.Visible = False
        Try
            ' Validate commits the grid's pending cell edit and EndEdit pushes the current row
            ' into the table. Without them, Update would not send the row being edited.
            Me.Validate()
            Me.HolidaysBindingSource.EndEdit()
            Me.HolidaysTableAdapter.Update(Me.LabbieDataSet2.Holidays)
        Catch ex As Exception
            Msg = ex.Message & vbLf & "on " & ex.Source
            MsgBox(Msg, MsgBoxStyle.Critical, "Save failed")
            Exit Sub
        End Try

        ' Dirty is cleared only after Update succeeds, so closing still asks after a failed save.
        Dirty = False
        BindingNavigatorSaveItem.Enabled = False
    End Sub

    Private Sub BindingNavigatorCopyHolidays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorCopyHolidays.Click
        On Error GoTo Err_BindingNavigatorCopyHolidays_Click
        Dim GF, EM, FD As Date
        Dim CurDate As Date
        Dim CurHol As Object
        Dim RSDates As ADODB.Recordset
        Dim BY, cy As Long
        Dim sh As String
        Dim Sql As String
        Sql = "SELECT MAX(Holidate) FROM Holidays"
        ' Starts from the latest stored holiday; its year, cy, is the year that gets copied.
        CurDate = LookupDate(Sql)
        'this will get by the year (4 digits)
        BY = Year(Now)
        FD = CurDate.AddYears(-1)
        cy = Year(CurDate)
        ' F_easter_date's result for the year after cy is formatted and parsed back into a Date.
        EM = CDate("#" & VB6.Format(F_easter_date(Year(CDate(CurDate)) + 1), "dd MMM yyyy") & "#")
        GF = EM.AddDays(-2)
        ' GF is two days before EM and FD three days after GF. If EM is 20 Apr, GF is 18 Apr and FD
        ' is 21 Apr.
        FD = GF.AddDays(3)
        ' Refuses to copy once the latest stored holiday already falls in a year later than the
        ' clock's.
        If cy > BY Then
            Msg = "Can't copy holidays because holidays for next year are already available."
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Sorry! You already have holidays for next year!")
            Exit Sub
        End If
        ErrMsg = "Select a record"
        RSDates = New ADODB.Recordset
        With RSDates
            ' A text LIKE match on the four year digits, so it selects rows whose Holidate text
            ' contains cy.
            .Open("SELECT * FROM HOLIDAYS WHERE Holidate LIKE '%" & cy & "%' ", ConStr)
            While Not .EOF
                CurDate = .Fields("Holidate").Value
                sh = (.Fields("Holiday").Value).ToString
                ' Stored Monday Public Holiday rows are skipped because new ones are generated
                ' below wherever a copied date lands on a Sunday.
                If sh <> "Monday Public Holiday" Then
                    Select Case sh
                        Case "Good Friday"
                            CurHol = GF
                        Case "Family Day", "Easter Monday"
                            CurHol = FD
                        Case Else
                            CurHol = CurDate.AddYears(1)
                    End Select
                    Sql = "INSERT INTO Holidays(Holidate, Holiday,[DayOff?],[FixedDate?],ModifiedBy,ModifiedOn)"
                    ' Every copied row gets DayOff 1 and FixedDate 0, whatever the source row had.
                    Sql = Sql & " VALUES ('" & CurHol & "' ,'" & SQLQuotes(sh) & "', 1, 0, '" & SQLQuotes(gUser) & "', Now )"
                    Ad.Execute(Sql)
                    ' A copied holiday on a Sunday gets an extra Monday Public Holiday row the
                    ' next day, with FixedDate 1.
                    If CurHol.DayOfWeek.ToString = "Sunday" Then
                        CurDate = CurHol.AddDays(1)
                        sh = "Monday Public Holiday"
                        Sql = "INSERT INTO Holidays(Holidate, Holiday,[DayOff?],[FixedDate?],ModifiedBy,ModifiedOn)"
                        Sql = Sql & " VALUES ('" & CurDate & "' ,'" & SQLQuotes(sh) & "', 1, 1, '" & SQLQuotes(gUser) & "', Now )"
                        Ad.Execute(Sql)
                    End If
                End If
                .MoveNext()
            End While
            .Close()
        End With
        RSDates = Nothing
        MsgBox("The form will CLOSE to incorporate the new Holidays." & vbCr & "Please remember to manually correct all Public Holidays that do not have a FIXED DATE.", MsgBoxStyle.Exclamation, "Labbie's Message")
        ' The copied rows went straight to the database through Ad. SaveAll only commits pending
        ' grid edits, and setting Dirty afterwards makes closing ask again.
        SaveAll()
        Dirty = True
        Close()
Exit_BindingNavigatorCopyHolidays_Click:
        Exit Sub
Err_BindingNavigatorCopyHolidays_Click:
        Hed = "Error in Sub BindingNavigatorCopyHolidays_Click in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        ' Closes the recordset only if it was opened before the error.
        If Not RSDates Is Nothing AndAlso RSDates.State <> ADODB.ObjectStateEnum.adStateClosed Then RSDates.Close()
        Resume Exit_BindingNavigatorCopyHolidays_Click
        Resume
    End Sub
    Private Sub frmHolidays_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error GoTo Err_frmHolidays_FormClosing
        SaveColumnWidths(Me.Name, dgvHolidays)
        ' SaveAsk returns True only when the user picks Cancel, which keeps the form open. Yes
        ' saves and No closes without saving.
        e.Cancel = SaveAsk("Closing the Form", True)
Exit_frmHolidays_FormClosing:
        ErrMsg = ""
        Exit Sub
Err_frmHolidays_FormClosing:
        Hed = "Error in Sub frmHolidays_FormClosing in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_frmHolidays_FormClosing
        Resume
    End Sub
    ''' <summary>
    ''' Returns False unless Dirty is set and the user cancels. CanCancel False offers only Yes and
    ''' No, so the result is then always False.
    ''' </summary>
    Public Function SaveAsk(ByVal [Event] As String, ByVal CanCancel As Boolean) As Boolean
        If Dirty Then
            Msg = "Save Modified Data before " & [Event] & "?"
            Msg = Msg & vbLf & "If you do not save, your changes will be lost!"
            Dim Buttons As MsgBoxStyle
            If CanCancel Then
                Msg = Msg & vbLf & "(Cancel to stop " & [Event] & ")"
                Buttons = MsgBoxStyle.YesNoCancel
            Else
                Buttons = MsgBoxStyle.YesNo
            End If
            Select Case MsgBox(Msg, Buttons + MsgBoxStyle.Question, "Save Data Now?")
                Case MsgBoxResult.Yes
                    SaveAll()
                Case MsgBoxResult.Cancel
                    SaveAsk = True
            End Select
        End If
    End Function

    ''' <summary>
    ''' Also fires for the values the date picker writes.
    ''' </summary>
    Private Sub HolidaysDataGridView_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvHolidays.CellValueChanged
        Dirty = True
        BindingNavigatorSaveItem.Enabled = True
    End Sub
    ''' <summary>
    ''' The navigator performs the delete itself; the row leaves the database on the next Update.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dirty = True
        BindingNavigatorSaveItem.Enabled = True
    End Sub
    Private Sub cmdResetCols_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetCols.Click
        ResetColumnWidths()
    End Sub
    Public Sub ResetColumnWidths()
        ' Passes "RESET" in place of the form name, with the same six widths that GetGridColumns
        ' uses.
        SetColumnWidths("RESET", dgvHolidays, "114,96,74,120,88,101")
    End Sub
    Private Sub frmHolidays_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        MDImain.mnuViewResetColumnWidths.Enabled = False
        SaveWindowState(Me, "", 1)
    End Sub

End Class
