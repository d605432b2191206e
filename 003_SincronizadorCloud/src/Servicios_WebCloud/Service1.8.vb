' Client-side SOAP proxy members that call remote web-service operations over HTTP, each reachable
' three ways: a blocking function that returns the deserialized reply, an async overload without
' state that forwards Nothing, and an async overload with state that starts the request and
' returns at once. Every async call follows the same path: a per-operation callback field is
' filled on first use, InvokeAsync starts the request with it, and on completion the matching
' private handler unwraps InvokeCompletedEventArgs and raises the public completed event. The Get
' operations here send User, Psw, Num01 and Tipo and return a structure, while the Put operations
' insert an Estructura between Num01 and Tipo and return a String. The operation name passed to
' Invoke and InvokeAsync must match the proxy method carrying the SoapDocumentMethodAttribute,
' because the base class reads the action, namespaces and wrapped literal format from that method.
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
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas06_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas06_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' The callback delegate is built only on the first async call and kept in its field,
            ' so later calls reuse the same SendOrPostCallback instead of creating one per
            ' request; a Nothing field is the only sign that it still needs building.
            If (Me.NoOperativo_Propuestas06_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Propuestas06_PutOperationCompleted = AddressOf Me.OnNoOperativo_Propuestas06_PutOperationCompleted
            End If
            ' Arguments go by position and must follow the parameter order of
            ' NoOperativo_Propuestas06_Put, with Estructura before Tipo; swapping them would
            ' serialize values under the wrong element names. InvokeAsync returns at once, and the
            ' outcome later reaches the callback together with userState.
            Me.InvokeAsync("NoOperativo_Propuestas06_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Propuestas06_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the request started above finishes, whether it succeeded, failed or was
        ''' cancelled. arg is typed Object because it arrives through SendOrPostCallback, and the
        ''' base class passes an InvokeCompletedEventArgs in it.
        ''' </summary>
        Private Sub OnNoOperativo_Propuestas06_PutOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is subscribed; in that case
            ' the reply, and any error it carries, is dropped without notice.
            If (Not (Me.NoOperativo_Propuestas06_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the reply values, Error the exception from the transport or a SOAP
                ' fault (delivered as data, not thrown here), Cancelled whether the call was
                ' cancelled, and UserState the object given at the start, so a handler can tell
                ' overlapping calls apart.
                RaiseEvent NoOperativo_Propuestas06_PutCompleted(Me, New NoOperativo_Propuestas06_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas07_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas07_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas07_Estructura
            ' Invoke blocks until the reply arrives and throws on a transport failure or SOAP
            ' fault, so callers get either the structure or an exception. The name string must
            ' equal this function's own name, because the base class finds the attribute above by
            ' it.
            Dim results() As Object = Me.Invoke("Propuestas07_Get", New Object() {User, Psw, Num01, Tipo})
            ' Invoke returns the return value at index 0 followed by any out parameters; this
            ' operation has none, so the array holds one element, which CType converts to
            ' Polizas07_Estructura.
            Return CType(results(0),Polizas07_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas07_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwarding Nothing as userState lets both overloads share one code path; the
            ' completed event then reports UserState as Nothing, so concurrent calls made this way
            ' cannot be told apart by it.
            Me.Propuestas07_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas07_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Same lazy setup as for the other operations: the field for Propuestas07_Get stays
            ' set for the life of this proxy instance, so the handler below is bound once.
            If (Me.Propuestas07_GetOperationCompleted Is Nothing) Then
                Me.Propuestas07_GetOperationCompleted = AddressOf Me.OnPropuestas07_GetOperationCompleted
            End If
            ' Only the four Get arguments are sent; their order must match Propuestas07_Get, since
            ' InvokeAsync reuses that method's metadata to build the request.
            Me.InvokeAsync("Propuestas07_Get", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas07_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropuestas07_GetOperationCompleted(ByVal arg As Object)
            ' Testing the backing field first keeps RaiseEvent from doing work when nobody
            ' listens, and the cast below is only reached when a handler exists.
            If (Not (Me.Propuestas07_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array is handed on unconverted; turning results(0) into
                ' Polizas07_Estructura is left to Propuestas07_GetCompletedEventArgs.
                RaiseEvent Propuestas07_GetCompleted(Me, New Propuestas07_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Propuestas07_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Propuestas07_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas07_Estructura, ByVal Tipo As String) As String
            ' The Estructura object is serialized as XML inside the request body, between Num01
            ' and Tipo; a blocking call like this one waits for the server's String answer or
            ' throws its fault.
            Dim results() As Object = Me.Invoke("NoOperativo_Propuestas07_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The answer is a plain string; if the reply omits the value, results(0) is Nothing
            ' and so is the returned String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas07_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas07_Estructura, ByVal Tipo As String)
            ' Overload for callers that need no correlation object; it simply forwards Nothing as
            ' userState to the full version below.
            Me.NoOperativo_Propuestas07_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas07_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas07_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy binding of the Put callback, kept apart from the Get callbacks so each
            ' operation raises only its own completed event.
            If (Me.NoOperativo_Propuestas07_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Propuestas07_PutOperationCompleted = AddressOf Me.OnNoOperativo_Propuestas07_PutOperationCompleted
            End If
            ' Five arguments here versus four on the Get calls; the extra Estructura must sit
            ' fourth to line up with NoOperativo_Propuestas07_Put.
            Me.InvokeAsync("NoOperativo_Propuestas07_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Propuestas07_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Propuestas07_PutOperationCompleted(ByVal arg As Object)
            ' With no subscriber the string the server returned is discarded, so a caller relying
            ' on the async Put must attach the handler before starting the call.
            If (Not (Me.NoOperativo_Propuestas07_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wrapping all four parts of invokeArgs lets a handler check Error and Cancelled
                ' before trusting Results.
                RaiseEvent NoOperativo_Propuestas07_PutCompleted(Me, New NoOperativo_Propuestas07_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas08_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas08_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas08_Estructura
            ' Blocking request for Propuestas08_Get; any failure surfaces as an exception from
            ' Invoke, not as a Nothing result.
            Dim results() As Object = Me.Invoke("Propuestas08_Get", New Object() {User, Psw, Num01, Tipo})
            ' Single-element results array, since the operation has no out parameters; element 0
            ' is cast to Polizas08_Estructura.
            Return CType(results(0),Polizas08_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas08_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Convenience overload; completion still arrives through Propuestas08_GetCompleted,
            ' with UserState left as Nothing.
            Me.Propuestas08_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas08_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The first call binds OnPropuestas08_GetOperationCompleted; every later call finds
            ' the field set and skips this step.
            If (Me.Propuestas08_GetOperationCompleted Is Nothing) Then
                Me.Propuestas08_GetOperationCompleted = AddressOf Me.OnPropuestas08_GetOperationCompleted
            End If
            ' The name string must stay in step with the blocking Propuestas08_Get, or the base
            ' class cannot find the metadata it serializes from.
            Me.InvokeAsync("Propuestas08_Get", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas08_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropuestas08_GetOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when no handler is attached, so the outcome of an unobserved call
            ' leaves no trace.
            If (Not (Me.Propuestas08_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged; the new event
                ' args object is built afresh for each completed call.
                RaiseEvent Propuestas08_GetCompleted(Me, New Propuestas08_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Propuestas08_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Propuestas08_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas08_Estructura, ByVal Tipo As String) As String
            ' Put for the 08 structure, laid out like the other Puts: credentials and Num01 first,
            ' then the Polizas08_Estructura, then Tipo.
            Dim results() As Object = Me.Invoke("NoOperativo_Propuestas08_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The server's status text comes back as results(0) converted to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas08_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas08_Estructura, ByVal Tipo As String)
            ' Forwards to the state-taking overload with Nothing, so there is one place that
            ' starts the request.
            Me.NoOperativo_Propuestas08_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas08_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas08_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Lazily binds the completion handler for this Put; the check on Nothing guards
            ' against rebinding on each call.
            If (Me.NoOperativo_Propuestas08_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Propuestas08_PutOperationCompleted = AddressOf Me.OnNoOperativo_Propuestas08_PutOperationCompleted
            End If
            ' Argument order mirrors NoOperativo_Propuestas08_Put exactly; InvokeAsync maps them
            ' to that method's parameters by position.
            Me.InvokeAsync("NoOperativo_Propuestas08_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Propuestas08_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Propuestas08_PutOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when the event has no subscribers.
            If (Not (Me.NoOperativo_Propuestas08_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the untyped results array through
                ' NoOperativo_Propuestas08_PutCompletedEventArgs together with any Error and the
                ' caller's UserState.
                RaiseEvent NoOperativo_Propuestas08_PutCompleted(Me, New NoOperativo_Propuestas08_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas_Completa_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas_Completa_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Propuestas_Completa_Estructura
            ' Takes the same four arguments as the other Gets but returns
            ' Propuestas_Completa_Estructura, a different type from the numbered Polizas
            ' structures.
            Dim results() As Object = Me.Invoke("Propuestas_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' A reply that cannot be read as Propuestas_Completa_Estructura makes Invoke throw
            ' before this cast is reached.
            Return CType(results(0),Propuestas_Completa_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Stateless shortcut into the overload below.
            Me.Propuestas_Completa_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' First-use binding of OnPropuestas_Completa_Get_CRIPOperationCompleted to its field.
            If (Me.Propuestas_Completa_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Propuestas_Completa_Get_CRIPOperationCompleted = AddressOf Me.OnPropuestas_Completa_Get_CRIPOperationCompleted
            End If
            ' The operation name and argument order here must match Propuestas_Completa_Get_CRIP
            ' for the request to be built.
            Me.InvokeAsync("Propuestas_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas_Completa_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropuestas_Completa_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' A call whose event has no subscriber completes silently.
            If (Not (Me.Propuestas_Completa_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion is surfaced through Propuestas_Completa_Get_CRIPCompleted with the
                ' reply, error, cancel flag and user state.
                RaiseEvent Propuestas_Completa_Get_CRIPCompleted(Me, New Propuestas_Completa_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas01_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas01_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas01_Estructura
            ' Propuestas01_Get_CRIP returns Polizas01_Estructura and differs from its siblings
            ' only in the operation name and result type it uses.
            Dim results() As Object = Me.Invoke("Propuestas01_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Polizas01_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards Nothing as userState.
            Me.Propuestas01_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Binds the 01 completion handler once per proxy instance.
            If (Me.Propuestas01_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Propuestas01_Get_CRIPOperationCompleted = AddressOf Me.OnPropuestas01_Get_CRIPOperationCompleted
            End If
            ' Starts Propuestas01_Get_CRIP without blocking; the outcome comes back through the
            ' handler below.
            Me.InvokeAsync("Propuestas01_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas01_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropuestas01_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Only raises the event when a handler is attached.
            If (Not (Me.Propuestas01_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Propuestas01_Get_CRIPCompleted(Me, New Propuestas01_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas02_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas02_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas02_Estructura
            ' Blocking Propuestas02_Get_CRIP: an exception from Invoke propagates to the caller
            ' unchanged.
            Dim results() As Object = Me.Invoke("Propuestas02_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' Element 0 is the only return value and is cast to Polizas02_Estructura.
            Return CType(results(0),Polizas02_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas02_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Stateless overload; UserState arrives as Nothing in the completed event.
            Me.Propuestas02_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas02_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy, one-time binding of the 02 handler.
            If (Me.Propuestas02_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Propuestas02_Get_CRIPOperationCompleted = AddressOf Me.OnPropuestas02_Get_CRIPOperationCompleted
            End If
            ' Four arguments in the fixed order User, Psw, Num01, Tipo.
            Me.InvokeAsync("Propuestas02_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas02_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropuestas02_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' The outcome is dropped when nothing subscribes to Propuestas02_Get_CRIPCompleted.
            If (Not (Me.Propuestas02_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Propuestas02_Get_CRIPCompleted(Me, New Propuestas02_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas03_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas03_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas03_Estructura
            ' Same request shape as the other CRIP Gets; only the name and the
            ' Polizas03_Estructura result differ.
            Dim results() As Object = Me.Invoke("Propuestas03_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Polizas03_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas03_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Passes Nothing through as userState.
            Me.Propuestas03_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas03_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The 03 callback field is filled only once.
            If (Me.Propuestas03_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Propuestas03_Get_CRIPOperationCompleted = AddressOf Me.OnPropuestas03_Get_CRIPOperationCompleted
            End If
            Me.InvokeAsync("Propuestas03_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas03_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion for Propuestas03_Get_CRIP and passes it to any subscribers.
        ''' </summary>
        Private Sub OnPropuestas03_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Propuestas03_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Propuestas03_Get_CRIPCompleted(Me, New Propuestas03_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas04_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas04_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas04_Estructura
            ' Blocking call for Propuestas04_Get_CRIP that returns Polizas04_Estructura.
            Dim results() As Object = Me.Invoke("Propuestas04_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Polizas04_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas04_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Shortcut overload forwarding Nothing.
            Me.Propuestas04_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas04_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Propuestas04_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Propuestas04_Get_CRIPOperationCompleted = AddressOf Me.OnPropuestas04_Get_CRIPOperationCompleted
            End If
            ' Non-blocking start of Propuestas04_Get_CRIP; the name must match the blocking
            ' function.
            Me.InvokeAsync("Propuestas04_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas04_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropuestas04_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no error report.
            If (Not (Me.Propuestas04_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Propuestas04_Get_CRIPCompleted(Me, New Propuestas04_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas05_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas05_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas05_Estructura
            ' Request for Propuestas05_Get_CRIP; faults surface as exceptions.
            Dim results() As Object = Me.Invoke("Propuestas05_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Polizas05_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas05_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Delegates to the state-taking overload.
            Me.Propuestas05_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas05_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Propuestas05_Get_CRIPOperationCompleted Is Nothing) Then
                ' One-time binding of the 05 handler.
                Me.Propuestas05_Get_CRIPOperationCompleted = AddressOf Me.OnPropuestas05_Get_CRIPOperationCompleted
            End If
            Me.InvokeAsync("Propuestas05_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas05_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropuestas05_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Propuestas05_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Propuestas05_Get_CRIPCompleted with the untouched results array.
                RaiseEvent Propuestas05_Get_CRIPCompleted(Me, New Propuestas05_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas06_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas06_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas06_Estructura
            ' The blocking 06 CRIP call returns Polizas06_Estructura, the same type that
            ' NoOperativo_Propuestas06_PutAsync sends.
            Dim results() As Object = Me.Invoke("Propuestas06_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Polizas06_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas06_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Propuestas06_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas06_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Propuestas06_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Propuestas06_Get_CRIPOperationCompleted = AddressOf Me.OnPropuestas06_Get_CRIPOperationCompleted
            End If
            ' Starts Propuestas06_Get_CRIP asynchronously with the caller's userState.
            Me.InvokeAsync("Propuestas06_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas06_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropuestas06_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.Propuestas06_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Propuestas06_Get_CRIPCompleted(Me, New Propuestas06_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas07_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas07_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas07_Estructura
            ' Takes the same arguments and returns the same Polizas07_Estructura as
            ' Propuestas07_Get, but sends a different operation name, so the two are separate
            ' server calls.
            Dim results() As Object = Me.Invoke("Propuestas07_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Polizas07_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas07_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards Nothing, leaving UserState empty in the completed event.
            Me.Propuestas07_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas07_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Binds OnPropuestas07_Get_CRIPOperationCompleted on the first async call only.
            If (Me.Propuestas07_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Propuestas07_Get_CRIPOperationCompleted = AddressOf Me.OnPropuestas07_Get_CRIPOperationCompleted
            End If
            ' Argument order and operation name must match Propuestas07_Get_CRIP.
            Me.InvokeAsync("Propuestas07_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas07_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropuestas07_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Propuestas07_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The last handler here follows the same unwrap-and-raise step as every other
                ' operation.
                RaiseEvent Propuestas07_Get_CRIPCompleted(Me, New Propuestas07_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
