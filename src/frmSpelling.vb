' Spell-checks the text fields of the calling form named by gTransfer one at a time against a
' Dictionary table that maps Wrong spellings to Right ones. Contro picks the next unvisited field
' and leaves its text in cu. BeginProcess loads that text into the edit box, re-applies earlier
' Change All corrections, lists suggestions and shows an unknown word in red, and highlight then
' selects a stored misspelling. The buttons change, ignore or add words, and OK writes the edited
' text back before moving on, until Contro reports completion and closes the form. All handlers
' share form-level scratch fields, so each relies on what the previous call left in them, and
' Option Compare Text makes =, > and Like case-insensitive.
Option Compare Text
Public Class frmSpelling
    ''' <summary>
    ''' Sentence, Word, L, list, action, start, no and count are scratch shared by every method;
    ''' each call overwrites them, so a value holds only until the next method that sets it.
    ''' </summary>
    Dim Sentence As String = ""
    Dim Word As String = ""
    Dim fb As Boolean
    Dim no As Integer
    Dim start As Integer
    Dim count As Integer
    Dim list As String = ""
    Dim m As System.Text.RegularExpressions.Match
    Dim r As System.Text.RegularExpressions.Regex
    Dim L As String = ""
    ''' <summary>
    ''' Keyed by string, arrays holds both the names of visited fields (value: control index) and
    ''' words from Ignore All (value: loop counter).
    ''' </summary>
    Dim arrays As New Hashtable
    ''' <summary>
    ''' Words already replaced by Change All; BeginProcess rewrites them with their Right value on
    ''' later fields.
    ''' </summary>
    Dim hash As New Hashtable
    Dim iterate As New Hashtable
    ''' <summary>
    ''' Carries the next field's text from Contro to BeginProcess.
    ''' </summary>
    Dim cu As String
    Dim charc As String
    Dim action As String
    Dim current As FormCollection

    ''' <summary>The receiving form being checked: the one open, as its menus open a new form each time.</summary>
    Private ReadOnly Property frmCubeReceive() As frmCubeReceive
        Get
            ' The form is looked up by the name in gTransfer and converted implicitly, so
            ' gTransfer must name an open form of this type whenever Contro or OK run. Inside this
            ' class the name frmCubeReceive means this property, so every use reads the open
            ' instance.
            Return current(gTransfer)
        End Get
    End Property

    Private Sub txtEdit_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEdit.TextChanged
        no = lstSuggestions.Items.Count
        ' Add is enabled only when no suggestions are listed; txtNotDictionary_TextChanged also
        ' sets it, and the last handler to run wins.
        If no > 0 Then cmdAdd.Enabled = False Else cmdAdd.Enabled = True
        ' BeginProcess assigns txtEdit.Text, so this also runs while checking and leaves the
        ' button reading OK whenever the text changed.
        cmdStart.Text = "OK"
        cmdStart.Enabled = True
        ' Under Option Compare Text, > "" is true for any non-empty text.
        If txtEdit.Text > "" Then
            cmdStart.Enabled = True
        Else
            cmdStart.Enabled = False
            lstSuggestions.Items.Clear()
            txtNotDictionary.Text = ""
        End If
    End Sub

    Private Sub cmdIgnoreOnce_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIgnoreOnce.Click
        ' Only the red word is cleared, which disables Add through its TextChanged handler;
        ' nothing is recorded, so the word is flagged again at the next check.
        list = txtNotDictionary.Text
        If list > "" Then
            list = ""
            txtNotDictionary.Text = list
        End If
    End Sub

    Private Sub cmdChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChange.Click
        Sentence = lstSuggestions.SelectedItem
        Word = txtEdit.SelectedText
        ' With a selection, replacing Word inside itself yields just the suggestion and a space:
        ' "teh" selected with "the" chosen becomes "the ".
        If Word > "" Then  'Highlighted Test
            'replace the highlighted text
            txtEdit.SelectedText = Word.Replace(Word, Sentence & Space(1))
        Else
            'replace the first word in  the text box
            Word = txtEdit.Text
            ' Without a selection, the first piece Parse returns goes to L and is not put back;
            ' the text becomes the suggestion, a space and whatever Parse leaves in Word.
            L = Parse(Word, " ")
            txtEdit.Text = Sentence & Space(1) & Word
            lstSuggestions.Items.Clear()
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdChangeAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChangeAll.Click
        Sentence = lstSuggestions.SelectedItem
        ' Works on the selected text, the selection made by highlight or by picking a suggestion.
        Word = txtEdit.SelectedText
        ' Repeats only while separator finds punctuation in the piece; with no suggestion, action
        ' stays empty from the top of the pass, so one message ends the loop.
        Do
            action = "" ' only this word's pieces: the suggestion's pick, Add and OK leave other text here
            ' Text here is the form's own caption used as scratch, which is why the caption is
            ' reset to "Spelling:" at the end.
            Text = Parse(Word, " ")
            If Sentence > "" Then
                ' separator splits punctuation out of L, not out of its argument, so L must hold
                ' the same piece first.
                L = Text
                'separator seperates special characters and numbers from the word 
                separator(Text)
                If action > "" Then Word = Parse(action, " ") ' a word with punctuation: its first piece, as the suggestion's pick looked it up
                ' The bound is read once on entry; after the first pass Word is in hash, so later
                ' passes do nothing, and a word is replaced only once until the form closes.
                For I = 0 To arrays.Count
                    If Not hash.Contains(Word) Then
                        hash.Add(Word, I)
                        If Word <> "" Then  'Highlighted Text
                            txtEdit.SelectedText = Word.Replace(Word, Sentence & Space(1))
                            txtNotDictionary.Text = ""
                        End If
                    End If
                    I += 1
                Next
            Else


                Msg = "invalid operation has been perfomed please ensure" & vbCrLf & "that you choose a suggestion from the list"
                MsgBox(Msg, MsgBoxStyle.Information)
                cmdChangeAll.Enabled = False
            End If

        Loop Until action = ""
        Me.Text = "Spelling:"



    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Sentence = txtEdit.Text
        ' Sentence changes here only through Parse, so the loop ends once Parse empties it.
        While Sentence > ""
            Word = Parse(Sentence, " ")
            ' Called without an argument, separator works on Word with whatever L the last method
            ' left; a piece with punctuation or a digit leaves Word empty, so nothing is added for
            ' it.
            separator()
            ' Apostrophes are doubled to keep the word inside its SQL string literal; a word found
            ' as either a Wrong or a Right value counts as known.
            SQL = "SELECT Right FROM Dictionary WHERE Wrong ='" & Replace(Word, "'", "''") & "'or Right ='" & Replace(Word, "'", "''") & "'"
            SQL = LookupString(SQL)
            If SQL = "" And Word > "" Then
                ' The new row makes the word its own Right, with '.' stored as its Wrong.
                SQL = "INSERT INTO Dictionary ([Right],Wrong)"
                SQL = SQL & " VALUES ('" & Replace(Word, "'", "''") & "','.')"
                ' Runs once per unknown piece, each followed by its own message box.
                Ad.Execute(SQL)
                Msg = "The word " & Word & " is added to the dictionary"
                MsgBox(Msg, MsgBoxStyle.Information)
            End If
        End While
        Me.txtNotDictionary.Text = ""
    End Sub

    Private Sub cmdIgnoreAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIgnoreAll.Click

        ' Works on the red word or words, not on the edit text.
        Sentence = txtNotDictionary.Text
        Do
            Word = Parse(Sentence, " ")
            'find the word in the  arraylist 
            If arrays.Contains(Word) Then
                'when the word is already in the arraylist(i.e has already be Ignored)
                txtNotDictionary.Text = ""
                ' Leaves once Parse has consumed every piece.
                If Sentence = "" Then Exit Sub
            Else
                'when the word is not in the arrayslist add to the arraylist
                For I = 0 To arrays.Count


                    ' The word is added on the first pass where it is missing; from then on
                    ' Contains is true, so Hashtable.Add, which throws on a duplicate key, never
                    ' gets it twice. The stored value is only the counter.
                    If arrays.Contains(Word) Then
                        txtNotDictionary.Text = ""
                        If Sentence = "" Then Exit Sub
                    Else

                        arrays.Add(Word, I)
                        I += 1
                    End If
                Next
            End If
        Loop Until Sentence = ""
    End Sub
    Private Sub frmSpelling_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error GoTo L1
        ' Clearing both tables ends the Ignore All words, visited fields and Change All words
        ' along with the form.
        hash.Clear()
        arrays.Clear()
L0:     ErrMsg = ""
        Exit Sub

' Shows the error with the method's name as title; Resume L0 then clears the error and leaves
' through the normal exit.
L1:     Hed = "Error in Sub " & "frmSpelling_FormClosing in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub
    Private Sub frmSpelling_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Indexed by the form name in gTransfer wherever current is used.
        Me.current = My.Application.OpenForms
        ' ContainsFocus is the same for every control here, so the body acts only while the
        ' calling form holds the focus, and only for a control named fraMain on frmCubeReceive.
        For I = 0 To current(gTransfer).Controls.Count - 1 ' the calling form's controls (current(0), the main window, was a slip)
            If current(gTransfer).ContainsFocus Then
                action = current(gTransfer).Controls(I).Name
                Select Case gTransfer
                    Case "frmCubeReceive"
                        If action = "fraMain" Then
                            action = ""
                            ' Contro picks the first unvisited non-empty field and leaves its text
                            ' in cu for BeginProcess.
                            Contro()
                            Exit For ' later controls would leave their names in action, which BeginProcess reads
                        End If
                End Select
            End If
        Next
        ' The change buttons stay off until a suggestion is picked.
        cmdChangeAll.Enabled = False
        cmdChange.Enabled = False
        cmdIgnoreAll.Enabled = True
        cmdIgnoreOnce.Enabled = True
        cmdStart.Text = "Start"
        cmdStart.Enabled = False
        ' BeginProcess changes txtEdit.Text, so txtEdit_TextChanged may switch the button from
        ' Start to OK.
        Call BeginProcess()
        Me.txtEdit.Focus()
        Me.Text = "Spelling:"
    End Sub
    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        Dim I As Integer ' this loop's own counter: BeginProcess's loops set the global I
        ' Copying the edit into txtNotDictionary is how the edited text reaches list, which Contro
        ' reloads from that box for each control it walks.
        txtNotDictionary.Text = txtEdit.Text
        L = ""
        L = txtNotDictionary.Text
        For I = 0 To current(gTransfer).Controls.Count - 1 ' the calling form's controls (current(0), the main window, was a slip)
            action = current(gTransfer).Controls(I).Name
            Select Case gTransfer
                Case "frmCubeReceive"
                    If action = "fraMain" Then
                        action = ""
                        ' Contro runs before the write-back: it sets count to the TabIndex of the
                        ' last visited field it passes and cu to the next field's text, or shows
                        ' the completion message and closes when no field is left.
                        Contro()
                        If list > "" Then
                            ' The edited text goes to the field whose TabIndex matches count; any
                            ' other count writes nothing.
                            Select Case count
                                Case 18 : frmCubeReceive.WeatherTextBox.Text = list
                                Case 14 : frmCubeReceive.PositionTextBox1.Text = list
                                Case 34 : frmCubeReceive.cboMadeBy.Text = list
                                Case 44 : frmCubeReceive.cboDelivBy.Text = list
                                Case 22 : frmCubeReceive.cboSupplier.Text = list
                            End Select
                        End If


                        ' The next field is then loaded and checked, and highlight selects a
                        ' stored misspelling in it.
                        BeginProcess()
                        highlight()
                        cmdChangeAll.Enabled = False
                        cmdChange.Enabled = False
                        cmdIgnoreAll.Enabled = True
                        cmdIgnoreOnce.Enabled = True
                        Me.Text = "Spelling:"
                    End If

            End Select
        Next
    End Sub

    ''' <summary>
    ''' Loads cu into the edit box and checks it in three passes: Change All corrections, dictionary
    ''' lookups that fill the suggestions and the red box, then removal of Ignore All words from the
    ''' red box.
    ''' </summary>
    Sub BeginProcess()
        txtEdit.Text = cu
        Word = txtEdit.Text
        ' Word changes here only through Parse, so the loop ends once Parse empties it.
        Do While Word > ""
            '---------- Parse the Edit in the text box for characters removing the unwanted character and replacing them with a space

            Text = Parse(Word, " ")
            L = Text
            Sentence = "" ' only this word's rest after its punctuation: Contro leaves the field's whole text here
            ' For Each reads the piece as it was on entry, though Text is reassigned inside; each
            ' mark is replaced in L afresh, so only the last mark's replacement survives: "a,b."
            ' gives "a,b ".
            For Each charc In Text
                If Char.IsPunctuation(charc) Then
                    list = L.Replace(charc, " ")
                    Text = Parse(list, " ")
                    Sentence = list
                    start = 0
                End If
            Next
            Text = Trim(Text & Space(1) & Sentence)
            ' Only words in hash are rewritten, using their Right value; String.Replace matches
            ' case exactly despite Option Compare Text.
            For I = 0 To hash.Count
                If Text = "" Then Exit For 'on to the next word
                If hash.Contains(Text) Then
                    SQL = "SELECT Right  FROM Dictionary WHERE Wrong ='" & Replace(Text, "'", "''") & "'"
                    SQL = LookupString(SQL)
                    If Text > "" Then
                        txtEdit.Text = txtEdit.Text.Replace(Text, SQL)
                        ' An empty Text makes the next pass leave the For.
                        Text = ""

                    End If
                End If
            Next
        Loop
        lstSuggestions.Items.Clear()
        txtNotDictionary.Text = ""
        start = 0

        Sentence = txtEdit.Text
        While Sentence > ""
            Word = Parse(Sentence, " ")
            L = Word
            separator()
            ' Runs only for punctuated pieces; action changes only through Parse, and Word is
            ' emptied after each piece, so the lookup after this loop then uses an empty Word.
            Do While action > ""
                Word = Parse(action, " ")
                SQL = "SELECT Right  FROM Dictionary WHERE Wrong ='" & Replace(Word, "'", "''") & "'or Right ='" & Replace(Word, "'", "''") & "'"
                SQL = LookupString(SQL)
                ' Option Compare Text makes this case-insensitive, so a result that differs only
                ' in case counts as the word itself.
                If (Word <> SQL) Then
                    If SQL > "" Then
                        lstSuggestions.Items.Add(SQL)
                    End If
                    ' The piece's first character is passed through implicit conversion, so pieces
                    ' starting with a digit are not flagged.
                    If Not Char.IsNumber(Word) Then
                        If Word <> SQL Then
                            txtNotDictionary.Text = Word
                            Me.txtNotDictionary.ForeColor = Color.Red
                        End If
                    End If
                End If
                Word = ""
            Loop
            SQL = "SELECT Right  FROM Dictionary WHERE Wrong ='" & Replace(Word, "'", "''") & "'or Right ='" & Replace(Word, "'", "''") & "'"
            SQL = LookupString(SQL)
            ' A piece that matches a Wrong value gets its Right as a suggestion and is shown in
            ' red; one matching a Right value returns itself and is left alone.
            If (Word <> SQL) Then
                txtNotDictionary.Text = Word
                Me.txtNotDictionary.ForeColor = Color.Red
                If SQL > "" Then
                    lstSuggestions.Items.Add(SQL)
                End If

            End If
            SQL = "SELECT Right FROM Dictionary WHERE Right ='" & Replace(Word, "'", "''") & "'"

            SQL = LookupString(SQL)
            If SQL = Word Then
            ElseIf SQL = "" Then
            End If
        End While
        ' Red words recorded by Ignore All are cleared; the Exit Sub paths skip clearing cu.
        Sentence = txtNotDictionary.Text
        Do Until Sentence = ""
            Word = Parse(Sentence, " ")
            If Word > "" Then
                'find the word in the  arraylist 
                If arrays.Contains(Word) Then
                    'when the word is already in the arraylist(i.e has already be Ignored)
                    txtNotDictionary.Text = ""
                    If Sentence = "" Then Exit Sub
                Else
                    For I = 0 To arrays.Count
                        If arrays.ContainsValue(Word) Then
                            txtNotDictionary.Text = ""
                            Exit Sub
                        End If
                        I += 1
                    Next
                End If
            End If
        Loop
        cu = ""
    End Sub

    ''' <summary>
    ''' Selects in txtEdit a piece found as a stored misspelling, plus the character after it; each
    ''' match moves the selection, so the last matching piece stays selected.
    ''' </summary>
    Sub highlight()
        'highlight
        Sentence = txtEdit.Text
        Do
            Word = Parse(Sentence, " ")
            For Each charc In Word
                If Char.IsPunctuation(charc) Then
                    ' InStr is 1-based, so Left keeps what comes before the first mark: "dog,"
                    ' gives 4, then 3 characters, "dog".
                    start = InStr(Word, charc, CompareMethod.Text)
                    If start <> 0 Then
                        no = start - 1
                        Word = Microsoft.VisualBasic.Left(Word, no)
                    End If
                End If
            Next
            ' Prefix search: any Wrong value that starts with the piece.
            SQL = "SELECT wrong FROM Dictionary WHERE wrong Like'" & Replace(Word, "'", "''") & "%'"

            SQL = LookupString(SQL)
            ' The stored value is used as a case-insensitive regex pattern and matched against the
            ' piece.
            r = New System.Text.RegularExpressions.Regex(SQL, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            m = r.Match(Word)
            If SQL > "" Then
                If m.Success Then
                    L = txtEdit.Text
                    start = InStr(L, SQL, CompareMethod.Text)
                    ' Converts to a 0-based start: in "the teh cat", "teh" is found at 5, so the
                    ' selection starts at 4 and its length of 4 covers "teh ".
                    start = start - 1
                    no = Len(Word)
                    no += 1
                    txtEdit.Focus()
                    txtEdit.SelectionStart = start
                    txtEdit.SelectionLength = no
                End If
            End If
        Loop Until Word = ""

    End Sub

    Private Sub lstSuggestions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSuggestions.SelectedIndexChanged
        Sentence = lstSuggestions.SelectedItem
        cmdChangeAll.Enabled = True
        cmdChange.Enabled = True
        ' Finds the misspelling whose Right is the chosen suggestion.
        SQL = "SELECT wrong FROM Dictionary WHERE Right ='" & Replace(Sentence, "'", "''") & "'"


        SQL = LookupString(SQL)
        list = txtEdit.Text
        start = 0
        Do
            Word = Parse(list, " ")
            L = Word
            action = "" ' only this word's pieces: cmdStart_Click leaves a control's name in action
            ' separator strips punctuation, so "teh," is compared without its comma.
            separator()
            If action > "" Then Word = Parse(action, " ") ' a word without punctuation is looked up as it is

            r = New System.Text.RegularExpressions.Regex(SQL, System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            m = r.Match(Word)
            If SQL > "" Then
                If m.Success Then
                    L = txtEdit.Text
                    start = InStr(L, SQL, CompareMethod.Text)
                    start = start - 1
                    ' A misspelling not present in the text ends the search.
                    If start = -1 Then Exit Do 'exit the loop
                    no = Len(Word) + 1 ' and the following space, as highlight selects it (Change puts the suggestion and a space)
                    txtEdit.Focus()
                    txtEdit.SelectionStart = start
                    txtEdit.SelectionLength = no
                    ' The box shows the suggestion, and its TextChanged handler enables Add.
                    txtNotDictionary.Text = Sentence
                    Me.txtNotDictionary.ForeColor = Color.Red
                End If
            End If
        Loop Until list = ""
    End Sub

    Private Sub txtNotDictionary_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNotDictionary.TextChanged
        ' Add follows whether a red word is shown.
        If txtNotDictionary.Text = vbNullString Then cmdAdd.Enabled = False Else cmdAdd.Enabled = True
    End Sub
    ''' <summary>
    ''' Writes Sentence into the calling form's active control, or for frmCubeReceive into the
    ''' fraMain control at index c; the parameter shadows the field Sentence, so the field is
    ''' untouched.
    ''' </summary>
    Sub Transfer(ByVal Sentence As String, Optional ByVal c As Integer = 0)
        Select Case gTransfer
            Case "frmCubesBatches"
                frmCubesBatches.ActiveControl.Text = Sentence
            Case "frmInvoice"
                frmInvoice.ActiveControl.Text = Sentence
            Case "frmProjectPrices"
                frmProjectPrices.ActiveControl.Text = Sentence
            Case "frmPriceList"
                frmPriceList.ActiveControl.Text = Sentence
            Case "frmCubeDiary"
                frmCubeDiary.ActiveControl.Text = Sentence
            Case "frmCubeReg"
                frmCubeReg.ActiveControl.Text = Sentence
            Case "frmHolidays"
                frmHolidays.ActiveControl.Text = Sentence
            Case "frmProjects"
                frmProjects.ActiveControl.Text = Sentence
            Case "frmCheckScale"
                frmCheckScale.ActiveControl.Text = Sentence
            Case "frmCheckPress"
                frmCheckPress.ActiveControl.Text = Sentence
            Case "frmProjectPrices"
                frmProjectPrices.ActiveControl.Text = Sentence
            Case "frmCubeReceive"
                frmCubeReceive.fraMain.Controls.Item(c).Text = Sentence
            Case "frmInvoiceSummary"
                frmInvoiceSummary.ActiveControl.Text = Sentence
        End Select
        Sentence = ""
    End Sub
    ''' <summary>
    ''' Walks fraMain's controls in index order and stops at the first non-empty field of five named
    ''' ones not yet in arrays, recording it and leaving its text in cu; visited non-empty controls
    ''' passed on the way set count. With none left it reports completion and closes.
    ''' </summary>
    Sub Contro()
        ' The shared field start is the counter, so Return leaves it at the chosen control's
        ' index.
        For start = 0 To frmCubeReceive.fraMain.Controls.Count - 1
            If TypeOf (frmCubeReceive.fraMain.Controls.Item(start)) Is Label Then
                charc = ""
                charc = frmCubeReceive.fraMain.Controls(start).Text
            End If
            Word = frmCubeReceive.fraMain.Controls(start).Name
            Sentence = frmCubeReceive.fraMain.Controls(start).Text
            list = txtNotDictionary.Text
            If Sentence > "" Then
                If Not arrays.Contains(Word) Then
                    Select Case Word
                        Case "WeatherTextBox"
                            no = start
                            cu = Sentence
                            arrays.Add(Word, start)
                            Return

                        Case "PositionTextBox1"
                            no = start
                            cu = Sentence
                            arrays.Add(Word, start)
                            Return
                        Case "cboSupplier"
                            no = start
                            cu = Sentence
                            arrays.Add(Word, start)
                            Return
                        Case "cboDelivBy"
                            no = start
                            cu = Sentence
                            arrays.Add(Word, start)
                            Return
                        Case "cboMadeBy"
                            no = start
                            cu = Sentence
                            arrays.Add(Word, start)
                            Return
                    End Select
                Else
                    ' count ends as the TabIndex of the last visited non-empty control before the
                    ' stop.
                    count = frmCubeReceive.fraMain.Controls(start).TabIndex
                End If
            End If
        Next

        Msg = "The spell check is complete"
        MsgBox(Msg, MsgBoxStyle.Information)
        Me.Close()
    End Sub

    ''' <summary>
    ''' For a piece with punctuation, action gets the first piece of the cleaned L, a space and the
    ''' whole cleaned L, and Word is emptied; a digit also empties Word.
    ''' </summary>
    Sub separator(Optional ByVal Words As String = "")
        Dim list As String ' its own: the suggestion's pick walks the rest of the text in the form's list
        If Words > "" Then
            Word = Words
        End If
        For Each charc In Word
            If Char.IsPunctuation(charc) Then
                ' Apostrophes are removed and other marks become spaces: "don't" becomes "dont",
                ' "end." becomes "end ".
                If charc = "'" Then
                    list = L.Replace(charc, "")
                Else
                    list = L.Replace(charc, " ")
                End If
                Word = Parse(list, " ")
                Word = Word & Space(1) & list
                action = Word
                Word = ""
                start = 0
            End If
            ' Char.IsNumber(Word) tests Word's first character through implicit conversion.
            If Char.IsNumber(Word) Or Char.IsNumber(charc) Then
                Word = ""
            End If
        Next
    End Sub


End Class
