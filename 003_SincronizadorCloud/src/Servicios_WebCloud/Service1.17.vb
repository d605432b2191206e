' Client proxy for a SOAP web service, where each remote operation gets a blocking call plus an
' event-based asynchronous pair. A blocking call passes the operation name and an argument array
' to the inherited Invoke and casts the first result to the declared return type. For the
' asynchronous pair, the short overload forwards with no userState, and the long overload creates
' the operation's completion delegate on first use and hands it to InvokeAsync. When the reply
' arrives, the matching private On...OperationCompleted handler wraps the base class's
' InvokeCompletedEventArgs in a typed args object and raises the operation's Completed event, but
' only if a handler is attached. Each operation keeps its own delegate field and event, so
' operations never share callback state.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_WebCloud
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The base class calls this when an asynchronous NoOperativo_Polizas08_Put call finishes,
        ''' whether it succeeded, failed or was cancelled. It receives the completion data boxed as
        ''' Object because the callback is a SendOrPostCallback.
        ''' </summary>
        Private Sub OnNoOperativo_Polizas08_PutOperationCompleted(ByVal arg As Object)
            ' VB creates a hidden backing field named after each event plus the suffix Event.
            ' Testing it for Nothing checks whether anyone has subscribed, and with no subscriber
            ' the reply is silently dropped.
            If (Not (Me.NoOperativo_Polizas08_PutCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here, so the cast is a
                ' plain narrowing of the boxed argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged into the
                ' typed args, so the subscriber sees exactly what the protocol layer reported.
                RaiseEvent NoOperativo_Polizas08_PutCompleted(Me, New NoOperativo_Polizas08_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas_Completa_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas_Completa_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas_Completa_Estructura
            ' Invoke serializes User, Psw, Num01 and Tipo in this order into the wrapped request
            ' element and blocks until the reply arrives. The array order must match the
            ' operation's declared parameters, or the values would be sent under the wrong element
            ' names. A SOAP fault surfaces as an exception thrown from Invoke, not as a return
            ' value.
            Dim results() As Object = Me.Invoke("Polizas_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' The first element of results is the deserialized return value. CType only narrows it
            ' to Polizas_Completa_Estructura, and a reply without content leaves Nothing here.
            Return CType(results(0),Polizas_Completa_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Polizas_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' With a Nothing userState, the completed event args carry no caller token, so two
            ' overlapping calls to this operation cannot be told apart in the handler.
            Me.Polizas_Completa_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Polizas_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The callback delegate is built only on the first asynchronous call and reused
            ' afterwards, so every later call of this operation shares the same delegate instance.
            If (Me.Polizas_Completa_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Polizas_Completa_Get_CRIPOperationCompleted = AddressOf Me.OnPolizas_Completa_Get_CRIPOperationCompleted
            End If
            ' InvokeAsync returns at once. When the exchange ends, the base class calls the
            ' delegate with the results, any error, the cancelled flag and the userState given
            ' here.
            Me.InvokeAsync("Polizas_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Polizas_Completa_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Polizas_Completa_Get_CRIP. It is reached only through the
        ''' delegate stored in Polizas_Completa_Get_CRIPOperationCompleted.
        ''' </summary>
        Private Sub OnPolizas_Completa_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to Polizas_Completa_Get_CRIPCompleted, the result of the call
            ' is discarded.
            If (Not (Me.Polizas_Completa_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args let the subscriber read the reply as a
                ' Polizas_Completa_Estructura instead of the raw Object array in
                ' invokeArgs.Results.
                RaiseEvent Polizas_Completa_Get_CRIPCompleted(Me, New Polizas_Completa_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas01_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas01_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas01_Estructura
            ' Same wire shape as Polizas_Completa_Get_CRIP: four string arguments in the order
            ' User, Psw, Num01, Tipo, sent as a wrapped literal request. Only the operation name
            ' and the expected return type differ.
            Dim results() As Object = Me.Invoke("Polizas01_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' results(0) is cast to Polizas01_Estructura. If the service returned a different
            ' type, the cast would throw InvalidCastException here instead of returning a wrong
            ' object.
            Return CType(results(0),Polizas01_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Polizas01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards to the five-argument overload, which does all the work.
            Me.Polizas01_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Polizas01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy creation of the Polizas01 completion delegate, checked on every call but
            ' assigned only once.
            If (Me.Polizas01_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Polizas01_Get_CRIPOperationCompleted = AddressOf Me.OnPolizas01_Get_CRIPOperationCompleted
            End If
            ' The operation name passed here must match the one used in the synchronous call and
            ' the SOAP action, since the base class uses it to find the method's serialization
            ' metadata.
            Me.InvokeAsync("Polizas01_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Polizas01_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Polizas01_Get_CRIPCompleted for asynchronous calls started by
        ''' Polizas01_Get_CRIPAsync.
        ''' </summary>
        Private Sub OnPolizas01_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, nothing is raised.
            If (Not (Me.Polizas01_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Polizas01_Get_CRIPCompleted(Me, New Polizas01_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas02_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas02_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas02_Estructura
            ' Blocking call for Polizas02_Get_CRIP. It uses the same four-argument request and the
            ' same calling thread blocking as the other Get operations.
            Dim results() As Object = Me.Invoke("Polizas02_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' The return value is the first and only element the operation yields.
            Return CType(results(0),Polizas02_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Polizas02_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' No caller state is attached to this asynchronous call.
            Me.Polizas02_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Polizas02_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate field for Polizas02 is independent of the other operations' fields, so
            ' a handler set up here never receives another operation's completion.
            If (Me.Polizas02_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Polizas02_Get_CRIPOperationCompleted = AddressOf Me.OnPolizas02_Get_CRIPOperationCompleted
            End If
            ' Starts the non-blocking exchange for Polizas02_Get_CRIP and passes userState through
            ' untouched to the completion handler.
            Me.InvokeAsync("Polizas02_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Polizas02_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the generic completion data for Polizas02_Get_CRIP into its typed event args.
        ''' </summary>
        Private Sub OnPolizas02_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before doing any conversion, so unobserved calls cost no
            ' extra allocation.
            If (Not (Me.Polizas02_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Polizas02_Get_CRIPCompleted(Me, New Polizas02_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas03_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas03_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas03_Estructura
            ' Sends User, Psw, Num01 and Tipo to Polizas03_Get_CRIP and waits for the response.
            Dim results() As Object = Me.Invoke("Polizas03_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' Cast to Polizas03_Estructura. With Option Strict Off the explicit CType is still
            ' what performs the conversion.
            Return CType(results(0),Polizas03_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Polizas03_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Convenience overload that supplies Nothing as the user state.
            Me.Polizas03_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Polizas03_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' One delegate per operation, created on demand.
            If (Me.Polizas03_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Polizas03_Get_CRIPOperationCompleted = AddressOf Me.OnPolizas03_Get_CRIPOperationCompleted
            End If
            ' Completion is delivered through Polizas03_Get_CRIPOperationCompleted, which at this
            ' point always points to OnPolizas03_Get_CRIPOperationCompleted unless reassigned
            ' elsewhere in the class.
            Me.InvokeAsync("Polizas03_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Polizas03_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler behind the Polizas03 delegate. It forwards the outcome to
        ''' Polizas03_Get_CRIPCompleted subscribers.
        ''' </summary>
        Private Sub OnPolizas03_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' The hidden event field is Nothing until the first AddHandler.
            If (Not (Me.Polizas03_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Polizas03_Get_CRIPCompleted(Me, New Polizas03_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas04_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas04_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas04_Estructura
            ' Polizas04_Get_CRIP follows the common pattern: the argument array is built fresh on
            ' each call and handed to Invoke.
            Dim results() As Object = Me.Invoke("Polizas04_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' Narrows the deserialized reply to Polizas04_Estructura.
            Return CType(results(0),Polizas04_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Polizas04_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Delegates to the overload that accepts userState.
            Me.Polizas04_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Polizas04_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate is assigned only the first time.
            If (Me.Polizas04_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Polizas04_Get_CRIPOperationCompleted = AddressOf Me.OnPolizas04_Get_CRIPOperationCompleted
            End If
            ' Returns before the server answers, and errors are reported through the completed
            ' event's Error value rather than thrown here.
            Me.InvokeAsync("Polizas04_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Polizas04_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Polizas04_Get_CRIP.
        ''' </summary>
        Private Sub OnPolizas04_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Skip the raise when nobody listens.
            If (Not (Me.Polizas04_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Polizas04_Get_CRIPCompleted(Me, New Polizas04_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas05_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas05_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas05_Estructura
            ' Blocking request for Polizas05_Get_CRIP, with arguments in declared order.
            Dim results() As Object = Me.Invoke("Polizas05_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' First result cast to Polizas05_Estructura.
            Return CType(results(0),Polizas05_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Polizas05_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Same as the five-argument form with userState set to Nothing.
            Me.Polizas05_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Polizas05_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Creates the Polizas05 callback once and reuses it afterwards.
            If (Me.Polizas05_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Polizas05_Get_CRIPOperationCompleted = AddressOf Me.OnPolizas05_Get_CRIPOperationCompleted
            End If
            ' Queues the Polizas05_Get_CRIP request asynchronously.
            Me.InvokeAsync("Polizas05_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Polizas05_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Polizas05_Get_CRIPCompleted with the outcome of the asynchronous call.
        ''' </summary>
        Private Sub OnPolizas05_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' No subscribers means nothing is raised.
            If (Not (Me.Polizas05_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Polizas05_Get_CRIPCompleted(Me, New Polizas05_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas06_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas06_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas06_Estructura
            ' Synchronous Polizas06_Get_CRIP request.
            Dim results() As Object = Me.Invoke("Polizas06_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' Returns the reply as Polizas06_Estructura.
            Return CType(results(0),Polizas06_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Polizas06_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards with an empty user state.
            Me.Polizas06_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Polizas06_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The Polizas06 completion delegate is built only once.
            If (Me.Polizas06_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Polizas06_Get_CRIPOperationCompleted = AddressOf Me.OnPolizas06_Get_CRIPOperationCompleted
            End If
            ' The Polizas06 call runs in the background, and its result arrives through the
            ' delegate.
            Me.InvokeAsync("Polizas06_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Polizas06_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the completion data for Polizas06_Get_CRIP onto its typed args.
        ''' </summary>
        Private Sub OnPolizas06_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Raises only when a handler is attached.
            If (Not (Me.Polizas06_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Polizas06_Get_CRIPCompleted(Me, New Polizas06_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas07_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas07_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas07_Estructura
            ' Synchronous Polizas07_Get_CRIP request with the usual four strings.
            Dim results() As Object = Me.Invoke("Polizas07_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' Casts the single returned value to Polizas07_Estructura.
            Return CType(results(0),Polizas07_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Polizas07_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards with Nothing as the caller token.
            Me.Polizas07_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Polizas07_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy setup of the Polizas07 delegate.
            If (Me.Polizas07_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Polizas07_Get_CRIPOperationCompleted = AddressOf Me.OnPolizas07_Get_CRIPOperationCompleted
            End If
            ' Starts the Polizas07_Get_CRIP exchange without blocking.
            Me.InvokeAsync("Polizas07_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Polizas07_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for Polizas07_Get_CRIP.
        ''' </summary>
        Private Sub OnPolizas07_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Guards against raising with no listeners.
            If (Not (Me.Polizas07_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Polizas07_Get_CRIPCompleted(Me, New Polizas07_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas08_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas08_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas08_Estructura
            ' Synchronous Polizas08_Get_CRIP request. It pairs with the NoOperativo_Polizas08_Put
            ' handler at the top only by name, and neither calls the other.
            Dim results() As Object = Me.Invoke("Polizas08_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' The reply is returned as Polizas08_Estructura.
            Return CType(results(0),Polizas08_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Polizas08_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards with no caller state.
            Me.Polizas08_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Polizas08_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' One-time creation of the Polizas08 Get delegate, kept separate from the Put
            ' delegate.
            If (Me.Polizas08_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Polizas08_Get_CRIPOperationCompleted = AddressOf Me.OnPolizas08_Get_CRIPOperationCompleted
            End If
            ' Issues Polizas08_Get_CRIP asynchronously.
            Me.InvokeAsync("Polizas08_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Polizas08_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Polizas08_Get_CRIPCompleted once the background call ends.
        ''' </summary>
        Private Sub OnPolizas08_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber.
            If (Not (Me.Polizas08_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Polizas08_Get_CRIPCompleted(Me, New Polizas08_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Recibos_Completa_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recibos_Completa_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos_Completa_Estructura
            ' Recibos_Completa_Get takes the same four strings as the Polizas reads but targets a
            ' differently named operation and result type.
            Dim results() As Object = Me.Invoke("Recibos_Completa_Get", New Object() {User, Psw, Num01, Tipo})
            ' Narrows the reply to Recibos_Completa_Estructura.
            Return CType(results(0),Recibos_Completa_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Recibos_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Supplies Nothing as userState.
            Me.Recibos_Completa_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Recibos_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Delegate for Recibos_Completa_Get, created the first time it is needed.
            If (Me.Recibos_Completa_GetOperationCompleted Is Nothing) Then
                Me.Recibos_Completa_GetOperationCompleted = AddressOf Me.OnRecibos_Completa_GetOperationCompleted
            End If
            ' Non-blocking request for Recibos_Completa_Get.
            Me.InvokeAsync("Recibos_Completa_Get", New Object() {User, Psw, Num01, Tipo}, Me.Recibos_Completa_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the Recibos_Completa_Get outcome to its typed completed event.
        ''' </summary>
        Private Sub OnRecibos_Completa_GetOperationCompleted(ByVal arg As Object)
            ' Only raised when listened to.
            If (Not (Me.Recibos_Completa_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Recibos_Completa_GetCompleted(Me, New Recibos_Completa_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Recibos_Completa_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Recibos_Completa_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos_Completa_Estructura, ByVal Tipo As String) As String
            ' Unlike the Get operations, this sends five arguments. The structure is serialized as
            ' XML between Num01 and Tipo, so their order in the array must stay User, Psw, Num01,
            ' Estructura, Tipo.
            Dim results() As Object = Me.Invoke("NoOperativo_Recibos_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The operation answers with a single string, and CType turns a missing reply into
            ' Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Recibos_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos_Completa_Estructura, ByVal Tipo As String)
            ' Forwards all five arguments unchanged and adds a Nothing userState.
            Me.NoOperativo_Recibos_Completa_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Recibos_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos_Completa_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' The completion delegate for this Put is created once and reused.
            If (Me.NoOperativo_Recibos_Completa_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Recibos_Completa_PutOperationCompleted = AddressOf Me.OnNoOperativo_Recibos_Completa_PutOperationCompleted
            End If
            ' Sends the structure asynchronously. The argument array holds a reference to
            ' Estructura, so changing the object before serialization finishes could affect what
            ' is sent.
            Me.InvokeAsync("NoOperativo_Recibos_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Recibos_Completa_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for NoOperativo_Recibos_Completa_Put. Its typed args carry the string
        ''' reply.
        ''' </summary>
        Private Sub OnNoOperativo_Recibos_Completa_PutOperationCompleted(ByVal arg As Object)
            ' Unobserved Put completions are discarded.
            If (Not (Me.NoOperativo_Recibos_Completa_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Recibos_Completa_PutCompleted(Me, New NoOperativo_Recibos_Completa_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Recibos01_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recibos01_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos01_Estructura
            ' Blocking Recibos01_Get request with User, Psw, Num01 and Tipo.
            Dim results() As Object = Me.Invoke("Recibos01_Get", New Object() {User, Psw, Num01, Tipo})
            ' The first result is returned as Recibos01_Estructura.
            Return CType(results(0),Recibos01_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Recibos01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards with Nothing as the caller token.
            Me.Recibos01_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Recibos01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Delegate for Recibos01_Get, assigned the first time only.
            If (Me.Recibos01_GetOperationCompleted Is Nothing) Then
                Me.Recibos01_GetOperationCompleted = AddressOf Me.OnRecibos01_GetOperationCompleted
            End If
            ' Starts the Recibos01_Get request without waiting for it.
            Me.InvokeAsync("Recibos01_Get", New Object() {User, Psw, Num01, Tipo}, Me.Recibos01_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Recibos01_GetCompleted once the call completes, fails or is cancelled.
        ''' </summary>
        Private Sub OnRecibos01_GetOperationCompleted(ByVal arg As Object)
            ' Nothing happens when no handler is attached.
            If (Not (Me.Recibos01_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Recibos01_GetCompleted(Me, New Recibos01_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Recibos01_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Recibos01_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos01_Estructura, ByVal Tipo As String) As String
            ' Five-argument Put. The Recibos01_Estructura instance travels between Num01 and Tipo
            ' in the wrapped request, matching the declared parameter order.
            Dim results() As Object = Me.Invoke("NoOperativo_Recibos01_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The service's string reply is the first result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Recibos01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos01_Estructura, ByVal Tipo As String)
            ' Forwards to the overload taking userState and passes Nothing, so completions of this
            ' Put cannot be told apart by caller state.
            Me.NoOperativo_Recibos01_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
    End Class
    
End Namespace
