' Wraps a remote SOAP service for buying, checking and spending SMS credit so the rest of the
' program can call it like local methods, on top of the framework's SoapHttpClientProtocol. Each
' of the twelve remote operations appears three ways: a blocking function that passes its
' operation name and arguments to Invoke and returns the first result as a String, and two Async
' overloads that start InvokeAsync. For the Async overloads, a per-operation callback, created on
' first use and then cached, turns the base completion data into a per-operation Completed event.
' The endpoint comes from application settings in the constructor. The shadowed Url and
' UseDefaultCredentials properties share a flag so that credentials picked automatically for a
' local endpoint are dropped again when the URL moves elsewhere. Set Url and credentials before
' starting calls, because every request reads them when it is sent.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Service_Control_SMS
    
    ''' <summary>
    ''' The binding name and namespace here must agree with the SOAP actions on the methods below.
    ''' DebuggerStepThrough makes the debugger step over this class rather than into it. Every
    ''' operation takes User and Psw as its first two arguments, sends all arguments as strings, and
    ''' returns a string whose meaning is decided by the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service_SMSSoap", [Namespace]:="https://www.smsprovider.example/SMS/")>  _
    Public Class Service_SMS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The callback fields hold one cached delegate per operation. Each stays Nothing until
        ''' that operation's first Async call, then points at the matching On...OperationCompleted
        ''' method and is reused by later calls.
        ''' </summary>
        Private Alta_ServicioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Alta_Servicio_30OperationCompleted As System.Threading.SendOrPostCallback
        
        Private Compra_Paquete_SMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Repite_Compra_Paquete_SMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Disponible_SMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Consume_SMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Chequea_ALTA_SMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Apunta_SMS_Disponible_TOTALESOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Envia_Aviso_250_SMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Guarda_SMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Dar_PreciosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Ver_Si_Requiere_Confirmacion_CompraOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This flag is False only when the constructor itself turned on default credentials for a
        ''' local endpoint. Any assignment through the UseDefaultCredentials property below sets it
        ''' to True, and from then on Url changes never touch credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from settings, then decides whether credentials were chosen
        ''' automatically or left to the caller.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below rather than the base
            ' property directly.
            Me.Url = Global.Envio_de_SMS_LorleTor.My.MySettings.Default.Envio_de_SMS_Service_Control_SMS_Service_SMS
            ' A localhost URL with a port of 1024 or higher counts as local. For example, a
            ' localhost endpoint on port 8080 takes this branch, while the same host on port 80
            ' does not.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Marking the choice as not explicit lets the Url setter switch these automatic
                ' credentials off again if the proxy is later pointed at a non-local host.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint, credentials stay at the base default, and the flag makes
                ' later Url changes leave them alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Because Url is declared Shadows, this logic runs only when the proxy is used through
        ''' this class's type. Code holding a base-class reference sets the base Url and skips the
        ''' credential adjustment.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three tests must pass: the old URL is local, the credentials were set
                ' automatically, and the new URL is not local. For example, after constructing
                ' with a localhost:8080 URL (flag False, credentials True), assigning a remote
                ' host clears the credentials. Assigning localhost:9000 instead fails the third
                ' test, so the credentials stay True.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase directly so the explicit flag stays False. Going through
                    ' Me.UseDefaultCredentials would mark the choice as explicit and stop later
                    ' resets.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even one that repeats the current value, counts as an explicit choice
        ''' and stops the Url setter from changing credentials afterwards.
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
        ''' The Completed events are raised from the matching On...OperationCompleted methods, and
        ''' only when at least one handler is attached. Synchronous calls never raise them.
        ''' </summary>
        Public Event Alta_ServicioCompleted As Alta_ServicioCompletedEventHandler
        
        Public Event Alta_Servicio_30Completed As Alta_Servicio_30CompletedEventHandler
        
        Public Event Compra_Paquete_SMSCompleted As Compra_Paquete_SMSCompletedEventHandler
        
        Public Event Repite_Compra_Paquete_SMSCompleted As Repite_Compra_Paquete_SMSCompletedEventHandler
        
        Public Event Disponible_SMSCompleted As Disponible_SMSCompletedEventHandler
        
        Public Event Consume_SMSCompleted As Consume_SMSCompletedEventHandler
        
        Public Event Chequea_ALTA_SMSCompleted As Chequea_ALTA_SMSCompletedEventHandler
        
        Public Event Apunta_SMS_Disponible_TOTALESCompleted As Apunta_SMS_Disponible_TOTALESCompletedEventHandler
        
        Public Event Envia_Aviso_250_SMSCompleted As Envia_Aviso_250_SMSCompletedEventHandler
        
        Public Event Guarda_SMSCompleted As Guarda_SMSCompletedEventHandler
        
        Public Event Dar_PreciosCompleted As Dar_PreciosCompletedEventHandler
        
        Public Event Ver_Si_Requiere_Confirmacion_CompraCompleted As Ver_Si_Requiere_Confirmacion_CompraCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal with wrapped parameters: the request becomes one element named after
        ''' the operation, in the service namespace, and each parameter becomes a child element
        ''' named after the parameter. Renaming User, Psw or Confirma therefore changes the message
        ''' sent over the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.smsprovider.example/SMS/Alta_Servicio", RequestNamespace:="https://www.smsprovider.example/SMS/", ResponseNamespace:="https://www.smsprovider.example/SMS/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Alta_Servicio(ByVal User As String, ByVal Psw As String, ByVal Confirma As String) As String
            ' Invoke finds this method's SOAP metadata by the name string, so the string must stay
            ' identical to the function name. A SOAP fault comes back as a SoapException and a
            ' transport failure as a WebException, both thrown to the caller.
            Dim results() As Object = Me.Invoke("Alta_Servicio", New Object() {User, Psw, Confirma})
            ' Index 0 of the results array holds the operation's return value. A missing value
            ' converts to Nothing rather than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means the call is not tagged, so this overload gives the
        ''' caller nothing to pass to CancelAsync for it.
        ''' </summary>
        Public Overloads Sub Alta_ServicioAsync(ByVal User As String, ByVal Psw As String, ByVal Confirma As String)
            Me.Alta_ServicioAsync(User, Psw, Confirma, Nothing)
        End Sub
        
        Public Overloads Sub Alta_ServicioAsync(ByVal User As String, ByVal Psw As String, ByVal Confirma As String, ByVal userState As Object)
            ' The delegate is created only once, so repeated Async calls reuse the same callback
            ' instance.
            If (Me.Alta_ServicioOperationCompleted Is Nothing) Then
                Me.Alta_ServicioOperationCompleted = AddressOf Me.OnAlta_ServicioOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class requires a distinct userState for each
            ' call that is still outstanding, and hands that same object back in the completion
            ' arguments.
            Me.InvokeAsync("Alta_Servicio", New Object() {User, Psw, Confirma}, Me.Alta_ServicioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class posts this callback through the synchronization context captured when
        ''' InvokeAsync was called, so in a UI program handlers run on the thread that started the
        ''' call.
        ''' </summary>
        Private Sub OnAlta_ServicioOperationCompleted(ByVal arg As Object)
            ' Alta_ServicioCompletedEvent is the hidden delegate field Visual Basic creates for
            ' the event. It is Nothing when no handler is attached, and in that case no event
            ' arguments are built.
            If (Not (Me.Alta_ServicioCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs here, so this cast does
                ' not fail for callbacks it delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results, any exception, the cancel flag and the caller's state are forwarded
                ' unchanged. A failed call reaches handlers only through Error and does not throw
                ' here.
                RaiseEvent Alta_ServicioCompleted(Me, New Alta_ServicioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same message shape and parameters as Alta_Servicio, but it uses its own SOAP action and
        ''' result, so the two are not interchangeable on the server side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.smsprovider.example/SMS/Alta_Servicio_30", RequestNamespace:="https://www.smsprovider.example/SMS/", ResponseNamespace:="https://www.smsprovider.example/SMS/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Alta_Servicio_30(ByVal User As String, ByVal Psw As String, ByVal Confirma As String) As String
            ' The operation name string must match this function's name for Invoke to find its
            ' metadata.
            Dim results() As Object = Me.Invoke("Alta_Servicio_30", New Object() {User, Psw, Confirma})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Alta_Servicio_30Async(ByVal User As String, ByVal Psw As String, ByVal Confirma As String)
            Me.Alta_Servicio_30Async(User, Psw, Confirma, Nothing)
        End Sub
        
        Public Overloads Sub Alta_Servicio_30Async(ByVal User As String, ByVal Psw As String, ByVal Confirma As String, ByVal userState As Object)
            If (Me.Alta_Servicio_30OperationCompleted Is Nothing) Then
                Me.Alta_Servicio_30OperationCompleted = AddressOf Me.OnAlta_Servicio_30OperationCompleted
            End If
            Me.InvokeAsync("Alta_Servicio_30", New Object() {User, Psw, Confirma}, Me.Alta_Servicio_30OperationCompleted, userState)
        End Sub
        
        Private Sub OnAlta_Servicio_30OperationCompleted(ByVal arg As Object)
            If (Not (Me.Alta_Servicio_30CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Alta_Servicio_30Completed(Me, New Alta_Servicio_30CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Num_SMS is sent as text exactly as given. The client does no numeric check, so any
        ''' validation happens on the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.smsprovider.example/SMS/Compra_Paquete_SMS", RequestNamespace:="https://www.smsprovider.example/SMS/", ResponseNamespace:="https://www.smsprovider.example/SMS/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Compra_Paquete_SMS(ByVal User As String, ByVal Psw As String, ByVal Num_SMS As String) As String
            ' The arguments array order must follow the parameter order in the signature, because
            ' Invoke pairs them by position.
            Dim results() As Object = Me.Invoke("Compra_Paquete_SMS", New Object() {User, Psw, Num_SMS})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Compra_Paquete_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal Num_SMS As String)
            Me.Compra_Paquete_SMSAsync(User, Psw, Num_SMS, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload follows the same caching and InvokeAsync pattern as the other Async pairs,
        ''' with Num_SMS as the third element of the request.
        ''' </summary>
        Public Overloads Sub Compra_Paquete_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal Num_SMS As String, ByVal userState As Object)
            If (Me.Compra_Paquete_SMSOperationCompleted Is Nothing) Then
                Me.Compra_Paquete_SMSOperationCompleted = AddressOf Me.OnCompra_Paquete_SMSOperationCompleted
            End If
            Me.InvokeAsync("Compra_Paquete_SMS", New Object() {User, Psw, Num_SMS}, Me.Compra_Paquete_SMSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The event is raised only when handlers are attached. Otherwise the completion is dropped
        ''' silently.
        ''' </summary>
        Private Sub OnCompra_Paquete_SMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Compra_Paquete_SMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Compra_Paquete_SMSCompleted(Me, New Compra_Paquete_SMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the two account parameters, so the request carries no package size.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.smsprovider.example/SMS/Repite_Compra_Paquete_SMS", RequestNamespace:="https://www.smsprovider.example/SMS/", ResponseNamespace:="https://www.smsprovider.example/SMS/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Repite_Compra_Paquete_SMS(ByVal User As String, ByVal Psw As String) As String
            ' Any server-side result, including an error message the service returns as text
            ' rather than as a fault, comes back as the returned string.
            Dim results() As Object = Me.Invoke("Repite_Compra_Paquete_SMS", New Object() {User, Psw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Repite_Compra_Paquete_SMSAsync(ByVal User As String, ByVal Psw As String)
            Me.Repite_Compra_Paquete_SMSAsync(User, Psw, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is passed through untouched and is the only way to tell overlapping calls of
        ''' this operation apart in the Completed handler.
        ''' </summary>
        Public Overloads Sub Repite_Compra_Paquete_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            If (Me.Repite_Compra_Paquete_SMSOperationCompleted Is Nothing) Then
                Me.Repite_Compra_Paquete_SMSOperationCompleted = AddressOf Me.OnRepite_Compra_Paquete_SMSOperationCompleted
            End If
            Me.InvokeAsync("Repite_Compra_Paquete_SMS", New Object() {User, Psw}, Me.Repite_Compra_Paquete_SMSOperationCompleted, userState)
        End Sub
        
        Private Sub OnRepite_Compra_Paquete_SMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Repite_Compra_Paquete_SMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Repite_Compra_Paquete_SMSCompleted(Me, New Repite_Compra_Paquete_SMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Account-only query. The returned string is whatever the service sends, with no parsing
        ''' on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.smsprovider.example/SMS/Disponible_SMS", RequestNamespace:="https://www.smsprovider.example/SMS/", ResponseNamespace:="https://www.smsprovider.example/SMS/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Disponible_SMS(ByVal User As String, ByVal Psw As String) As String
            ' Blocks the calling thread until the response arrives or the request's timeout
            ' elapses.
            Dim results() As Object = Me.Invoke("Disponible_SMS", New Object() {User, Psw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Disponible_SMSAsync(ByVal User As String, ByVal Psw As String)
            Me.Disponible_SMSAsync(User, Psw, Nothing)
        End Sub
        
        ''' <summary>
        ''' On a UI thread, calling this instead of Disponible_SMS keeps the interface responsive.
        ''' The result arrives through Disponible_SMSCompleted.
        ''' </summary>
        Public Overloads Sub Disponible_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            If (Me.Disponible_SMSOperationCompleted Is Nothing) Then
                Me.Disponible_SMSOperationCompleted = AddressOf Me.OnDisponible_SMSOperationCompleted
            End If
            Me.InvokeAsync("Disponible_SMS", New Object() {User, Psw}, Me.Disponible_SMSOperationCompleted, userState)
        End Sub
        
        Private Sub OnDisponible_SMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Disponible_SMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Disponible_SMSCompleted(Me, New Disponible_SMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SMS_Consumidos is sent as a string. The service alone decides how it is interpreted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.smsprovider.example/SMS/Consume_SMS", RequestNamespace:="https://www.smsprovider.example/SMS/", ResponseNamespace:="https://www.smsprovider.example/SMS/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consume_SMS(ByVal User As String, ByVal Psw As String, ByVal SMS_Consumidos As String) As String
            ' A fault thrown here propagates to the caller, so callers that must keep going after
            ' a failure need their own handler.
            Dim results() As Object = Me.Invoke("Consume_SMS", New Object() {User, Psw, SMS_Consumidos})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Consume_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal SMS_Consumidos As String)
            Me.Consume_SMSAsync(User, Psw, SMS_Consumidos, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy callback as the other operations, so a Consume_SMS completion always
        ''' comes back through OnConsume_SMSOperationCompleted.
        ''' </summary>
        Public Overloads Sub Consume_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal SMS_Consumidos As String, ByVal userState As Object)
            If (Me.Consume_SMSOperationCompleted Is Nothing) Then
                Me.Consume_SMSOperationCompleted = AddressOf Me.OnConsume_SMSOperationCompleted
            End If
            Me.InvokeAsync("Consume_SMS", New Object() {User, Psw, SMS_Consumidos}, Me.Consume_SMSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the generic completion into Consume_SMSCompletedEventArgs, carrying Results,
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnConsume_SMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Consume_SMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Consume_SMSCompleted(Me, New Consume_SMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Account-only query with the same two-string request as Disponible_SMS, but under its own
        ''' SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.smsprovider.example/SMS/Chequea_ALTA_SMS", RequestNamespace:="https://www.smsprovider.example/SMS/", ResponseNamespace:="https://www.smsprovider.example/SMS/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Chequea_ALTA_SMS(ByVal User As String, ByVal Psw As String) As String
            Dim results() As Object = Me.Invoke("Chequea_ALTA_SMS", New Object() {User, Psw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Chequea_ALTA_SMSAsync(ByVal User As String, ByVal Psw As String)
            Me.Chequea_ALTA_SMSAsync(User, Psw, Nothing)
        End Sub
        
        ''' <summary>
        ''' A caller that wants to cancel this check later must pass a non-Nothing userState here.
        ''' </summary>
        Public Overloads Sub Chequea_ALTA_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            If (Me.Chequea_ALTA_SMSOperationCompleted Is Nothing) Then
                Me.Chequea_ALTA_SMSOperationCompleted = AddressOf Me.OnChequea_ALTA_SMSOperationCompleted
            End If
            Me.InvokeAsync("Chequea_ALTA_SMS", New Object() {User, Psw}, Me.Chequea_ALTA_SMSOperationCompleted, userState)
        End Sub
        
        Private Sub OnChequea_ALTA_SMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Chequea_ALTA_SMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Chequea_ALTA_SMSCompleted(Me, New Chequea_ALTA_SMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-string request. Num_SMS travels as text, as in Compra_Paquete_SMS.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.smsprovider.example/SMS/Apunta_SMS_Disponible_TOTALES", RequestNamespace:="https://www.smsprovider.example/SMS/", ResponseNamespace:="https://www.smsprovider.example/SMS/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Apunta_SMS_Disponible_TOTALES(ByVal User As String, ByVal Psw As String, ByVal Num_SMS As String) As String
            Dim results() As Object = Me.Invoke("Apunta_SMS_Disponible_TOTALES", New Object() {User, Psw, Num_SMS})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Apunta_SMS_Disponible_TOTALESAsync(ByVal User As String, ByVal Psw As String, ByVal Num_SMS As String)
            Me.Apunta_SMS_Disponible_TOTALESAsync(User, Psw, Num_SMS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-callback and InvokeAsync pattern, with Num_SMS as the third
        ''' request element.
        ''' </summary>
        Public Overloads Sub Apunta_SMS_Disponible_TOTALESAsync(ByVal User As String, ByVal Psw As String, ByVal Num_SMS As String, ByVal userState As Object)
            If (Me.Apunta_SMS_Disponible_TOTALESOperationCompleted Is Nothing) Then
                Me.Apunta_SMS_Disponible_TOTALESOperationCompleted = AddressOf Me.OnApunta_SMS_Disponible_TOTALESOperationCompleted
            End If
            Me.InvokeAsync("Apunta_SMS_Disponible_TOTALES", New Object() {User, Psw, Num_SMS}, Me.Apunta_SMS_Disponible_TOTALESOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The callback is shared by every outstanding call of this operation. Calls are told apart
        ''' only by UserState.
        ''' </summary>
        Private Sub OnApunta_SMS_Disponible_TOTALESOperationCompleted(ByVal arg As Object)
            If (Not (Me.Apunta_SMS_Disponible_TOTALESCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Apunta_SMS_Disponible_TOTALESCompleted(Me, New Apunta_SMS_Disponible_TOTALESCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the two account values plus Num_SMS. Nothing on the client ties the number in the
        ''' operation's name to any value, so the service decides what the call does.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.smsprovider.example/SMS/Envia_Aviso_250_SMS", RequestNamespace:="https://www.smsprovider.example/SMS/", ResponseNamespace:="https://www.smsprovider.example/SMS/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Envia_Aviso_250_SMS(ByVal User As String, ByVal Psw As String, ByVal Num_SMS As String) As String
            Dim results() As Object = Me.Invoke("Envia_Aviso_250_SMS", New Object() {User, Psw, Num_SMS})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Envia_Aviso_250_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal Num_SMS As String)
            Me.Envia_Aviso_250_SMSAsync(User, Psw, Num_SMS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion arrives through Envia_Aviso_250_SMSCompleted, raised only when a handler is
        ''' attached.
        ''' </summary>
        Public Overloads Sub Envia_Aviso_250_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal Num_SMS As String, ByVal userState As Object)
            If (Me.Envia_Aviso_250_SMSOperationCompleted Is Nothing) Then
                Me.Envia_Aviso_250_SMSOperationCompleted = AddressOf Me.OnEnvia_Aviso_250_SMSOperationCompleted
            End If
            Me.InvokeAsync("Envia_Aviso_250_SMS", New Object() {User, Psw, Num_SMS}, Me.Envia_Aviso_250_SMSOperationCompleted, userState)
        End Sub
        
        Private Sub OnEnvia_Aviso_250_SMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Envia_Aviso_250_SMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Envia_Aviso_250_SMSCompleted(Me, New Envia_Aviso_250_SMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Carries the most data of any operation: the account pair, then the phone number and the
        ''' message text, in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.smsprovider.example/SMS/Guarda_SMS", RequestNamespace:="https://www.smsprovider.example/SMS/", ResponseNamespace:="https://www.smsprovider.example/SMS/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Guarda_SMS(ByVal User As String, ByVal Psw As String, ByVal SMS_Telefono As String, ByVal SMS_Text As String) As String
            ' The text and phone number are serialized as XML element content, so the serializer
            ' escapes special characters like ampersands and angle brackets. Length or format
            ' limits, if any, are enforced by the service, not here.
            Dim results() As Object = Me.Invoke("Guarda_SMS", New Object() {User, Psw, SMS_Telefono, SMS_Text})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Guarda_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal SMS_Telefono As String, ByVal SMS_Text As String)
            Me.Guarda_SMSAsync(User, Psw, SMS_Telefono, SMS_Text, Nothing)
        End Sub
        
        ''' <summary>
        ''' The arguments array order here must match Guarda_SMS so that both paths send identical
        ''' requests.
        ''' </summary>
        Public Overloads Sub Guarda_SMSAsync(ByVal User As String, ByVal Psw As String, ByVal SMS_Telefono As String, ByVal SMS_Text As String, ByVal userState As Object)
            If (Me.Guarda_SMSOperationCompleted Is Nothing) Then
                Me.Guarda_SMSOperationCompleted = AddressOf Me.OnGuarda_SMSOperationCompleted
            End If
            Me.InvokeAsync("Guarda_SMS", New Object() {User, Psw, SMS_Telefono, SMS_Text}, Me.Guarda_SMSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handlers should check Error before reading a result, since a failed send still raises
        ''' this event with the exception attached.
        ''' </summary>
        Private Sub OnGuarda_SMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.Guarda_SMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Guarda_SMSCompleted(Me, New Guarda_SMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Account-only query whose string result comes from the service unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.smsprovider.example/SMS/Dar_Precios", RequestNamespace:="https://www.smsprovider.example/SMS/", ResponseNamespace:="https://www.smsprovider.example/SMS/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Dar_Precios(ByVal User As String, ByVal Psw As String) As String
            Dim results() As Object = Me.Invoke("Dar_Precios", New Object() {User, Psw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Dar_PreciosAsync(ByVal User As String, ByVal Psw As String)
            Me.Dar_PreciosAsync(User, Psw, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState allows overlapping Dar_Precios calls to be matched with their completions.
        ''' </summary>
        Public Overloads Sub Dar_PreciosAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            If (Me.Dar_PreciosOperationCompleted Is Nothing) Then
                Me.Dar_PreciosOperationCompleted = AddressOf Me.OnDar_PreciosOperationCompleted
            End If
            Me.InvokeAsync("Dar_Precios", New Object() {User, Psw}, Me.Dar_PreciosOperationCompleted, userState)
        End Sub
        
        Private Sub OnDar_PreciosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Dar_PreciosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Dar_PreciosCompleted(Me, New Dar_PreciosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Account-only query. The reply is a string, so any yes/no meaning has to be parsed by the
        ''' caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://www.smsprovider.example/SMS/Ver_Si_Requiere_Confirmacion_Compra", RequestNamespace:="https://www.smsprovider.example/SMS/", ResponseNamespace:="https://www.smsprovider.example/SMS/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Ver_Si_Requiere_Confirmacion_Compra(ByVal User As String, ByVal Psw As String) As String
            Dim results() As Object = Me.Invoke("Ver_Si_Requiere_Confirmacion_Compra", New Object() {User, Psw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Ver_Si_Requiere_Confirmacion_CompraAsync(ByVal User As String, ByVal Psw As String)
            Me.Ver_Si_Requiere_Confirmacion_CompraAsync(User, Psw, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy callback and InvokeAsync pattern as the other Async overloads.
        ''' </summary>
        Public Overloads Sub Ver_Si_Requiere_Confirmacion_CompraAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            If (Me.Ver_Si_Requiere_Confirmacion_CompraOperationCompleted Is Nothing) Then
                Me.Ver_Si_Requiere_Confirmacion_CompraOperationCompleted = AddressOf Me.OnVer_Si_Requiere_Confirmacion_CompraOperationCompleted
            End If
            Me.InvokeAsync("Ver_Si_Requiere_Confirmacion_Compra", New Object() {User, Psw}, Me.Ver_Si_Requiere_Confirmacion_CompraOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Ver_Si_Requiere_Confirmacion_CompraCompleted only when handlers are attached.
        ''' </summary>
        Private Sub OnVer_Si_Requiere_Confirmacion_CompraOperationCompleted(ByVal arg As Object)
            If (Not (Me.Ver_Si_Requiere_Confirmacion_CompraCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Ver_Si_Requiere_Confirmacion_CompraCompleted(Me, New Ver_Si_Requiere_Confirmacion_CompraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class, which cancels the outstanding call registered with this
        ''' userState. That call's Completed event then reports Cancelled as True, so calls started
        ''' without a userState cannot be targeted here.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL is treated as local. Both the constructor and the Url setter rely
        ''' on it to decide whether credentials should be set automatically.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and empty input return False before Uri parsing is attempted.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed URL, so a
            ' bad setting makes the constructor or a Url assignment throw.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' The host must literally be localhost (any letter case) and the port at least 1024.
            ' For example, localhost:1024 returns True, localhost:1023 returns False, and a
            ' loopback IP address returns False because only the host name is compared.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
