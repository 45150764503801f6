Namespace wsWelletix
    
    ''' <summary>
    ''' Client for the RalvoRoSoap binding. Each service operation has a blocking call, an async
    ''' call and a completion event; URL and credential rules live in the constructor and the
    ''' shadowed properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RalvoRoSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class RalvoRo
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these three fields caches the callback handed to InvokeAsync for one operation.
        ''' It stays Nothing until that operation's first async call and is reused after that. Only
        ''' HelloWorld, VerificaUltimaVersao and VerificaMSG have async forms.
        ''' </summary>
        Private HelloWorldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VerificaUltimaVersaoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VerificaMSGOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller sets UseDefaultCredentials, or when the starting URL is not local;
        ''' while False, moving away from a localhost URL turns default credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' MyBase.Url is still empty here, so the shadowed setter just stores the configured
            ' address.
            Me.Url = My.MySettings.Default.RalvoRo_wsWelletix_RalvoRo
            ' A configured URL with host localhost and port 8080 counts as local, so default
            ' credentials are switched on automatically. Host localhost with no port (port 80 for
            ' http), or any other host, takes the Else branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed setter, which sets the flag to True; the next
                ' line must come after it to mark the credentials as automatic.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' With the flag True from the start, no later Url assignment will change
                ' UseDefaultCredentials. It keeps whatever value the base class holds until a
                ' caller sets it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows rather than Overrides, so the localhost check below runs only when Url
        ''' is assigned through a RalvoRo-typed reference. An assignment made through a
        ''' SoapHttpClientProtocol-typed variable reaches the base property directly and skips the
        ''' check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Worked case: the old URL is localhost on port 8080, the caller never set
                ' credentials, and the new URL names another host; all three tests hold, so
                ' credentials go off. AndAlso short-circuits, so the new value is parsed only when
                ' the first two tests pass. A relative new URL throws UriFormatException here,
                ' before the store, which leaves MyBase.Url unchanged.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Set on MyBase so the flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored after the check, because the check reads the old URL.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also Shadows. Setting UseDefaultCredentials through a base-typed reference changes the
        ''' value but leaves useDefaultCredentialsSetExplicitly as it was.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, including False, marks the value as the caller's choice, so
                ' later Url changes stop resetting it.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event HelloWorldCompleted As HelloWorldCompletedEventHandler
        
        '''<remarks/>
        Public Event VerificaUltimaVersaoCompleted As VerificaUltimaVersaoCompletedEventHandler
        
        '''<remarks/>
        Public Event VerificaMSGCompleted As VerificaMSGCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HelloWorld", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelloWorld() As String
            ' The operation takes no arguments; results(0) holds the returned string.
            Dim results() As Object = Me.Invoke("HelloWorld", New Object(-1) {})
            ' Invoke serializes the request, sends it and deserializes the reply. A SOAP fault or
            ' transport error is thrown from Invoke, so this line runs only after a successful
            ' call.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HelloWorldAsync()
            ' Forwards Nothing as userState, so the completion event's UserState is Nothing.
            Me.HelloWorldAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HelloWorldAsync(ByVal userState As Object)
            ' The callback delegate is built on first use and reused by later calls.
            If (Me.HelloWorldOperationCompleted Is Nothing) Then
                ' Building the delegate once avoids a new AddressOf delegate per call. Reuse is
                ' harmless because OnHelloWorldOperationCompleted holds no per-call state.
                Me.HelloWorldOperationCompleted = AddressOf Me.OnHelloWorldOperationCompleted
            End If
            ' Completion is posted through the caller's synchronization context, so a call started
            ' on the Windows Forms thread raises its event on that thread.
            Me.InvokeAsync("HelloWorld", New Object(-1) {}, Me.HelloWorldOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called through the cached callback when the call finishes. arg is the
        ''' InvokeCompletedEventArgs built by the base class, carrying results, error, cancel flag
        ''' and userState.
        ''' </summary>
        Private Sub OnHelloWorldOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result is dropped without being read.
            If (Not (Me.HelloWorldCompletedEvent) Is Nothing) Then
                ' The cast assumes arg is InvokeCompletedEventArgs; any other type would throw
                ' InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed along rather than thrown. A failed call reaches
                ' the handler normally, and the exception surfaces only if the handler reads
                ' Result.
                RaiseEvent HelloWorldCompleted(Me, New HelloWorldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerificaUltimaVersao", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VerificaUltimaVersao(ByVal Senha As Object) As String
            ' Senha is sent as the single wrapped element; results(0) holds the returned string.
            Dim results() As Object = Me.Invoke("VerificaUltimaVersao", New Object() {Senha})
            ' Senha is typed Object, so its runtime type decides how the serializer writes it. A
            ' type the serializer cannot handle makes Invoke throw before anything is sent.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VerificaUltimaVersaoAsync(ByVal Senha As Object)
            ' Same pattern as HelloWorldAsync: the overload without state passes Nothing as
            ' userState.
            Me.VerificaUltimaVersaoAsync(Senha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VerificaUltimaVersaoAsync(ByVal Senha As Object, ByVal userState As Object)
            ' The callback is created lazily and reused, as with HelloWorld.
            If (Me.VerificaUltimaVersaoOperationCompleted Is Nothing) Then
                Me.VerificaUltimaVersaoOperationCompleted = AddressOf Me.OnVerificaUltimaVersaoOperationCompleted
            End If
            ' Senha is placed in the argument array now. The reply arrives later in
            ' OnVerificaUltimaVersaoOperationCompleted on the caller's synchronization context.
            Me.InvokeAsync("VerificaUltimaVersao", New Object() {Senha}, Me.VerificaUltimaVersaoOperationCompleted, userState)
        End Sub
        
        Private Sub OnVerificaUltimaVersaoOperationCompleted(ByVal arg As Object)
            ' Handlers are checked when the call finishes, not when it starts. A handler attached
            ' in between still receives the result.
            If (Not (Me.VerificaUltimaVersaoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler's e.Result returns results(0) as String, or throws if Error or
                ' Cancelled is set.
                RaiseEvent VerificaUltimaVersaoCompleted(Me, New VerificaUltimaVersaoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerificaMSG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VerificaMSG(ByVal Senha As Object) As String
            ' Same request shape as VerificaUltimaVersao: one wrapped Senha element and one string
            ' back.
            Dim results() As Object = Me.Invoke("VerificaMSG", New Object() {Senha})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VerificaMSGAsync(ByVal Senha As Object)
            ' Passes Nothing as userState.
            Me.VerificaMSGAsync(Senha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VerificaMSGAsync(ByVal Senha As Object, ByVal userState As Object)
            ' Lazy, reused callback, as in the other async operations.
            If (Me.VerificaMSGOperationCompleted Is Nothing) Then
                Me.VerificaMSGOperationCompleted = AddressOf Me.OnVerificaMSGOperationCompleted
            End If
            ' Completion is routed to OnVerificaMSGOperationCompleted.
            Me.InvokeAsync("VerificaMSG", New Object() {Senha}, Me.VerificaMSGOperationCompleted, userState)
        End Sub
        
        Private Sub OnVerificaMSGOperationCompleted(ByVal arg As Object)
            ' With no handler attached at completion, the reply is discarded unread.
            If (Not (Me.VerificaMSGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args keep the error, so a failed call is reported through e.Error
                ' instead of an exception here.
                RaiseEvent VerificaMSGCompleted(Me, New VerificaMSGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerificaSBMSGG", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VerificaSBMSGG(ByVal Senha As Object) As String
            ' VerificaSBMSGG and VerificaSBMSGP have only blocking forms, with no async overload
            ' or completion event. A caller that must not block has to run them on its own thread.
            Dim results() As Object = Me.Invoke("VerificaSBMSGG", New Object() {Senha})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerificaSBMSGP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VerificaSBMSGP(ByVal Senha As Object) As String
            ' Same request and reply shape as VerificaSBMSGG.
            Dim results() As Object = Me.Invoke("VerificaSBMSGP", New Object() {Senha})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CarregaAd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CarregaAd(ByVal Senha As Object) As System.Data.DataTable
            ' The reply element is deserialized straight into a DataTable. The cast throws
            ' InvalidCastException if the deserialized value is some other type.
            Dim results() As Object = Me.Invoke("CarregaAd", New Object() {Senha})
            Return CType(results(0),System.Data.DataTable)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GravarMembro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GravarMembro(ByVal idServer As Object, ByVal Nome As Object, ByVal Email As Object, ByVal Mensagem As Object, ByVal Referencia As Object, ByVal idApp As Object, ByVal Atualizacao As Object, ByVal Senha As Object, ByVal Reservado1 As Object, ByVal Reservado2 As Object, ByVal Reservado3 As Object, ByVal Versao As Object, ByVal Reservado4 As Object) As Integer
            ' Invoke matches this array to the method's parameters by position, and the element
            ' names come from those parameters. Reordering the array without reordering the
            ' signature would send each value under the wrong name.
            Dim results() As Object = Me.Invoke("GravarMembro", New Object() {idServer, Nome, Email, Mensagem, Referencia, idApp, Atualizacao, Senha, Reservado1, Reservado2, Reservado3, Versao, Reservado4})
            ' Unboxes the deserialized integer. What the number means is decided by the service.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AtualizarItens", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AtualizarItens(ByVal idUser As Object, ByVal QtdItens As Object, ByVal Senha As Object) As Integer
            ' idUser, QtdItens and Senha go out in this order, matching the parameter list.
            Dim results() As Object = Me.Invoke("AtualizarItens", New Object() {idUser, QtdItens, Senha})
            ' Integer reply, unboxed as in GravarMembro.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LogOut", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogOut(ByVal idLogin As Object, ByVal Senha As Object) As Integer
            ' idLogin then Senha, matched to the parameters by position.
            Dim results() As Object = Me.Invoke("LogOut", New Object() {idLogin, Senha})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' userState picks which pending call to cancel.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URL whose host equals localhost in any letter case and
        ''' whose port is 1024 or higher. The constructor and the Url setter use it to decide
        ''' whether default credentials are automatic.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL counts as not local.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL throws UriFormatException here.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HelloWorldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' results holds the values returned by the service; Result reads element 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores exception, cancelled and userState, and exposes them as Error,
            ' Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws if the call failed or was cancelled, so check Error and Cancelled before
                ' reading Result.
                Me.RaiseExceptionIfNecessary
                ' results is read only after the check. For a failed call,
                ' RaiseExceptionIfNecessary throws TargetInvocationException wrapping Error; for a
                ' cancelled one it throws InvalidOperationException, before results is touched.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VerificaUltimaVersaoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend: only this assembly, in practice OnVerificaUltimaVersaoOperationCompleted, builds
        ''' these args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Same guard as HelloWorldCompletedEventArgs.Result: it throws on error or cancel
                ' before results(0) is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VerificaMSGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Built only by OnVerificaMSGOperationCompleted from the base class's
        ''' InvokeCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Check Error and Cancelled first, since this line throws on a failed or cancelled
                ' call.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is the single string the VerificaMSG reply carries.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub HelloWorldCompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorldCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub VerificaUltimaVersaoCompletedEventHandler(ByVal sender As Object, ByVal e As VerificaUltimaVersaoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.34209")>  _
    Public Delegate Sub VerificaMSGCompletedEventHandler(ByVal sender As Object, ByVal e As VerificaMSGCompletedEventArgs)
End Namespace
