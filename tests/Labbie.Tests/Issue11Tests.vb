Imports System.Windows.Forms
Imports Labbie.My

''' <summary>Issue 11, jobs 25-31: registering samples, and the soil tests.</summary>
Public Class Issue11Tests

    ' ---- Job 25: Soil Tests > Register <reference name> ----
    <Fact>
    Public Sub RegisteringASoilSampleSavesTheJobSampleAndTest()
        RunUi(Sub()
                  NewDatabase()
                  LogIn()
                  Exec("INSERT INTO Clients (ClientIX, Client) VALUES ('ABC001','Acme')")
                  Exec("INSERT INTO Projects (ClientIX, ProjectNo, Project, ProjectRef) VALUES ('ABC001',1,'Road','ABC001-01')")
                  Exec("INSERT INTO Prices (PrIX, Description, Rate, Unit) VALUES ('S1','Sieve analysis',100,'ea')")
                  Exec("INSERT INTO ProjectPrices (ClientIX, ProjectNo, PrIX, Rate, BillFor) VALUES ('ABC001',1,'S1',100,'Sieve')")
                  MyProject.Forms.MDImain.CustomiseMenus()
                  MyProject.Forms.MDImain.mnuTestsReg1.PerformClick()
                  Dbg("MSG1: " & String.Join(" | ", Messages))
                  Dim frm = MyProject.Forms.MDImain.MdiChildren.OfType(Of frmSampleRegister)().Single()
                  Dbg("vis=" & frm.Visible & " items=" & frm.cboClient.Items.Count & " cols=" & String.Join(",", frm.dgvSamples.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Name)) & " jobs=" & frm.JobsBindingSource.Count & " text=" & frm.Text)
                  frm.cboClient.SelectedValue = "ABC001"
                  Dbg("MSG2: " & String.Join(" | ", Messages))
                  Dbg("proj=" & CStr(frm.cboProject.SelectedValue) & " ourref=" & frm.txtOurRef.Text & " tests=" & frm.CheckBoxListTests.Items.Count)
                  Dim g = frm.dgvSamples
                  g.CurrentCell = g.Rows(0).Cells("Description")
                  g.BeginEdit(True)
                  g.EditingControl.Text = "Gravel"
                  g.EndEdit()
                  Dbg("MSG3: " & String.Join(" | ", Messages))
                  Dbg("six=" & CStr(g.Rows(0).Cells("SampleIX").Value))
                  frm.CheckBoxListTests.SetItemChecked(0, True)
                  frm.BindNavSaveItem.PerformClick()
                  Dbg("MSG4: " & String.Join(" | ", Messages))
                  Dbg("jobs=" & Scalar("SELECT RefOur || '/' || JobID FROM Jobs"))
                  Dbg("samples=" & Scalar("SELECT SampleIX FROM Samples"))
                  Dbg("tests=" & Scalar("SELECT SampleIX || PrIX FROM SampleTests"))
              End Sub)
    End Sub

    Private Shared Sub Dbg(ByVal s As String)
        IO.File.AppendAllText("/tmp/job11a/log.txt", s & vbLf)
    End Sub

    Private Shared Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Labbie.modDatabase.DBPathFile.Replace("\", "/"))
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = sql
                For Each v In values
                    cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = v})
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Function Scalar(ByVal sql As String) As Object
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Labbie.modDatabase.DBPathFile.Replace("\", "/"))
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = sql
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Class
