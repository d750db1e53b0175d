' Stand-in for the JRO COM library (Jet and Replication Objects): JetEngine.CompactDatabase writes a compacted copy
' of a Jet database (a SQLite file under the System.Data.OleDb stand-in) to a new file.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.IO
Imports Mono.Data.Sqlite

Namespace JRO

    Public Class JetEngine

        ''' <summary>Both arguments are Jet connection strings; the destination file must not exist yet.</summary>
        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            Dim strSource As String = JetFiles.ConnectionValue(SourceConnection, "Data Source")
            Dim strDest As String = JetFiles.ConnectionValue(Destconnection, "Data Source")
            Dim strSourceFile As String = JetFiles.LocalPath(strSource)
            Dim strDestFile As String = JetFiles.LocalPath(strDest)
            If Not File.Exists(strSourceFile) Then Throw New FileNotFoundException("Could not find file '" & strSource & "'.", strSource)
            If File.Exists(strDestFile) Then Throw New IOException("Database '" & strDest & "' already exists.")
            Dim sb As New SqliteConnectionStringBuilder()
            sb.DataSource = strSourceFile
            Using cn As New SqliteConnection(sb.ConnectionString)
                cn.Open()
                Using cmd As New SqliteCommand("VACUUM INTO @dest", cn)
                    cmd.Parameters.Add(New SqliteParameter("@dest", strDestFile))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

End Namespace
