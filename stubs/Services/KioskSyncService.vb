' Not written yet: answers 501 until its issue brings it.
Imports System.Net

Module KioskSyncService
    Sub Handle(context As HttpListenerContext)
        context.Response.StatusCode = 501
    End Sub
End Module
