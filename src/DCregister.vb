''' <summary>
''' Reference numbers as set up in frmReferences. A format is read from left to right:
''' CCC = the client's ClientIX, PPP = the project's reference, YYYY / YY = the year, MM = the month,
''' a run of 0 or # = the counter (zero-filled to its width), a run of A before such a run = an
''' alphanumeric counter (A00, A01 ... A99, B00 ...), '...' or "..." = literal text,
''' \x = the literal character x, anything else = itself.
''' E.g. 'CCC-##' gives SMITH001-07, '9223/PPP/###/YY' gives 9223/SMITH001-07/012/24,
''' 'YY/00000' gives 24/00123.
''' The reset codes are 1 = every year, 2 = every month, 3 = never.
''' </summary>
Module DCregister

    ''' <summary>
    ''' The parts of a format: "L" literal text, "C" client, "P" project, "Y" / "YYYY" year, "M" month,
    ''' "N" counter run. Only the last counter run counts, as in the forms' format parsing.
    ''' </summary>
    Private Function Tokens(ByVal Fmt As String) As List(Of KeyValuePair(Of String, String))
        Dim T As New List(Of KeyValuePair(Of String, String))
        Dim U As String = UCase(Fmt & "")
        Dim n As Integer = 0, j As Integer
        Do While n < U.Length
            Dim C As Char = U(n)
            If C = "'"c Or C = """"c Then
                j = U.IndexOf(C, n + 1)
                If j < 0 Then j = U.Length
                T.Add(New KeyValuePair(Of String, String)("L", Mid(Fmt, n + 2, j - n - 1)))
                n = j + 1
            ElseIf C = "\"c Then
                T.Add(New KeyValuePair(Of String, String)("L", Mid(Fmt, n + 2, 1)))
                n += 2
            ElseIf Mid(U, n + 1, 3) = "CCC" Or Mid(U, n + 1, 3) = "PPP" Then
                T.Add(New KeyValuePair(Of String, String)(C, ""))
                n += 3
            ElseIf Mid(U, n + 1, 4) = "YYYY" Then
                T.Add(New KeyValuePair(Of String, String)("YYYY", ""))
                n += 4
            ElseIf Mid(U, n + 1, 2) = "YY" Or Mid(U, n + 1, 2) = "MM" Then
                T.Add(New KeyValuePair(Of String, String)(C, ""))
                n += 2
            Else
                j = n
                Do While j < U.Length AndAlso U(j) = "A"c
                    j += 1
                Loop
                If j < U.Length AndAlso (U(j) = "0"c Or U(j) = "#"c) Then
                    Do While j < U.Length AndAlso (U(j) = "0"c Or U(j) = "#"c)
                        j += 1
                    Loop
                    T.Add(New KeyValuePair(Of String, String)("N", U.Substring(n, j - n)))
                    n = j
                Else
                    T.Add(New KeyValuePair(Of String, String)("L", Fmt.Substring(n, Math.Max(j - n, 1))))
                    n += Math.Max(j - n, 1)
                End If
            End If
        Loop
        Return T
    End Function

    ''' <summary>The format written out, with Counter in place of the counter run.</summary>
    Private Function Render(ByVal Fmt As String, ByVal Dt As Date, ByVal ClientIX As String, ByVal ProjectRef As String, _
                            ByVal Counter As String, ByVal ForLike As Boolean) As String
        Dim T As List(Of KeyValuePair(Of String, String)) = Tokens(Fmt)
        Dim Last As Integer = T.FindLastIndex(Function(K) K.Key = "N")
        Dim S As String = ""
        For n As Integer = 0 To T.Count - 1
            Dim Part As String
            Select Case T(n).Key
                Case "C" : Part = ClientIX & ""
                Case "P" : Part = ProjectRef & ""
                Case "Y" : Part = Format(Dt, "yy")
                Case "YYYY" : Part = Format(Dt, "yyyy")
                Case "M" : Part = Format(Dt, "MM")
                Case "N"
                    If n = Last Then
                        S &= Counter
                        Continue For
                    End If
                    Part = T(n).Value
                Case Else : Part = T(n).Value
            End Select
            ' In a Like pattern the characters [ ? * # stand for themselves only inside brackets.
            If ForLike Then Part = System.Text.RegularExpressions.Regex.Replace(Part, "[\[?*#]", "[$0]")
            S &= Part
        Next
        Return S
    End Function

    ''' <summary>Letters (A-run) and digits (0/# run) of a counter run such as "AA000".</summary>
    Private Sub RunSize(ByVal Run As String, ByRef Letters As Integer, ByRef Digits As Integer)
        Letters = Len(Run) - Len(Replace(UCase(Run), "A", ""))
        Digits = Len(Run) - Letters
    End Sub

    ''' <summary>The counter run of the format ("" for none).</summary>
    Private Function CounterRun(ByVal Fmt As String) As String
        Dim T As List(Of KeyValuePair(Of String, String)) = Tokens(Fmt)
        Dim Last As Integer = T.FindLastIndex(Function(K) K.Key = "N")
        If Last < 0 Then Return ""
        Return T(Last).Value
    End Function

    ''' <summary>The counter Value written in Letters letters and Digits digits: (27, 1, 2) gives "A27", (127, 1, 2) "B27".</summary>
    Private Function CounterText(ByVal Value As Long, ByVal Letters As Integer, ByVal Digits As Integer) As String
        If Letters = 0 Then Return Format(Value, StrDup(Math.Max(Digits, 1), "0"))
        Dim Num As Long = Value Mod CLng(10 ^ Digits), L As Long = Value \ CLng(10 ^ Digits)
        Dim S As String = ""
        For n As Integer = 1 To Letters
            S = Chr(Asc("A") + CInt(L Mod 26)) & S
            L \= 26
        Next
        Return S & Format(Num, StrDup(Math.Max(Digits, 1), "0"))
    End Function

    ''' <summary>The value of a counter as written by CounterText; 0 for text that is none.</summary>
    Friend Function CounterValue(ByVal Text As String, ByVal Letters As Integer, ByVal Digits As Integer) As Long
        Text = UCase(Trim(Text & ""))
        If Letters = 0 Then Return CLng(Val(Text))
        If Len(Text) <> Letters + Digits OrElse Not Text Like Replace(Space(Letters), " ", "[A-Z]") & StrDup(Digits, "#") Then Return 0
        Dim L As Long = 0
        For n As Integer = 1 To Letters
            L = L * 26 + (Asc(Mid(Text, n, 1)) - Asc("A"))
        Next
        Return L * CLng(10 ^ Digits) + CLng(Val(Mid(Text, Letters + 1)))
    End Function

    ''' <summary>
    ''' The reference that follows the one numbered LastNo: the format with the counter LastNo + 1,
    ''' the date's year, the client and the project reference. RefFormat(0, "YY/00000", ...) gives
    ''' the first, e.g. "24/00001".
    ''' </summary>
    Public Function RefFormat(ByVal LastNo As Long, ByVal Fmt As String, ByVal Dt As Date, _
                              ByVal ClientIX As String, ByVal ProjectRef As String) As String
        Dim Letters, Digits As Integer
        RunSize(CounterRun(Fmt), Letters, Digits)
        Return Render(Fmt, Dt, ClientIX, ProjectRef, CounterText(LastNo + 1, Letters, Digits), False)
    End Function

    ''' <summary>
    ''' The reference after the alphanumeric counter Last (such as "AB0012", laid out as NumFormat,
    ''' e.g. "AA0000"): AB0012 is followed by AB0013, A99 by B00; none (blank or 0) gives the first.
    ''' </summary>
    Public Function IncrementAlphaNumeric(ByVal Last As String, ByVal Fmt As String, ByVal NumFormat As String, ByVal Dt As Date, _
                                          ByVal ClientIX As String, ByVal ProjectRef As String) As String
        Dim Letters, Digits As Integer
        RunSize(NumFormat, Letters, Digits)
        Return RefFormat(CounterValue(Last, Letters, Digits), Fmt, Dt, ClientIX, ProjectRef)
    End Function

    ''' <summary>
    ''' The highest counter (the NoLen characters from NoStart) among the project references that
    ''' have the format's length Total and match it for this client (Mask = the Like pattern of the
    ''' counter, e.g. "[0-9][0-9]"); "" when there is none.
    ''' </summary>
    Public Function RefMaxProject(ByVal NoStart As Integer, ByVal NoLen As Integer, ByVal Total As Integer, _
                                  ByVal Fmt As String, ByVal ClientIX As String, ByVal Mask As String) As String
        Dim Pattern As String = UCase(Render(Fmt, Today, ClientIX, "", Mask, True))
        Dim Letters As Integer = (Len(Mask) - Len(Replace(Mask, "[A-Z]", ""))) \ 5
        Dim Digits As Integer = (Len(Mask) - Len(Replace(Mask, "[0-9]", ""))) \ 5
        Dim Best As String = ""
        For Each R As String In ColumnValues("SELECT ProjectRef FROM Projects WHERE ProjectRef IS NOT NULL")
            If Len(R) = Total AndAlso UCase(R) Like Pattern Then
                Dim Seg As String = Mid(R, NoStart, NoLen)
                If Best = "" OrElse CounterValue(Seg, Letters, Digits) > CounterValue(Best, Letters, Digits) Then Best = Seg
            End If
        Next
        Return Best
    End Function

    ''' <summary>
    ''' The next "Our Reference" of a table (Jobs or CubeBatches): one more than the highest
    ''' counter (NoLen characters from NoStart, laid out as NumFormat) among its references that
    ''' match the format for this client and project, counted within the year or month of the
    ''' date (DateField) when the format resets then.
    ''' </summary>
    Friend Function NextOurRef(ByVal Table As String, ByVal DateField As String, ByVal NoStart As Integer, ByVal NoLen As Integer, _
                               ByVal Fmt As String, ByVal ResetEvery As Integer, ByVal Dt As Date, ByVal ClientIX As String, _
                               ByVal ProjectNo As String, ByVal NumFormat As String, ByVal Mask As String) As String
        Dim ProjectRef As String = ""
        If InStr(UCase(Fmt), "PPP") > 0 Then
            ProjectRef = NoNullStr(QueryColumn("SELECT ProjectRef FROM Projects WHERE ClientIX=? AND ProjectNo=?", ClientIX, CInt(Val(ProjectNo))).FirstOrDefault())
        End If
        Dim Pattern As String = UCase(Render(Fmt, Dt, ClientIX, ProjectRef, Mask, True))
        Dim S As String = "SELECT RefOur FROM " & Table & " WHERE RefOur IS NOT NULL"
        Dim Refs As List(Of Object)
        Select Case ResetEvery
            Case 1
                Refs = QueryColumn(S & " AND " & DateField & ">=? AND " & DateField & "<?", New Date(Dt.Year, 1, 1), New Date(Dt.Year + 1, 1, 1))
            Case 2
                Refs = QueryColumn(S & " AND " & DateField & ">=? AND " & DateField & "<?", MonthStart(Dt), MonthStart(Dt).AddMonths(1))
            Case Else
                Refs = QueryColumn(S)
        End Select
        Dim Letters, Digits As Integer
        RunSize(NumFormat, Letters, Digits)
        Dim Best As Long = 0
        For Each R As Object In Refs
            If UCase(CStr(R)) Like Pattern Then Best = Math.Max(Best, CounterValue(Mid(CStr(R), NoStart, NoLen), Letters, Digits))
        Next
        Return RefFormat(Best, Fmt, Dt, ClientIX, ProjectRef)
    End Function

    ''' <summary>The next Our Reference of a job (sample register), see NextOurRef.</summary>
    Public Function RefOurJob(ByVal NoStart As Integer, ByVal NoLen As Integer, ByVal Fmt As String, ByVal ResetEvery As Integer, _
                              ByVal Dt As Date, ByVal ClientIX As String, ByVal ProjectNo As String, _
                              ByVal NumFormat As String, ByVal Mask As String) As String
        Return NextOurRef("Jobs", "DateGotSamples", NoStart, NoLen, Fmt, ResetEvery, Dt, ClientIX, ProjectNo, NumFormat, Mask)
    End Function

End Module
