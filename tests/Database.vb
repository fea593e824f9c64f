' Test setup: opens the program's connections to the SQL Server stand-in as Sub Main does, and runs
' SQL with parameters (@p0, @p1, ... bound to the values given).
Imports System.Configuration
Imports System.Data.SqlClient
Imports melralin.solutions.chirowrite.administration
Imports melralin.solutions.globals

Public Module Database

    Private ReadOnly gate As New Object

    Public Sub Open()
        SyncLock gate
            If swglobals.gDBConnection1 Is Nothing Then
                KeepConfiguration()
                Startup.OpenConnections(ConfigurationManager.ConnectionStrings("chirowrite").ConnectionString)
            End If
        End SyncLock
    End Sub

    ' Mono's web classes, first used in the test runner's AppDomain (unlike the program run on its
    ' own), replace ConfigurationManager's configuration with one that no longer sees App.config, so
    ' the services' addresses would be lost: they are started once here and App.config put back.
    Private Sub KeepConfiguration()
        Dim field = GetType(ConfigurationManager).GetField("configSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        Dim saved = field.GetValue(Nothing)
        Dim address = ConfigurationManager.AppSettings("KioskSyncUrl")
        Call New ObdatorService1.ObdatorService1().Dispose()
        Net.WebRequest.Create(address)
        field.SetValue(Nothing, saved)
    End Sub

    Private Function Command(psSql As String, values() As Object) As SqlCommand
        Open()
        Dim cmd As New SqlCommand(psSql, swglobals.gDBConnection1)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
        Next
        Return cmd
    End Function

    Public Function Exec(psSql As String, ParamArray values() As Object) As Integer
        Return Command(psSql, values).ExecuteNonQuery()
    End Function

    Public Function Scalar(psSql As String, ParamArray values() As Object) As Object
        Return Command(psSql, values).ExecuteScalar()
    End Function

End Module
