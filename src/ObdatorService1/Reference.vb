' Client proxy that calls three remote SOAP operations over HTTP through SoapHttpClientProtocol:
' fetching a DataSet for a screen part and provider, adding a phrase, and removing one by id. Each
' operation has three calling styles: a blocking call, a Begin/End pair built around an
' IAsyncResult, and an event-based Async method. The Async method's completion callback wraps the
' raw result array in a typed event-args class and raises the matching Completed event. The Url
' and UseDefaultCredentials properties share a flag. Through it, default credentials switched on
' automatically for a local endpoint are switched off again when the address moves elsewhere,
' unless the caller set them deliberately.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ObdatorService1
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ObdatorService1Soap", [Namespace]:="http://tempuri.org/ObdatorServices/Service1")>  _
    Partial Public Class ObdatorService1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callbacks handed to InvokeAsync; each one is created on the first use of its
        ''' Async method and reused for every later call.
        ''' </summary>
        Private Phrases_GetListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Phrases_AddOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Phrases_RemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has assigned UseDefaultCredentials or the constructor found the
        ''' endpoint not local; while it is false, moving Url off a local endpoint resets default
        ''' credentials to false.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigning through Me runs the shadowing Url setter below before the credential flag
            ' has been decided here.
            Me.Url = "http://localhost/ObdatorServices/ObdatorService1.asmx"
            ' This address has no explicit port, so it uses the HTTP default 80, which is below
            ' 1024; the check is therefore false and the Else branch marks credentials as
            ' explicitly set.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowing setter, which sets the flag to true; the next
                ' line resets it to false so the Url setter can still undo this automatic choice.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Only an automatic default-credential setting on a local endpoint is undone, and
                ' only when the new address is not local as well; e.g. moving from the local host
                ' name on port 8080 to a remote host turns default credentials off.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base URL is replaced only after the check, because the check reads the old
                ' value.
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any caller assignment, even False, marks the choice as explicit, so the Url
                ' setter will no longer override it.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by the matching On...OperationCompleted callback once a call started by the Async
        ''' method finishes, carrying results, error, cancellation and user state.
        ''' </summary>
        Public Event Phrases_GetListCompleted As Phrases_GetListCompletedEventHandler
        
        Public Event Phrases_AddCompleted As Phrases_AddCompletedEventHandler
        
        Public Event Phrases_RemoveCompleted As Phrases_RemoveCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObdatorServices/Service1/Phrases_GetList", RequestNamespace:="http://tempuri.org/ObdatorServices/Service1", ResponseNamespace:="http://tempuri.org/ObdatorServices/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Phrases_GetList(ByVal ScreenPartId As Integer, ByVal ProviderId As Integer) As System.Data.DataSet
            ' Blocks until the SOAP response arrives. Arguments are matched by position, so the
            ' array order must follow this method's parameter order. results(0) holds the single
            ' return value, and server faults surface as exceptions thrown by Invoke.
            Dim results() As Object = Me.Invoke("Phrases_GetList", New Object() {ScreenPartId, ProviderId})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginPhrases_GetList(ByVal ScreenPartId As Integer, ByVal ProviderId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the call without blocking; pass the returned IAsyncResult to
            ' EndPhrases_GetList to obtain the DataSet or the call's exception.
            Return Me.BeginInvoke("Phrases_GetList", New Object() {ScreenPartId, ProviderId}, callback, asyncState)
        End Function
        
        Public Function EndPhrases_GetList(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Phrases_GetListAsync(ByVal ScreenPartId As Integer, ByVal ProviderId As Integer)
            ' Passes Nothing as the user state, so the Completed event cannot tell such calls
            ' apart.
            Me.Phrases_GetListAsync(ScreenPartId, ProviderId, Nothing)
        End Sub
        
        Public Overloads Sub Phrases_GetListAsync(ByVal ScreenPartId As Integer, ByVal ProviderId As Integer, ByVal userState As Object)
            ' Lazily binds the completion callback once, so repeated Async calls share one
            ' delegate instead of allocating a new one each time.
            If (Me.Phrases_GetListOperationCompleted Is Nothing) Then
                Me.Phrases_GetListOperationCompleted = AddressOf Me.OnPhrases_GetListOperationCompleted
            End If
            ' userState comes back in the Completed event and is the key CancelAsync uses to find
            ' this pending call.
            Me.InvokeAsync("Phrases_GetList", New Object() {ScreenPartId, ProviderId}, Me.Phrases_GetListOperationCompleted, userState)
        End Sub
        
        Private Sub OnPhrases_GetListOperationCompleted(ByVal arg As Object)
            ' Phrases_GetListCompletedEvent is the hidden backing delegate Visual Basic creates
            ' for the event; checking it skips building event args when nobody has subscribed.
            If (Not (Me.Phrases_GetListCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands the callback an InvokeCompletedEventArgs as its state, so this
                ' cast holds for every call registered by Phrases_GetListAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Phrases_GetListCompleted(Me, New Phrases_GetListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObdatorServices/Service1/Phrases_Add", RequestNamespace:="http://tempuri.org/ObdatorServices/Service1", ResponseNamespace:="http://tempuri.org/ObdatorServices/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Phrases_Add(ByVal ProviderId As Integer, ByVal ScreenPartId As Integer, ByVal ScreenPartText As String, ByVal Code As String, ByVal PhraseText As String, ByVal Comments As String) As Boolean
            ' The array lists ProviderId before ScreenPartId, following this method's own
            ' parameter order rather than Phrases_GetList's; swapping the two would send each
            ' value under the other parameter.
            Dim results() As Object = Me.Invoke("Phrases_Add", New Object() {ProviderId, ScreenPartId, ScreenPartText, Code, PhraseText, Comments})
            ' The Boolean reply is unboxed from the first result element.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginPhrases_Add(ByVal ProviderId As Integer, ByVal ScreenPartId As Integer, ByVal ScreenPartText As String, ByVal Code As String, ByVal PhraseText As String, ByVal Comments As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Phrases_Add", New Object() {ProviderId, ScreenPartId, ScreenPartText, Code, PhraseText, Comments}, callback, asyncState)
        End Function
        
        Public Function EndPhrases_Add(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows any failure of the call started by BeginPhrases_Add before the
            ' result is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Phrases_AddAsync(ByVal ProviderId As Integer, ByVal ScreenPartId As Integer, ByVal ScreenPartText As String, ByVal Code As String, ByVal PhraseText As String, ByVal Comments As String)
            Me.Phrases_AddAsync(ProviderId, ScreenPartId, ScreenPartText, Code, PhraseText, Comments, Nothing)
        End Sub
        
        Public Overloads Sub Phrases_AddAsync(ByVal ProviderId As Integer, ByVal ScreenPartId As Integer, ByVal ScreenPartText As String, ByVal Code As String, ByVal PhraseText As String, ByVal Comments As String, ByVal userState As Object)
            If (Me.Phrases_AddOperationCompleted Is Nothing) Then
                Me.Phrases_AddOperationCompleted = AddressOf Me.OnPhrases_AddOperationCompleted
            End If
            ' Same pattern as Phrases_GetListAsync: a lazily bound callback and a user state that
            ' identifies the call for its event and for cancellation.
            Me.InvokeAsync("Phrases_Add", New Object() {ProviderId, ScreenPartId, ScreenPartText, Code, PhraseText, Comments}, Me.Phrases_AddOperationCompleted, userState)
        End Sub
        
        Private Sub OnPhrases_AddOperationCompleted(ByVal arg As Object)
            If (Not (Me.Phrases_AddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Phrases_AddCompleted(Me, New Phrases_AddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObdatorServices/Service1/Phrases_Remove", RequestNamespace:="http://tempuri.org/ObdatorServices/Service1", ResponseNamespace:="http://tempuri.org/ObdatorServices/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Phrases_Remove(ByVal PhraseId As Integer) As Boolean
            ' The only argument is the phrase id; the server's Boolean reply is returned as-is.
            Dim results() As Object = Me.Invoke("Phrases_Remove", New Object() {PhraseId})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginPhrases_Remove(ByVal PhraseId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Phrases_Remove", New Object() {PhraseId}, callback, asyncState)
        End Function
        
        Public Function EndPhrases_Remove(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Phrases_RemoveAsync(ByVal PhraseId As Integer)
            Me.Phrases_RemoveAsync(PhraseId, Nothing)
        End Sub
        
        Public Overloads Sub Phrases_RemoveAsync(ByVal PhraseId As Integer, ByVal userState As Object)
            If (Me.Phrases_RemoveOperationCompleted Is Nothing) Then
                Me.Phrases_RemoveOperationCompleted = AddressOf Me.OnPhrases_RemoveOperationCompleted
            End If
            ' The user state given here is what CancelAsync must receive to cancel this removal.
            Me.InvokeAsync("Phrases_Remove", New Object() {PhraseId}, Me.Phrases_RemoveOperationCompleted, userState)
        End Sub
        
        Private Sub OnPhrases_RemoveOperationCompleted(ByVal arg As Object)
            ' Skips building the event args when no handler is attached to
            ' Phrases_RemoveCompleted.
            If (Not (Me.Phrases_RemoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Phrases_RemoveCompleted(Me, New Phrases_RemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending Async call started with the same userState object; its Completed
        ''' event then reports Cancelled, and reading Result throws.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats an address as a local development endpoint when its host equals the local host
        ''' name, compared ignoring case, and its port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Null or empty input counts as not local rather than reaching the Uri constructor;
            ' any other relative or malformed string still makes that constructor throw.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            ' For example, the local host name on port 8080 gives True, while the same host with
            ' no port takes the HTTP default 80 and gives False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class Phrases_GetListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result array from the call; element 0 is the DataSet returned by the server.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, such as the proxy's completion callback, builds
        ''' these args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws first when the call failed or was cancelled, so results(0) is only read
                ' after a completed call whose results were filled in.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class Phrases_AddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result array from the call; element 0 is the Boolean reply from Phrases_Add.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws the call's error, or signals cancellation, before results(0) is unboxed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Partial Class Phrases_RemoveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result array from the call; element 0 is the Boolean reply from Phrases_Remove.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws the call's error, or signals cancellation, before results(0) is unboxed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for Phrases_GetListCompleted; the sender is the proxy instance that made
    ''' the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub Phrases_GetListCompletedEventHandler(ByVal sender As Object, ByVal e As Phrases_GetListCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for Phrases_AddCompleted; e.Result holds the server's Boolean reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub Phrases_AddCompletedEventHandler(ByVal sender As Object, ByVal e As Phrases_AddCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for Phrases_RemoveCompleted; e.Result holds the server's Boolean reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub Phrases_RemoveCompletedEventHandler(ByVal sender As Object, ByVal e As Phrases_RemoveCompletedEventArgs)
    
End Namespace
