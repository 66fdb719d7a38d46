Imports System.IO
Imports System.Windows.Forms
Imports Labbie.My

''' <summary>The SQL Server back end, a '.sql' creation or connection file.</summary>
Public Class SqlServerTests

    ''' <summary>Points the server stand-in at a new temporary folder (the setting SQLServerFolder).</summary>
    Private Shared Function NewServer() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "labbie-sql-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        SaveSetting("Labbie", "Settings", "SQLServerFolder", folder)
        Return folder
    End Function

    ''' <summary>A '.sql' file with the given text, set as DBPathFile in the program's backslash form.</summary>
    Private Shared Function SqlFile(ByVal text As String) As String
        Dim file = Path.Combine(Path.GetTempPath(), "labbie-" & Guid.NewGuid().ToString("N") & ".sql")
        IO.File.WriteAllText(file, text)
        Labbie.modDatabase.DBPathFile = file.Replace("/", "\")
        Return file
    End Function

    Private Shared Function CreationScript() As String
        Return IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "LabbieSQLServer.sql"))
    End Function

    ''' <summary>A database on the server made from the shipped schema, with one client as a marker.</summary>
    Private Shared Sub ServerDatabase(ByVal folder As String, ByVal name As String)
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(folder, name & ".db"))
            cn.Open()
            Using cmd = cn.CreateCommand()
                cmd.CommandText = IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "Labbie.sql")) &
                    ";INSERT INTO Clients (ClientIX, Client) VALUES ('OLD', 'Old client')"
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Function Connection(ByVal server As String, ByVal database As String) As String
        Return "[Server]" & vbLf & server & vbLf & vbLf & "[Database]" & vbLf & database & vbLf
    End Function

    ' The creation script makes a new database and the file becomes the connection file.
    <Fact>
    Public Sub TheCreationScriptMakesTheDatabaseAndBecomesTheConnectionFile()
        RunUi(Sub()
                  Dim folder = NewServer()
                  Dim file = SqlFile(CreationScript())
                  Typing(New Queue(Of String)({"LABSERVER", "LabNew"}), Sub() Assert.True(OpenDatabase()))
                  Assert.True(IO.File.Exists(Path.Combine(folder, "LabNew.db")))
                  Assert.Equal(Connection("LABSERVER", "LabNew"), IO.File.ReadAllText(file).Replace(vbCr, ""))
                  Assert.Equal(30, CInt(Ad.Execute("SELECT DBVersion FROM Setup").Fields(0).Value))
              End Sub)
    End Sub

    ' The connection file opens its database without asking.
    <Fact>
    Public Sub TheConnectionFileOpensItsDatabase()
        RunUi(Sub()
                  ServerDatabase(NewServer(), "LabOpen")
                  SqlFile(Connection("LABSERVER", "LabOpen"))
                  Assert.True(OpenDatabase())
                  Assert.Equal("LabOpen", SQLDatabase)
                  Assert.Equal("Old client", Ad.Execute("SELECT Client FROM Clients WHERE ClientIX='OLD'").Fields(0).Value)
              End Sub)
    End Sub

    ' Administrator / labbie logs in to the SQL Server database.
    <Fact>
    Public Sub AdministratorLogsInToTheServerDatabase()
        RunUi(Sub()
                  ServerDatabase(NewServer(), "LabLogin")
                  SqlFile(Connection("LABSERVER", "LabLogin"))
                  Assert.True(OpenDatabase())
                  gUsrLvl = -1
                  LogIn()
                  Assert.Equal(5, gUsrLvl)
              End Sub)
    End Sub

    ' The stand-in's @@VERSION passes the check for SQL Server 2000 SP3 or later.
    <Fact>
    Public Sub TheServerVersionIsAccepted()
        RunUi(Sub()
                  NewServer()
                  Assert.True(SQLServerExists("LABSERVER"))
                  Assert.False(Shown("Required"))
              End Sub)
    End Sub

    ' Overwriting an existing database, confirmed twice, drops it and makes it new from the script.
    <Fact>
    Public Sub AConfirmedOverwriteMakesTheDatabaseAnew()
        RunUi(Sub()
                  ServerDatabase(NewServer(), "LabOld")
                  SqlFile(CreationScript())
                  Answers.Enqueue(DialogResult.Yes) : Answers.Enqueue(DialogResult.Yes)
                  Typing(New Queue(Of String)({"LABSERVER", "LabOld"}), Sub() Assert.True(OpenDatabase()))
                  Assert.True(Shown("Overwrite Database: LabOld"))
                  Assert.Equal(0, CInt(Ad.Execute("SELECT Count(*) FROM Clients").Fields(0).Value))
              End Sub)
    End Sub

    ' A connection file naming a missing database asks for the name and keeps the corrected one.
    <Fact>
    Public Sub AMissingDatabaseIsAskedForAndTheFileCorrected()
        RunUi(Sub()
                  ServerDatabase(NewServer(), "LabRight")
                  Dim file = SqlFile(Connection("LABSERVER", "LabWrong"))
                  Typing(New Queue(Of String)({"LabRight"}), Sub() Assert.True(OpenDatabase()))
                  Assert.Equal(Connection("LABSERVER", "LabRight"), IO.File.ReadAllText(file).Replace(vbCr, ""))
              End Sub)
    End Sub
End Class
