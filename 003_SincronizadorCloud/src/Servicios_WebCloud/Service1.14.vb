' Client-side SOAP proxy methods for a remote web service, where each remote operation is exposed
' as a blocking call plus an event-based asynchronous pair. A blocking call passes its arguments,
' in declared order, to the inherited Invoke. Invoke serializes them as literal, wrapped document
' XML, posts them with the attribute's SOAPAction, and returns the deserialized reply parts, of
' which element 0 is the string result. An asynchronous call creates one callback delegate per
' operation on first use, caches it on the instance, and starts InvokeAsync with it. The matching
' On...Completed handler later repackages the framework's InvokeCompletedEventArgs into an
' operation-specific event. Every operation sends User and Psw first, and all calls share the
' endpoint URL and connection settings held by the inherited protocol state.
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
        ''' Document/literal, wrapped: the request body is one element named Descomprime_Agendas in
        ''' the given namespace, and its children take their names from the VB parameters. Renaming
        ''' User, Psw or Tipo therefore changes the XML that is sent. The action URI is sent as the
        ''' SOAPAction header and must equal what the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Descomprime_Agendas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Descomprime_Agendas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Invoke finds this method's serialization metadata by the name string, so the string
            ' must equal the VB method name exactly, and the argument array must follow the
            ' declared parameter order. A SOAP fault from the server surfaces here as a
            ' SoapException and an HTTP failure as a WebException, and both propagate to the
            ' caller.
            Dim results() As Object = Me.Invoke("Descomprime_Agendas", New Object() {User, Psw, Tipo})
            ' Index 0 holds the return value. If the reply carries no value, the result is
            ' Nothing, and CType passes it through as a Nothing String rather than an empty one.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Descomprime_AgendasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Passing Nothing as userState makes the completion event's UserState Nothing. Callers
            ' that start several Descomprime_Agendas calls at once cannot tell the replies apart
            ' this way, so they need the four-argument overload.
            Me.Descomprime_AgendasAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Descomprime_AgendasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' The callback is created on the first asynchronous call and kept on the instance, so
            ' later calls reuse the same delegate instead of allocating a new one each time.
            If (Me.Descomprime_AgendasOperationCompleted Is Nothing) Then
                Me.Descomprime_AgendasOperationCompleted = AddressOf Me.OnDescomprime_AgendasOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background. The cached
            ' callback is posted back through the synchronization context captured here, so in a
            ' UI application the completion event is raised on the calling UI thread. userState
            ' comes back unchanged in the event args and is the token that CancelAsync accepts.
            Me.InvokeAsync("Descomprime_Agendas", New Object() {User, Psw, Tipo}, Me.Descomprime_AgendasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The cast below holds because this private handler is registered only as the InvokeAsync
        ''' callback, and InvokeAsync passes InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnDescomprime_AgendasOperationCompleted(ByVal arg As Object)
            ' Descomprime_AgendasCompletedEvent is the hidden backing field VB generates for the
            ' event. Testing it skips building the event arguments when no handler is attached,
            ' since RaiseEvent would do nothing then anyway.
            If (Not (Me.Descomprime_AgendasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation's own args
                ' type. When Error is set or Cancelled is true, the results array holds no usable
                ' reply, so handlers must check those two first.
                RaiseEvent Descomprime_AgendasCompleted(Me, New Descomprime_AgendasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The wire format matches Descomprime_Agendas; only the wrapper element name and the
        ''' SOAPAction differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Descomprime_Notas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Descomprime_Notas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' The arguments are sent in the order User, Psw, Tipo; swapping two of them still
            ' serializes but puts each value under the wrong element name.
            Dim results() As Object = Me.Invoke("Descomprime_Notas", New Object() {User, Psw, Tipo})
            ' The reply arrives only as a String; this proxy does no parsing of it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Descomprime_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Delegates with a Nothing userState, so concurrent Descomprime_Notas calls cannot be
            ' told apart in the completion event.
            Me.Descomprime_NotasAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Descomprime_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate is cached per operation, so this field is independent of the callbacks
            ' of the other operations on the same instance.
            If (Me.Descomprime_NotasOperationCompleted Is Nothing) Then
                Me.Descomprime_NotasOperationCompleted = AddressOf Me.OnDescomprime_NotasOperationCompleted
            End If
            ' Starts the background request; completion is routed to
            ' OnDescomprime_NotasOperationCompleted through the cached delegate.
            Me.InvokeAsync("Descomprime_Notas", New Object() {User, Psw, Tipo}, Me.Descomprime_NotasOperationCompleted, userState)
        End Sub
        
        Private Sub OnDescomprime_NotasOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the completed result is dropped silently, including any
            ' Error it carries.
            If (Not (Me.Descomprime_NotasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Descomprime_NotasCompleted(Me, New Descomprime_NotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The accented letter is part of both the action URI and the wrapper element name. The
        ''' source must keep it exactly, because any other character produces a different SOAPAction
        ''' and element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Leer_Evolucion_Descompresión_Notas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Leer_Evolucion_Descompresión_Notas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' The name string repeats the accented letter of the method name. If the two differ,
            ' Invoke cannot find the method metadata and throws instead of sending a request.
            Dim results() As Object = Me.Invoke("Leer_Evolucion_Descompresión_Notas", New Object() {User, Psw, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Leer_Evolucion_Descompresión_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards with a Nothing userState to the four-argument overload below.
            Me.Leer_Evolucion_Descompresión_NotasAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Leer_Evolucion_Descompresión_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Created lazily like the other operations' callbacks, so the first asynchronous call
            ' pays the small cost of building it.
            If (Me.Leer_Evolucion_Descompresión_NotasOperationCompleted Is Nothing) Then
                Me.Leer_Evolucion_Descompresión_NotasOperationCompleted = AddressOf Me.OnLeer_Evolucion_Descompresión_NotasOperationCompleted
            End If
            ' Starts the background request under the accented operation name, with the same
            ' argument order as the synchronous call.
            Me.InvokeAsync("Leer_Evolucion_Descompresión_Notas", New Object() {User, Psw, Tipo}, Me.Leer_Evolucion_Descompresión_NotasOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeer_Evolucion_Descompresión_NotasOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached to
            ' Leer_Evolucion_Descompresión_NotasCompleted.
            If (Not (Me.Leer_Evolucion_Descompresión_NotasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Leer_Evolucion_Descompresión_NotasCompleted(Me, New Leer_Evolucion_Descompresión_NotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter list and literal wrapped format as the other Tipo-based operations; only
        ''' the action and element name identify this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Genera_Ficheros_Notas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Genera_Ficheros_Notas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Blocks the calling thread until the HTTP reply arrives or the inherited Timeout
            ' elapses, in which case a WebException is thrown.
            Dim results() As Object = Me.Invoke("Genera_Ficheros_Notas", New Object() {User, Psw, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Genera_Ficheros_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Short overload with a Nothing userState; the completion event still fires, just
            ' without a caller token.
            Me.Genera_Ficheros_NotasAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Genera_Ficheros_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy, one-time creation of the completion delegate for Genera_Ficheros_Notas.
            If (Me.Genera_Ficheros_NotasOperationCompleted Is Nothing) Then
                Me.Genera_Ficheros_NotasOperationCompleted = AddressOf Me.OnGenera_Ficheros_NotasOperationCompleted
            End If
            ' Queues the asynchronous request and returns immediately, so the caller must wait for
            ' Genera_Ficheros_NotasCompleted before using the reply.
            Me.InvokeAsync("Genera_Ficheros_Notas", New Object() {User, Psw, Tipo}, Me.Genera_Ficheros_NotasOperationCompleted, userState)
        End Sub
        
        Private Sub OnGenera_Ficheros_NotasOperationCompleted(ByVal arg As Object)
            If (Not (Me.Genera_Ficheros_NotasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The reply string is wrapped together with error and cancellation status, so a
                ' failed call reaches handlers as an event, not as an exception thrown here.
                RaiseEvent Genera_Ficheros_NotasCompleted(Me, New Genera_Ficheros_NotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request has the same shape as Leer_Evolucion_Descompresión_Notas but a different
        ''' operation name, so the two cannot be swapped by changing arguments alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Leer_Evolucion_Generar_Notas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Leer_Evolucion_Generar_Notas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' The three strings become the request's child elements, and the serializer escapes
            ' XML special characters in them.
            Dim results() As Object = Me.Invoke("Leer_Evolucion_Generar_Notas", New Object() {User, Psw, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Leer_Evolucion_Generar_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards to the userState overload with Nothing.
            Me.Leer_Evolucion_Generar_NotasAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Leer_Evolucion_Generar_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Created on the first call and reused afterwards.
            If (Me.Leer_Evolucion_Generar_NotasOperationCompleted Is Nothing) Then
                Me.Leer_Evolucion_Generar_NotasOperationCompleted = AddressOf Me.OnLeer_Evolucion_Generar_NotasOperationCompleted
            End If
            ' Completion is delivered through OnLeer_Evolucion_Generar_NotasOperationCompleted on
            ' the captured synchronization context.
            Me.InvokeAsync("Leer_Evolucion_Generar_Notas", New Object() {User, Psw, Tipo}, Me.Leer_Evolucion_Generar_NotasOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeer_Evolucion_Generar_NotasOperationCompleted(ByVal arg As Object)
            ' When nobody has subscribed, no args object is built and the outcome is discarded.
            If (Not (Me.Leer_Evolucion_Generar_NotasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Leer_Evolucion_Generar_NotasCompleted(Me, New Leer_Evolucion_Generar_NotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped like the other operations, with the same User, Psw, Tipo child
        ''' elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Descomprime_Cartas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Descomprime_Cartas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' A synchronous call, so calling it from a UI thread freezes that thread for the whole
            ' round trip.
            Dim results() As Object = Me.Invoke("Descomprime_Cartas", New Object() {User, Psw, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Descomprime_CartasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Uses a Nothing userState, which leaves the completion event with no token to tell
            ' overlapping calls apart.
            Me.Descomprime_CartasAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Descomprime_CartasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' One delegate per proxy instance for this operation, built on first use.
            If (Me.Descomprime_CartasOperationCompleted Is Nothing) Then
                Me.Descomprime_CartasOperationCompleted = AddressOf Me.OnDescomprime_CartasOperationCompleted
            End If
            ' Argument order matches the synchronous Descomprime_Cartas.
            Me.InvokeAsync("Descomprime_Cartas", New Object() {User, Psw, Tipo}, Me.Descomprime_CartasOperationCompleted, userState)
        End Sub
        
        Private Sub OnDescomprime_CartasOperationCompleted(ByVal arg As Object)
            ' Builds the event arguments only when there is a subscriber.
            If (Not (Me.Descomprime_CartasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Descomprime_CartasCompleted(Me, New Descomprime_CartasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three-string request as the other Tipo-based operations, under its own operation
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Descomprime_SiniestrosAutos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Descomprime_SiniestrosAutos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Faults and transport errors throw from here; there is no retry at this level.
            Dim results() As Object = Me.Invoke("Descomprime_SiniestrosAutos", New Object() {User, Psw, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Descomprime_SiniestrosAutosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards with a Nothing userState.
            Me.Descomprime_SiniestrosAutosAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Descomprime_SiniestrosAutosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate, shared by all asynchronous calls of this
            ' operation on the instance.
            If (Me.Descomprime_SiniestrosAutosOperationCompleted Is Nothing) Then
                Me.Descomprime_SiniestrosAutosOperationCompleted = AddressOf Me.OnDescomprime_SiniestrosAutosOperationCompleted
            End If
            ' Starts the request in the background; the result arrives through
            ' Descomprime_SiniestrosAutosCompleted.
            Me.InvokeAsync("Descomprime_SiniestrosAutos", New Object() {User, Psw, Tipo}, Me.Descomprime_SiniestrosAutosOperationCompleted, userState)
        End Sub
        
        Private Sub OnDescomprime_SiniestrosAutosOperationCompleted(ByVal arg As Object)
            ' Skips work when no handler is attached.
            If (Not (Me.Descomprime_SiniestrosAutosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Descomprime_SiniestrosAutosCompleted(Me, New Descomprime_SiniestrosAutosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The third parameter is RegistroPuesto rather than Tipo, so the third child element of
        ''' the request is named RegistroPuesto.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Revisa_Registro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Revisa_Registro(ByVal User As String, ByVal Psw As String, ByVal RegistroPuesto As String) As String
            ' The array order User, Psw, RegistroPuesto must match the signature, because Invoke
            ' maps the elements to parameters by position.
            Dim results() As Object = Me.Invoke("Revisa_Registro", New Object() {User, Psw, RegistroPuesto})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Revisa_RegistroAsync(ByVal User As String, ByVal Psw As String, ByVal RegistroPuesto As String)
            ' With a Nothing userState, overlapping Revisa_Registro calls give indistinguishable
            ' completion events.
            Me.Revisa_RegistroAsync(User, Psw, RegistroPuesto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Revisa_RegistroAsync(ByVal User As String, ByVal Psw As String, ByVal RegistroPuesto As String, ByVal userState As Object)
            ' Delegate created once and reused for later calls.
            If (Me.Revisa_RegistroOperationCompleted Is Nothing) Then
                Me.Revisa_RegistroOperationCompleted = AddressOf Me.OnRevisa_RegistroOperationCompleted
            End If
            ' Sends the same three values as the synchronous version, without blocking.
            Me.InvokeAsync("Revisa_Registro", New Object() {User, Psw, RegistroPuesto}, Me.Revisa_RegistroOperationCompleted, userState)
        End Sub
        
        Private Sub OnRevisa_RegistroOperationCompleted(ByVal arg As Object)
            ' No subscribers means the reply and any error are dropped.
            If (Not (Me.Revisa_RegistroCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Revisa_RegistroCompleted(Me, New Revisa_RegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only User and Psw are sent, so the request body holds just those two child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Devuelve_Numero_Registro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Devuelve_Numero_Registro(ByVal User As String, ByVal Psw As String) As String
            ' A two-element argument array, matching the two-parameter signature.
            Dim results() As Object = Me.Invoke("Devuelve_Numero_Registro", New Object() {User, Psw})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Devuelve_Numero_RegistroAsync(ByVal User As String, ByVal Psw As String)
            ' Because this operation has two request parameters, its three-argument overload is
            ' the one that takes userState. A third String argument is therefore treated as
            ' userState and never sent to the server.
            Me.Devuelve_Numero_RegistroAsync(User, Psw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Devuelve_Numero_RegistroAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            ' Created lazily on the first asynchronous call.
            If (Me.Devuelve_Numero_RegistroOperationCompleted Is Nothing) Then
                Me.Devuelve_Numero_RegistroOperationCompleted = AddressOf Me.OnDevuelve_Numero_RegistroOperationCompleted
            End If
            ' Sends only User and Psw in the background.
            Me.InvokeAsync("Devuelve_Numero_Registro", New Object() {User, Psw}, Me.Devuelve_Numero_RegistroOperationCompleted, userState)
        End Sub
        
        Private Sub OnDevuelve_Numero_RegistroOperationCompleted(ByVal arg As Object)
            ' Builds the event arguments only when a handler exists.
            If (Not (Me.Devuelve_Numero_RegistroCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Devuelve_Numero_RegistroCompleted(Me, New Devuelve_Numero_RegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The third parameter is named Registro_a_Guardar, and that name becomes the request's
        ''' third child element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Guarda_Registro_TEST", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Guarda_Registro_TEST(ByVal User As String, ByVal Psw As String, ByVal Registro_a_Guardar As String) As String
            ' The value of Registro_a_Guardar is sent as text; characters such as < or & are
            ' escaped by the serializer, not by this code.
            Dim results() As Object = Me.Invoke("Guarda_Registro_TEST", New Object() {User, Psw, Registro_a_Guardar})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Guarda_Registro_TESTAsync(ByVal User As String, ByVal Psw As String, ByVal Registro_a_Guardar As String)
            ' Forwards with a Nothing userState.
            Me.Guarda_Registro_TESTAsync(User, Psw, Registro_a_Guardar, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Guarda_Registro_TESTAsync(ByVal User As String, ByVal Psw As String, ByVal Registro_a_Guardar As String, ByVal userState As Object)
            ' Built once per instance and reused afterwards.
            If (Me.Guarda_Registro_TESTOperationCompleted Is Nothing) Then
                Me.Guarda_Registro_TESTOperationCompleted = AddressOf Me.OnGuarda_Registro_TESTOperationCompleted
            End If
            ' Starts the request without blocking; the reply arrives through
            ' Guarda_Registro_TESTCompleted.
            Me.InvokeAsync("Guarda_Registro_TEST", New Object() {User, Psw, Registro_a_Guardar}, Me.Guarda_Registro_TESTOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuarda_Registro_TESTOperationCompleted(ByVal arg As Object)
            ' Reply and error are discarded when no handler is attached.
            If (Not (Me.Guarda_Registro_TESTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Guarda_Registro_TESTCompleted(Me, New Guarda_Registro_TESTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter names as Revisa_Registro, so the XML children match except for the
        ''' wrapper element and action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Revisa_Ultimas_Referencias", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Revisa_Ultimas_Referencias(ByVal User As String, ByVal Psw As String, ByVal RegistroPuesto As String) As String
            ' Blocks until the reply or the timeout; a fault throws SoapException.
            Dim results() As Object = Me.Invoke("Revisa_Ultimas_Referencias", New Object() {User, Psw, RegistroPuesto})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Revisa_Ultimas_ReferenciasAsync(ByVal User As String, ByVal Psw As String, ByVal RegistroPuesto As String)
            ' Delegates with a Nothing userState.
            Me.Revisa_Ultimas_ReferenciasAsync(User, Psw, RegistroPuesto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Revisa_Ultimas_ReferenciasAsync(ByVal User As String, ByVal Psw As String, ByVal RegistroPuesto As String, ByVal userState As Object)
            ' One cached delegate for this operation.
            If (Me.Revisa_Ultimas_ReferenciasOperationCompleted Is Nothing) Then
                Me.Revisa_Ultimas_ReferenciasOperationCompleted = AddressOf Me.OnRevisa_Ultimas_ReferenciasOperationCompleted
            End If
            ' Starts the background request with the same argument order as the blocking call.
            Me.InvokeAsync("Revisa_Ultimas_Referencias", New Object() {User, Psw, RegistroPuesto}, Me.Revisa_Ultimas_ReferenciasOperationCompleted, userState)
        End Sub
        
        Private Sub OnRevisa_Ultimas_ReferenciasOperationCompleted(ByVal arg As Object)
            ' Raises the event only when at least one handler is attached.
            If (Not (Me.Revisa_Ultimas_ReferenciasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Revisa_Ultimas_ReferenciasCompleted(Me, New Revisa_Ultimas_ReferenciasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only User and Psw are sent; the request itself carries no image data.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Guarda_LogoImg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Guarda_LogoImg(ByVal User As String, ByVal Psw As String) As String
            ' A two-element argument array; the reply is a single string.
            Dim results() As Object = Me.Invoke("Guarda_LogoImg", New Object() {User, Psw})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Guarda_LogoImgAsync(ByVal User As String, ByVal Psw As String)
            ' As with other two-parameter operations, a third argument given to
            ' Guarda_LogoImgAsync binds to userState, not to a request field.
            Me.Guarda_LogoImgAsync(User, Psw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Guarda_LogoImgAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            ' Lazy delegate creation.
            If (Me.Guarda_LogoImgOperationCompleted Is Nothing) Then
                Me.Guarda_LogoImgOperationCompleted = AddressOf Me.OnGuarda_LogoImgOperationCompleted
            End If
            ' Starts the request in the background.
            Me.InvokeAsync("Guarda_LogoImg", New Object() {User, Psw}, Me.Guarda_LogoImgOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuarda_LogoImgOperationCompleted(ByVal arg As Object)
            ' Builds the event arguments only when a handler is attached.
            If (Not (Me.Guarda_LogoImgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Guarda_LogoImgCompleted(Me, New Guarda_LogoImgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-parameter request: only User and Psw are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Espacio_Ocupado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Espacio_Ocupado(ByVal User As String, ByVal Psw As String) As String
            ' Blocks until the server replies.
            Dim results() As Object = Me.Invoke("Espacio_Ocupado", New Object() {User, Psw})
            ' The reply is returned as a String. Any numeric use is left to the caller, and
            ' parsing it with Integer.Parse throws when the reply is Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Espacio_OcupadoAsync(ByVal User As String, ByVal Psw As String)
            ' Forwards with a Nothing userState; a third String argument here would also be
            ' treated as userState.
            Me.Espacio_OcupadoAsync(User, Psw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Espacio_OcupadoAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            ' Created once, then reused.
            If (Me.Espacio_OcupadoOperationCompleted Is Nothing) Then
                Me.Espacio_OcupadoOperationCompleted = AddressOf Me.OnEspacio_OcupadoOperationCompleted
            End If
            ' Sends User and Psw without blocking.
            Me.InvokeAsync("Espacio_Ocupado", New Object() {User, Psw}, Me.Espacio_OcupadoOperationCompleted, userState)
        End Sub
        
        Private Sub OnEspacio_OcupadoOperationCompleted(ByVal arg As Object)
            ' No subscribers means no args object is built.
            If (Not (Me.Espacio_OcupadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Espacio_OcupadoCompleted(Me, New Espacio_OcupadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate operation from Espacio_Ocupado with the same two-parameter request; only the
        ''' action and wrapper element name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Espacio_Ocupado_Bytes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Espacio_Ocupado_Bytes(ByVal User As String, ByVal Psw As String) As String
            ' Invoke resolves metadata by this exact name, so it must stay identical to the method
            ' name.
            Dim results() As Object = Me.Invoke("Espacio_Ocupado_Bytes", New Object() {User, Psw})
            ' The reply is a String even though the operation name mentions bytes, so callers
            ' convert it themselves and must handle Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Espacio_Ocupado_BytesAsync(ByVal User As String, ByVal Psw As String)
            ' Forwards with a Nothing userState to the three-argument overload.
            Me.Espacio_Ocupado_BytesAsync(User, Psw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Espacio_Ocupado_BytesAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            ' The completion delegate is cached on first use, as for every other operation here.
            If (Me.Espacio_Ocupado_BytesOperationCompleted Is Nothing) Then
                Me.Espacio_Ocupado_BytesOperationCompleted = AddressOf Me.OnEspacio_Ocupado_BytesOperationCompleted
            End If
            ' Starts the background request; its completion is delivered through the cached
            ' callback on the captured synchronization context.
            Me.InvokeAsync("Espacio_Ocupado_Bytes", New Object() {User, Psw}, Me.Espacio_Ocupado_BytesOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
