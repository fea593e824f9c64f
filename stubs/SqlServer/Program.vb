' Stand-in for SQL Server: listens on 127.0.0.1 and serves each client (TDS 7.4) on its own thread,
' handing the SQL to SQLite. Usage: SqlServer <port, default 1433> <data folder> [<schema folder, default src/Database>]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

''' <summary>
''' Builds a SQLite file for each schema script whose database file does not yet exist, then accepts
''' loopback connections and gives each client a background thread that reads TDS messages, answers
''' them by type and sends back the tokens a Session builds.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 1433)
        Session.DataFolder = Path.GetFullPath(If(args.Length > 1, args(1), "data"))
        Dim schemaFolder As String = If(args.Length > 2, args(2), Path.Combine("src", "Database"))
        Directory.CreateDirectory(Session.DataFolder)
        If Directory.Exists(schemaFolder) Then
            For Each file In Directory.GetFiles(schemaFolder, "*.sql").OrderBy(Function(f) f)
                Dim name As String = Path.GetFileNameWithoutExtension(file)
                If Not IO.File.Exists(Path.Combine(Session.DataFolder, name & ".db")) Then
                    Console.Error.WriteLine("creating " & name & ".db from " & file)
                    Using s As New Session(name)
                        s.RunScript(IO.File.ReadAllText(file))
                    End Using
                End If
            Next
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.Error.WriteLine("listening on 127.0.0.1:" & port & ", data in " & Session.DataFolder)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim th As New Thread(Sub() Serve(client)) With {.IsBackground = True}
            th.Start()
        Loop
    End Sub

    ' One client: PRELOGIN, LOGIN7, then SQL batches, RPCs and attentions until it hangs up.
    Private Sub Serve(client As TcpClient)
        Dim session As Session = Nothing
        Dim packetSize As Integer = 4096
        Try
            client.NoDelay = True
            Dim stream As NetworkStream = client.GetStream()
            Do
                Dim type As Byte
                Dim data As Byte() = ReadMessage(stream, type)
                If data Is Nothing Then Exit Do
                Dim w As New TokenWriter()
                Select Case type
                    Case &H12
                        SendMessage(stream, 4, PreloginResponse(), packetSize)
                        Continue Do
                    Case &H10
                        Dim db As String = ParseLogin(data, packetSize)
                        ' A database named that has no file (each schema has made its own) is refused, as SQL Server does.
                        If db <> "" AndAlso Session.ExistingFile(db) Is Nothing Then
                            w.ErrorToken(4060, "Cannot open database """ & db & """ requested by the login. The login failed.")
                            w.Done(&HFD, 2, 0, 0)
                            SendMessage(stream, 4, w.ToArray(), packetSize)
                            Exit Do
                        End If
                        ' An empty database name opens master here, where SQL Server would open
                        ' the login's default database.
                        If db = "" Then db = "master"
                        session = New Session(db)
                        w.LoginAck(db, packetSize)
                    Case &H1
                        Dim headers As Integer = BitConverter.ToInt32(data, 0)
                        w = session.Execute(Encoding.Unicode.GetString(data, headers, data.Length - headers), Nothing, False)
                    Case &H3
                        Try
                            w = Rpc(session, data)
                        Catch ex As Exception
                            Console.Error.WriteLine("FAILED RPC: " & ex.Message)
                            w.ErrorToken(50000, ex.Message)
                            w.Done(&HFE, 2, 0, 0)
                        End Try
                    Case &H6
                        w.Done(&HFD, &H20, 0, 0)
                    Case Else
                        w.Done(&HFD, 0, 0, 0)
                End Select
                SendMessage(stream, 4, w.ToArray(), packetSize)
            Loop
        Catch ex As Exception
            Console.Error.WriteLine("client ended: " & ex.Message)
        Finally
            If session IsNot Nothing Then session.Dispose()
            client.Close()
        End Try
    End Sub

    ' RPC: sp_executesql (statement, parameter declarations, then the named values) or a procedure by name.
    Private Function Rpc(session As Session, data As Byte()) As TokenWriter
        Dim r As New PayloadReader(data, BitConverter.ToInt32(data, 0))
        Dim nameLen As Integer = r.U16()
        ' Of the numbered procedure IDs only sp_executesql is recognised; any other, such as
        ' sp_prepare or sp_execute, which SQL Server accepts, becomes "?".
        Dim name As String = If(nameLen = &HFFFF, If(r.U16() = 10, "sp_executesql", "?"), r.Ucs2(nameLen))
        r.U16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While Not r.AtEnd AndAlso r.Data(r.Pos) <> &H80 AndAlso r.Data(r.Pos) <> &HFF
            Dim pname As String = r.Ucs2(r.U8()).ToLowerInvariant()
            r.U8()
            values.Add(New KeyValuePair(Of String, Object)(pname, r.TypedValue()))
        End While
        Dim vars As New Dictionary(Of String, Object)
        If name.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            For i As Integer = 2 To values.Count - 1
                vars(values(i).Key) = values(i).Value
            Next
            Return session.Execute(CStr(values(0).Value), vars, True)
        End If
        ' A procedure by name: run as EXEC with its arguments (the stand-in keeps no procedures, so this reports it).
        For Each v In values
            vars(v.Key) = v.Value
        Next
        Return session.Execute("exec " & name & " " & String.Join(", ", values.Select(Function(v) v.Key)), vars, True)
    End Function
End Module
