Imports System.Windows.Forms
Imports Labbie.My

''' <summary>Issue 11, jobs 25-26 and issue 12 job 39's Search Sample Register: frmSampleRegister.</summary>
Public Class Issue11RegisterTests

    ''' <summary>
    ''' A new database, logged in, and the main window shown as the start shows it, without its Shown
    ''' start path again: its MDI children only load inside a shown main window.
    ''' </summary>
    Private Shared Sub Start()
        Dim main = MyProject.Forms.MDImain
        For Each f In main.MdiChildren
            f.Close()
        Next
        NewDatabase()
        LogIn()
        ' as MDImain_Shown does after the log-in: the Register menus take their reference names
        main.CustomiseMenus()
        If main.Visible Then Exit Sub
        GetType(Form).GetField("shown_raised", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(main, True)
        main.Show()
    End Sub

    ''' <summary>Runs the SQL, its ? markers taking Args in order, through the program's own query helper.</summary>
    Private Shared Function Query(ByVal SQL As String, ByVal ParamArray Args() As Object) As List(Of Object)
        Return Labbie.QueryColumn(SQL, Args)
    End Function

    ''' <summary>Client ABC (Acme) with project 1 "Main Road" (reference ABC-01) priced for the tests PrIXs.</summary>
    Private Shared Sub ClientWithProject(ByVal ParamArray PrIXs() As String)
        Query("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,1)", "ABC", "Acme")
        Query("INSERT INTO Projects (ClientIX, ProjectNo, Project, ProjectRef, [Active?]) VALUES (?,?,?,?,1)", "ABC", 1, "Main Road", "ABC-01")
        For Each p In PrIXs
            Query("INSERT INTO Prices (PrIX, TestCode, Description, Rate, Unit) VALUES (?,?,?,?,?)", p, p, "Test " & p, 100, "ea")
            Query("INSERT INTO ProjectPrices (ClientIX, ProjectNo, PrIX, Rate, BillFor) VALUES (?,?,?,?,?)", "ABC", 1, p, 100, "Atterberg")
        Next
    End Sub

    ''' <summary>Types the value into the cell of the grid as a user does (the new row too).</summary>
    Private Shared Sub TypeCell(ByVal Grid As DataGridView, ByVal Row As Integer, ByVal Col As String, ByVal Value As String)
        If Grid.CurrentCell Is Nothing OrElse Grid.CurrentCell.RowIndex <> Row OrElse Grid.CurrentCell.OwningColumn.Name <> Col Then Grid.CurrentCell = Grid.Rows(Row).Cells(Col)
        Console.WriteLine("AFTER ri=" & Grid.CurrentCell.RowIndex & " rows=" & Grid.Rows.Count & " same=" & (Grid.CurrentCell.OwningRow Is Grid.Rows(Math.Max(0, Grid.CurrentCell.RowIndex))) & " dgv=" & (Grid.CurrentCell.DataGridView IsNot Nothing) & " addr=" & Grid.CurrentCellAddress.ToString())
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = Value
        Grid.NotifyCurrentCellDirty(True)
        Grid.EndEdit()
    End Sub

    Private Shared Function Tests(ByVal frm As frmSampleRegister) As List(Of String)
        Return frm.CheckBoxListTests.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r(0))).ToList()
    End Function

    ' ---- Job 25: Soil Tests > Register <reference name> ----
    <Fact>
    Public Sub RegisteringASoilJobSavesItsSampleAndTestsWithReferenceNumbers()
        RunUi(Sub()
                  Start()
                  ClientWithProject("AT1", "SV1")
                  Dim main = MyProject.Forms.MDImain
                  main.mnuTestsReg1.PerformClick()
                  Dim frm = main.MdiChildren.OfType(Of frmSampleRegister)().Last()
                  frm.cboClient.SelectedValue = "ABC"
                  Application.DoEvents()
                  Dim dbg = Function(n As String) CStr(GetType(frmSampleRegister).GetField(n, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm))
                  Assert.True(frm.txtOurRef.Text <> "", String.Join(" | ", Messages) & " JobFormat=" & dbg("JobFormat") & " Cen=" & CStr(frm.cboCostCentRef.SelectedValue) & " proj=" & CStr(frm.cboProject.SelectedValue) & " cur=" & Cursor.Current.ToString() & " fmov=" & dbg("fMoving") & " fload=" & dbg("fLoading") & " ff=" & dbg("fFirstProject"))
                  Assert.Equal("9223/ABC-01/001/" & Format(Today, "yy"), frm.txtOurRef.Text)
                  Dim ds = CType(GetType(frmSampleRegister).GetField("bDataSet", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frm), DataSet)
                  Dim src = TryCast(frm.CheckBoxListTests.DataSource, DataTable)
                  Assert.True(Tests(frm).Count = 2, "src=" & If(src Is Nothing, "none", src.TableName & ":" & src.Rows.Count & " inDS=" & (src.DataSet IsNot Nothing)) & " tables=" & String.Join(",", ds.Tables.Cast(Of DataTable).Select(Function(t) t.TableName & ":" & t.Rows.Count)) & " items=" & frm.CheckBoxListTests.Items.Count & " vis=" & frm.CheckBoxListTests.Visible & " " & String.Join(" | ", Messages))
                  Assert.Equal({"AT1", "SV1"}, Tests(frm))
                  Console.WriteLine("CC " & If(frm.dgvSamples.CurrentCell Is Nothing, "none", frm.dgvSamples.CurrentCell.RowIndex & "/" & frm.dgvSamples.CurrentCell.OwningColumn.Name))
                  TypeCell(frm.dgvSamples, 0, "Description", "Red gravel")
                  Assert.Equal(Format(Today, "yy") & "/A011", CStr(frm.dgvSamples.Rows(0).Cells("SampleIX").Value))
                  frm.CheckBoxListTests.SetItemChecked(0, True)
                  frm.BindNavSaveItem.PerformClick()
                  Assert.True(Shown("Update successful"), String.Join(" | ", Messages))
                  Assert.Equal("ABC|1|9223/ABC-01/001/" & Format(Today, "yy"), CStr(Query("SELECT ClientIX || '|' || ProjectNo || '|' || RefOur FROM Jobs").Single()))
                  Assert.Equal("Red gravel", CStr(Query("SELECT Description FROM Samples WHERE SampleIX=?", Format(Today, "yy") & "/A011").Single()))
                  Assert.Equal({"AT1"}, Query("SELECT PrIX FROM SampleTests").Select(Function(o) CStr(o)).ToArray())
              End Sub)
    End Sub
End Class
