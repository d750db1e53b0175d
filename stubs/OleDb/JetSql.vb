' Part of the stand-in for System.Data.OleDb (Jet 4.0 provider over Mono.Data.Sqlite): turns the Jet SQL the
' program sends into SQLite statements, and reads Jet connection strings, file paths, schema.ini and dBase files.
Option Strict Off
Option Explicit On

Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Rewrites each Jet statement one character at a time into SQLite text. Literals are requoted
    ''' in single quotes, ? markers are numbered, and division is forced to floating point. Names in
    ''' table positions are either passed to the connection's LoadTextTable for text or dBase files,
    ''' or replaced by the connection's attached link. A joined UPDATE is then split into one UPDATE
    ''' ... FROM per SET item. JetFiles reads connection strings, paths, schema.ini sections and
    ''' dBase files for the connection.
    ''' </summary>
    Friend NotInheritable Class JetSql

        'Jet DDL type names and the SQLite type names that read back as the same .NET types
        Private Shared ReadOnly s_htTypes As New Hashtable(StringComparer.OrdinalIgnoreCase) From {{"LONG", "INT"}}

        Private Shared ReadOnly s_astrTableWords As String() = {"FROM", "JOIN", "INTO", "UPDATE", "(", ","}

        ''' <summary>
        ''' One Jet statement as SQLite statements (more than one only for UPDATE ... INNER JOIN, whose SET items
        ''' Jet applies one after another). Positional ? markers become @p1, @p2, ... in order.
        ''' </summary>
        Public Shared Function Translate(ByVal strJet As String, ByVal cn As OleDbConnection) As List(Of String)
            Dim strSql As String = strJet.Trim()
            strSql = Regex.Replace(strSql, "^DELETE\s+(\[?\w+\]?\.)?\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            Dim bDdl As Boolean = Regex.IsMatch(strSql, "^CREATE\s+TABLE\b", RegexOptions.IgnoreCase)
            Dim bText As Boolean = cn.TextFolder IsNot Nothing
            Dim dictLinks As Dictionary(Of String, String()) = cn.ReadLinks()

            Dim sb As New StringBuilder()
            Dim strPrev As String = ""          'last keyword or punctuation seen, upper case
            Dim nParam As Integer = 0
            Dim i As Integer = 0
            While i < strSql.Length
                Dim ch As Char = strSql(i)
                If ch = "'"c OrElse ch = """"c Then
                    'String literal; Jet's "..." strings become '...'
                    Dim j As Integer = i + 1
                    Dim sbText As New StringBuilder()
                    While j < strSql.Length
                        If strSql(j) = ch Then
                            If j + 1 < strSql.Length AndAlso strSql(j + 1) = ch Then
                                sbText.Append(ch)
                                j += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        sbText.Append(strSql(j))
                        j += 1
                    End While
                    sb.Append("'").Append(sbText.ToString().Replace("'", "''")).Append("'")
                    strPrev = "'"
                    i = j + 1
                ElseIf ch = "["c Then
                    'Bracketed name; Jet reads [alias.column] as alias.column
                    Dim j As Integer = strSql.IndexOf("]"c, i)
                    If j < 0 Then j = strSql.Length
                    Dim strName As String = strSql.Substring(i + 1, Math.Max(0, j - i - 1))
                    If strName.Contains(".") AndAlso Not (bText AndAlso IsFileName(strName)) Then
                        sb.Append("[").Append(strName.Replace(".", "].[")).Append("]")
                    Else
                        AppendName(sb, strName, strSql, i, j + 1, strPrev, dictLinks, cn)
                    End If
                    strPrev = "NAME"
                    i = j + 1
                ElseIf ch = "?"c Then
                    nParam += 1
                    sb.Append("@p").Append(nParam)
                    strPrev = "?"
                    i += 1
                ElseIf ch = "/"c Then
                    'Jet divides in floating point, also two integers
                    sb.Append("*1.0/")
                    strPrev = "/"
                    i += 1
                ElseIf Char.IsDigit(ch) Then
                    Dim j As Integer = i
                    While j < strSql.Length AndAlso (Char.IsLetterOrDigit(strSql(j)) OrElse strSql(j) = "."c)
                        j += 1
                    End While
                    sb.Append(strSql, i, j - i)
                    strPrev = "NUMBER"
                    i = j
                ElseIf Char.IsLetter(ch) OrElse ch = "_"c Then
                    Dim j As Integer = i
                    While j < strSql.Length AndAlso (Char.IsLetterOrDigit(strSql(j)) OrElse strSql(j) = "_"c)
                        j += 1
                    End While
                    Dim strWord As String = strSql.Substring(i, j - i)
                    Dim bDotBefore As Boolean = (i > 0 AndAlso strSql(i - 1) = "."c)
                    If bText AndAlso Not bDotBefore AndAlso j + 4 <= strSql.Length AndAlso IsFileName(strSql.Substring(j, 4)) _
                            AndAlso (j + 4 = strSql.Length OrElse Not (Char.IsLetterOrDigit(strSql(j + 4)) OrElse strSql(j + 4) = "_"c)) Then
                        'A text file named as a table, e.g. mapunit.txt
                        AppendName(sb, strWord & strSql.Substring(j, 4), strSql, i, j + 4, strPrev, dictLinks, cn)
                        strPrev = "NAME"
                        i = j + 4
                        Continue While
                    End If
                    If bDdl AndAlso s_htTypes.ContainsKey(strWord) AndAlso strPrev = "NAME" Then
                        sb.Append(s_htTypes(strWord))
                    ElseIf bDotBefore Then
                        sb.Append(strWord)
                    Else
                        AppendName(sb, strWord, strSql, i, j, strPrev, dictLinks, cn)
                    End If
                    strPrev = If(IsKeyword(strWord), strWord.ToUpper(), "NAME")
                    i = j
                Else
                    sb.Append(ch)
                    If Not Char.IsWhiteSpace(ch) Then strPrev = ch.ToString()
                    i += 1
                End If
            End While

            Return SplitJoinUpdate(sb.ToString())
        End Function

        'The file names the Jet text and dBase providers read as tables
        Private Shared Function IsFileName(ByVal strName As String) As Boolean
            Return Regex.IsMatch(strName, "\.(txt|csv|tab|asc|dbf)$", RegexOptions.IgnoreCase)
        End Function

        Private Shared Function IsKeyword(ByVal strWord As String) As Boolean
            Select Case strWord.ToUpper()
                Case "SELECT", "FROM", "JOIN", "INTO", "UPDATE", "SET", "WHERE", "ON", "AND", "OR", "NOT", "INNER", "LEFT", _
                     "RIGHT", "OUTER", "ORDER", "GROUP", "BY", "HAVING", "AS", "VALUES", "DELETE", "INSERT", "TABLE", _
                     "CREATE", "ALTER", "DROP", "ADD", "COLUMN", "DISTINCT", "IS", "NULL", "IN", "LIKE", "BETWEEN"
                    Return True
            End Select
            Return False
        End Function

        ''' <summary>Writes a table or column name; a table name of a text file is loaded, one of a link qualified.</summary>
        Private Shared Sub AppendName(ByVal sb As StringBuilder, ByVal strName As String, ByVal strSql As String, ByVal iStart As Integer, _
                                      ByVal iEnd As Integer, ByVal strPrev As String, ByVal dictLinks As Dictionary(Of String, String()), _
                                      ByVal cn As OleDbConnection)
            Dim bTableSpot As Boolean = Array.IndexOf(s_astrTableWords, strPrev) >= 0 AndAlso _
                Not (iEnd < strSql.Length AndAlso strSql(iEnd) = "."c) AndAlso Not (iStart > 0 AndAlso strSql(iStart - 1) = "."c)
            If cn.TextFolder IsNot Nothing AndAlso (IsFileName(strName) OrElse (cn.IsDbase AndAlso bTableSpot)) Then
                cn.LoadTextTable(strName)
                sb.Append("[").Append(strName).Append("]")
            ElseIf bTableSpot AndAlso dictLinks.ContainsKey(strName) Then
                sb.Append(cn.AttachLink(dictLinks(strName)))
            ElseIf strSql(iStart) = "["c Then
                sb.Append("[").Append(strName).Append("]")
            Else
                sb.Append(strName)
            End If
        End Sub

        ''' <summary>UPDATE a INNER JOIN b ON c SET x = e1, y = e2 [WHERE w]: one UPDATE ... FROM per SET item, in order.</summary>
        Private Shared Function SplitJoinUpdate(ByVal strSql As String) As List(Of String)
            Dim lst As New List(Of String)
            Dim m As Match = Regex.Match(strSql, "^UPDATE\s+(.+?)\s+INNER\s+JOIN\s+(.+?)\s+ON\s+(.+?)\s+SET\s+(.+?)(?:\s+WHERE\s+(.+?))?\s*;?\s*$", _
                                         RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not m.Success Then
                lst.Add(strSql)
                Return lst
            End If
            Dim strWhere As String = " WHERE " & m.Groups(3).Value & If(m.Groups(5).Success, " AND (" & m.Groups(5).Value & ")", "")
            For Each strItem As String In SplitTopLevel(m.Groups(4).Value, ","c)
                Dim iEq As Integer = strItem.IndexOf("="c)
                Dim strColumn As String = strItem.Substring(0, iEq).Trim()
                strColumn = strColumn.Substring(strColumn.LastIndexOf("."c) + 1)
                lst.Add("UPDATE " & m.Groups(1).Value & " SET " & strColumn & " = " & strItem.Substring(iEq + 1).Trim() & _
                        " FROM " & m.Groups(2).Value & strWhere)
            Next
            Return lst
        End Function

        Private Shared Function SplitTopLevel(ByVal strList As String, ByVal chSep As Char) As List(Of String)
            Dim lst As New List(Of String)
            Dim nDepth As Integer = 0
            Dim bQuote As Boolean = False
            Dim iStart As Integer = 0
            For i As Integer = 0 To strList.Length - 1
                Dim ch As Char = strList(i)
                If ch = "'"c Then
                    bQuote = Not bQuote
                ElseIf Not bQuote AndAlso (ch = "("c OrElse ch = "["c) Then
                    nDepth += 1
                ElseIf Not bQuote AndAlso (ch = ")"c OrElse ch = "]"c) Then
                    nDepth -= 1
                ElseIf Not bQuote AndAlso nDepth = 0 AndAlso ch = chSep Then
                    lst.Add(strList.Substring(iStart, i - iStart))
                    iStart = i + 1
                End If
            Next
            lst.Add(strList.Substring(iStart))
            Return lst
        End Function

    End Class

    Friend NotInheritable Class JetFiles

        ''' <summary>A value of a connection string, e.g. "Data Source" or "Extended Properties"; "" if absent.</summary>
        Public Shared Function ConnectionValue(ByVal strConnection As String, ByVal strKey As String) As String
            Dim sb As New DbConnectionStringBuilder()
            sb.ConnectionString = If(strConnection, "")
            If sb.ContainsKey(strKey) Then Return CStr(sb(strKey))
            Return ""
        End Function

        ''' <summary>"text;HDR=No;FMT=Delimited(|)" as lower-case keys and their values.</summary>
        Public Shared Function PropertyList(ByVal strList As String) As Hashtable
            Dim ht As New Hashtable()
            For Each strItem As String In strList.Split(";"c)
                Dim iEq As Integer = strItem.IndexOf("="c)
                If iEq > 0 Then ht(strItem.Substring(0, iEq).Trim().ToLower()) = strItem.Substring(iEq + 1).Trim()
            Next
            Return ht
        End Function

        ''' <summary>
        ''' A Windows path of the program as a path of this system: backslashes become the separator, and each part is
        ''' found ignoring case as Windows does (the SQLite library opens files by name itself).
        ''' </summary>
        Public Shared Function LocalPath(ByVal strPath As String) As String
            Dim strLocal As String = strPath.Trim()
            If strLocal = "" OrElse Path.DirectorySeparatorChar = "\"c Then Return strLocal
            strLocal = strLocal.Replace("\"c, "/"c)
            Dim strDir As String = If(strLocal.StartsWith("/"), "/", Directory.GetCurrentDirectory())
            For Each strPart As String In strLocal.Split("/"c)
                If strPart = "" OrElse strPart = "." Then Continue For
                strDir = If(FindEntry(strDir, strPart), Path.Combine(strDir, strPart))
            Next
            Return strDir
        End Function

        ''' <summary>The entry of a folder with this name, an exact match before one ignoring case; Nothing if none.</summary>
        Public Shared Function FindEntry(ByVal strDir As String, ByVal strName As String) As String
            If strName = ".." OrElse Not Directory.Exists(strDir) Then Return Nothing
            Dim strFound As String = Nothing
            For Each strEntry As String In Directory.GetFileSystemEntries(strDir)
                Dim strEntryName As String = Path.GetFileName(strEntry)
                If strEntryName = strName Then Return strEntry
                If strFound Is Nothing AndAlso String.Compare(strEntryName, strName, True) = 0 Then strFound = strEntry
            Next
            Return strFound
        End Function

        ''' <summary>The [file] section of the folder's schema.ini as lower-case keys; Nothing if there is none.</summary>
        Public Shared Function SchemaIniSection(ByVal strFolder As String, ByVal strFile As String) As Hashtable
            Dim strIni As String = FindEntry(strFolder, "schema.ini")
            If strIni Is Nothing Then Return Nothing
            Dim ht As Hashtable = Nothing
            For Each strLine As String In File.ReadAllLines(strIni)
                Dim strTrim As String = strLine.Trim()
                If strTrim.StartsWith("[") AndAlso strTrim.EndsWith("]") Then
                    If ht IsNot Nothing Then Exit For
                    If String.Compare(strTrim.Substring(1, strTrim.Length - 2).Trim(), strFile, True) = 0 Then ht = New Hashtable()
                ElseIf ht IsNot Nothing AndAlso strTrim.Contains("=") AndAlso Not strTrim.StartsWith(";") Then
                    Dim iEq As Integer = strTrim.IndexOf("="c)
                    ht(strTrim.Substring(0, iEq).Trim().ToLower()) = strTrim.Substring(iEq + 1).Trim()
                End If
            Next
            Return ht
        End Function

        ''' <summary>The SQLite column type of a schema.ini column type.</summary>
        Public Shared Function TextColumnType(ByVal strType As String) As String
            Select Case strType.ToLower()
                Case "long", "integer", "int"
                    Return "INT"
                Case "short"
                    Return "SMALLINT"
                Case "byte"
                    Return "TINYINT"
                Case "single"
                    Return "REAL"
                Case "double", "float", "currency", "decimal", "numeric"
                    Return "DOUBLE"
                Case "bit"
                    Return "BIT"
            End Select
            Return "TEXT"
        End Function

        ''' <summary>A field of a text file as a value of its column type; empty or unreadable numbers are Null.</summary>
        Public Shared Function TextValue(ByVal strField As String, ByVal strType As String) As Object
            If strField Is Nothing OrElse strField = "" Then Return DBNull.Value
            If strType = "TEXT" Then Return strField
            Dim dbl As Double
            If strType = "BIT" Then
                If String.Compare(strField, "true", True) = 0 Then Return True
                If String.Compare(strField, "false", True) = 0 Then Return False
            End If
            If Not Double.TryParse(strField, NumberStyles.Float, CultureInfo.InvariantCulture, dbl) Then Return DBNull.Value
            Select Case strType
                Case "INT", "SMALLINT", "TINYINT"
                    Return CLng(Math.Round(dbl))
                Case "BIT"
                    Return dbl <> 0
            End Select
            Return dbl
        End Function

        ''' <summary>A dBase (.dbf) file: its field names and types, and the records not marked deleted, as text.</summary>
        Public Shared Sub ReadDbf(ByVal strFile As String, ByVal lstNames As List(Of String), ByVal lstTypes As List(Of String), ByVal lstRows As List(Of String()))
            Dim ab As Byte() = File.ReadAllBytes(strFile)
            Dim nRecords As Integer = BitConverter.ToInt32(ab, 4)
            Dim nHeader As Integer = BitConverter.ToInt16(ab, 8)
            Dim nRecordLength As Integer = BitConverter.ToInt16(ab, 10)
            Dim lstKinds As New List(Of Char), lstWidths As New List(Of Integer)
            Dim iPos As Integer = 32
            While iPos + 32 <= nHeader AndAlso ab(iPos) <> &HD
                lstNames.Add(Encoding.ASCII.GetString(ab, iPos, 11).Split(ChrW(0))(0).Trim())
                lstKinds.Add(Char.ToUpper(ChrW(ab(iPos + 11))))
                lstWidths.Add(ab(iPos + 16))
                Select Case lstKinds(lstKinds.Count - 1)
                    Case "N"c, "F"c : lstTypes.Add("DOUBLE")
                    Case "L"c : lstTypes.Add("BIT")
                    ' Date (D) and memo (M) fields are kept as the trimmed text of the record
                    ' bytes. A date therefore reads as a string, and a memo gives its block
                    ' reference rather than the memo text, unlike the Jet dBase driver, which
                    ' returns dates as Date values and reads memo text from the memo file.
                    Case Else : lstTypes.Add("TEXT")
                End Select
                iPos += 32
            End While
            For r As Integer = 0 To nRecords - 1
                Dim iStart As Integer = nHeader + r * nRecordLength
                If iStart + nRecordLength > ab.Length Then Exit For
                If ab(iStart) = AscW("*"c) Then Continue For
                Dim astr(lstNames.Count - 1) As String
                Dim iField As Integer = iStart + 1
                For f As Integer = 0 To lstNames.Count - 1
                    astr(f) = Encoding.Default.GetString(ab, iField, lstWidths(f)).Trim()
                    If lstKinds(f) = "L"c Then astr(f) = If("TtYy".Contains(astr(f)) AndAlso astr(f) <> "", "true", If(astr(f) = "" OrElse astr(f) = "?", "", "false"))
                    iField += lstWidths(f)
                Next
                lstRows.Add(astr)
            Next
        End Sub

    End Class

End Namespace
