' A SOAP-over-HTTP client for a remote service with four operations, each taking User, Psw and
' Tipo: list (returns a String), fetch one named entry (returns an Estructura_SMS_Text), save one
' named entry (sends an Estructura_SMS_Text and returns a String) and delete one named entry
' (returns a String). Each operation has a blocking method that calls Invoke and casts the first
' result. It also has a pair of Async overloads that call InvokeAsync with a per-operation
' callback. That callback raises a Completed event carrying an event-args object whose Result
' property rethrows any failure. The Url and UseDefaultCredentials properties share a flag so that
' credentials enabled automatically for a local endpoint are switched off again when the URL moves
' elsewhere. Estructura_SMS_Text is a three-string record that travels as XML in both directions.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Service_Cloud_SMS
    
    ''' <summary>
    ''' Uses a document/literal binding with wrapped parameters, so each call becomes one request
    ''' element whose children are the arguments, in the order they are placed in the object array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service_SMSSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service_SMS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One callback per operation, created on that operation's first async call and reused
        ''' afterwards, so each completion is routed to its own event and handler.
        ''' </summary>
        Private Lista_Modelos_SMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Recupera_Modelo_SMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Guarda_Modelo_SMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Borrar_Modelo_SMSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor itself turned default credentials on for a local URL.
        ''' Any assignment through the UseDefaultCredentials property sets it to true, which stops
        ''' the Url setter from undoing the caller's choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The assignment goes through the shadowed Url setter below, so the local-URL check
            ' runs on the configured setting.
            Me.Url = Global.Envio_de_SMS_LorleTor.My.MySettings.Default.Envio_de_SMS_Red_Service_Cloud_SMS_Service_SMS
            ' Example: a setting whose host is localhost and whose port is 8080 passes both tests,
            ' so the Windows identity of the process is sent and the flag stays false. If the
            ' setting is Nothing or empty, the check returns false and the flag becomes true.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base property so that changing the address can also adjust credentials.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are turned off only when three things hold: the current URL is
                ' local, the constructor (not the caller) enabled them, and the new URL is not
                ' local. Moving from localhost:8080 to a remote host drops them. Moving between
                ' two local URLs keeps them. The check on value builds a Uri, so a relative or
                ' malformed string throws before the address changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to record that the caller made an explicit choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only for calls started with the Async methods, and only when at least one handler
        ''' is attached at completion time.
        ''' </summary>
        Public Event Lista_Modelos_SMSCompleted As Lista_Modelos_SMSCompletedEventHandler
        
        Public Event Recupera_Modelo_SMSCompleted As Recupera_Modelo_SMSCompletedEventHandler
        
        Public Event Guarda_Modelo_SMSCompleted As Guarda_Modelo_SMSCompletedEventHandler
        
        Public Event Borrar_Modelo_SMSCompleted As Borrar_Modelo_SMSCompletedEventHandler
        
        ''' <summary>
        ''' Blocks until the response arrives; a SOAP fault from the server surfaces as a
        ''' SoapException from Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lista_Modelos_SMS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lista_Modelos_SMS(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' The array order must match the parameter names declared in the method signature,
            ' because the wrapped request is built from them. results(0) holds the single return
            ' value.
            Dim results() As Object = Me.Invoke("Lista_Modelos_SMS", New Object() {User, Psw, Tipo})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completion cannot be told apart from other calls by
        ''' state.
        ''' </summary>
        Public Overloads Sub Lista_Modelos_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            Me.Lista_Modelos_SMSAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Lista_Modelos_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy creation lets the same delegate instance serve every later call of this
            ' operation.
            If (Me.Lista_Modelos_SMSOperationCompleted Is Nothing) Then
                Me.Lista_Modelos_SMSOperationCompleted = AddressOf Me.OnLista_Modelos_SMSOperationCompleted
            End If
            ' Returns at once. The base class completes the call through an async operation
            ' captured now, so the callback runs on the synchronization context of the calling
            ' thread when one exists.
            Me.InvokeAsync("Lista_Modelos_SMS", New Object() {User, Psw, Tipo}, Me.Lista_Modelos_SMSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base completion arguments into the typed args class. Results is passed even
        ''' when Error is set, and in that case it may be Nothing.
        ''' </summary>
        Private Sub OnLista_Modelos_SMSOperationCompleted(ByVal arg As Object)
            ' Reading the event's backing field skips building the args object when nobody
            ' listens.
            If (Not (Me.Lista_Modelos_SMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Lista_Modelos_SMSCompleted(Me, New Lista_Modelos_SMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as the list call plus NomModSMS, which names the entry to fetch.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Recupera_Modelo_SMS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recupera_Modelo_SMS(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomModSMS As String) As Estructura_SMS_Text
            Dim results() As Object = Me.Invoke("Recupera_Modelo_SMS", New Object() {User, Psw, Tipo, NomModSMS})
            ' The response element is deserialized by XmlSerializer into Estructura_SMS_Text
            ' before the cast.
            Return CType(results(0),Estructura_SMS_Text)
        End Function
        
        Public Overloads Sub Recupera_Modelo_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomModSMS As String)
            Me.Recupera_Modelo_SMSAsync(User, Psw, Tipo, NomModSMS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the list operation; userState comes back in the event args so the
        ''' handler can match the completion to its request.
        ''' </summary>
        Public Overloads Sub Recupera_Modelo_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomModSMS As String, ByVal userState As Object)
            If (Me.Recupera_Modelo_SMSOperationCompleted Is Nothing) Then
                Me.Recupera_Modelo_SMSOperationCompleted = AddressOf Me.OnRecupera_Modelo_SMSOperationCompleted
            End If
            Me.InvokeAsync("Recupera_Modelo_SMS", New Object() {User, Psw, Tipo, NomModSMS}, Me.Recupera_Modelo_SMSOperationCompleted, userState)
        End Sub
        
        Private Sub OnRecupera_Modelo_SMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Recupera_Modelo_SMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Recupera_Modelo_SMSCompleted(Me, New Recupera_Modelo_SMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ModSMS is serialized as a nested XML element using the public properties of
        ''' Estructura_SMS_Text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Guarda_Modelo_SMS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Guarda_Modelo_SMS(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomModSMS As String, ByVal ModSMS As Estructura_SMS_Text) As String
            Dim results() As Object = Me.Invoke("Guarda_Modelo_SMS", New Object() {User, Psw, Tipo, NomModSMS, ModSMS})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Guarda_Modelo_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomModSMS As String, ByVal ModSMS As Estructura_SMS_Text)
            Me.Guarda_Modelo_SMSAsync(User, Psw, Tipo, NomModSMS, ModSMS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each argument is captured in the array when the call starts, so the Estructura_SMS_Text
        ''' instance should not be changed while the request is pending.
        ''' </summary>
        Public Overloads Sub Guarda_Modelo_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomModSMS As String, ByVal ModSMS As Estructura_SMS_Text, ByVal userState As Object)
            If (Me.Guarda_Modelo_SMSOperationCompleted Is Nothing) Then
                Me.Guarda_Modelo_SMSOperationCompleted = AddressOf Me.OnGuarda_Modelo_SMSOperationCompleted
            End If
            Me.InvokeAsync("Guarda_Modelo_SMS", New Object() {User, Psw, Tipo, NomModSMS, ModSMS}, Me.Guarda_Modelo_SMSOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuarda_Modelo_SMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Guarda_Modelo_SMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Guarda_Modelo_SMSCompleted(Me, New Guarda_Modelo_SMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters as the fetch call, but the reply is returned as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borrar_Modelo_SMS", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borrar_Modelo_SMS(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomModSMS As String) As String
            Dim results() As Object = Me.Invoke("Borrar_Modelo_SMS", New Object() {User, Psw, Tipo, NomModSMS})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Borrar_Modelo_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomModSMS As String)
            Me.Borrar_Modelo_SMSAsync(User, Psw, Tipo, NomModSMS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-callback and InvokeAsync pattern as the other operations.
        ''' </summary>
        Public Overloads Sub Borrar_Modelo_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomModSMS As String, ByVal userState As Object)
            If (Me.Borrar_Modelo_SMSOperationCompleted Is Nothing) Then
                Me.Borrar_Modelo_SMSOperationCompleted = AddressOf Me.OnBorrar_Modelo_SMSOperationCompleted
            End If
            Me.InvokeAsync("Borrar_Modelo_SMS", New Object() {User, Psw, Tipo, NomModSMS}, Me.Borrar_Modelo_SMSOperationCompleted, userState)
        End Sub
        
        Private Sub OnBorrar_Modelo_SMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Borrar_Modelo_SMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Borrar_Modelo_SMSCompleted(Me, New Borrar_Modelo_SMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class. A pending call started with the same userState completes
        ''' with Cancelled set, so reading Result on its args throws.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points at a service on this machine, judged only by the text of
        ''' the host name and the port number.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Plain data record exchanged with the fetch and save operations. Each property maps to an XML
    ''' element in the service namespace, and a property left as Nothing is omitted from the output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Estructura_SMS_Text
        
        Private remitenteField As String
        
        Private textoField As String
        
        Private oTROSField As String
        
        Public Property Remitente() As String
            Get
                Return Me.remitenteField
            End Get
            Set
                Me.remitenteField = value
            End Set
        End Property
        
        Public Property Texto() As String
            Get
                Return Me.textoField
            End Get
            Set
                Me.textoField = value
            End Set
        End Property
        
        Public Property OTROS() As String
            Get
                Return Me.oTROSField
            End Get
            Set
                Me.oTROSField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of an async list call. The raw results array is held until Result is
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Lista_Modelos_SMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend so that only the client class in this assembly builds these objects from its
        ''' completion callback.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Must run before indexing. It throws InvalidOperationException when the call was
                ' cancelled and TargetInvocationException wrapping Error when it failed. In both
                ' cases results may not hold a value.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the list args, but Result is the deserialized Estructura_SMS_Text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Recupera_Modelo_SMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Estructura_SMS_Text
            Get
                ' Guards the cast the same way: no value is read unless the call succeeded.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Estructura_SMS_Text)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of an async save call. Result is the String returned by the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Guarda_Modelo_SMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws on a cancelled or failed call before results(0) is touched.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of an async delete call, built only by the client's completion callback.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Borrar_Modelo_SMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws on a cancelled or failed call, so a handler can wrap the Result read in
                ' one Try block to handle both cases.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
