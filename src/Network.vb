' Form that checks whether a SQL Server login works: the test button validates the entered fields,
' builds a connection string from them, opens one connection and reports the result in a message
' box. The other handlers are empty.
Imports melralin.solutions.swfrmStandard
Imports melralin.solutions.dbhelper

Partial Public Class Network
    Inherits swfrmStandardSave.swfrmStandardSave

    Private Sub Network_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub swButtonClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles swButtonClose.Click

    End Sub

    Private Sub txtPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged

    End Sub

    Private Sub SwButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwButton1.Click
        ' In VB, comparing a string to Nothing also matches an empty string, so a blank field
        ' stops here before any connection attempt.
        If txtUserName.Text = Nothing Then
            MsgBox("Please enter a valid UserName")
            Exit Sub
        End If
        If txtPassword.Text = Nothing Then
            MsgBox("Please enter a valid Password")
            Exit Sub
        End If
        If txtDatabase.Text = Nothing Then
            MsgBox("Please enter a valid Database name")
            Exit Sub
        End If
        Dim mstrConnectionString As String = "Server=" & txtServer.Text & _
            ";Database=" & txtDatabase.Text & _
            ";UID=" & txtUserName.Text & _
            ";Password=" & txtPassword.Text
        ' Opening the connection is the whole test. Using closes it straight away, and any error,
        ' including a malformed string, shows its message.
        Try
            Using conn As New SqlClient.SqlConnection(mstrConnectionString)
                conn.Open()
            End Using
            MsgBox("Connection succeeded.")
        Catch ex As Exception
            MsgBox("Connection failed: " & ex.Message)
        End Try
    End Sub

    Private Sub txtDatabase_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDatabase.TextChanged

    End Sub
End Class
