' Manages a project's price list. It copies Prices rows into the ProjectPrices grid through its
' binding source, checks the grid for repeated 'Bill For' values, and finds sample tests that have
' no rate for this project, with an option to delete them. It also shows project statistics,
' rebuilds the grid and proposes the next project number. The methods share the form-level tmp,
' SQL, SQ2, Msg and ErrMsg; ErrMsg names the current step so an error handler can choose where to
' resume. Option Compare Text makes the InStr lookups and string comparisons here
' case-insensitive.
Option Compare Text
Imports ADODB

Partial Public Class frmProjects
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wher goes into the WHERE clause unchanged, so the caller must pass a valid SQL condition on
    ''' the Prices table.
    ''' </summary>
    Private Sub AddPrices(ByVal Wher As String)
        ' Allow user to add all prices from current Price List.
        Dim DupNames As String = ""
        Dim inserted As Integer = 0
        On Error GoTo Err
        ' While ErrMsg holds this text, the Err handler resumes at Fin, which restores the grid,
        ' sorts it and reports progress, instead of going straight to Xit.
        ErrMsg = "INSERT INTO ProjectPrices"
        tmp = ""
        ' tmp collects the grid's PrIX values as a comma-led list, e.g. rows 10 and 12 give
        ' ",10,12"; a row with no PrIX adds an empty entry.
        For Each r As DataGridViewRow In dgvProjectPrice.Rows
            tmp = tmp & "," & r.Cells("PrIX").Value
            If IsNothing(r.Cells("PrIX").Value) Then
                r.Dispose()
            End If
        Next
        ' The closing comma lets the search below also match the last entry: ",10,12," contains
        ' ",12,".
        tmp += ","

        SQL = "SELECT PrIX, Test, Rate FROM Prices"
        SQL += " WHERE " & Wher & " ORDER BY PrIX"
        Dim rs As New Recordset
        ' Mono's grid takes the first row added to its empty list for its new row and fails: it
        ' shows no new row while the rows are added.
        dgvProjectPrice.AllowUserToAddRows = False
        With rs
            .Open(SQL, ad)
            Do While .EOF = False
                ' A price already in the grid is not added again; its PrIX is collected in
                ' DupNames for the closing message.
                If InStr(tmp, "," & .Fields("PrIX").Value & ",") <> 0 Then
                    DupNames = DupNames & "," & .Fields("PrIX").Value
                Else
                    ProjectPricesBindingSource.AddNew()
                    ' Mono's BindingSource stays on the current row when it adds one: go to the new row.
                    ProjectPricesBindingSource.Position = ProjectPricesBindingSource.Count - 1
                    ' Each new row takes the price code, the test as its 'Bill For' text, and the
                    ' rate when it is not Null.
                    ProjectPricesBindingSource.Current("PrIX") = .Fields("PrIX").Value
                    ' The client and project numbers come from the form's text boxes, which tie
                    ' the new row to the project shown.
                    ProjectPricesBindingSource.Current("ClientIX") = txtClientIX.Text
                    ProjectPricesBindingSource.Current("ProjectNo") = txtProjectNo.Text
                    ProjectPricesBindingSource.Current("BillFor") = .Fields("Test").Value
                    If Not IsDBNull(.Fields("Rate").Value) Then
                        ProjectPricesBindingSource.Current("Rate") = .Fields("Rate").Value
                    End If
                    ProjectPricesBindingSource.Current("ModifiedBy") = gUser
                    ProjectPricesBindingSource.Current("ModifiedOn") = Now
                    ' Each row is committed before the next AddNew starts another one.
                    ProjectPricesBindingSource.EndEdit()
                    inserted += 1
                End If
                .MoveNext()
            Loop
            .Close()
        End With
        rs = Nothing
        ' Enables the save buttons so the added rows can be saved.
        DataIsDirty(True)
' Fin is reached both after a normal finish and after an error while inserting, so the recordset
' may still be open here.
Fin:
        dgvProjectPrice.AllowUserToAddRows = True
        ' Changing ErrMsg here means a later error resumes at Xit, so the handler cannot loop back
        ' to Fin.
        ErrMsg = "Re-loading the data into the ProjectPrices table"
        If Not rs Is Nothing AndAlso (rs.State And ObjectStateEnum.adStateOpen) <> 0 Then rs.Close()
        rs = Nothing
        dgvProjectPrice.Sort(dgvProjectPrice.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        Msg = Plural(inserted, "Item was", "Items were") & " added from the Price List."
        ' Mid drops the leading comma and Replace spaces the list out: ",10,12" becomes "10, 12".
        If DupNames > "" Then
            Msg += vbLf + vbLf _
                    + "These Existing Items were ignored:" + vbLf _
                    + Replace(Mid(DupNames, 2), ",", ", ")
        End If
        MsgBox(Msg, MsgBoxStyle.Information, "Adding of Default Prices")
Xit:
        ErrMsg = ""
        Exit Sub
Err:
        Msg = ErrorToString()
        ' A duplicate-key error from the database gets a shorter message.
        If InStr(Msg, "duplicate values in the index") <> 0 Then
            Msg = "Existing Items were disregarded."
        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub cmdAddPrices_Click in " & Name)
        If ErrMsg = "INSERT INTO ProjectPrices" Then
            Resume Fin
        End If
        Resume Xit
        Resume
    End Sub
    Private Sub cmdCheckDups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheckDups.Click
        PricesCheckDups()
        PricesCheckMissing()
    End Sub
    ''' <summary>
    ''' Works on the grid rows, not the database, so unsaved edits are included; tmp holds the
    ''' values seen and sr the repeated ones, both as comma-led lists.
    ''' </summary>
    Public Sub PricesCheckDups()
        ' Check whether there are duplicates in the ProjectPrices table:
        Dim sr As String = ""
        On Error GoTo Err
        ErrMsg = "Check for Duplicates in BillFor column"
        tmp = ""
        For Each row As DataGridViewRow In dgvProjectPrice.Rows
            If Not IsDBNull(row.Cells("BillFor").Value) Then
                Msg = row.Cells("BillFor").Value
                ' Adding a comma to tmp lets the last entry match. Example: values A, B, A give
                ' tmp ",A,B" and sr ",A".
                If InStr(tmp & ",", "," & Msg & ",") = 0 Then
                    tmp += "," & Msg
                Else
                    ' A value that appears three or more times is still listed only once.
                    If InStr(sr & ",", "," & Msg & ",") = 0 Then
                        sr += "," & Msg
                    End If
                End If
            End If
        Next
        ' Repeated 'Generic' entries are dropped from the report, so only other repeated values
        ' give a warning.
        sr = Replace(sr, ",Generic", "")
        If sr > "" Then
            sr = Replace(Mid(sr, 2), ",", ", ")
            Msg = "You have non-Generic duplicates in the 'Bill For' Column."
            Msg += vbLf & "Where there are duplicates, the first item found"
            Msg += vbLf & "(lowest item number) is used for automatic billing."
            Msg += vbLf
            Msg += vbLf & "Preferably, delete each unwanted Project Billing line."
            Msg += vbLf & "If you want to keep alternatives, clear their 'Bill For' column."
            Msg += vbLf
            Msg += vbLf & "The duplicates are: " & vbLf & sr
            MsgBox(Msg, MsgBoxStyle.Information, "Warning on Checking Prices: Duplicate Defaults")
        End If
Xit:
        ErrMsg = ""
        Exit Sub
Err:
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub PricesCheckDups in " & Name)
        Resume Xit
        Resume
    End Sub
    ''' <summary>
    ''' Queries the saved ProjectPrices rows for this project, grouped by BillFor, instead of
    ''' reading the grid.
    ''' </summary>
    Public Sub PricesCheckOLD()
        ' Check whether there are duplicates in the ProjectPrices table:
        On Error GoTo Err
        ErrMsg = "Check for Duplicates in BillFor column"
        SQL = "SELECT BillFor FROM ProjectPrices"
        ' Single quotes are doubled for the SQL literal; Val turns non-numeric project text into
        ' 0.
        SQL = SQL & " WHERE ClientIX='" & Replace(txtClientIX.Text, "'", "''") _
                & "' AND ProjectNo=" & Val(txtProjectNo.Text)
        SQL += " GROUP BY BillFor HAVING Count(BillFor)>1"
        SQL += " ORDER BY BillFor"
        tmp = ListValues(SQL)
        If tmp > "" Then
            Msg = "You have duplicates in the 'Bill For' Column."
            Msg += vbLf & "Where there are duplicates, the first item found"
            Msg += vbLf & "(lowest item number) is used for automatic billing."
            Msg += vbLf
            Msg += vbLf & "Preferably, delete each unwanted Project Billing line."
            Msg += vbLf & "If you want to keep alternatives, clear their 'Bill For' column."
            Msg += vbLf
            Msg += vbLf & "The duplicates are: " & vbLf _
                    & Replace(tmp, ",", ", ")
            MsgBox(Msg, MsgBoxStyle.Information, "Warning on Checking Prices")
        End If
Xit:
        ErrMsg = ""
        Exit Sub
Err:
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub PricesCheck in " & Name)
        Resume Xit
        Resume
    End Sub
    ''' <summary>
    ''' First counts the project's prices with no rate; the join queries run only when there are
    ''' any.
    ''' </summary>
    Public Sub PricesCheckMissing()
        ' Check whether there are tests in SampleTests that do not have prices for this project.
        Dim tsts As String = ""
        Dim samps As String = ""
        On Error GoTo Err
        ErrMsg = "Check for entries in SampleTests that do not have Prices"
        SQ2 = " WHERE ProjectPrices.ClientIX='" & Replace(txtClientIX.Text, "'", "''")
        SQ2 += "' AND ProjectPrices.ProjectNo=" & Val(txtProjectNo.Text)
        ' A Null rate and a zero rate both count as missing.
        SQ2 += " AND (ProjectPrices.Rate Is Null OR ProjectPrices.Rate=0)"

        SQL = "SELECT Count(ProjectPrices.PrIX) FROM ProjectPrices" & SQ2
        Dim nr As Integer = LookupInt(SQL, 0)
        If nr <> 0 Then
            ' SQ2 keeps its WHERE clause and gains the FROM and JOINs in front of it; the joins
            ' through Samples and Jobs keep to this project's samples.
            SQ2 = " FROM ((ProjectPrices INNER JOIN SampleTests ON ProjectPrices.PrIX = SampleTests.PrIX)" _
                    & " INNER JOIN Samples ON SampleTests.SampleIX = Samples.SampleIX)" _
                    & " INNER JOIN Jobs ON (Samples.JobID = Jobs.JobID AND Jobs.ClientIX = ProjectPrices.ClientIX" _
                    & " AND Jobs.ProjectNo = ProjectPrices.ProjectNo)" & SQ2
            ' nr is reused: it now counts the sample-test rows that use an unpriced code, not the
            ' unpriced prices.
            nr = LookupInt("SELECT Count(SampleTests.PrIX)" & SQ2, 0)
            SQL = "SELECT DISTINCT ProjectPrices.PrIX" & SQ2 & " ORDER BY ProjectPrices.PrIX"
            tsts = ListValues(SQL)
            SQL = "SELECT DISTINCT SampleTests.SampleIX" & SQ2 & " ORDER BY SampleTests.SampleIX"
            samps = ListValues(SQL)
            ' The lists are spaced for display; the DELETE below turns ", " back into "','" to
            ' build its IN lists.
            tsts = Replace(tsts, ",", ", ")
            samps = Replace(samps, ",", ", ")
        End If
        ' tsts stays empty when no price lacks a rate or no sample test uses one, and both cases
        ' give the status-bar message.
        If tsts > "" Then
            Msg = "There are Samples with Tests that do not have Prices for this Project."
            Msg += vbLf & "Number of Sample-Tests affected: " & nr
            Msg += vbLf & "The Test Codes are: " & tsts
            Msg += vbLf & "The Samples are: " & samps
            Msg += vbLf
            Msg += vbLf & "You can either delete the unpriced Sample-Tests, or cancel and"
            Msg += vbLf & "add the missing prices manually to this Project's Price list."
            Msg += vbLf
            Msg += vbLf & "Delete unpriced Sample-Tests from the above Samples?"
            Msg += vbLf & "OK " & vbTab & "= delete unpriced Sample-Tests"
            Msg += vbLf & vbTab & "(reopen the Sample Registration form to see changes)"
            Msg += vbLf & "Cancel" & vbTab & "= do nothing (tests will be FREE) or fix manually."
            ' Deleting needs OK here and then Yes in a second box; Cancel or No leaves the data
            ' unchanged.
            Select Case MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Delete Tests?")
                Case MsgBoxResult.Ok
                    Msg = "Delete Test Codes: " & tsts
                    Msg += vbLf & "For Samples: " & samps
                    Msg += vbLf
                    Msg += vbLf & "Are you sure?"
                    If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "Delete Tests NOW?") _
                            = MsgBoxResult.Yes Then
                        ' Removes each SampleTests row whose sample and test code are both in the
                        ' lists. Example: samps "S1, S2" gives "IN ('S1','S2')".
                        SQL = "DELETE * FROM SampleTests"
                        SQL += " WHERE SampleIX IN ('" & Replace(Replace(samps, "'", "''"), ", ", "','") & "')"
                        SQL += " AND PrIX IN ('" & Replace(Replace(tsts, "'", "''"), ", ", "','") & "')"
                        ad.Execute(SQL)
                        Msg = "Deleted Test Codes: " & tsts & " for Samples: " & samps
                        StatusBarSet(Msg)
                    End If
            End Select
        Else
            Msg = "All Samples with Tests have Prices for Project " & txtProject.Text
            StatusBarSet(Msg)
        End If
Xit:
        ErrMsg = ""
        Exit Sub
Err:
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub PricesCheckMissing in " & Name)
        Resume Xit
        Resume
    End Sub
    Private Sub cmdStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStats.Click
        Dim CIX As String = txtClientIX.Text
        ' The client text is escaped for the SQL criteria but shown unescaped in the message.
        Dim Crit As String = " WHERE ClientIX='" & Replace(CIX, "'", "''") & "' AND ProjectNo=" & Val(txtProjectNo.Text)
        Msg = "This Project No " & txtProjectNo.Text
        Msg += " for Client '" & CIX & "', has"
        Msg += Statistics(Crit)
        MsgBox(Msg, MsgBoxStyle.Information, "Project Statistics")
    End Sub
    Private Sub cmdBindNavRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBindNavRefresh.Click
        ' Widths are saved before the columns are cleared so that they can be applied again once
        ' SetupProjectPricesGrid rebuilds the grid.
        SaveColumnWidths(Me.Name, dgvProjectPrice)
        dgvProjectPrice.Columns.Clear()
        SetupProjectPricesGrid()
        MsgBox("Refreshed Billing Item List!", MsgBoxStyle.Information, "Refresh done.")
        dgvProjectPrice.RefreshEdit()
        SetColumnWidths(Me.Name, dgvProjectPrice, "194,70,72,73,121,27,100,150")
    End Sub
    Private Sub NextProjectNo()
        ' Nothing changes when no client is selected.
        If Not IsNothing(cboClient.SelectedValue) Then
            ' use the next available project number:
            Dim id As Integer = NextKeyID("Projects", "ProjectNo", "ClientIX='" & Replace(cboClient.SelectedValue, "'", "''") & "'")
            txtClientIX.Text = cboClient.SelectedValue
            txtProjectNo.Text = id
        End If
    End Sub
    Public Sub DataIsDirty(ByVal YesNo As Boolean)
        ' While the form is loading, changes made by data binding do not enable the save buttons.
        If fLoading Then Exit Sub
        BindNavSaveItem.Enabled = YesNo
        cmdOK.Enabled = YesNo
    End Sub
End Class
