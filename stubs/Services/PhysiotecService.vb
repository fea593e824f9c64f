' Stand-in for the Physiotec web service (exercise programs), which cannot be had here: it keeps
' the clinician users that the program adds. POST <PhysiotecUrl>/users with the form fields
' clm_id, first_name and last_name creates one; the reply is the JSON text the program reads.
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Net

Module PhysiotecService
    Private ReadOnly Users As New ConcurrentDictionary(Of String, String)

    Sub Handle(context As HttpListenerContext)
        Dim request = context.Request
        If request.HttpMethod <> "POST" OrElse Not request.Url.AbsolutePath.ToLowerInvariant().EndsWith("/users") Then
            context.Response.StatusCode = 404
            Return
        End If
        Dim form As Specialized.NameValueCollection
        Using reader As New StreamReader(request.InputStream, request.ContentEncoding)
            form = Web.HttpUtility.ParseQueryString(reader.ReadToEnd())
        End Using
        Dim clmId = form("clm_id")
        Dim reply As String
        If String.IsNullOrWhiteSpace(clmId) OrElse String.IsNullOrWhiteSpace(form("last_name")) Then
            context.Response.StatusCode = 400
            reply = "{""error"":""Missing clm_id or last_name""}"
        ElseIf Users.TryAdd(clmId, form("first_name") & " " & form("last_name")) Then
            reply = "{""success"":""User created""}"
        Else
            reply = "{""error"":""User already exists""}"
        End If
        Dim bytes = Text.Encoding.UTF8.GetBytes(reply)
        context.Response.ContentType = "application/json"
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
    End Sub
End Module
