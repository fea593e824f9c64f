' The program's start (the first commit holds none).
Public Module Startup
    Public Sub Main()
    End Sub
End Module
