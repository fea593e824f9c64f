' Stand-in for the maker's shared-phrase SOAP web service (the program's client is
' src/ObdatorService1/Reference.vb): answers its three operations, SOAP 1.1 document/literal as the
' client sends them, and keeps the phrases it is given in its own store (in memory, for as long as
' the stand-in runs).
Imports System.IO
Imports System.Net
Imports System.Xml
Imports System.Xml.Linq
Imports System.Data

Module PhraseService
    Private ReadOnly ServiceNs As XNamespace = "http://tempuri.org/ObdatorServices/Service1"
    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly Store As DataTable = NewStore()
    Private NextPhraseId As Integer = 1

    Private Function NewStore() As DataTable
        Dim t As New DataTable("phrases")
        t.Columns.Add("phrase_id", GetType(Integer))
        t.Columns.Add("provider_id", GetType(Integer))
        t.Columns.Add("screen_part_id", GetType(Integer))
        t.Columns.Add("screen_part_text", GetType(String))
        t.Columns.Add("phrase_code", GetType(String))
        t.Columns.Add("phrase_text", GetType(String))
        t.Columns.Add("comments", GetType(String))
        t.Columns.Add("create_dt", GetType(DateTime))
        Return t
    End Function

    Sub Handle(context As HttpListenerContext)
        If context.Request.HttpMethod <> "POST" Then
            context.Response.StatusCode = 405
            Exit Sub
        End If
        Dim envelope As XDocument
        Using reader As New StreamReader(context.Request.InputStream)
            envelope = XDocument.Parse(reader.ReadToEnd())
        End Using
        Dim call_ As XElement = envelope.Root.Element(XName.Get("Body", SoapNs)).Elements().First()
        Dim op As String = call_.Name.LocalName
        Dim arg = Function(name As String) CStr(call_.Element(ServiceNs + name))
        Dim result As Object
        SyncLock Store
            Select Case op
                Case "Phrases_GetList"
                    result = GetList(CInt(arg("ScreenPartId")), CInt(arg("ProviderId")))
                Case "Phrases_Add"
                    Store.Rows.Add(NextPhraseId, CInt(arg("ProviderId")), CInt(arg("ScreenPartId")), If(arg("ScreenPartText"), ""), If(arg("Code"), ""), If(arg("PhraseText"), ""), If(arg("Comments"), ""), DateTime.Now)
                    NextPhraseId += 1
                    result = True
                Case "Phrases_Remove"
                    Dim found = Store.Select("phrase_id = " & CInt(arg("PhraseId")).ToString())
                    For Each row In found
                        Store.Rows.Remove(row)
                    Next
                    result = found.Length > 0
                Case Else
                    context.Response.StatusCode = 400
                    Exit Sub
            End Select
        End SyncLock
        context.Response.ContentType = "text/xml; charset=utf-8"
        Using writer = XmlWriter.Create(context.Response.OutputStream, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
            writer.WriteStartElement("soap", "Envelope", SoapNs)
            writer.WriteStartElement("soap", "Body", SoapNs)
            writer.WriteStartElement(op & "Response", ServiceNs.NamespaceName)
            writer.WriteStartElement(op & "Result", ServiceNs.NamespaceName)
            If TypeOf result Is DataSet Then
                ' A DataSet goes over the wire as its schema followed by its diffgram.
                DirectCast(result, DataSet).WriteXmlSchema(writer)
                DirectCast(result, DataSet).WriteXml(writer, XmlWriteMode.DiffGram)
            Else
                writer.WriteString(If(CBool(result), "true", "false"))
            End If
            writer.WriteEndDocument()
        End Using
    End Sub

    ' The stored phrases of one area and one contributor; 0 leaves that filter out.
    Private Function GetList(screenPartId As Integer, providerId As Integer) As DataSet
        Dim ds As New DataSet("PhrasesList")
        Dim t = Store.Clone()
        For Each row As DataRow In Store.Rows
            If (screenPartId = 0 OrElse CInt(row("screen_part_id")) = screenPartId) AndAlso
               (providerId = 0 OrElse CInt(row("provider_id")) = providerId) Then t.ImportRow(row)
        Next
        t.Columns.Remove("provider_id")
        t.AcceptChanges()
        ds.Tables.Add(t)
        Return ds
    End Function
End Module
