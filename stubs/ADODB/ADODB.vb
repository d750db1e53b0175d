' Stand-in for the ADODB COM library (ActiveX Data Objects 2.x): a Connection to a Jet database, opened and used
' through the System.Data.OleDb stand-in, so it reaches the same SQLite file.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Namespace ADODB

    Public Class Connection

        Private m_cn As OleDbConnection

        'The Jet user and password are not checked (the databases have no security)
        Public Sub Open(ByVal ConnectionString As String, Optional ByVal UserID As String = "", _
                        Optional ByVal Password As String = "", Optional ByVal Options As Integer = -1)
            If m_cn IsNot Nothing Then Throw New InvalidOperationException("Operation is not allowed when the object is open.")
            Dim cn As New OleDbConnection(ConnectionString)
            cn.Open()
            m_cn = cn
        End Sub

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
