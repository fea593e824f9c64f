' Stand-in for the outside web services that the program calls (the shared-phrase SOAP service,
' the online kiosk sync service, the Physiotec service): none can be had here. One HttpListener on
' 127.0.0.1 (port argument, default 8765); each service answers under its own path, the address
' that src/App.config gives the program.
Imports System.Net

Module Program
    Sub Main(args As String())
        Dim port = If(args.Length > 0, args(0), "8765")
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("services stand-in listening on 127.0.0.1:" & port)
        Do
            Dim context = listener.GetContext()
            Threading.Tasks.Task.Run(Sub() Serve(context))
        Loop
    End Sub

    Private Sub Serve(context As HttpListenerContext)
        Try
            Dim path = context.Request.Url.AbsolutePath.ToLowerInvariant()
            If path.StartsWith("/phrases") Then
                PhraseService.Handle(context)
            ElseIf path.StartsWith("/kiosksync") Then
                KioskSyncService.Handle(context)
            ElseIf path.StartsWith("/physiotec") Then
                PhysiotecService.Handle(context)
            Else
                context.Response.StatusCode = 404
            End If
        Catch ex As Exception
            Console.Error.WriteLine(ex)
            context.Response.StatusCode = 500
        Finally
            context.Response.Close()
        End Try
    End Sub
End Module
