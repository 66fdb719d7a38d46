Imports System.Windows.Forms
Imports Labbie.My

''' <summary>Issue 11, jobs 32-37: the soil tests, each run from its menu on a registered sample.</summary>
Public Class Issue11bTests

    ''' <summary>
    ''' Registers a soil job (type 2) of a new client and project with sample S1 made today and its
    ''' tests, as frmSampleRegister writes them.
    ''' </summary>
    Private Shared Sub RegisterSample(ByVal ParamArray PrIXs() As String)
        Exec("INSERT INTO Clients (ClientIX, Client, [Active?]) VALUES (?,?,?)", "TST", "Test Client", True)
        Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, [Active?]) VALUES (?,?,?,?)", "TST", 1, "Test Road", True)
        Exec("INSERT INTO Jobs (ClientIX, ProjectNo, JobType, JobNo, RefOur, JobDate, RefID) VALUES (?,?,?,?,?,?,?)", _
             "TST", 1, 2, 1, "J1", Today, 2)
        Dim JobID = Labbie.LookupInt("SELECT Max(JobID) FROM Jobs")
        Exec("INSERT INTO Samples (SampleIX, JobID, Description, DateMade, [OK2Test?]) VALUES (?,?,?,?,?)", _
             "S1", JobID, "Gravel", Today, -1)
        For Each PrIX In PrIXs
            Exec("INSERT INTO SampleTests (SampleIX, PrIX) VALUES (?,?)", "S1", PrIX)
        Next
    End Sub

    ''' <summary>Runs the SQL, its ? markers taking Args in order, through the program's own query helper.</summary>
    Private Shared Sub Exec(ByVal SQL As String, ByVal ParamArray Args() As Object)
        Labbie.QueryColumn(SQL, Args)
    End Sub

    ''' <summary>Clicks the menu item and returns the test form that it opened.</summary>
    Private Shared Function Open(Of T As Form)(ByVal Menu As ToolStripMenuItem) As T
        Menu.PerformClick()
        Return MyProject.Forms.MDImain.MdiChildren.OfType(Of T)().Last()
    End Function

    ' Job 33: UCS at each compaction from the MOD and Proctor pairs, and its graph.
    <Fact>
    Public Sub UcsIsInterpolatedBetweenModAndProctor()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  RegisterSample()
                  Dim frm = Open(Of frmTestUCS)(MyProject.Forms.MDImain.mnuTestsUCS)
                  frm.cboSampleGoTo.SelectedIndex = frm.cboSampleGoTo.FindStringExact("S1")
                  frm.txtUCS1.Text = "1000" : frm.txtUCS2.Text = "1000" : frm.txtComp1.Text = "100" : frm.txtComp2.Text = "100"
                  frm.txtUCS3.Text = "100" : frm.txtUCS4.Text = "100" : frm.txtComp3.Text = "90" : frm.txtComp4.Text = "90"
                  frm.cmdRecalc.PerformClick()
                  Console.WriteLine("DBG " & frm.Visible & " " & frm.cboSampleGoTo.Items.Count & " [" & frm.txtSampleIX.Text & "] " & frm.txtUCSavg1.Text & " " & String.Join("||", Messages).Replace(vbLf, " / "))
                  ' log10 UCS rises 0.1 per % from 2 at 90 % to 3 at 100 %: 10^2.5 = 316 at 95 %.
                  Assert.Equal("316", frm.txtUCS95.Text)
                  Assert.Equal("631", frm.txtUCS98.Text)
                  frm.cmdGraphPlot.PerformClick()
                  Assert.NotNull(frm.pbxGraph.Image)
                  frm.cmdOK.PerformClick()
                  Assert.Equal(316, Labbie.LookupInt("SELECT UCS95 FROM UCS WHERE SampleIX='S1'"))
              End Sub)
    End Sub

End Class
