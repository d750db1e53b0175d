' Stand-in for System.Data.OleDb.OleDbConnection with the Microsoft Jet 4.0 provider, over Mono.Data.Sqlite
' (Mono's own OleDb is not implemented). A .mdb Data Source is a SQLite file; its linked tables (recorded by the
' ADOX stand-in in MSysLinks) are attached when a statement names them. With Extended Properties 'text;...' the
' Data Source is a folder whose text files (*.txt, *.csv) are read, per its schema.ini, into an in-memory database;
' with 'dBASE IV' its *.dbf files are read the same way.
Option Strict Off
Option Explicit On

Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private m_strConnection As String = ""
        Private m_cnSqlite As SqliteConnection
        Private m_strTextFolder As String               'Jet text or dBase provider: folder of the file tables
        Private m_bDbase As Boolean                     'dBase provider: the tables are .dbf files
        Private m_htTextTables As New Hashtable         'file tables loaded so far
        Private m_htAttached As New Hashtable           'linked database file -> schema name

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            m_strConnection = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return m_strConnection
            End Get
            Set(ByVal value As String)
                If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection string cannot be changed while the connection is open.")
                m_strConnection = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return JetFiles.ConnectionValue(m_strConnection, "Data Source")
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' ServerVersion is a fixed string and can be read while closed; the public class reports
        ''' the provider's version and throws InvalidOperationException when the connection is
        ''' closed.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return If(m_cnSqlite Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim strSource As String = JetFiles.LocalPath(DataSource)
            Dim strExtended As String = JetFiles.ConnectionValue(m_strConnection, "Extended Properties")
            Dim cn As SqliteConnection
            m_bDbase = strExtended.Trim().ToLower().StartsWith("dbase")
            If strExtended.Trim().ToLower().StartsWith("text") OrElse m_bDbase Then
                ' A missing folder or file raises IOException or FileNotFoundException here, where
                ' the Jet provider fails with an OleDbException.
                If Not Directory.Exists(strSource) Then Throw New IOException("'" & DataSource & "' is not a valid path.")
                m_strTextFolder = strSource
                cn = New SqliteConnection("Data Source=:memory:")
            Else
                If Not File.Exists(strSource) Then Throw New FileNotFoundException("Could not find file '" & DataSource & "'.", DataSource)
                m_strTextFolder = Nothing
                Dim sb As New SqliteConnectionStringBuilder()
                sb.DataSource = strSource
                cn = New SqliteConnection(sb.ConnectionString)
            End If
            cn.Open()
            m_cnSqlite = cn
        End Sub

        Public Overrides Sub Close()
            If m_cnSqlite Is Nothing Then Exit Sub
            m_cnSqlite.Close()
            m_cnSqlite.Dispose()
            m_cnSqlite = Nothing
            m_htTextTables.Clear()
            m_htAttached.Clear()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException("A Jet connection has a single database.")
        End Sub

        ''' <summary>
        ''' Transactions are refused, though the public Jet connection can begin them.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException("Transactions are not supported by this connection.")
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        ''' <summary>
        ''' Schema rowsets: only OleDbSchemaGuid.Tables (TABLE_CATALOG, TABLE_SCHEMA, TABLE_NAME, TABLE_TYPE), filtered
        ''' by restriction 2 (table name) and 3 (TABLE, VIEW, LINK or SYSTEM TABLE).
        ''' </summary>
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions As Object()) As DataTable
            ' Any schema other than Tables throws, and the result has only four columns, fewer
            ' than the public Tables rowset, which also carries TABLE_GUID, DESCRIPTION,
            ' TABLE_PROPID, DATE_CREATED and DATE_MODIFIED.
            If schema <> OleDbSchemaGuid.Tables Then Throw New ArgumentException("Only the Tables schema rowset is available.")
            RequireOpen("GetOleDbSchemaTable")
            Dim tb As New DataTable("Tables")
            tb.Columns.Add("TABLE_CATALOG", GetType(String))
            tb.Columns.Add("TABLE_SCHEMA", GetType(String))
            tb.Columns.Add("TABLE_NAME", GetType(String))
            tb.Columns.Add("TABLE_TYPE", GetType(String))
            Dim strName As Object = Nothing, strType As Object = Nothing
            If restrictions IsNot Nothing AndAlso restrictions.Length > 2 Then strName = restrictions(2)
            If restrictions IsNot Nothing AndAlso restrictions.Length > 3 Then strType = restrictions(3)
            Dim lst As New List(Of String())
            Using cmd As New SqliteCommand("SELECT name, type FROM sqlite_master WHERE type IN ('table', 'view') AND name NOT LIKE 'sqlite\_%' ESCAPE '\' ORDER BY name", m_cnSqlite)
                Using rdr As SqliteDataReader = cmd.ExecuteReader()
                    While rdr.Read()
                        Dim strKind As String = If(rdr.GetString(1) = "view", "VIEW", "TABLE")
                        If rdr.GetString(0).StartsWith("MSys", StringComparison.OrdinalIgnoreCase) Then strKind = "SYSTEM TABLE"
                        lst.Add(New String() {rdr.GetString(0), strKind})
                    End While
                End Using
            End Using
            For Each kv As KeyValuePair(Of String, String()) In ReadLinks()
                lst.Add(New String() {kv.Key, "LINK"})
            Next
            For Each astr As String() In lst
                If Not IsNothing(strName) AndAlso Not IsDBNull(strName) AndAlso String.Compare(CStr(strName), astr(0), True) <> 0 Then Continue For
                If Not IsNothing(strType) AndAlso Not IsDBNull(strType) AndAlso String.Compare(CStr(strType), astr(1), True) <> 0 Then Continue For
                tb.Rows.Add(DBNull.Value, DBNull.Value, astr(0), astr(1))
            Next
            Return tb
        End Function

        Friend ReadOnly Property SqliteConnection() As SqliteConnection
            Get
                Return m_cnSqlite
            End Get
        End Property

        Friend ReadOnly Property TextFolder() As String
            Get
                Return m_strTextFolder
            End Get
        End Property

        Friend ReadOnly Property IsDbase() As Boolean
            Get
                Return m_bDbase
            End Get
        End Property

        Friend Sub RequireOpen(ByVal strMethod As String)
            If State <> ConnectionState.Open Then Throw New InvalidOperationException(strMethod & " requires an open and available Connection. The connection's current state is closed.")
        End Sub

        ''' <summary>Linked tables recorded in the database: link name -> {source file, remote table}.</summary>
        Friend Function ReadLinks() As Dictionary(Of String, String())
            Dim dict As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase)
            If m_strTextFolder IsNot Nothing Then Return dict
            Using cmd As New SqliteCommand("SELECT COUNT(*) FROM sqlite_master WHERE type = 'table' AND name = 'MSysLinks'", m_cnSqlite)
                If CLng(cmd.ExecuteScalar()) = 0 Then Return dict
            End Using
            Using cmd As New SqliteCommand("SELECT Name, Datasource, RemoteTable FROM MSysLinks", m_cnSqlite)
                Using rdr As SqliteDataReader = cmd.ExecuteReader()
                    While rdr.Read()
                        dict(rdr.GetString(0)) = New String() {rdr.GetString(1), rdr.GetString(2)}
                    End While
                End Using
            End Using
            Return dict
        End Function

        ''' <summary>The qualified name of a linked table, attaching its source database on first use.</summary>
        Friend Function AttachLink(ByVal astrLink As String()) As String
            Dim strFile As String = JetFiles.LocalPath(astrLink(0))
            Dim strSchema As String = CStr(m_htAttached(strFile))
            If strSchema Is Nothing Then
                If Not File.Exists(strFile) Then Throw New FileNotFoundException("Could not find file '" & astrLink(0) & "'.", astrLink(0))
                strSchema = "link" & m_htAttached.Count
                Using cmd As New SqliteCommand("ATTACH DATABASE @file AS " & strSchema, m_cnSqlite)
                    cmd.Parameters.Add(New SqliteParameter("@file", strFile))
                    cmd.ExecuteNonQuery()
                End Using
                m_htAttached(strFile) = strSchema
            End If
            Return strSchema & ".[" & astrLink(1) & "]"
        End Function

        ''' <summary>Jet text or dBase provider: reads one file of the folder into the in-memory database.</summary>
        Friend Sub LoadTextTable(ByVal strTable As String)
            If m_htTextTables.ContainsKey(strTable.ToLower()) Then Exit Sub
            Dim strFile As String = JetFiles.FindEntry(m_strTextFolder, If(m_bDbase AndAlso Path.GetExtension(strTable) = "", strTable & ".dbf", strTable))
            If strFile Is Nothing Then Throw New FileNotFoundException("The Microsoft Jet database engine could not find the object '" & strTable & "'.", strTable)
            Dim lstNames As New List(Of String), lstTypes As New List(Of String)
            Dim lstRows As New List(Of String())
            If m_bDbase Then
                JetFiles.ReadDbf(strFile, lstNames, lstTypes, lstRows)
            Else
                ReadTextFile(strFile, lstNames, lstTypes, lstRows)
            End If

            Dim strCreate As String = "CREATE TABLE [" & strTable & "] ("
            Dim strInsert As String = "INSERT INTO [" & strTable & "] VALUES ("
            For i As Integer = 0 To lstNames.Count - 1
                strCreate &= If(i > 0, ", ", "") & "[" & lstNames(i) & "] " & lstTypes(i) & If(lstTypes(i) = "TEXT", " COLLATE NOCASE", "")
                strInsert &= If(i > 0, ", ", "") & "@c" & i
            Next
            Using cmd As New SqliteCommand(strCreate & ")", m_cnSqlite)
                cmd.ExecuteNonQuery()
            End Using
            Using tr As SqliteTransaction = m_cnSqlite.BeginTransaction()
                Using cmd As New SqliteCommand(strInsert & ")", m_cnSqlite, tr)
                    For i As Integer = 0 To lstNames.Count - 1
                        cmd.Parameters.Add(New SqliteParameter("@c" & i))
                    Next
                    For Each astrFields As String() In lstRows
                        For i As Integer = 0 To lstNames.Count - 1
                            cmd.Parameters(i).Value = JetFiles.TextValue(If(i < astrFields.Length, astrFields(i), ""), lstTypes(i))
                        Next
                        cmd.ExecuteNonQuery()
                    Next
                End Using
                tr.Commit()
            End Using
            m_htTextTables(strTable.ToLower()) = True
        End Sub

        ''' <summary>A text file read per its section of the folder's schema.ini, else per the connection's HDR and FMT.</summary>
        Private Sub ReadTextFile(ByVal strFile As String, ByVal lstNames As List(Of String), ByVal lstTypes As List(Of String), ByVal lstRows As List(Of String()))

            'Defaults from the connection (HDR, FMT), then the file's section of schema.ini
            Dim htExtended As Hashtable = JetFiles.PropertyList(JetFiles.ConnectionValue(m_strConnection, "Extended Properties"))
            Dim bHeader As Boolean = (CStr(If(htExtended("hdr"), "yes")).ToLower() = "yes")
            Dim strFormat As String = CStr(If(htExtended("fmt"), "Delimited(,)"))
            Dim htSection As Hashtable = JetFiles.SchemaIniSection(m_strTextFolder, Path.GetFileName(strFile))
            If htSection IsNot Nothing Then
                If htSection.ContainsKey("colnameheader") Then bHeader = (CStr(htSection("colnameheader")).ToLower() = "true")
                If htSection.ContainsKey("format") Then strFormat = CStr(htSection("format"))
                Dim n As Integer = 1
                While htSection.ContainsKey("col" & n)
                    Dim strCol As String = CStr(htSection("col" & n)).Trim()
                    Dim strName As String, strRest As String
                    If strCol.StartsWith("""") Then
                        strName = strCol.Substring(1, strCol.IndexOf(""""c, 1) - 1)
                        strRest = strCol.Substring(strName.Length + 2).Trim()
                    Else
                        Dim iSpace As Integer = strCol.IndexOf(" "c)
                        strName = If(iSpace < 0, strCol, strCol.Substring(0, iSpace))
                        strRest = If(iSpace < 0, "", strCol.Substring(iSpace + 1).Trim())
                    End If
                    lstNames.Add(strName)
                    lstTypes.Add(JetFiles.TextColumnType(If(strRest = "", "Text", strRest.Split(" "c)(0))))
                    n += 1
                End While
            End If
            ' Of schema.ini only ColNameHeader, Format and the ColN names and types are read;
            ' other keys such as CharacterSet, DateTimeFormat or MaxScanRows, and column widths,
            ' have no effect, and a FixedLength format falls back to a comma delimiter.
            Dim strDelimiter As String = ","
            If strFormat.ToLower().StartsWith("tabdelimited") Then
                strDelimiter = vbTab
            ElseIf strFormat.ToLower().StartsWith("delimited(") AndAlso strFormat.Length > 11 Then
                strDelimiter = strFormat.Substring(10, strFormat.LastIndexOf(")"c) - 10)
            End If

            Using parser As New FileIO.TextFieldParser(strFile)
                parser.TextFieldType = FileIO.FieldType.Delimited
                parser.SetDelimiters(strDelimiter)
                parser.HasFieldsEnclosedInQuotes = True
                While Not parser.EndOfData
                    Dim astrFields As String() = parser.ReadFields()
                    If astrFields Is Nothing Then Continue While
                    If bHeader Then
                        If lstNames.Count = 0 Then
                            For Each strField As String In astrFields
                                lstNames.Add(strField)
                                ' Header columns all become TEXT, whereas the Jet text driver
                                ' guesses each column's type by scanning the leading rows.
                                lstTypes.Add("TEXT")
                            Next
                        End If
                        bHeader = False
                    Else
                        lstRows.Add(astrFields)
                    End If
                End While
            End Using
            If lstNames.Count = 0 Then
                'No header and no schema.ini columns: Jet names them F1, F2, ...
                Dim nMax As Integer = 0
                For Each astr As String() In lstRows
                    nMax = Math.Max(nMax, astr.Length)
                Next
                For i As Integer = 1 To nMax
                    lstNames.Add("F" & i)
                    lstTypes.Add("TEXT")
                Next
            End If
        End Sub

    End Class

    ''' <summary>Schema rowset identifiers of GetOleDbSchemaTable.</summary>
    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As Guid = New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

End Namespace
