' Stand-in for JRO (Microsoft Jet and Replication Objects): JetEngine.CompactDatabase, on the SQLite file
' of the Jet stand-in (stubs/Jet). The compacted copy is written with SQLite's VACUUM INTO.
Imports System.Data.Common
Imports Mono.Data.Sqlite
Imports Labbie.JetStandIn

Namespace Global.JRO

    Public Class JetEngine
        ' Writes a compacted copy of the database that SourceConnection names into the file that
        ' Destconnection names; like Jet, it fails when that file exists.
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            Dim dest As New DbConnectionStringBuilder() With {.ConnectionString = Destconnection}
            Dim sql As String = "VACUUM INTO ?"
            Using cn As SqliteConnection = JetSql.OpenConnection(SourceConnection)
                Using cmd As New SqliteCommand(sql, cn)
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = JetSql.LocalPath(CStr(dest("Data Source")))})
                    Try
                        cmd.ExecuteNonQuery()
                    Catch ex As SqliteException
                        Throw JetSql.JetError(ex, sql)
                    End Try
                End Using
            End Using
        End Sub
    End Class
End Namespace
