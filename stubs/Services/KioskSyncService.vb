' Stand-in for the online kiosk sync service, which cannot be had here: it keeps the clinics it is
' sent. POST <KioskSyncUrl> with the form fields databaseTable=clients, clientID and dsJson (the
' clinic's details as a JSON object) keeps that clinic under its client_id and answers with what it
' kept; GET <KioskSyncUrl>?clientID=N gives back the clinic kept under N.
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Net
Imports System.Text.Json

Module KioskSyncService
    Private ReadOnly Clients As New ConcurrentDictionary(Of String, String)

    Sub Handle(context As HttpListenerContext)
        Dim request = context.Request
        Dim status = 200
        Dim reply As String
        If request.HttpMethod = "GET" Then
            Dim kept As String = Nothing
            If Clients.TryGetValue(If(request.QueryString("clientID"), ""), kept) Then
                reply = kept
            Else
                status = 404
                reply = "{""error"":""Unknown client""}"
            End If
        Else
            Dim form As Specialized.NameValueCollection
            Using reader As New StreamReader(request.InputStream, request.ContentEncoding)
                form = Web.HttpUtility.ParseQueryString(reader.ReadToEnd())
            End Using
            reply = Keep(form, status)
        End If
        context.Response.StatusCode = status
        Dim bytes = Text.Encoding.UTF8.GetBytes(reply)
        context.Response.ContentType = "application/json"
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub

    Private Function Keep(form As Specialized.NameValueCollection, ByRef status As Integer) As String
        status = 400
        If form("databaseTable") <> "clients" Then Return "{""error"":""Unknown table""}"
        Dim clientId As String
        Try
            Using doc = JsonDocument.Parse(If(form("dsJson"), ""))
                Dim idProperty As JsonElement
                If doc.RootElement.ValueKind <> JsonValueKind.Object OrElse Not doc.RootElement.TryGetProperty("client_id", idProperty) Then
                    Return "{""error"":""No client_id""}"
                End If
                clientId = If(idProperty.ValueKind = JsonValueKind.String, idProperty.GetString(), idProperty.ToString())
            End Using
        Catch ex As JsonException
            Return "{""error"":""dsJson is not JSON""}"
        End Try
        If String.IsNullOrEmpty(clientId) OrElse clientId <> form("clientID") Then Return "{""error"":""clientID does not match client_id""}"
        status = 200
        Dim added = Clients.TryAdd(clientId, form("dsJson"))
        If Not added Then Clients(clientId) = form("dsJson")
        Return "{""result"":""" & If(added, "Client added", "Client updated") & """,""client"":" & form("dsJson") & "}"
    End Function
End Module
