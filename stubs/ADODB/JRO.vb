' Stand-in for the JRO (Jet Replication Objects) JetEngine COM class, created by
' CreateObject("JRO.JetEngine"). CompactDatabase writes a compacted copy of the SQLite database
' (VACUUM INTO); like Jet, it fails when the destination file exists.
Imports System.Runtime.InteropServices
Imports Mono.Data.Sqlite

Namespace JRO

    <ProgId("JRO.JetEngine")>
    Public Class JetEngine
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            Dim destination As String = ADODB.JetSql.DataSource(Destconnection)
            If IO.File.Exists(destination) Then Throw New COMException("Database already exists: " & destination)
            Using db As New SqliteConnection("Data Source=" & ADODB.JetSql.DataSource(SourceConnection) & ";FailIfMissing=True")
                db.Open()
                Using cmd As New SqliteCommand("VACUUM INTO ?", db)
                    cmd.Parameters.Add(New SqliteParameter With {.Value = destination})
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub
    End Class

End Namespace
