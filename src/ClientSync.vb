' Sends the clinic's details (the structClient that KioskSettings fills from office 1) as JSON to the
' online kiosk sync service and shows the service's answer. The address is the KioskSyncUrl of
' App.config, else the one written in KioskSettings.
Imports System.Configuration
Imports System.Net
Imports System.Web
Imports Newtonsoft.Json
Imports melralin.solutions.globals.swglobals

Partial Public Class ClientSync
    Inherits melralin.solutions.swfrmStandard.swfrmStandard

    Private client As structClient

    Public Sub New(ByVal pClient As structClient)
        InitializeComponent()
        client = pClient
        txtClient.Text = JsonConvert.SerializeObject(client, Newtonsoft.Json.Formatting.Indented)
    End Sub

    Private Sub btnSync_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSync.Click
        Dim requestURL As String = If(ConfigurationManager.AppSettings("KioskSyncUrl"), KioskSettings.onlineKioskSyncURL)
        Dim parameters As String = "databaseTable=clients&clientID=" & HttpUtility.UrlEncode(client.client_id) &
            "&dsJson=" & HttpUtility.UrlEncode(JsonConvert.SerializeObject(client, Newtonsoft.Json.Formatting.None))
        Try
            Using web As New WebClient()
                web.Headers(HttpRequestHeader.ContentType) = "application/x-www-form-urlencoded"
                web.Encoding = System.Text.Encoding.UTF8
                txtAnswer.Text = web.UploadString(requestURL, parameters)
            End Using
        Catch ex As WebException
            Dim answer As String = ""
            If ex.Response IsNot Nothing Then
                Using reader As New IO.StreamReader(ex.Response.GetResponseStream())
                    answer = reader.ReadToEnd()
                End Using
            End If
            txtAnswer.Text = "Error on web service request: " & ex.Message & Environment.NewLine & answer
        End Try
    End Sub

End Class
