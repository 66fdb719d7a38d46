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
End Module
