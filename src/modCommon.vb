Imports System.Text.RegularExpressions

''' <summary>
''' Helpers shared by all forms: text parsing, window and grid layout kept in the settings, key
''' numbers and small calculations.
''' </summary>
Module modCommon

    ''' <summary>Gravel definition for the Unified classification: 0 not asked yet, 1 or 2 (setting Unified).</summary>
    Public DefGravel As Integer

    ''' <summary>
    ''' Returns the text before the first Delimiter and removes it, with the delimiter, from Text.
    ''' Without a delimiter the whole text is returned and Text becomes "".
    ''' E.g. with Text "12,Soil,3": Parse(Text, ",") gives "12" and leaves "Soil,3".
    ''' </summary>
    Public Function Parse(ByRef Text As String, ByVal Delimiter As String) As String
        Dim P As Integer = InStr(Text, Delimiter)
        If P = 0 Or Delimiter = "" Then
            Parse = Text
            Text = ""
        Else
            Parse = Left(Text, P - 1)
            Text = Mid(Text, P + Len(Delimiter))
        End If
    End Function

    ''' <summary>
    ''' The count with the singular or plural: Plural(1, "item") = "1 item", Plural(3, "item") =
    ''' "3 items", Plural(2, "item was", "items were") = "2 items were".
    ''' </summary>
    Public Function Plural(ByVal Count As Double, ByVal Singular As String, Optional ByVal PluralText As String = "") As String
        If Count = 1 Then Return Count & " " & Trim(Singular)
        If PluralText = "" Then PluralText = Trim(Singular) & "s"
        Return Count & " " & Trim(PluralText)
    End Function

    ''' <summary>The settings value names of a window: the form's name, Key and its number (if above 1).</summary>
    Private Function WindowKey(ByVal Key As String, ByVal FormNo As Integer) As String
        Return Key & IIf(FormNo > 1, CStr(FormNo), "")
    End Function

    ''' <summary>
    ''' Keeps the window's position and size ("Top,Left,Height,Width", as MDImain reads it) and its
    ''' state in the settings under the form's name.
    ''' </summary>
    Public Sub SaveWindowState(ByVal frm As Form, Optional ByVal Key As String = "", Optional ByVal FormNo As Integer = 0)
        Dim R As Rectangle = frm.Bounds
        If frm.WindowState <> FormWindowState.Normal Then R = frm.RestoreBounds
        Dim K As String = WindowKey(Key, FormNo)
        SaveSetting("Labbie", frm.Name, "WindowSize" & K, R.Top & "," & R.Left & "," & R.Height & "," & R.Width)
        If frm.WindowState <> FormWindowState.Minimized Then
            SaveSetting("Labbie", frm.Name, "WindowState" & K, CStr(CInt(frm.WindowState)))
        End If
    End Sub

    ''' <summary>
    ''' Puts the window back where SaveWindowState left it: position, size and state. Without a
    ''' saved state the window takes State. A window without a number yet (FormNo 0) takes the
    ''' first whose "InUse" mark is free, and the form keeps it for its later calls; a form that
    ''' passes none is the one window of its kind.
    ''' </summary>
    Public Sub SetWindowState(ByVal frm As Form, Optional ByVal State As FormWindowState = FormWindowState.Normal, _
                              Optional ByVal Key As String = "", Optional ByRef FormNo As Integer = 1)
        Dim Mark As String = IIf(Key > "", Key, frm.Name) ' the "InUse" mark's section, with the number
        If FormNo = 0 Then
            Do
                FormNo += 1
            Loop While GetSetting("Labbie", WindowKey(Mark, FormNo), "InUse", "") > ""
        End If
        Dim K As String = WindowKey(Key, FormNo)
        ' Every form passes through here (a child window first in ShowChildForm): its bindings work under Mono as in .NET.
        FormatBindings(frm)
        CheckStateBindings(frm)
        ' The form is open: its FormClosed handler deletes this "InUse" mark again.
        SaveSetting("Labbie", WindowKey(Mark, FormNo), "InUse", "True")
        Dim Size As String = GetSetting("Labbie", frm.Name, "WindowSize" & K, "")
        Dim Saved As Integer = Val(GetSetting("Labbie", frm.Name, "WindowState" & K, CStr(CInt(State))))
        If Saved = FormWindowState.Minimized Then Saved = FormWindowState.Normal
        If Size > "" And Saved = FormWindowState.Normal Then
            If frm.WindowState <> FormWindowState.Normal Then frm.WindowState = FormWindowState.Normal
            Dim T As Integer = Val(Parse(Size, ",")), L As Integer = Val(Parse(Size, ","))
            Dim H As Integer = Val(Parse(Size, ",")), W As Integer = Val(Size)
            If H > 0 And W > 0 Then frm.SetBounds(L, T, W, H)
        ElseIf frm.WindowState <> Saved Then
            frm.WindowState = Saved
        End If
    End Sub

    ''' <summary>Keeps the grid's column widths ("w0,w1,...") in the settings of the form.</summary>
    Public Sub SaveColumnWidths(ByVal FormName As String, ByVal dgv As DataGridView)
        Dim W As New List(Of String)
        For Each Col As DataGridViewColumn In dgv.Columns
            W.Add(CStr(Col.Width))
        Next
        SaveSetting("Labbie", FormName, dgv.Name & " Widths", String.Join(",", W))
    End Sub

    ''' <summary>
    ''' Sets the grid's column widths from the form's settings, else from Defaults ("w0,w1,...").
    ''' FormName "RESET" sets the Defaults.
    ''' </summary>
    Public Sub SetColumnWidths(ByVal FormName As String, ByVal dgv As DataGridView, ByVal Defaults As String)
        Dim W As String = Defaults
        If FormName <> "RESET" Then W = GetSetting("Labbie", FormName, dgv.Name & " Widths", Defaults)
        Dim Widths() As String = Split(W, ",")
        For n As Integer = 0 To Math.Min(Widths.Length, dgv.Columns.Count) - 1
            If Val(Widths(n)) > 0 Then dgv.Columns(n).Width = Val(Widths(n))
        Next
    End Sub

    ''' <summary>The highest key of the table (within Where, if given) plus one; 1 for none.</summary>
    Public Function NextKeyID(ByVal Table As String, ByVal KeyField As String, Optional ByVal Where As String = "") As Integer
        Dim S As String = "SELECT Max([" & KeyField & "]) FROM [" & Table & "]"
        If Where > "" Then S &= " WHERE " & Where
        Return LookupInt(S, 0) + 1
    End Function

    ''' <summary>
    ''' Turns an SQL condition on cube batches (gWhere, or "BatchID IN (...)") into a Crystal
    ''' selection formula: fields in braces, the batch ID as {Cubes.BatchID}, IN lists in [ ].
    ''' </summary>
    Public Function FixCrystalBatchSQL(ByVal Whe As String) As String
        Dim S As String = Trim(Whe)
        If UCase(Left(S, 4)) = "AND " Then S = Trim(Mid(S, 5))
        S = Regex.Replace(S, "\[?\b(CubeBatches\.)?BatchID\b\]?", "{Cubes.BatchID}", RegexOptions.IgnoreCase)
        S = Regex.Replace(S, "\[(\w+)\.([\w?]+)\]", "{$1.$2}")
        S = Regex.Replace(S, "(?<![{\w.])(CubeBatches|Cubes)\.(\w+\??)", "{$1.$2}", RegexOptions.IgnoreCase)
        S = Regex.Replace(S, "\[([\w?]+)\]", "{CubeBatches.$1}")
        S = Regex.Replace(S, "\bIN\s*\(([^)]*)\)", "in [$1]", RegexOptions.IgnoreCase)
        S = Regex.Replace(S, "\bLIKE\s+'([^']*)'", Function(M) "like '" & M.Groups(1).Value.Replace("%", "*") & "'", RegexOptions.IgnoreCase)
        Return S
    End Function

    ''' <summary>The name of this computer (the user's name where it has none), as kept in Updates.PC.</summary>
    Public Function GetPCName(ByVal UserName As String) As String
        GetPCName = Environment.MachineName
        If GetPCName = "" Then GetPCName = UserName
    End Function

    ''' <summary>True for an address like name@domain.tld.</summary>
    Public Function IsValidEmail(ByVal Address As String) As Boolean
        Return Regex.IsMatch(Trim(Address), "^[^@\s;,]+@[^@\s;,]+\.[^@\s;,.]+$")
    End Function

    ''' <summary>
    ''' Adds to Msg the row errors of every table of the data set (table, row error and the
    ''' columns in error), so that the caller's message tells what data is at fault.
    ''' </summary>
    Public Sub GetDataSetErrors(ByVal ds As DataSet)
        If ds Is Nothing OrElse Not ds.HasErrors Then Exit Sub
        For Each Tbl As DataTable In ds.Tables
            For Each Row As DataRow In Tbl.GetErrors()
                Msg &= vbLf & Tbl.TableName & ": " & Row.RowError
                For Each Col As DataColumn In Row.GetColumnsInError()
                    Msg &= vbLf & "  " & Col.ColumnName & ": " & Row.GetColumnError(Col)
                Next
            Next
        Next
        LogMessage(0, "DataSet errors:" & Replace(Msg, vbLf, " | "))
    End Sub

    ''' <summary>
    ''' Writes the bound controls' values into the current row, as .NET's EndEdit does before it
    ''' commits; Mono's EndEdit does not, so values set by code (sample numbers, results) would be lost.
    ''' </summary>
    Public Sub WriteBoundValues(ByVal bs As BindingSource)
        Dim Row As DataRowView = TryCast(bs.Current, DataRowView)
        If Row Is Nothing Then Exit Sub
        For Each b As Binding In bs.CurrencyManager.Bindings
            Try
                ' As in .NET, empty text is stored as Null, and a value that cannot be stored is left out.
                If CStr(CallByName(b.Control, b.PropertyName, CallType.Get)) = "" Then
                    ' An empty box leaves alone the text of another box on the same column (the hidden group's twin in
                    ' Asphalt Test Results): .NET writes only a box that was changed; Mono wrote Null over the other's value.
                    If bs.CurrencyManager.Bindings.Cast(Of Binding)().Any(Function(o) o.BindingMemberInfo.BindingField = b.BindingMemberInfo.BindingField AndAlso CStr(CallByName(o.Control, o.PropertyName, CallType.Get)) > "") Then Continue For
                    If Not IsDBNull(Row(b.BindingMemberInfo.BindingField)) Then Row(b.BindingMemberInfo.BindingField) = DBNull.Value
                Else
                    b.WriteValue()
                End If
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' AddNew as .NET's does it: the current row takes its bound controls' values before it is
    ''' ended (Mono's EndEdit writes none) and the new row becomes current (Mono's stays put).
    ''' </summary>
    Public Sub AddNewRow(ByVal bs As BindingSource)
        WriteBoundValues(bs)
        bs.AddNew()
        bs.Position = bs.Count - 1
    End Sub

    ''' <summary>
    ''' Turns on formatting in the control's bindings and its children's, as their designer lines
    ''' ask: Mono's Binding drops it, and then a Null chart or a date that the control cannot take
    ''' throws on every move, which stops the list's later events (related lists never follow).
    ''' </summary>
    Public Sub FormatBindings(ByVal Parent As Control)
        For Each c As Control In Parent.Controls
            For Each b As Binding In c.DataBindings
                b.FormattingEnabled = True
                RemoveHandler b.Parse, AddressOf EmptyIsNull
                AddHandler b.Parse, AddressOf EmptyIsNull
            Next
            FormatBindings(c)
        Next
    End Sub

    ''' <summary>
    ''' Parses an empty box as Null where the column is not text, as .NET does: Mono's parse fails,
    ''' so the box fails validation and the form cannot be closed.
    ''' </summary>
    Private Sub EmptyIsNull(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If TypeOf e.Value Is String AndAlso CStr(e.Value) = "" AndAlso e.DesiredType IsNot GetType(String) Then e.Value = DBNull.Value
    End Sub

    ''' <summary>
    ''' Converts a Yes/No column (Null: Indeterminate) to the CheckState of the check boxes bound to it
    ''' and back, as .NET's Binding does; Mono's throws "Invalid cast from 'System.Boolean' to 'System.Windows.Forms.CheckState'".
    ''' </summary>
    Public Sub CheckStateBindings(ByVal Parent As Control)
        For Each c As Control In Parent.Controls
            For Each b As Binding In c.DataBindings
                If b.PropertyName <> "CheckState" Then Continue For
                ' Once a binding: the form may pass through here again.
                RemoveHandler b.Format, AddressOf FormatCheckState
                RemoveHandler b.Parse, AddressOf ParseCheckState
                AddHandler b.Format, AddressOf FormatCheckState
                AddHandler b.Parse, AddressOf ParseCheckState
            Next
            CheckStateBindings(c)
        Next
    End Sub

    Private Sub FormatCheckState(ByVal sender As Object, ByVal e As ConvertEventArgs)
        e.Value = If(IsDBNull(e.Value), CheckState.Indeterminate, If(CBool(e.Value), CheckState.Checked, CheckState.Unchecked))
    End Sub

    Private Sub ParseCheckState(ByVal sender As Object, ByVal e As ConvertEventArgs)
        e.Value = If(CType(e.Value, CheckState) = CheckState.Indeterminate, DBNull.Value, CObj(CType(e.Value, CheckState) = CheckState.Checked))
    End Sub

    ''' <summary>
    ''' Makes a related list (DataSource a parent BindingSource, DataMember a relation) follow the
    ''' parent's current row and its key, as .NET does; Mono's BindingSource misses a new or
    ''' re-keyed parent row, so its grid shows no rows and cannot add any.
    ''' </summary>
    Public Sub FollowParent(ByVal child As BindingSource)
        Dim Parent = CType(child.DataSource, BindingSource)
        Dim Member As String = child.DataMember
        Dim Shown As String = Nothing
        Dim Follow = Sub()
                         Dim Row = TryCast(Parent.Current, DataRowView)
                         If Row Is Nothing Then Exit Sub
                         Dim Key = Runtime.CompilerServices.RuntimeHelpers.GetHashCode(Row.Row) & "|" & _
                             String.Join("|", Row.Row.Table.DataSet.Relations(Member).ParentColumns.Select(Function(c) Row(c.ColumnName).ToString()))
                         If Key = Shown Then Exit Sub
                         Shown = Key
                         Dim ResetList = GetType(BindingSource).GetMethod("ResetList", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                         If ResetList IsNot Nothing Then ResetList.Invoke(child, Nothing)
                     End Sub
        PositionFollowsList(child)
        AddHandler Parent.ListChanged, Sub(s, e) Follow()
        AddHandler Parent.CurrentChanged, Sub(s, e) Follow()
    End Sub

    ''' <summary>
    ''' Another list (a new parent row's) replaces the binding source's rows: Mono's grid reads them at the
    ''' old list's position ("list position" or "y" out of range) unless the position follows the new list first.
    ''' </summary>
    Public Sub PositionFollowsList(ByVal bs As BindingSource)
        AddHandler bs.CurrencyManager.MetaDataChanged, Sub(s, e) bs.CurrencyManager.Refresh()
    End Sub

    ''' <summary>Add new goes to the new record, as .NET's BindingSource does: Mono's stays on the current one.</summary>
    Public Sub FollowAddNew(ByVal bs As BindingSource)
        AddHandler bs.ListChanged, Sub(s, e) If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(bs(e.NewIndex), DataRowView).IsNew Then bs.Position = e.NewIndex
    End Sub

End Module
