' Stand-in for System.Data.OleDb.OleDbCommand, OleDbParameter, OleDbParameterCollection and OleDbType over
' Mono.Data.Sqlite: the Jet SQL is translated by JetSql and run on the connection's SQLite database, with the
' positional ? parameters bound in the order they were added (their names are ignored, as OLE DB does).
Option Strict Off
Option Explicit On

Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private m_strCommandText As String = ""
        Private m_cn As OleDbConnection
        Private ReadOnly m_colParameters As New OleDbParameterCollection()
        Private m_enmCommandType As CommandType = CommandType.Text
        Private m_enmUpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Private m_intTimeout As Integer = 30
        Private m_bDesignTimeVisible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            m_strCommandText = If(cmdText, "")
            m_cn = connection
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return m_strCommandText
            End Get
            Set(ByVal value As String)
                m_strCommandText = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' Negative timeouts are stored as given; the public class rejects them with an
        ''' ArgumentException.
        ''' </summary>
        Public Overrides Property CommandTimeout() As Integer
            Get
                Return m_intTimeout
            End Get
            Set(ByVal value As Integer)
                m_intTimeout = value
            End Set
        End Property

        ''' <summary>
        ''' The stored CommandType is never read when executing: the text always goes through JetSql
        ''' as a Text command, while the public class also runs StoredProcedure and TableDirect
        ''' commands.
        ''' </summary>
        Public Overrides Property CommandType() As CommandType
            Get
                Return m_enmCommandType
            End Get
            Set(ByVal value As CommandType)
                m_enmCommandType = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return m_enmUpdatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                m_enmUpdatedRowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean
            Get
                Return m_bDesignTimeVisible
            End Get
            Set(ByVal value As Boolean)
                m_bDesignTimeVisible = value
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return m_cn
            End Get
            Set(ByVal value As OleDbConnection)
                m_cn = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return m_cn
            End Get
            Set(ByVal value As DbConnection)
                m_cn = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return m_colParameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return m_colParameters
            End Get
        End Property

        ''' <summary>
        ''' Transaction always reads as Nothing, and any non-null value throws
        ''' NotSupportedException, whereas the public OleDbCommand accepts an OleDbTransaction from
        ''' its connection.
        ''' </summary>
        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return Nothing
            End Get
            Set(ByVal value As DbTransaction)
                If value IsNot Nothing Then Throw New NotSupportedException("Transactions are not supported by this connection.")
            End Set
        End Property

        ''' <summary>
        ''' Cancel and Prepare have empty bodies here; the public class tries to cancel a running
        ''' command and prepares the statement on the provider.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim intRows As Integer = -1
            Dim bFirst As Boolean = True
            For Each cmd As SqliteCommand In SqliteCommands("ExecuteNonQuery")
                Using cmd
                    Dim n As Integer = cmd.ExecuteNonQuery()
                    If bFirst Then intRows = n
                    bFirst = False
                End Using
            Next
            Return intRows
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using rdr As OleDbDataReader = ExecuteReader()
                If rdr.Read() AndAlso rdr.FieldCount > 0 Then Return rdr.GetValue(0)
            End Using
            Return Nothing
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim lst As List(Of SqliteCommand) = SqliteCommands("ExecuteReader")
            For i As Integer = 0 To lst.Count - 2
                Using lst(i)
                    lst(i).ExecuteNonQuery()
                End Using
            Next
            Dim cmd As SqliteCommand = lst(lst.Count - 1)
            Dim rdr As SqliteDataReader = cmd.ExecuteReader(behavior And Not CommandBehavior.CloseConnection)
            Return New OleDbDataReader(rdr, cmd, If((behavior And CommandBehavior.CloseConnection) <> 0, m_cn, Nothing))
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ''' <summary>The SQLite commands of this Jet statement, with the ? parameters bound by position.</summary>
        Private Function SqliteCommands(ByVal strMethod As String) As List(Of SqliteCommand)
            If m_cn Is Nothing Then Throw New InvalidOperationException(strMethod & ": Connection property has not been initialized.")
            m_cn.RequireOpen(strMethod)
            Dim lst As New List(Of SqliteCommand)
            For Each strSql As String In JetSql.Translate(m_strCommandText, m_cn)
                Dim cmd As New SqliteCommand(strSql, m_cn.SqliteConnection)
                cmd.CommandTimeout = m_intTimeout
                For Each m As Match In Regex.Matches(strSql, "@p(\d+)\b")
                    If cmd.Parameters.Contains(m.Value) Then Continue For
                    Dim n As Integer = CInt(m.Groups(1).Value)
                    ' A missing value raises InvalidOperationException here; the Jet provider
                    ' reports the same message as an OleDbException.
                    If n > m_colParameters.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
                    cmd.Parameters.Add(New SqliteParameter(m.Value, m_colParameters(n - 1).SqliteValue()))
                Next
                lst.Add(cmd)
            Next
            Return lst
        End Function

    End Class

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Private m_strName As String = ""
        Private m_enmDbType As DbType = DbType.String
        Private m_enmDirection As ParameterDirection = ParameterDirection.Input
        Private m_bNullable As Boolean
        Private m_intSize As Integer
        Private m_bytPrecision As Byte
        Private m_bytScale As Byte
        Private m_strSourceColumn As String = ""
        Private m_enmSourceVersion As DataRowVersion = DataRowVersion.Current
        Private m_bSourceColumnNullMapping As Boolean
        Private m_objValue As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            m_strName = If(name, "")
            Me.Value = value
        End Sub

        ''' <summary>
        ''' The dbType argument is ignored and DbType keeps its String default, unlike the public
        ''' constructor, which sets the parameter's OleDbType from it.
        ''' </summary>
        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, _
                       ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, _
                       ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            m_strName = If(parameterName, "")
            m_intSize = size
            m_strSourceColumn = If(sourceColumn, "")
            m_enmDirection = direction
            m_bytPrecision = precision
            m_bytScale = scale
            m_enmSourceVersion = sourceVersion
            m_bSourceColumnNullMapping = sourceColumnNullMapping
            m_objValue = value
        End Sub

        ''' <summary>
        ''' DbType defaults to String and is never inferred from Value, and this class has no
        ''' OleDbType property; the public OleDbParameter infers both from the value until one is
        ''' set.
        ''' </summary>
        Public Overrides Property DbType() As DbType
            Get
                Return m_enmDbType
            End Get
            Set(ByVal value As DbType)
                m_enmDbType = value
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            m_enmDbType = DbType.String
        End Sub

        Public Overrides Property Direction() As ParameterDirection
            Get
                Return m_enmDirection
            End Get
            Set(ByVal value As ParameterDirection)
                m_enmDirection = value
            End Set
        End Property

        Public Overrides Property IsNullable() As Boolean
            Get
                Return m_bNullable
            End Get
            Set(ByVal value As Boolean)
                m_bNullable = value
            End Set
        End Property

        Public Overrides Property ParameterName() As String
            Get
                Return m_strName
            End Get
            Set(ByVal value As String)
                m_strName = If(value, "")
            End Set
        End Property

        Public Overrides Property Size() As Integer
            Get
                Return m_intSize
            End Get
            Set(ByVal value As Integer)
                m_intSize = value
            End Set
        End Property

        Public Overrides Property Precision() As Byte
            Get
                Return m_bytPrecision
            End Get
            Set(ByVal value As Byte)
                m_bytPrecision = value
            End Set
        End Property

        Public Overrides Property Scale() As Byte
            Get
                Return m_bytScale
            End Get
            Set(ByVal value As Byte)
                m_bytScale = value
            End Set
        End Property

        Public Overrides Property SourceColumn() As String
            Get
                Return m_strSourceColumn
            End Get
            Set(ByVal value As String)
                m_strSourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping() As Boolean
            Get
                Return m_bSourceColumnNullMapping
            End Get
            Set(ByVal value As Boolean)
                m_bSourceColumnNullMapping = value
            End Set
        End Property

        Public Overrides Property SourceVersion() As DataRowVersion
            Get
                Return m_enmSourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                m_enmSourceVersion = value
            End Set
        End Property

        Public Overrides Property Value() As Object
            Get
                Return m_objValue
            End Get
            Set(ByVal value As Object)
                m_objValue = value
            End Set
        End Property

        ''' <summary>
        ''' The value as SQLite stores it. A Single goes by its shortest decimal form (0.1F as 0.1), so it matches the
        ''' column value it was read from; a Decimal goes as a Double.
        ''' </summary>
        Friend Function SqliteValue() As Object
            If m_objValue Is Nothing Then Return DBNull.Value
            If TypeOf m_objValue Is Single Then Return Double.Parse(CSng(m_objValue).ToString("R", CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
            If TypeOf m_objValue Is Decimal Then Return CDbl(m_objValue)
            Return m_objValue
        End Function

        Public Overrides Function ToString() As String
            Return m_strName
        End Function

    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly m_lst As New List(Of OleDbParameter)

        ''' <summary>
        ''' Add, Add(Object) and AddRange take any parameter without checks, including null or one
        ''' already held by another collection, both of which the public collection rejects.
        ''' </summary>
        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            m_lst.Add(value)
            Return value
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            m_lst.Add(CType(value, OleDbParameter))
            Return m_lst.Count - 1
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each p As OleDbParameter In values
                m_lst.Add(p)
            Next
        End Sub

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return m_lst(index)
            End Get
            Set(ByVal value As OleDbParameter)
                m_lst(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                Dim i As Integer = IndexOf(parameterName)
                If i < 0 Then Throw New IndexOutOfRangeException("An OleDbParameter with ParameterName '" & parameterName & "' is not contained by this OleDbParameterCollection.")
                Return m_lst(i)
            End Get
            Set(ByVal value As OleDbParameter)
                ' A name that is not found gives index -1, so the list throws
                ' ArgumentOutOfRangeException where the public collection throws
                ' IndexOutOfRangeException; RemoveAt and SetParameter by name behave the same way.
                m_lst(IndexOf(parameterName)) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return m_lst.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return m_lst
            End Get
        End Property

        Public Overrides Sub Clear()
            m_lst.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return m_lst.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(m_lst, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return m_lst.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return m_lst.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return m_lst.FindIndex(Function(p) String.Compare(p.ParameterName, parameterName, True) = 0)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            m_lst.Insert(index, CType(value, OleDbParameter))
        End Sub

        ''' <summary>
        ''' Removing a parameter that is not in the list does nothing here; the public collection
        ''' throws ArgumentException.
        ''' </summary>
        Public Overrides Sub Remove(ByVal value As Object)
            m_lst.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            m_lst.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            m_lst.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return m_lst(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return Item(parameterName)
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            m_lst(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            m_lst(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

    End Class

    ''' <summary>
    ''' Only four members exist here; their values match those of the public OleDbType enum.
    ''' </summary>
    Public Enum OleDbType
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        WChar = 130
    End Enum

End Namespace
