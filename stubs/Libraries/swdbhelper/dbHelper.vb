' Stand-in for the maker's database helper library (melralin.solutions.swdbhelper.dbHelper):
' runs a command on the connection it is given, opening that connection when it is closed.
Imports System.Data.SqlClient

Namespace melralin.solutions.swdbhelper
    Public Class dbHelper

        Private Shared Function NewCommand(ByVal conn As SqlConnection, ByVal cmdType As CommandType, ByVal sql As String, ByVal params As SqlParameter()) As SqlCommand
            If conn.State <> ConnectionState.Open Then conn.Open()
            Dim cmd As New SqlCommand(sql, conn)
            cmd.CommandType = cmdType
            If params IsNot Nothing Then cmd.Parameters.AddRange(params)
            Return cmd
        End Function

        Public Shared Function ExecuteReader(ByVal conn As SqlConnection, ByVal cmdType As CommandType, ByVal sql As String, Optional ByVal params As SqlParameter() = Nothing) As SqlDataReader
            Return NewCommand(conn, cmdType, sql, params).ExecuteReader()
        End Function

        Public Shared Function ExecuteNonQuery(ByVal conn As SqlConnection, ByVal cmdType As CommandType, ByVal sql As String, Optional ByVal params As SqlParameter() = Nothing) As Integer
            Return NewCommand(conn, cmdType, sql, params).ExecuteNonQuery()
        End Function

        Friend Shared Function ExecuteScalar(ByVal conn As SqlConnection, ByVal cmdType As CommandType, ByVal sql As String, Optional ByVal params As SqlParameter() = Nothing) As Object
            Return NewCommand(conn, cmdType, sql, params).ExecuteScalar()
        End Function

    End Class
End Namespace
