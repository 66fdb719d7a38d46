' Stand-in for the Jet engine (Microsoft Access database engine): Jet SQL as the program writes it -> SQLite SQL.
Imports System.Globalization
Imports System.Text.RegularExpressions

Namespace JetStandIn
    Partial Module JetSql
        Private Class Tok
            Public Kind As Char      ' w word, n [name], s 'string', 9 number, ? parameter, o operator / punctuation
            Public Text As String
            Public Pre As String = ""
            Public Paren As Integer  ' +1 "(", -1 ")"
            Public Assign As Boolean ' the "=" of a SET assignment
            Function Clone() As Tok
                Return DirectCast(MemberwiseClone(), Tok)
            End Function
            Function Is_(ByVal ParamArray words() As String) As Boolean
                For Each w As String In words
                    If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
                Next
                Return False
            End Function
        End Class

        Private Function T(ByVal kind As Char, ByVal text As String, Optional ByVal pre As String = " ") As Tok
            Return New Tok With {.Kind = kind, .Text = text, .Pre = pre, .Paren = If(text = "(", 1, If(text = ")", -1, 0))}
        End Function

        ' Words that end an operand of "&" (and that begin a clause).
        Private ReadOnly StopWords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "AND", "OR", "NOT", "SELECT", "WHERE", "SET", "ON", "AS", "FROM", "VALUES", "LIKE", "IS", "BETWEEN", "IN",
            "THEN", "WHEN", "ELSE", "END", "CASE", "BY", "HAVING", "DISTINCT", "ALL", "TOP", "ORDER", "GROUP", "JOIN",
            "UNION", "ASC", "DESC", "DISTINCTROW", "LIMIT", "INNER", "LEFT", "RIGHT", "OUTER", "INTO", "UPDATE", "DELETE", "INSERT"}
        Private ReadOnly Comparisons As String() = {"=", "<>", "<", ">", "<=", ">=", "!=", ",", ";"}

        Private ReadOnly DateShape As New Regex("^\s*(\d{1,2}/\d{1,2}/\d{2,4}|\d{4}[-/]\d{1,2}[-/]\d{1,2}|\d{1,2}[ -][A-Za-z]{3,9}\.?[ -]\d{2,4}|[A-Za-z]{3,9} \d{1,2},? \d{4})( +\d{1,2}:\d{2}(:\d{2})?( ?[AaPp]\.?[Mm]\.?)?)?\s*$")

        ' A date literal's text in the stored form, or Nothing when the text is no date. #...# literals are read as Jet
        ' reads them (US month/day first); quoted strings as the regional settings read them.
        Private Function DateText(ByVal s As String, ByVal hash As Boolean) As String
            If Not hash AndAlso Not DateShape.IsMatch(s) Then Return Nothing
            Dim d As Date
            Dim cultures() As CultureInfo = If(hash, {CultureInfo.InvariantCulture, CultureInfo.CurrentCulture},
                                                     {CultureInfo.CurrentCulture, CultureInfo.InvariantCulture})
            For Each c As CultureInfo In cultures
                ' A literal with a time alone, such as #10:30#, gets today's date from
                ' Date.TryParse. Jet gives that time on its zero day instead.
                If Date.TryParse(s.Trim(), c, DateTimeStyles.AllowWhiteSpaces, d) Then Return d.ToString(StoredDateFormat, CultureInfo.InvariantCulture)
            Next
            If Date.TryParseExact(s.Trim(), {"d/M/yyyy", "d/M/yyyy H:mm", "d/M/yyyy H:mm:ss", "d/M/yy"}, CultureInfo.InvariantCulture,
                                  DateTimeStyles.None, d) Then Return d.ToString(StoredDateFormat, CultureInfo.InvariantCulture)
            Return Nothing
        End Function

        Private Function Lex(ByVal sql As String) As List(Of Tok)
            Dim toks As New List(Of Tok), i As Integer = 0, n As Integer = sql.Length, pre As String = ""
            While i < n
                Dim c As Char = sql(i), j As Integer
                If Char.IsWhiteSpace(c) Then pre &= c : i += 1 : Continue While
                If c = "'"c OrElse c = """"c Then
                    j = i + 1
                    Do While j < n
                        If sql(j) <> c Then
                            j += 1
                        ElseIf j + 1 < n AndAlso sql(j + 1) = c Then
                            j += 2
                        Else
                            Exit Do
                        End If
                    Loop
                    ' An unclosed quote runs to the end of the text and is taken as closed, where
                    ' Jet stops with a syntax error. An unclosed [, ` or # below is taken the same
                    ' way.
                    Dim body As String = sql.Substring(i + 1, Math.Min(j, n) - i - 1).Replace(c & c, c)
                    ' Jet keeps a quoted literal as written. Here any quoted text shaped like a
                    ' date is rewritten to the stored form, even where it is meant as plain text.
                    body = If(DateText(body, False), body)
                    toks.Add(T("s"c, "'" & body.Replace("'", "''") & "'", pre))
                    i = j + 1
                ElseIf c = "["c OrElse c = "`"c OrElse c = "#"c Then
                    j = sql.IndexOf(If(c = "["c, "]"c, c), i + 1)
                    If j < 0 Then j = n
                    Dim body As String = sql.Substring(i + 1, j - i - 1)
                    If c = "#"c Then
                        body = If(DateText(body, True), body)
                        toks.Add(T("s"c, "'" & body.Replace("'", "''") & "'", pre))
                    Else
                        ' [Table.Field] is Jet's spelling of [Table].[Field].
                        Dim parts() As String = body.Split("."c)
                        For k As Integer = 0 To parts.Length - 1
                            If k > 0 Then toks.Add(T("o"c, ".", ""))
                            toks.Add(T("n"c, "[" & parts(k) & "]", If(k = 0, pre, "")))
                        Next
                    End If
                    i = j + 1
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                    j = i
                    While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "."c)
                        j += 1
                    End While
                    toks.Add(T("9"c, sql.Substring(i, j - i), pre)) : i = j
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c Then
                    j = i + 1
                    If c = "@"c AndAlso j < n AndAlso sql(j) = "@"c Then j += 1
                    While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                        j += 1
                    End While
                    Dim w As String = sql.Substring(i, j - i)
                    If c = "@"c AndAlso Not w.StartsWith("@@") Then
                        toks.Add(T("?"c, "?", pre))
                    Else
                        toks.Add(T("w"c, w, pre))
                    End If
                    i = j
                ElseIf c = "?"c Then
                    toks.Add(T("?"c, "?", pre)) : i += 1
                Else
                    Dim two As String = If(i + 1 < n, sql.Substring(i, 2), "")
                    If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||" Then
                        toks.Add(T("o"c, two, pre)) : i += 2
                    Else
                        toks.Add(T("o"c, c.ToString(), pre)) : i += 1
                    End If
                End If
                pre = ""
            End While
            Return toks
        End Function

        Private Function MatchForward(ByVal toks As List(Of Tok), ByVal i As Integer) As Integer
            Dim d As Integer = 0
            For k As Integer = i To toks.Count - 1
                d += toks(k).Paren
                If d = 0 Then Return k
            Next
            Return toks.Count - 1
        End Function

        Private Function MatchBack(ByVal toks As List(Of Tok), ByVal i As Integer) As Integer
            Dim d As Integer = 0
            For k As Integer = i To 0 Step -1
                d += toks(k).Paren
                If d = 0 Then Return k
            Next
            Return 0
        End Function

        ' Index of the first word w at parenthesis depth 0 from index start, or -1.
        Private Function TopLevel(ByVal toks As List(Of Tok), ByVal start As Integer, ByVal ParamArray w() As String) As Integer
            Dim d As Integer = 0
            For k As Integer = start To toks.Count - 1
                d += toks(k).Paren
                If d = 0 AndAlso toks(k).Kind = "w"c AndAlso toks(k).Is_(w) Then Return k
            Next
            Return -1
        End Function

        Private Function Slice(ByVal toks As List(Of Tok), ByVal a As Integer, ByVal b As Integer) As List(Of Tok)
            Dim r As New List(Of Tok)
            For k As Integer = a To b
                r.Add(toks(k).Clone())
            Next
            If r.Count > 0 AndAlso r(0).Pre = "" Then r(0).Pre = " "
            Return r
        End Function

        Private Function Words(ByVal text As String) As List(Of Tok)
            Return Lex(" " & text)
        End Function

        Public Function Translate(ByVal jetSql As String) As String
            Dim toks As List(Of Tok) = Lex(jetSql)
            While toks.Count > 0 AndAlso toks(toks.Count - 1).Text = ";"
                toks.RemoveAt(toks.Count - 1)
            End While
            If toks.Count = 0 Then Return ""
            Dim tsql As String = TSqlStatement(toks)
            If tsql IsNot Nothing Then Return tsql
            If toks(0).Is_("DELETE") Then toks = DeleteStatement(toks)
            If toks(0).Is_("UPDATE") Then toks = UpdateStatement(toks)
            SelectTop(toks)
            Booleans(toks)
            Concatenation(toks)
            Functions(toks)
            Dim sb As New Text.StringBuilder()
            For Each tk As Tok In toks
                sb.Append(tk.Pre).Append(tk.Text)
            Next
            Return sb.ToString().Trim()
        End Function

        ' DELETE * FROM t ... -> DELETE FROM t ...; DELETE t.* FROM t JOIN ... WHERE w -> DELETE FROM t WHERE rowid IN (...).
        Private Function DeleteStatement(ByVal toks As List(Of Tok)) As List(Of Tok)
            If toks.Count > 1 AndAlso toks(1).Text = "*" Then toks.RemoveAt(1) : Return toks
            If toks.Count < 5 OrElse toks(2).Text <> "." OrElse toks(3).Text <> "*" OrElse Not toks(4).Is_("FROM") Then Return toks
            Dim target As String = toks(1).Text
            Dim w As Integer = TopLevel(toks, 5, "WHERE")
            If w < 0 Then w = toks.Count
            If w = 6 Then toks.RemoveRange(1, 3) : Return toks
            Dim r As List(Of Tok) = Words("DELETE FROM " & target & " WHERE rowid IN (SELECT " & target & ".rowid FROM")
            r.AddRange(Slice(toks, 5, toks.Count - 1))
            r.Add(T("o"c, ")", ""))
            Return r
        End Function

        ' UPDATE t SET t.c=... -> UPDATE t SET c=...; UPDATE with joins (or "UPDATE a, b") -> UPDATE of the target table
        ' whose values and rows come from correlated subqueries over the same joins.
        Private Function UpdateStatement(ByVal toks As List(Of Tok)) As List(Of Tok)
            Dim s As Integer = TopLevel(toks, 1, "SET")
            If s < 0 Then Return toks
            Dim w As Integer = TopLevel(toks, s + 1, "WHERE")
            If w < 0 Then w = toks.Count
            ' The assignments: [start, end] of each, at depth 0 between SET and WHERE.
            Dim asg As New List(Of Integer())
            Dim d As Integer = 0, st As Integer = s + 1
            For k As Integer = s + 1 To w
                If k = w OrElse (d = 0 AndAlso toks(k).Text = ",") Then asg.Add({st, k - 1}) : st = k + 1
                If k < w Then d += toks(k).Paren
            Next
            Dim oneTable As Boolean = (s = 2)
            Dim target As String = toks(1).Text
            If Not oneTable Then
                Dim a0 As Integer = asg(0)(0)
                If toks(a0 + 1).Text = "." Then
                    target = toks(a0).Text
                Else
                    target = toks.Skip(1).First(Function(x) x.Kind = "w"c OrElse x.Kind = "n"c).Text
                End If
            End If
            Dim r As List(Of Tok) = Words("UPDATE " & target & If(oneTable, "", " AS jet_u") & " SET")
            Dim cond As List(Of Tok) = If(w < toks.Count, Slice(toks, w + 1, toks.Count - 1), New List(Of Tok))
            For ai As Integer = 0 To asg.Count - 1
                Dim a As Integer = asg(ai)(0), b As Integer = asg(ai)(1)
                If ai > 0 Then r.Add(T("o"c, ",", ""))
                If toks(a + 1).Text = "." Then a += 2 ' SET T.c= -> SET c=
                Dim eq As Integer = toks.FindIndex(a, Function(x) x.Text = "=")
                r.AddRange(Slice(toks, a, eq - 1))
                r.Add(T("o"c, "=")) : r(r.Count - 1).Assign = True
                If oneTable Then
                    r.AddRange(Slice(toks, eq + 1, b))
                Else
                    r.AddRange(Words("(SELECT"))
                    r.AddRange(Slice(toks, eq + 1, b))
                    r.AddRange(Words("FROM"))
                    r.AddRange(Slice(toks, 1, s - 1))
                    r.AddRange(Words("WHERE " & target & ".rowid = jet_u.rowid"))
                    If cond.Count > 0 Then
                        r.AddRange(Words("AND ("))
                        r.AddRange(Slice(cond, 0, cond.Count - 1))
                        r.Add(T("o"c, ")", ""))
                    End If
                    r.Add(T("o"c, ")", ""))
                End If
            Next
            If oneTable Then
                r.AddRange(Slice(toks, w, toks.Count - 1))
            Else
                r.AddRange(Words("WHERE jet_u.rowid IN (SELECT " & target & ".rowid FROM"))
                r.AddRange(Slice(toks, 1, s - 1))
                If cond.Count > 0 Then r.AddRange(Words("WHERE")) : r.AddRange(cond)
                r.Add(T("o"c, ")", ""))
            End If
            Return r
        End Function

        ' SELECT [DISTINCT] TOP n ... -> SELECT [DISTINCT] ... LIMIT n
        Private Sub SelectTop(ByVal toks As List(Of Tok))
            If Not toks(0).Is_("SELECT") Then Return
            Dim i As Integer = If(toks.Count > 1 AndAlso toks(1).Is_("DISTINCT", "ALL"), 2, 1)
            If toks.Count > i + 1 AndAlso toks(i).Is_("TOP") AndAlso toks(i + 1).Kind = "9"c Then
                Dim n As String = toks(i + 1).Text
                toks.RemoveRange(i, 2)
                ' LIMIT n gives at most n rows. Jet's TOP n also returns every row tied with the
                ' last one on the ORDER BY.
                toks.AddRange(Words("LIMIT " & n))
            End If
        End Sub

        ' Yes/No values are stored as 1/0 (older rows may hold Jet's -1): "x = True" is "x <> 0", a bare True is 1.
        Private Sub Booleans(ByVal toks As List(Of Tok))
            For i As Integer = 1 To toks.Count - 1
                Dim tk As Tok = toks(i), prev As Tok = toks(i - 1)
                Dim isCmp As Boolean = prev.Kind = "o"c AndAlso (prev.Text = "=" OrElse prev.Text = "<>") AndAlso Not prev.Assign
                If tk.Kind = "w"c AndAlso tk.Is_("True", "False", "Yes", "No") Then
                    Dim v As Boolean = tk.Is_("True", "Yes")
                    If isCmp Then
                        ' In Jet, True is -1, so x = True holds only for -1 and x <> True holds
                        ' for every other value. Here any nonzero value counts as True, and a bare
                        ' True or Yes is written as 1, not -1.
                        prev.Text = If(v = (prev.Text = "="), "<>", "=") : tk.Text = "0"
                    ElseIf tk.Is_("True", "False") OrElse prev.Text = "," OrElse prev.Text = "=" OrElse prev.Text = "(" OrElse prev.Is_("SELECT") Then
                        tk.Text = If(v, "1", "0")
                    End If
                ElseIf tk.Kind = "o"c AndAlso (tk.Text = "=" OrElse tk.Text = "<>") AndAlso Not tk.Assign AndAlso i + 2 < toks.Count _
                       AndAlso prev.Text.EndsWith("?]") AndAlso toks(i + 1).Text = "-" AndAlso toks(i + 2).Text = "1" Then
                    tk.Text = If(tk.Text = "=", "<>", "=") : toks(i + 1).Text = "" : toks(i + 2).Text = "0"
                End If
            Next
        End Sub

        Private Function EndsOperand(ByVal tk As Tok) As Boolean
            Return Array.IndexOf(Comparisons, tk.Text) >= 0 OrElse (tk.Kind = "w"c AndAlso StopWords.Contains(tk.Text))
        End Function

        ' a & b & c -> (coalesce(a,'') || coalesce(b,'') || coalesce(c,'')): Jet's & joins text and treats Null as ''.
        Private Sub Concatenation(ByVal toks As List(Of Tok))
            Dim i As Integer = 0
            While i < toks.Count
                If toks(i).Kind <> "o"c OrElse toks(i).Text <> "&" Then i += 1 : Continue While
                Dim L As Integer = i - 1
                While L >= 0
                    If toks(L).Paren = -1 Then
                        L = MatchBack(toks, L) - 1
                    ElseIf toks(L).Paren = 1 OrElse EndsOperand(toks(L)) Then
                        Exit While
                    Else
                        L -= 1
                    End If
                End While
                L += 1
                Dim ops As New List(Of List(Of Tok))
                ops.Add(Slice(toks, L, i - 1))
                Dim k As Integer = i
                While k < toks.Count AndAlso toks(k).Text = "&"
                    Dim e As Integer = k + 1
                    While e < toks.Count
                        If toks(e).Paren = 1 Then
                            e = MatchForward(toks, e) + 1
                        ElseIf toks(e).Paren = -1 OrElse toks(e).Text = "&" OrElse EndsOperand(toks(e)) Then
                            Exit While
                        Else
                            e += 1
                        End If
                    End While
                    ops.Add(Slice(toks, k + 1, e - 1))
                    k = e
                End While
                Dim r As New List(Of Tok) From {T("o"c, "(", toks(L).Pre)}
                For oi As Integer = 0 To ops.Count - 1
                    If oi > 0 Then r.Add(T("o"c, "||"))
                    ops(oi)(0).Pre = If(oi > 0, " ", "")
                    If ops(oi).Count = 1 AndAlso ops(oi)(0).Kind = "s"c Then r.AddRange(ops(oi)) : Continue For
                    r.Add(T("w"c, "coalesce", ops(oi)(0).Pre))
                    r.Add(T("o"c, "(", ""))
                    ops(oi)(0).Pre = ""
                    r.AddRange(ops(oi))
                    r.Add(T("o"c, ",", "")) : r.Add(T("s"c, "''", "")) : r.Add(T("o"c, ")", ""))
                Next
                r.Add(T("o"c, ")", ""))
                toks.RemoveRange(L, k - L)
                toks.InsertRange(L, r)
                i = L + r.Count
            End While
        End Sub

        ' Jet's functions that SQLite lacks or names otherwise.
        Private Sub Functions(ByVal toks As List(Of Tok))
            For i As Integer = toks.Count - 1 To 0 Step -1
                Dim tk As Tok = toks(i)
                ' LIKE takes Jet's * and ? besides % and _.
                If tk.Kind = "s"c AndAlso i > 0 AndAlso toks(i - 1).Is_("LIKE") Then tk.Text = tk.Text.Replace("*"c, "%"c).Replace("?"c, "_"c)
                If tk.Kind <> "w"c OrElse (i > 0 AndAlso toks(i - 1).Text = ".") Then Continue For
                Dim call_ As Boolean = i + 1 < toks.Count AndAlso toks(i + 1).Paren = 1
                Dim empty As Boolean = call_ AndAlso i + 2 < toks.Count AndAlso toks(i + 2).Paren = -1
                Dim close As Integer = If(call_, MatchForward(toks, i + 1), -1)
                Select Case tk.Text.ToUpperInvariant()
                    ' Jet's DISTINCTROW drops duplicates of whole source records, so with a join
                    ' it can keep output rows that look alike. DISTINCT drops every duplicate
                    ' output row.
                    Case "DISTINCTROW" : tk.Text = "DISTINCT"
                    Case "NOW"
                        If empty Then toks.RemoveRange(i + 1, 2)
                        If empty OrElse Not call_ Then tk.Text = "datetime('now','localtime')"
                    Case "DATE"
                        If empty Then toks.RemoveRange(i + 1, 2) : tk.Text = "(date('now','localtime')||' 00:00:00')"
                    Case "LEN" : If call_ Then tk.Text = "length"
                    Case "UCASE" : If call_ Then tk.Text = "upper"
                    Case "LCASE" : If call_ Then tk.Text = "lower"
                    Case "MID" : If call_ Then tk.Text = "substr"
                    Case "NZ" : If call_ Then tk.Text = "ifnull"
                    Case "ISNULL"
                        ' (x) IS NULL gives 1 or 0, where Jet's IsNull gives -1 or 0.
                        If call_ Then tk.Text = "(" : toks(close).Text = ") IS NULL)"
                    Case "YEAR", "MONTH", "DAY"
                        If call_ Then
                            toks(i + 1).Text = "('" & If(tk.Is_("YEAR"), "%Y", If(tk.Is_("MONTH"), "%m", "%d")) & "',"
                            tk.Text = "CAST(strftime" : toks(close).Text = ") AS INTEGER)"
                        End If
                    Case "RIGHT"
                        If Not call_ AndAlso Not (i + 1 < toks.Count AndAlso toks(i + 1).Is_("JOIN", "OUTER")) Then tk.Text = "[Right]"
                End Select
            Next
        End Sub

        ' SQL Server's own statements (the SQLOLEDB path): Nothing when sql is none of them; else the statement with
        ' @@VERSION as the stand-in's version (no "-" before the number, which SQLServerExists reads after the first "-")
        ' and master.dbo.sysdatabases as the list of database files (name, filename).
        Private Function TSqlStatement(ByVal toks As List(Of Tok)) As String
            ' These SET statements are ignored here. In SQL Server, SET DATEFORMAT changes how
            ' later statements read dates, and SET CONCAT_NULL_YIELDS_NULL changes the result of
            ' joining text with Null.
            If toks(0).Is_("SET") AndAlso toks.Count > 1 AndAlso toks(1).Is_("DATEFORMAT", "CONCAT_NULL_YIELDS_NULL") Then Return "SELECT 0 WHERE 0"
            Dim found As Boolean = False
            For i As Integer = toks.Count - 1 To 0 Step -1
                If toks(i).Is_("@@VERSION") Then
                    toks(i).Text = "('Labbie SQL Server stand in - 9.00 on SQLite ' || sqlite_version())" : found = True
                ElseIf toks(i).Is_("sysdatabases") AndAlso i >= 2 AndAlso toks(i - 2).Is_("dbo") Then
                    Dim folder As String = IO.Path.GetDirectoryName(SqlServerFile("master"))
                    ' Only master and the .db files of the folder are listed, with the columns
                    ' name and filename alone. SQL Server also lists tempdb, model and msdb, and
                    ' its sysdatabases has more columns, such as dbid.
                    Dim rows As String = "SELECT 'master' COLLATE NOCASE AS name, '" & IO.Path.Combine(folder, "master.mdf").Replace("'", "''") & "' AS filename"
                    If IO.Directory.Exists(folder) Then
                        For Each f As String In IO.Directory.GetFiles(folder, "*.db")
                            rows &= " UNION ALL SELECT '" & IO.Path.GetFileNameWithoutExtension(f).Replace("'", "''") & "', '" & f.Replace("'", "''") & "'"
                        Next
                    End If
                    Dim first As Integer = If(i >= 4 AndAlso toks(i - 3).Text = "." AndAlso toks(i - 4).Is_("master"), i - 4, i - 2)
                    toks(first).Text = "(" & rows & ") AS sysdatabases"
                    toks.RemoveRange(first + 1, i - first) : i = first : found = True
                End If
            Next
            If Not found Then Return Nothing
            Return String.Join("", toks.Select(Function(x) x.Pre & x.Text)).Trim()
        End Function
    End Module
End Namespace
