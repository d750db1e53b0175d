' Stand-in for the ADOX COM library (ADO Extensions for DDL and Security) over a Jet database of the
' System.Data.OleDb stand-in: a Catalog lists and deletes tables, and appends linked tables, which it records in
' the database's MSysLinks table (name, source file, remote table); the OleDb stand-in attaches them from there.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports Mono.Data.Sqlite

Namespace ADOX

    Public Class Catalog

        Private m_objConnection As Object
        Private ReadOnly m_colTables As Tables

        Public Sub New()
            m_colTables = New Tables(Me)
        End Sub

        ''' <summary>An open ADODB.Connection.</summary>
        Public Property ActiveConnection() As Object
            Get
                Return m_objConnection
            End Get
            Set(ByVal value As Object)
                m_objConnection = value
            End Set
        End Property

        Public ReadOnly Property Tables() As Tables
            Get
                Return m_colTables
            End Get
        End Property

        ''' <summary>Runs work on the catalog's database, the open ADODB connection.</summary>
        Friend Function Use(Of T)(ByVal work As Func(Of OleDbConnection, T)) As T
            If TypeOf m_objConnection Is ADODB.Connection Then
                Dim cn As OleDbConnection = CType(m_objConnection, ADODB.Connection).OleDbConnection
                If cn Is Nothing Then Throw New InvalidOperationException("Operation is not allowed when the object is closed.")
                Return work(cn)
            End If
            Throw New InvalidOperationException("The catalog has no active connection.")
        End Function

    End Class

    Public Class Tables

        Private ReadOnly m_cat As Catalog

        Friend Sub New(ByVal cat As Catalog)
            m_cat = cat
        End Sub

        ''' <summary>The tables, views and linked tables of the database as it is now.</summary>
        Private Function List() As List(Of Table)
            Return m_cat.Use(Function(cn)
                                 Dim lst As New List(Of Table)
                                 For Each row As DataRow In cn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, Nothing).Rows
                                     Dim tbl As New Table()
                                     tbl.Name = CStr(row("TABLE_NAME"))
                                     tbl.SetType(CStr(row("TABLE_TYPE")))
                                     lst.Add(tbl)
                                 Next
                                 Return lst
                             End Function)
        End Function

        ''' <summary>A table by name.</summary>
        Default Public ReadOnly Property Item(ByVal Index As String) As Table
            Get
                Dim tbl As Table = List().Find(Function(t) String.Compare(t.Name, Index, True) = 0)
                If tbl IsNot Nothing Then Return tbl
                Throw New ArgumentException("Item cannot be found in the collection corresponding to the requested name or ordinal.")
            End Get
        End Property

        ''' <summary>
        ''' Appends a linked table: "Jet OLEDB:Link Datasource" names the source database, "Jet OLEDB:Remote Table Name"
        ''' its table (default: the table's name). A link of the same name is replaced.
        ''' </summary>
        Public Sub Append(ByVal Item As Object)
            Dim tbl As Table = TryCast(Item, Table)
            If tbl Is Nothing OrElse CStr(tbl.Properties("Jet OLEDB:Link Datasource").Value & "") = "" Then
                Throw New NotSupportedException("Only linked tables can be appended to this catalog.")
            End If
            Dim strSource As String = CStr(tbl.Properties("Jet OLEDB:Link Datasource").Value)
            Dim strRemote As String = CStr(tbl.Properties("Jet OLEDB:Remote Table Name").Value & "")
            If strRemote = "" Then strRemote = tbl.Name
            Using cnSource As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strSource)
                cnSource.Open()
                If cnSource.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, strRemote, Nothing}).Rows.Count = 0 Then
                    Throw New ArgumentException("The Microsoft Jet database engine could not find the object '" & strRemote & "'.")
                End If
            End Using
            m_cat.Use(Function(cn)
                          For Each row As DataRow In cn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, tbl.Name, Nothing}).Rows
                              If CStr(row("TABLE_TYPE")) <> "LINK" Then Throw New InvalidOperationException("Table '" & tbl.Name & "' already exists.")
                          Next
                          Using cmd As New SqliteCommand("CREATE TABLE IF NOT EXISTS MSysLinks (Name TEXT PRIMARY KEY COLLATE NOCASE, Datasource TEXT, RemoteTable TEXT);" & _
                                                         "INSERT OR REPLACE INTO MSysLinks (Name, Datasource, RemoteTable) VALUES (@name, @source, @remote)", cn.SqliteConnection)
                              cmd.Parameters.Add(New SqliteParameter("@name", tbl.Name))
                              cmd.Parameters.Add(New SqliteParameter("@source", strSource))
                              cmd.Parameters.Add(New SqliteParameter("@remote", strRemote))
                              cmd.ExecuteNonQuery()
                          End Using
                          Return True
                      End Function)
            tbl.SetType("LINK")
        End Sub

        ''' <summary>Deletes a table by name; a linked table loses only its link.</summary>
        Public Sub Delete(ByVal Item As String)
            Dim tbl As Table = Me.Item(Item)
            m_cat.Use(Function(cn)
                          Dim strSql As String = If(tbl.Type = "LINK", "DELETE FROM MSysLinks WHERE Name = @name", "DROP TABLE [" & tbl.Name & "]")
                          Using cmd As New SqliteCommand(strSql, cn.SqliteConnection)
                              cmd.Parameters.Add(New SqliteParameter("@name", tbl.Name))
                              cmd.ExecuteNonQuery()
                          End Using
                          Return True
                      End Function)
        End Sub

    End Class

    Public Class Table

        Private m_strType As String = "TABLE"
        Private ReadOnly m_colProperties As New Properties()

        Public Property Name() As String = ""

        ''' <summary>"TABLE", "VIEW", "LINK" or "SYSTEM TABLE".</summary>
        Public ReadOnly Property Type() As String
            Get
                Return m_strType
            End Get
        End Property

        Public ReadOnly Property Properties() As Properties
            Get
                Return m_colProperties
            End Get
        End Property

        Friend Sub SetType(ByVal strType As String)
            m_strType = strType
        End Sub

    End Class

    ''' <summary>The provider properties of a table, e.g. "Jet OLEDB:Link Datasource"; one is made when first named.</summary>
    Public Class Properties

        Private ReadOnly m_lst As New List(Of [Property])

        Default Public ReadOnly Property Item(ByVal Index As String) As [Property]
            Get
                Dim prop As [Property] = m_lst.Find(Function(p) String.Compare(p.Name, Index, True) = 0)
                If prop Is Nothing Then
                    prop = New [Property](Index)
                    m_lst.Add(prop)
                End If
                Return prop
            End Get
        End Property

    End Class

    Public Class [Property]

        Friend Sub New(ByVal strName As String)
            Name = strName
        End Sub

        Public ReadOnly Property Name() As String

        Public Property Value() As Object

    End Class

End Namespace
