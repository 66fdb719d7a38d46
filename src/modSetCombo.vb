''' <summary>
''' Fills combo boxes. The list forms are comma-separated: either "value,text,value,text,..." or
''' plain texts whose value is their position (0, 1, 2, ...). The value is what a combo bound on
''' SelectedValue stores; the text is what it shows.
''' </summary>
Module modSetCombo

    Private Sub SetComboTable(ByVal cbo As ComboBox, ByVal List As String, ByVal ValueType As Type, ByVal Pairs As Boolean)
        Dim Tbl As New DataTable("List")
        Tbl.Columns.Add("Value", ValueType)
        Tbl.Columns.Add("Text", GetType(String))
        Dim Items() As String = Split(List, ",")
        If List = "" Then Items = New String() {}
        Dim n As Integer = 0
        Do While n < Items.Length
            If Pairs Then
                Dim Txt As String = ""
                If n + 1 < Items.Length Then Txt = Items(n + 1)
                If ValueType Is GetType(String) Then Tbl.Rows.Add(Items(n), Txt) Else Tbl.Rows.Add(Val(Items(n)), Txt)
                n += 2
            Else
                Tbl.Rows.Add(Tbl.Rows.Count, Items(n))
                n += 1
            End If
        Loop
        cbo.DataSource = Nothing
        cbo.DisplayMember = "Text"
        cbo.ValueMember = "Value"
        cbo.DataSource = Tbl
    End Sub

    ''' <summary>Integer values: "value,text,..." pairs when Pairs, else texts numbered from 0.</summary>
    Public Sub SetComboListInt(ByVal cbo As ComboBox, ByVal List As String, ByVal Pairs As Boolean)
        SetComboTable(cbo, List, GetType(Integer), Pairs)
    End Sub

    ''' <summary>Byte values: texts numbered from 0.</summary>
    Public Sub SetComboListByte(ByVal cbo As ComboBox, ByVal List As String)
        SetComboTable(cbo, List, GetType(Byte), False)
    End Sub

    ''' <summary>Text values: "value,text,..." pairs.</summary>
    Public Sub SetComboListText(ByVal cbo As ComboBox, ByVal List As String)
        SetComboTable(cbo, List, GetType(String), True)
    End Sub

    ''' <summary>The items are the first field of each row of the query (e.g. the recent testers).</summary>
    Public Sub SetComboDataList(ByVal cbo As ComboBox, ByVal SQL As String)
        Dim Keep As String = cbo.Text
        cbo.Items.Clear()
        cbo.Items.AddRange(ColumnValues(SQL).ToArray())
        cbo.Text = Keep
    End Sub

End Module
