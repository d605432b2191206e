' Client calls for a numbered series of remote Polizas operations: a Get per number that returns
' that number's Estructura type, and a NoOperativo_..._Put that sends such a structure back with
' User, Psw, Num01 and Tipo and receives a String. Each operation is offered as a blocking
' function built on the base class Invoke and as a pair of Async subs built on InvokeAsync. The
' async path ends in a private completion handler that turns the framework's
' InvokeCompletedEventArgs into that operation's typed event. Calls on the async path share one
' cached callback delegate per operation, stored in a field on first use. The operation name
' string, the attribute's SOAPAction and the order of the argument array must stay in step with
' each method's signature, because the base class matches the arguments to the signature by
' position.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_WebCloud
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The first attribute argument is sent as the SOAPAction HTTP header. Literal use with
        ''' Wrapped style puts one element named after the operation, in the request namespace, in
        ''' the body, with one child element per parameter in declaration order. Changing the name
        ''' or namespace on only the client side breaks the match with the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Polizas02_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Polizas02_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas02_Estructura, ByVal Tipo As String) As String
            ' Invoke finds this method by the name given, reads its attribute and parameter
            ' metadata, and serializes the array against that signature by position. The array
            ' here is {User, Psw, Num01, Estructura, Tipo}, indices 0 to 4, so the structure sits
            ' at index 3. A SOAP fault comes back as a thrown SoapException and a transport
            ' failure as a WebException.
            Dim results() As Object = Me.Invoke("NoOperativo_Polizas02_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The wrapped reply yields its return value at index 0. CType only converts the String
            ' that has already been deserialized.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so this call cannot later be picked out by CancelAsync, and
        ''' its completion event carries no caller token.
        ''' </summary>
        Public Overloads Sub NoOperativo_Polizas02_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas02_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Polizas02_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub NoOperativo_Polizas02_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas02_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate is created once and then kept in the field, so later calls reuse the
            ' same SendOrPostCallback instead of allocating a new one.
            If (Me.NoOperativo_Polizas02_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Polizas02_PutOperationCompleted = AddressOf Me.OnNoOperativo_Polizas02_PutOperationCompleted
            End If
            ' InvokeAsync returns at once, and the outcome is posted through the callback to the
            ' synchronization context captured here. When started on a UI thread, the completion
            ' therefore runs on that thread. A userState other than Nothing must be unique among
            ' calls still pending on this client instance.
            Me.InvokeAsync("NoOperativo_Polizas02_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Polizas02_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the Object that the base class posts once the reply, a fault or a cancellation
        ''' is known. It is reached only through the cached delegate.
        ''' </summary>
        Private Sub OnNoOperativo_Polizas02_PutOperationCompleted(ByVal arg As Object)
            ' VB's hidden backing field for the event is Nothing while no handler is attached. In
            ' that case the outcome, including any error, is dropped without notice.
            If (Not (Me.NoOperativo_Polizas02_PutCompletedEvent) Is Nothing) Then
                ' The cast is needed because SendOrPostCallback delivers an Object. An argument of
                ' any other type would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. Results can be
                ' Nothing when the call failed or was cancelled.
                RaiseEvent NoOperativo_Polizas02_PutCompleted(Me, New NoOperativo_Polizas02_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same literal, wrapped binding as the Put operations, but has four parameters
        ''' and no Estructura. The reply element carries a serialized Polizas03_Estructura.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas03_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas03_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas03_Estructura
            ' Four entries, in signature order. Tipo is at index 3 here, whereas in the Put
            ' operations it moves to index 4, behind Estructura.
            Dim results() As Object = Me.Invoke("Polizas03_Get", New Object() {User, Psw, Num01, Tipo})
            ' XmlSerializer has already built the object at results(0), so CType only converts it
            ' and does no XML parsing.
            Return CType(results(0),Polizas03_Estructura)
        End Function
        
        ''' <summary>
        ''' Shorthand for the five-argument overload, without a userState.
        ''' </summary>
        Public Overloads Sub Polizas03_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Polizas03_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Polizas03_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' A plain Nothing check with no lock. If two threads race here, each may assign a
            ' delegate, and both delegates point at the same handler.
            If (Me.Polizas03_GetOperationCompleted Is Nothing) Then
                Me.Polizas03_GetOperationCompleted = AddressOf Me.OnPolizas03_GetOperationCompleted
            End If
            ' This sub returns before any reply arrives. The result reaches the caller only
            ' through the Polizas03_GetCompleted event.
            Me.InvokeAsync("Polizas03_Get", New Object() {User, Psw, Num01, Tipo}, Me.Polizas03_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each Polizas03_Get request started through the async overloads.
        ''' </summary>
        Private Sub OnPolizas03_GetOperationCompleted(ByVal arg As Object)
            ' The field is read when the reply arrives. A handler attached after that moment does
            ' not see this outcome.
            If (Not (Me.Polizas03_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive this client as sender, so one handler can serve several
                ' client instances.
                RaiseEvent Polizas03_GetCompleted(Me, New Polizas03_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Put for the 03 structure. The structure travels as a nested element between Num01 and
        ''' Tipo, and the reply is a single string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Polizas03_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Polizas03_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas03_Estructura, ByVal Tipo As String) As String
            ' User and Psw go in the message body as ordinary parameters on every call, not in a
            ' SOAP header.
            Dim results() As Object = Me.Invoke("NoOperativo_Polizas03_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The server's string reply is returned as is. Nothing in this method inspects it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Drops userState. Callers that need to match replies to requests use the six-argument
        ''' overload.
        ''' </summary>
        Public Overloads Sub NoOperativo_Polizas03_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas03_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Polizas03_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub NoOperativo_Polizas03_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas03_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' The callback fields are per operation, so the Get and the Put for the same number
            ' route their completions to different events.
            If (Me.NoOperativo_Polizas03_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Polizas03_PutOperationCompleted = AddressOf Me.OnNoOperativo_Polizas03_PutOperationCompleted
            End If
            ' The array must list the arguments in the same order as the blocking
            ' NoOperativo_Polizas03_Put. If the signature changes, both arrays have to change
            ' together.
            Me.InvokeAsync("NoOperativo_Polizas03_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Polizas03_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Polizas03_PutOperationCompleted(ByVal arg As Object)
            ' A missing subscriber here means a failed Put goes unreported, because the Error
            ' value never leaves this method.
            If (Not (Me.NoOperativo_Polizas03_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Polizas03_PutCompleted(Me, New NoOperativo_Polizas03_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Get for the 04 structure, with the same shape as Polizas03_Get: four strings in, one
        ''' structure out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas04_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas04_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas04_Estructura
            ' Num01 and Tipo are sent exactly as given. This method checks neither value.
            Dim results() As Object = Me.Invoke("Polizas04_Get", New Object() {User, Psw, Num01, Tipo})
            ' The target type must be Polizas04_Estructura. Pointing the cast at another numbered
            ' type would throw InvalidCastException at run time.
            Return CType(results(0),Polizas04_Estructura)
        End Function
        
        Public Overloads Sub Polizas04_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Polizas04_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Polizas04_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The field is tested before every call but assigned only on the first.
            If (Me.Polizas04_GetOperationCompleted Is Nothing) Then
                Me.Polizas04_GetOperationCompleted = AddressOf Me.OnPolizas04_GetOperationCompleted
            End If
            ' userState travels alongside the request and comes back untouched in the completion
            ' arguments. This lets a caller tell overlapping Polizas04_Get calls apart.
            Me.InvokeAsync("Polizas04_Get", New Object() {User, Psw, Num01, Tipo}, Me.Polizas04_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the posted Object into the event for Polizas04_Get, and does nothing else.
        ''' </summary>
        Private Sub OnPolizas04_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Polizas04_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' RaiseEvent calls the handlers one after another in subscription order. An
                ' exception in one handler stops the remaining handlers from running.
                RaiseEvent Polizas04_GetCompleted(Me, New Polizas04_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Put for the 04 structure. Its SOAPAction and operation name differ from the Get only by
        ''' the NoOperativo_ prefix and the _Put suffix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Polizas04_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Polizas04_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas04_Estructura, ByVal Tipo As String) As String
            ' The blocking call waits up to the client's Timeout property, which defaults to
            ' 100000 milliseconds, before a WebException is thrown.
            Dim results() As Object = Me.Invoke("NoOperativo_Polizas04_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' An empty reply element gives Nothing at index 0, and CType passes Nothing through.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub NoOperativo_Polizas04_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas04_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Polizas04_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub NoOperativo_Polizas04_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas04_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Uses its own cached delegate, separate from the one for Polizas04_Get.
            If (Me.NoOperativo_Polizas04_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Polizas04_PutOperationCompleted = AddressOf Me.OnNoOperativo_Polizas04_PutOperationCompleted
            End If
            ' Estructura is the fourth element of this array, mirroring its place in the
            ' signature.
            Me.InvokeAsync("NoOperativo_Polizas04_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Polizas04_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Polizas04_PutOperationCompleted(ByVal arg As Object)
            ' Checking for subscribers avoids allocating
            ' NoOperativo_Polizas04_PutCompletedEventArgs when no handler would read it.
            If (Not (Me.NoOperativo_Polizas04_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Polizas04_PutCompleted(Me, New NoOperativo_Polizas04_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Get for the 05 structure, following the pattern used for numbers 03 and 04.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas05_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas05_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas05_Estructura
            ' For example, Polizas05_Get("u", "p", "1", "A") sends four child elements named User,
            ' Psw, Num01 and Tipo, in that order.
            Dim results() As Object = Me.Invoke("Polizas05_Get", New Object() {User, Psw, Num01, Tipo})
            ' Only index 0 is read. The wrapped Get reply carries only the return value, since the
            ' method has no ByRef parameters.
            Return CType(results(0),Polizas05_Estructura)
        End Function
        
        Public Overloads Sub Polizas05_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards to the overload that carries a userState, passing Nothing.
            Me.Polizas05_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Polizas05_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Like the other operations, assigns OnPolizas05_GetOperationCompleted on the first
            ' async call only.
            If (Me.Polizas05_GetOperationCompleted Is Nothing) Then
                Me.Polizas05_GetOperationCompleted = AddressOf Me.OnPolizas05_GetOperationCompleted
            End If
            Me.InvokeAsync("Polizas05_Get", New Object() {User, Psw, Num01, Tipo}, Me.Polizas05_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnPolizas05_GetOperationCompleted(ByVal arg As Object)
            ' Without subscribers, a completed Polizas05_Get request leaves no trace.
            If (Not (Me.Polizas05_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object wraps the whole Results array, not only its first element.
                RaiseEvent Polizas05_GetCompleted(Me, New Polizas05_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Put for the 05 structure. The reply is a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Polizas05_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Polizas05_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas05_Estructura, ByVal Tipo As String) As String
            ' Any serialization problem with Estructura is thrown from this call before or during
            ' sending, not returned in the String.
            Dim results() As Object = Me.Invoke("NoOperativo_Polizas05_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub NoOperativo_Polizas05_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas05_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Polizas05_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub NoOperativo_Polizas05_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas05_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Until this runs for the first time, the field is Nothing and no handler is wired up.
            If (Me.NoOperativo_Polizas05_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Polizas05_PutOperationCompleted = AddressOf Me.OnNoOperativo_Polizas05_PutOperationCompleted
            End If
            ' Each pending call with a userState other than Nothing needs a distinct object.
            ' Reusing one while a call is still in flight makes InvokeAsync throw.
            Me.InvokeAsync("NoOperativo_Polizas05_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Polizas05_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Polizas05_PutOperationCompleted(ByVal arg As Object)
            ' The same guard pattern is used here as in every completion handler in this client.
            If (Not (Me.NoOperativo_Polizas05_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Polizas05_PutCompleted(Me, New NoOperativo_Polizas05_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Get for the 06 structure.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas06_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas06_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas06_Estructura
            Dim results() As Object = Me.Invoke("Polizas06_Get", New Object() {User, Psw, Num01, Tipo})
            ' The returned object belongs to the caller. The client keeps no reference to it after
            ' returning.
            Return CType(results(0),Polizas06_Estructura)
        End Function
        
        Public Overloads Sub Polizas06_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Polizas06_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Polizas06_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' A shared field per client instance: callbacks are cached per object, not globally.
            If (Me.Polizas06_GetOperationCompleted Is Nothing) Then
                Me.Polizas06_GetOperationCompleted = AddressOf Me.OnPolizas06_GetOperationCompleted
            End If
            ' The argument array is built anew for every call, so later changes by the caller to
            ' the string variables do not affect a request already started.
            Me.InvokeAsync("Polizas06_Get", New Object() {User, Psw, Num01, Tipo}, Me.Polizas06_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnPolizas06_GetOperationCompleted(ByVal arg As Object)
            ' Handlers are evaluated at completion time on the captured context, not when the
            ' request was started.
            If (Not (Me.Polizas06_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Polizas06_GetCompleted(Me, New Polizas06_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Put for the 06 structure. It carries Polizas06_Estructura between Num01 and Tipo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Polizas06_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Polizas06_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas06_Estructura, ByVal Tipo As String) As String
            Dim results() As Object = Me.Invoke("NoOperativo_Polizas06_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The string is whatever the server placed in the response element. No conversion
            ' beyond the cast happens here.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub NoOperativo_Polizas06_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas06_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Polizas06_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub NoOperativo_Polizas06_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas06_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Lazily wires OnNoOperativo_Polizas06_PutOperationCompleted as the completion target.
            If (Me.NoOperativo_Polizas06_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Polizas06_PutOperationCompleted = AddressOf Me.OnNoOperativo_Polizas06_PutOperationCompleted
            End If
            Me.InvokeAsync("NoOperativo_Polizas06_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Polizas06_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Polizas06_PutOperationCompleted(ByVal arg As Object)
            ' Drops the outcome when no handler is subscribed, as the Get handlers do.
            If (Not (Me.NoOperativo_Polizas06_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Polizas06_PutCompleted(Me, New NoOperativo_Polizas06_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Get for the 07 structure.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas07_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas07_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas07_Estructura
            Dim results() As Object = Me.Invoke("Polizas07_Get", New Object() {User, Psw, Num01, Tipo})
            ' A reply that cannot be deserialized into Polizas07_Estructura fails inside Invoke
            ' with an exception, before this cast is reached.
            Return CType(results(0),Polizas07_Estructura)
        End Function
        
        Public Overloads Sub Polizas07_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Polizas07_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Polizas07_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Polizas07_GetOperationCompleted Is Nothing) Then
                Me.Polizas07_GetOperationCompleted = AddressOf Me.OnPolizas07_GetOperationCompleted
            End If
            ' The operation name string must equal the method name Polizas07_Get, because the base
            ' class locates the metadata by that name.
            Me.InvokeAsync("Polizas07_Get", New Object() {User, Psw, Num01, Tipo}, Me.Polizas07_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnPolizas07_GetOperationCompleted(ByVal arg As Object)
            ' The event is raised only when someone listens. Otherwise the args are never built.
            If (Not (Me.Polizas07_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Polizas07_GetCompleted(Me, New Polizas07_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Put for the 07 structure. The reply is a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Polizas07_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Polizas07_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas07_Estructura, ByVal Tipo As String) As String
            Dim results() As Object = Me.Invoke("NoOperativo_Polizas07_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' Returns Nothing when the server's reply holds no value.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub NoOperativo_Polizas07_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas07_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Polizas07_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub NoOperativo_Polizas07_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas07_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Per-operation caching means the first async Put for 07 pays the delegate allocation
            ' and later calls do not.
            If (Me.NoOperativo_Polizas07_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Polizas07_PutOperationCompleted = AddressOf Me.OnNoOperativo_Polizas07_PutOperationCompleted
            End If
            Me.InvokeAsync("NoOperativo_Polizas07_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Polizas07_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Polizas07_PutOperationCompleted(ByVal arg As Object)
            ' An error from the server reaches callers only as the Error value on the event args
            ' built below.
            If (Not (Me.NoOperativo_Polizas07_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Polizas07_PutCompleted(Me, New NoOperativo_Polizas07_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Get for the 08 structure, the last numbered Get in this series.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas08_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas08_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas08_Estructura
            Dim results() As Object = Me.Invoke("Polizas08_Get", New Object() {User, Psw, Num01, Tipo})
            ' The cast is to Polizas08_Estructura, matching this method's declared return type.
            Return CType(results(0),Polizas08_Estructura)
        End Function
        
        Public Overloads Sub Polizas08_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Polizas08_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Polizas08_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Assignment happens once per client instance, on the first call to this overload.
            If (Me.Polizas08_GetOperationCompleted Is Nothing) Then
                Me.Polizas08_GetOperationCompleted = AddressOf Me.OnPolizas08_GetOperationCompleted
            End If
            Me.InvokeAsync("Polizas08_Get", New Object() {User, Psw, Num01, Tipo}, Me.Polizas08_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnPolizas08_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Polizas08_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the same object passed to Polizas08_GetAsync, returned so the
                ' caller can correlate the reply.
                RaiseEvent Polizas08_GetCompleted(Me, New Polizas08_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Put for the 08 structure, offered as a blocking call and as async overloads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Polizas08_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Polizas08_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas08_Estructura, ByVal Tipo As String) As String
            Dim results() As Object = Me.Invoke("NoOperativo_Polizas08_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The reply is read from index 0, as in every other operation here.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub NoOperativo_Polizas08_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas08_Estructura, ByVal Tipo As String)
            ' Supplies Nothing as userState, so concurrent calls made through this overload cannot
            ' be cancelled individually.
            Me.NoOperativo_Polizas08_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub NoOperativo_Polizas08_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas08_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Uses NoOperativo_Polizas08_PutOperationCompleted as the cached completion delegate,
            ' created on first use.
            If (Me.NoOperativo_Polizas08_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Polizas08_PutOperationCompleted = AddressOf Me.OnNoOperativo_Polizas08_PutOperationCompleted
            End If
            ' The array order {User, Psw, Num01, Estructura, Tipo} must match the blocking
            ' NoOperativo_Polizas08_Put. The request starts in the background and this sub returns
            ' at once.
            Me.InvokeAsync("NoOperativo_Polizas08_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Polizas08_PutOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
