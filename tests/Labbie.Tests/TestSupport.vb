Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports System.Windows.Forms

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test bodies on one UI thread, answers the program's message boxes and makes new
''' databases from the shipped schema.
''' </summary>
Public Module TestSupport
    Private Work As Concurrent.BlockingCollection(Of Action)
    Private UiThread As Thread
    ''' <summary>Every message box the program showed: caption, a line feed, then the text.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The answers to give the next message boxes, in order; when empty, the default button.</summary>
    Public ReadOnly Answers As New Queue(Of DialogResult)

    ''' <summary>Runs the body on the UI thread, with message boxes answered, and rethrows its failure.</summary>
    Public Sub RunUi(ByVal body As Action)
        If UiThread Is Nothing Then
            ' Mono's file dialog opens in the desktop folder and stalls on a machine that has none.
            IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
            Dim queue As New Concurrent.BlockingCollection(Of Action)
            Work = queue
            UiThread = New Thread(Sub()
                                      For Each a In queue.GetConsumingEnumerable()
                                          a()
                                      Next
                                  End Sub)
            UiThread.IsBackground = True
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.Start()
        End If
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Dim answerer As New System.Windows.Forms.Timer With {.Interval = 100}
                     AddHandler answerer.Tick, AddressOf AnswerMessageBoxes
                     answerer.Start()
                     Try
                         Messages.Clear()
                         body()
                     Catch ex As Exception
                         failure = ExceptionDispatchInfo.Capture(ex)
                     Finally
                         answerer.Dispose()
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromSeconds(90)) Then
            ' The UI thread is stuck (a dialog nobody answers): the next test gets a new one.
            UiThread = Nothing
            Throw New TimeoutException("The UI work did not finish; messages: " & String.Join(" | ", Messages))
        End If
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                Messages.Add(f.Text & vbLf & CStr(text))
                f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DefaultAnswer(f))
            End If
        Next
    End Sub

    Private Function DefaultAnswer(ByVal f As Form) As DialogResult
        Select Case CType(f.GetType().GetField("msgbox_buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f), MessageBoxButtons)
            Case MessageBoxButtons.YesNo, MessageBoxButtons.YesNoCancel : Return DialogResult.Yes
            Case MessageBoxButtons.AbortRetryIgnore : Return DialogResult.Ignore
            Case MessageBoxButtons.RetryCancel : Return DialogResult.Cancel
            Case Else : Return DialogResult.OK
        End Select
    End Function

    ''' <summary>True when a message box whose caption or text holds the words was shown.</summary>
    Public Function Shown(ByVal words As String) As Boolean
        Return Messages.Any(Function(m) m.IndexOf(words, StringComparison.OrdinalIgnoreCase) >= 0)
    End Function

    ''' <summary>
    ''' Makes a new database file from the shipped schema and opens it as the program does
    ''' (OpenDatabase), with the path in the program's own backslash form.
    ''' </summary>
    Public Function NewDatabase() As String
        ' Beside the tests, not in /tmp: there the folder has no creation date, which the licence code reads.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Databases")).FullName
        Dim file = IO.Path.Combine(folder, "labbie-test-" & Guid.NewGuid().ToString("N") & ".mdb")
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "Labbie.sql"))
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Labbie.modDatabase.DBPathFile = file.Replace("/", "\")
        Assert.True(Labbie.modDatabase.OpenDatabase())
        Labbie.modDatabase.BackendOpen = True
        ' The search and report state as a new start of the program has it.
        gGrouping = 0 : gWhere = "" : gSearch = "" : gSearchType = "" : gReportType = ""
        Return file
    End Function

    ''' <summary>Logs in as Administrator / labbie through frmLogin, as the start does.</summary>
    Public Sub LogIn()
        Dim login = Labbie.My.MyProject.Forms.frmLogin
        login.Show()
        login.cboUserName.SelectedIndex = login.cboUserName.FindStringExact("Administrator")
        login.txtPassword.Text = "labbie"
        login.cmdOK.PerformClick()
    End Sub

    ''' <summary>
    ''' Shows the main window, so that its MDI children load, without running its start path
    ''' (Shown opens the database and the login) a second time.
    ''' </summary>
    Public Sub ShowMain()
        Dim main = Labbie.My.MyProject.Forms.MDImain
        If main.Visible Then Exit Sub
        GetType(Form).GetField("shown_raised", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(main, True)
        main.Show()
    End Sub

    ''' <summary>Clicks the main window's menu item and returns the child form of type T that it opened.</summary>
    Public Function OpenChild(Of T As Form)(ByVal item As ToolStripMenuItem) As T
        ShowMain()
        item.PerformClick()
        Return Labbie.My.MyProject.Forms.MDImain.MdiChildren.OfType(Of T)().Last()
    End Function

    ''' <summary>Runs the SQL with its ? markers taking the values in order, as the program's ADODB commands do.</summary>
    Public Sub Exec(ByVal SQL As String, ByVal ParamArray Args() As Object)
        Dim Cmd As New ADODB.Command
        Cmd.ActiveConnection = Labbie.Ad
        Cmd.CommandText = SQL
        Cmd.Execute(, Args)
    End Sub

    ''' <summary>The first field of the first row the SQL gives.</summary>
    Public Function Scalar(ByVal SQL As String) As Object
        Return Labbie.Ad.Execute(SQL).Fields(0).Value
    End Function

    ''' <summary>Runs body while a timer hands every modal form other than a message box to answer.</summary>
    Public Sub Answering(ByVal answer As Action(Of Form), ByVal body As Action)
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.Visible AndAlso f.Modal AndAlso f.GetType().Name <> "MessageBoxForm" Then answer(f)
                               Next
                           End Sub
        t.Start()
        Try
            body()
        Finally
            t.Dispose()
        End Try
    End Sub

    ''' <summary>The control's controls and theirs, all the way down.</summary>
    Public Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ''' <summary>For Answering: types the text into an input box (a plain Form with a TextBox) and presses OK.</summary>
    Public Function Typing(ByVal text As String) As Action(Of Form)
        Return Sub(f)
                   If f.GetType() IsNot GetType(Form) Then Exit Sub
                   AllControls(f).OfType(Of TextBox)().First().Text = text
                   f.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>Runs body while a timer types the answers, in order, into the InputBoxes it shows.</summary>
    Public Sub Typing(ByVal answers As Queue(Of String), ByVal body As Action)
        Answering(Sub(f) If f.GetType() Is GetType(Form) AndAlso f.DialogResult = DialogResult.None Then Typing(answers.Dequeue())(f), body)
    End Sub

    ''' <summary>Types the value into the cell of the grid as a user does (the new row too); in a combo cell, picks the item of that value.</summary>
    Public Sub TypeCell(ByVal Grid As DataGridView, ByVal Row As Integer, ByVal Col As String, ByVal Value As String)
        If Grid.CurrentCell Is Nothing OrElse Grid.CurrentCell.RowIndex <> Row OrElse Grid.CurrentCell.OwningColumn.Name <> Col Then Grid.CurrentCell = Grid.Rows(Row).Cells(Col)
        Grid.BeginEdit(True)
        If TypeOf Grid.EditingControl Is ComboBox Then
            CType(Grid.EditingControl, ComboBox).SelectedValue = Value
        Else
            Grid.EditingControl.Text = Value
        End If
        Grid.NotifyCurrentCellDirty(True)
        Grid.EndEdit()
    End Sub

    ''' <summary>Clicks the middle of the grid's cell with the mouse: the button's down and up messages, as the window gets them.</summary>
    Public Sub ClickCell(ByVal Grid As DataGridView, ByVal Row As Integer, ByVal Col As String)
        Dim r = Grid.GetCellDisplayRectangle(Grid.Columns(Col).Index, Row, False)
        Dim At = New IntPtr((r.Y + r.Height \ 2) << 16 Or (r.X + r.Width \ 2))
        Dim WndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        WndProc.Invoke(Grid, {Message.Create(Grid.Handle, &H201, New IntPtr(1), At)}) ' WM_LBUTTONDOWN, MK_LBUTTON
        WndProc.Invoke(Grid, {Message.Create(Grid.Handle, &H202, IntPtr.Zero, At)}) ' WM_LBUTTONUP
    End Sub

    ''' <summary>Picks the file in the program's file dialog (Mono's form: file-name box, then the accept button).</summary>
    Public Sub PickFile(ByVal f As Form, ByVal file As String)
        f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
        f.AcceptButton.PerformClick()
    End Sub

    ''' <summary>Shows frmImport for the table (as the File > Import items do) and picks the CSV file in its dialog.</summary>
    Friend Function Importing(ByVal table As String, ByVal csv As String) As frmImport
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "labbie-import-" & Guid.NewGuid().ToString("N") & ".csv")
        IO.File.WriteAllText(file, csv)
        gWhere = table
        Dim frm As New frmImport()
        Answering(Sub(f) If f IsNot frm Then PickFile(f, file), Sub() frm.Show())
        Return frm
    End Function

    ''' <summary>The rows the report viewer shows.</summary>
    Friend Function ViewerRows(ByVal Report As frmReports) As DataView
        Application.DoEvents()
        Return CType(Report.myCrystalReportViewer.Controls.OfType(Of DataGridView)().Single().DataSource, DataView)
    End Function

    ''' <summary>
    ''' Runs frmSearch as ShowChildFormSearch (or the handler's own ShowDialog) does, for the job IDs,
    ''' and ends it with OK; the caller then shows the report as the handler does.
    ''' </summary>
    Public Sub Search(ByVal title As String, ByVal searchType As String, ByVal reportType As String, ByVal jobIDs As String)
        gSearch = title
        gSearchType = searchType
        gReportType = reportType
        Dim frm = Labbie.My.MyProject.Forms.frmSearch
        frm.Show()
        frm.txtBatchID.Text = jobIDs
        frm.cmdOK.PerformClick()
        Assert.Equal(DialogResult.OK, frm.DialogResult)
        frm.Close()
    End Sub

    ''' <summary>A one-message SMTP server on port 25 of the address (the port SmtpClient uses); returns what it received.</summary>
    Public Function SmtpServer(Optional ByVal address As String = "127.0.0.1") As Tasks.Task(Of String)
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Parse(address), 25)
        listener.Start()
        Return Tasks.Task.Run(Function()
                                  Dim got As New Text.StringBuilder
                                  Using client = listener.AcceptTcpClient(), stream = client.GetStream(),
                                        reader As New IO.StreamReader(stream), writer As New IO.StreamWriter(stream) With {.AutoFlush = True, .NewLine = vbCrLf}
                                      writer.WriteLine("220 test")
                                      Dim inData = False
                                      Do
                                          Dim line = reader.ReadLine()
                                          If line Is Nothing Then Exit Do
                                          got.AppendLine(line)
                                          If inData Then
                                              If line = "." Then inData = False : writer.WriteLine("250 queued")
                                          ElseIf line.StartsWith("DATA") Then
                                              inData = True : writer.WriteLine("354 go on")
                                          ElseIf line.StartsWith("QUIT") Then
                                              writer.WriteLine("221 bye") : Exit Do
                                          Else
                                              writer.WriteLine("250 ok")
                                          End If
                                      Loop
                                  End Using
                                  listener.Stop()
                                  Return got.ToString()
                              End Function)
    End Function
End Module
