' Stand-in for SQL Server (TDS 7.4 on 127.0.0.1, SQL handed to SQLite). Not written yet.
Module Program
    Sub Main(args As String())
    End Sub
End Module
