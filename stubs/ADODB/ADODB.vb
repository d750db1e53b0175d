' Stand-in for the ADODB COM library (ActiveX Data Objects 2.x): a Connection to a Jet database, opened and used
' through the System.Data.OleDb stand-in, so it reaches the same SQLite file.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Namespace ADODB

    Public Class Connection

        Private m_strConnection As String = ""
        Private m_cn As OleDbConnection

        Public Property ConnectionString() As String
            Get
                Return m_strConnection
            End Get
            Set(ByVal value As String)
                m_strConnection = If(value, "")
            End Set
        End Property

        ''' <summary>adStateClosed (0) or adStateOpen (1).</summary>
        Public ReadOnly Property State() As Integer
            Get
                Return If(m_cn Is Nothing, 0, 1)
            End Get
        End Property

        'The Jet user and password are not checked (the databases have no security)
        Public Sub Open(Optional ByVal ConnectionString As String = "", Optional ByVal UserID As String = "", _
                        Optional ByVal Password As String = "", Optional ByVal Options As Integer = -1)
            If m_cn IsNot Nothing Then Throw New InvalidOperationException("Operation is not allowed when the object is open.")
            If ConnectionString <> "" Then m_strConnection = ConnectionString
            Dim cn As New OleDbConnection(m_strConnection)
            cn.Open()
            m_cn = cn
        End Sub

        ''' <summary>Runs a statement; ADO's Recordset result is not used by the program (Nothing).</summary>
        Public Function Execute(ByVal CommandText As String, Optional ByRef RecordsAffected As Object = Nothing, _
                                Optional ByVal Options As Integer = -1) As Object
            If m_cn Is Nothing Then Throw New InvalidOperationException("Operation is not allowed when the object is closed.")
            Using cmd As New OleDbCommand(CommandText, m_cn)
                RecordsAffected = cmd.ExecuteNonQuery()
            End Using
            Return Nothing
        End Function

        Public Sub Close()
            If m_cn Is Nothing Then Throw New InvalidOperationException("Operation is not allowed when the object is closed.")
            m_cn.Close()
            m_cn = Nothing
        End Sub

        Friend ReadOnly Property OleDbConnection() As OleDbConnection
            Get
                Return m_cn
            End Get
        End Property

    End Class

    ''' <summary>The creatable class of Connection.</summary>
    Public Class ConnectionClass
        Inherits Connection
    End Class

End Namespace
