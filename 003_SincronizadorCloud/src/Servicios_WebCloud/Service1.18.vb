' Sends SOAP requests to a remote web service. Each request carries User, Psw, Num01 and Tipo, and
' the write operations also carry an Estructura object. Read operations turn the reply into a
' typed structure, and write operations return the service's reply as a string. Every operation
' has a blocking form built on Invoke, and most also have an event-based form: the short Async
' overload passes Nothing as userState to the full overload, which caches a callback and calls
' InvokeAsync. When the request ends, the private On…Completed handler raises the public
' …Completed event. Handlers must be attached before an asynchronous call starts, or its result is
' discarded.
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
        Public Overloads Sub NoOperativo_Recibos01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos01_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call of this operation
            ' on this instance and reused after that, so repeated calls do not allocate a new
            ' delegate each time.
            If (Me.NoOperativo_Recibos01_PutOperationCompleted Is Nothing) Then
                ' Points at the private handler below, which turns the raw completion argument
                ' into the typed event arguments for this operation.
                Me.NoOperativo_Recibos01_PutOperationCompleted = AddressOf Me.OnNoOperativo_Recibos01_PutOperationCompleted
            End If
            ' The values are serialized by position, so the order User, Psw, Num01, Estructura,
            ' Tipo must match the parameter order of the method that carries the SOAP attribute
            ' for this operation name. The call returns at once, and the outcome arrives only
            ' through the completion event.
            Me.InvokeAsync("NoOperativo_Recibos01_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Recibos01_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished request, whether it succeeded, failed or was cancelled. A SOAP
        ''' fault or transport error is not thrown here; it travels in the Error property of the
        ''' event arguments.
        ''' </summary>
        Private Sub OnNoOperativo_Recibos01_PutOperationCompleted(ByVal arg As Object)
            ' The event's backing delegate is Nothing while no handler is subscribed. In that case
            ' the reply is dropped without any notice, so callers must subscribe before starting
            ' the call.
            If (Not (Me.NoOperativo_Recibos01_PutCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds
                ' for every completion routed through the cached delegate.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState unchanged into the
                ' operation-specific arguments, so a handler can match the reply to the userState
                ' it passed when starting the call.
                RaiseEvent NoOperativo_Recibos01_PutCompleted(Me, New NoOperativo_Recibos01_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Recibos02_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recibos02_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos02_Estructura
            ' Blocks the calling thread until the reply arrives. Invoke finds the SOAP metadata by
            ' looking up the method named by this string on the class. Renaming the method without
            ' the string, or the reverse, breaks the call. A SOAP fault surfaces as an exception
            ' thrown from here.
            Dim results() As Object = Me.Invoke("Recibos02_Get", New Object() {User, Psw, Num01, Tipo})
            ' The first element of results holds the operation's return value. If it is Nothing,
            ' CType yields Nothing instead of failing, so callers should check the structure
            ' before reading its fields.
            Return CType(results(0),Recibos02_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Recibos02_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Uses Nothing as userState. Completion events from several overlapping calls of this
            ' operation then cannot be told apart by their state.
            Me.Recibos02_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Recibos02_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Same lazy setup as the other asynchronous operations: the field stays Nothing until
            ' the first call and holds the bound handler afterwards.
            If (Me.Recibos02_GetOperationCompleted Is Nothing) Then
                Me.Recibos02_GetOperationCompleted = AddressOf Me.OnRecibos02_GetOperationCompleted
            End If
            ' The four-value array follows the parameter order of Recibos02_Get. Any change to
            ' that signature must be mirrored here, or the request is built with values in the
            ' wrong slots.
            Me.InvokeAsync("Recibos02_Get", New Object() {User, Psw, Num01, Tipo}, Me.Recibos02_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked when the asynchronous Recibos02_Get request ends. Errors and cancellation reach
        ''' subscribers as data, not as exceptions.
        ''' </summary>
        Private Sub OnRecibos02_GetOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, nothing is raised and the fetched structure is lost.
            If (Not (Me.Recibos02_GetCompletedEvent) Is Nothing) Then
                ' Casts the library's generic completion argument so its results and status can be
                ' forwarded.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the returned structure through the typed arguments built from
                ' invokeArgs.Results, along with the original userState.
                RaiseEvent Recibos02_GetCompleted(Me, New Recibos02_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Recibos02_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Recibos02_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos02_Estructura, ByVal Tipo As String) As String
            ' Estructura is serialized as the fourth child of the wrapped request element, between
            ' Num01 and Tipo. The reply is read back as a single value.
            Dim results() As Object = Me.Invoke("NoOperativo_Recibos02_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' Returns the service's string reply exactly as received. This code does not interpret
            ' or check its content.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Recibos02_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos02_Estructura, ByVal Tipo As String)
            ' Forwards to the full overload with no userState. Cancelling a call started this way
            ' through CancelAsync then needs a Nothing state.
            Me.NoOperativo_Recibos02_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Recibos02_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos02_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' The callback field is shared by every asynchronous call of this operation on the
            ' same instance, so it is set only while still Nothing.
            If (Me.NoOperativo_Recibos02_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Recibos02_PutOperationCompleted = AddressOf Me.OnNoOperativo_Recibos02_PutOperationCompleted
            End If
            ' Sends the structure asynchronously. Until the completion event fires, the caller
            ' should not assume the service has stored anything.
            Me.InvokeAsync("NoOperativo_Recibos02_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Recibos02_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives completion of NoOperativo_Recibos02_Put, including cancelled or failed
        ''' requests.
        ''' </summary>
        Private Sub OnNoOperativo_Recibos02_PutOperationCompleted(ByVal arg As Object)
            ' Guards against raising the event with no handler attached; the string reply is then
            ' discarded.
            If (Not (Me.NoOperativo_Recibos02_PutCompletedEvent) Is Nothing) Then
                ' The argument arrives typed as Object and carries the results array, error,
                ' cancel flag and user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results so a handler can read the reply string together with Error and
                ' Cancelled.
                RaiseEvent NoOperativo_Recibos02_PutCompleted(Me, New NoOperativo_Recibos02_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Recibos03_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recibos03_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos03_Estructura
            ' Blocking read for Recibos03_Get. The operation name string must stay equal to this
            ' method's name for Invoke to find its SOAP settings.
            Dim results() As Object = Me.Invoke("Recibos03_Get", New Object() {User, Psw, Num01, Tipo})
            ' The cast expects the reply to deserialize as Recibos03_Estructura. A Nothing value
            ' passes through as Nothing.
            Return CType(results(0),Recibos03_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Recibos03_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Convenience overload: behaves like the full overload called with a Nothing
            ' userState.
            Me.Recibos03_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Recibos03_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Creates the Recibos03_Get completion delegate once per instance and reuses it on
            ' later calls.
            If (Me.Recibos03_GetOperationCompleted Is Nothing) Then
                Me.Recibos03_GetOperationCompleted = AddressOf Me.OnRecibos03_GetOperationCompleted
            End If
            ' Starts the request without waiting. The userState is returned untouched in the
            ' completion arguments and identifies the call for CancelAsync.
            Me.InvokeAsync("Recibos03_Get", New Object() {User, Psw, Num01, Tipo}, Me.Recibos03_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for Recibos03_Get, which forwards the library's results to the typed
        ''' event.
        ''' </summary>
        Private Sub OnRecibos03_GetOperationCompleted(ByVal arg As Object)
            ' No handler means no event, so an asynchronous read started without a subscriber
            ' produces no observable result.
            If (Not (Me.Recibos03_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds Recibos03_GetCompletedEventArgs from the same four values every handler
                ' in this class forwards.
                RaiseEvent Recibos03_GetCompleted(Me, New Recibos03_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Recibos03_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Recibos03_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos03_Estructura, ByVal Tipo As String) As String
            ' Wrapped parameter style: the five values become child elements of a request element
            ' named after the operation, in the order given here.
            Dim results() As Object = Me.Invoke("NoOperativo_Recibos03_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The string reply is passed back to the caller without any check.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Recibos03_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos03_Estructura, ByVal Tipo As String)
            ' Starts the write with no userState, so only the event itself tells the caller it has
            ' finished.
            Me.NoOperativo_Recibos03_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Recibos03_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos03_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate for NoOperativo_Recibos03_Put, done once
            ' per instance.
            If (Me.NoOperativo_Recibos03_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Recibos03_PutOperationCompleted = AddressOf Me.OnNoOperativo_Recibos03_PutOperationCompleted
            End If
            ' The Estructura object is serialized at the time of the call. How changes made to it
            ' afterwards affect the request is not decided here.
            Me.InvokeAsync("NoOperativo_Recibos03_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Recibos03_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of NoOperativo_Recibos03_Put, whatever the outcome.
        ''' </summary>
        Private Sub OnNoOperativo_Recibos03_PutOperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing is subscribed.
            If (Not (Me.NoOperativo_Recibos03_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the reply, error, cancel flag and user state on unchanged.
                RaiseEvent NoOperativo_Recibos03_PutCompleted(Me, New NoOperativo_Recibos03_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Recibos04_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recibos04_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos04_Estructura
            ' Synchronous read for Recibos04_Get. It throws on a SOAP fault instead of returning
            ' Nothing.
            Dim results() As Object = Me.Invoke("Recibos04_Get", New Object() {User, Psw, Num01, Tipo})
            ' First result cast to Recibos04_Estructura, the same type that
            ' NoOperativo_Recibos04_Put sends, so a fetched object has the shape that method
            ' accepts.
            Return CType(results(0),Recibos04_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Recibos04_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Delegates to the five-argument overload with Nothing as state.
            Me.Recibos04_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Recibos04_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' First call on this instance binds the handler; later calls reuse it.
            If (Me.Recibos04_GetOperationCompleted Is Nothing) Then
                Me.Recibos04_GetOperationCompleted = AddressOf Me.OnRecibos04_GetOperationCompleted
            End If
            ' Parameter order must match Recibos04_Get: User, Psw, Num01, Tipo.
            Me.InvokeAsync("Recibos04_Get", New Object() {User, Psw, Num01, Tipo}, Me.Recibos04_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Fires on completion of the asynchronous Recibos04_Get request.
        ''' </summary>
        Private Sub OnRecibos04_GetOperationCompleted(ByVal arg As Object)
            ' Drops the reply when no handler is attached.
            If (Not (Me.Recibos04_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the structure inside Recibos04_GetCompletedEventArgs, together
                ' with the error, cancel flag and user state.
                RaiseEvent Recibos04_GetCompleted(Me, New Recibos04_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Recibos04_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Recibos04_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos04_Estructura, ByVal Tipo As String) As String
            ' Blocking write. Estructura goes in fourth position, matching this method's parameter
            ' list.
            Dim results() As Object = Me.Invoke("NoOperativo_Recibos04_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The reply string is returned as is; its meaning is defined by the service.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Recibos04_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos04_Estructura, ByVal Tipo As String)
            ' No-state overload; it cannot be told apart from other concurrent calls in the event.
            Me.NoOperativo_Recibos04_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Recibos04_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos04_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Ensures a single cached delegate for NoOperativo_Recibos04_Put completions.
            If (Me.NoOperativo_Recibos04_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Recibos04_PutOperationCompleted = AddressOf Me.OnNoOperativo_Recibos04_PutOperationCompleted
            End If
            ' Returns immediately, and the write result comes back only through
            ' NoOperativo_Recibos04_PutCompleted.
            Me.InvokeAsync("NoOperativo_Recibos04_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Recibos04_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous NoOperativo_Recibos04_Put.
        ''' </summary>
        Private Sub OnNoOperativo_Recibos04_PutOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the call finishes silently.
            If (Not (Me.NoOperativo_Recibos04_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results, error, cancellation and state in a typed wrapper.
                RaiseEvent NoOperativo_Recibos04_PutCompleted(Me, New NoOperativo_Recibos04_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Recibos_Completa_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recibos_Completa_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos_Completa_Estructura
            ' Unlike the numbered reads, this operation returns Recibos_Completa_Estructura. The
            ' name string must stay in step with this method for Invoke's lookup.
            Dim results() As Object = Me.Invoke("Recibos_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' CType yields Nothing when the first result is Nothing, so the caller must check
            ' before use.
            Return CType(results(0),Recibos_Completa_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Recibos_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Short form that forwards with Nothing as userState.
            Me.Recibos_Completa_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Recibos_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Caches the delegate for Recibos_Completa_Get_CRIP on first use.
            If (Me.Recibos_Completa_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Recibos_Completa_Get_CRIPOperationCompleted = AddressOf Me.OnRecibos_Completa_Get_CRIPOperationCompleted
            End If
            ' Sends the same four values as the synchronous form, in the same order.
            Me.InvokeAsync("Recibos_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Recibos_Completa_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised path for completion of Recibos_Completa_Get_CRIP.
        ''' </summary>
        Private Sub OnRecibos_Completa_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Event backing delegate is Nothing when unsubscribed; then nothing happens.
            If (Not (Me.Recibos_Completa_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results so handlers can read the complete structure or the error.
                RaiseEvent Recibos_Completa_Get_CRIPCompleted(Me, New Recibos_Completa_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Recibos01_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recibos01_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos01_Estructura
            ' Returns Recibos01_Estructura. The name sent to the service includes the _CRIP
            ' suffix, so it is a separate SOAP operation from any read without the suffix.
            Dim results() As Object = Me.Invoke("Recibos01_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' Cast of the first result; Nothing stays Nothing.
            Return CType(results(0),Recibos01_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Recibos01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Passes Nothing as state to the full overload.
            Me.Recibos01_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Recibos01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Binds the handler once; concurrent calls share it.
            If (Me.Recibos01_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Recibos01_Get_CRIPOperationCompleted = AddressOf Me.OnRecibos01_Get_CRIPOperationCompleted
            End If
            ' Non-blocking request. The outcome is delivered through Recibos01_Get_CRIPCompleted.
            Me.InvokeAsync("Recibos01_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Recibos01_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Recibos01_Get_CRIP.
        ''' </summary>
        Private Sub OnRecibos01_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Ignores the reply if no one listens.
            If (Not (Me.Recibos01_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed wrapper carries the fetched structure along with the error, cancel flag
                ' and state.
                RaiseEvent Recibos01_Get_CRIPCompleted(Me, New Recibos01_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Recibos02_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recibos02_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos02_Estructura
            ' Returns the same Recibos02_Estructura type as Recibos02_Get, so callers can handle
            ' both replies alike. Only the operation name sent differs.
            Dim results() As Object = Me.Invoke("Recibos02_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' First result cast to Recibos02_Estructura.
            Return CType(results(0),Recibos02_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Recibos02_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards with no userState.
            Me.Recibos02_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Recibos02_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Creates the shared completion delegate on first asynchronous use.
            If (Me.Recibos02_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Recibos02_Get_CRIPOperationCompleted = AddressOf Me.OnRecibos02_Get_CRIPOperationCompleted
            End If
            ' The argument order matches the synchronous Recibos02_Get_CRIP.
            Me.InvokeAsync("Recibos02_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Recibos02_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completed Recibos02_Get_CRIP request.
        ''' </summary>
        Private Sub OnRecibos02_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Nothing subscribed means nothing is raised.
            If (Not (Me.Recibos02_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies all four completion values into the typed arguments.
                RaiseEvent Recibos02_Get_CRIPCompleted(Me, New Recibos02_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Recibos03_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recibos03_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos03_Estructura
            ' Same return type as Recibos03_Get, under a different SOAP operation name.
            Dim results() As Object = Me.Invoke("Recibos03_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' Casts the reply; a Nothing result is returned as Nothing.
            Return CType(results(0),Recibos03_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Recibos03_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' No-state shortcut to the full overload.
            Me.Recibos03_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Recibos03_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate is created only while the field is still Nothing.
            If (Me.Recibos03_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Recibos03_Get_CRIPOperationCompleted = AddressOf Me.OnRecibos03_Get_CRIPOperationCompleted
            End If
            ' Sends the request and returns at once.
            Me.InvokeAsync("Recibos03_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Recibos03_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Recibos03_Get_CRIP.
        ''' </summary>
        Private Sub OnRecibos03_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.Recibos03_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the handler results, error, cancel flag and state.
                RaiseEvent Recibos03_Get_CRIPCompleted(Me, New Recibos03_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Recibos04_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recibos04_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos04_Estructura
            ' Same Recibos04_Estructura return type as Recibos04_Get; only the operation name sent
            ' differs.
            Dim results() As Object = Me.Invoke("Recibos04_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' Returns the first result as Recibos04_Estructura.
            Return CType(results(0),Recibos04_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Recibos04_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Calls the full overload with Nothing as state.
            Me.Recibos04_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Recibos04_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy one-time creation of the completion delegate.
            If (Me.Recibos04_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Recibos04_Get_CRIPOperationCompleted = AddressOf Me.OnRecibos04_Get_CRIPOperationCompleted
            End If
            ' Parameters are passed in declaration order so the serialized request matches the
            ' operation.
            Me.InvokeAsync("Recibos04_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Recibos04_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when Recibos04_Get_CRIP finishes.
        ''' </summary>
        Private Sub OnRecibos04_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Without a listener the result is discarded.
            If (Not (Me.Recibos04_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion values in Recibos04_Get_CRIPCompletedEventArgs.
                RaiseEvent Recibos04_Get_CRIPCompleted(Me, New Recibos04_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Siniestros_Completa_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Siniestros_Completa_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Siniestros_Completa_Estructura
            ' Blocking read that returns Siniestros_Completa_Estructura, the same type
            ' NoOperativo_Siniestros_Completa_Put accepts.
            Dim results() As Object = Me.Invoke("Siniestros_Completa_Get", New Object() {User, Psw, Num01, Tipo})
            ' A Nothing result is returned as Nothing, without an exception.
            Return CType(results(0),Siniestros_Completa_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Siniestros_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards to the full overload with no user state.
            Me.Siniestros_Completa_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Siniestros_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The handler is bound on the first call and reused afterwards.
            If (Me.Siniestros_Completa_GetOperationCompleted Is Nothing) Then
                Me.Siniestros_Completa_GetOperationCompleted = AddressOf Me.OnSiniestros_Completa_GetOperationCompleted
            End If
            ' Returns immediately; the structure arrives through Siniestros_Completa_GetCompleted.
            Me.InvokeAsync("Siniestros_Completa_Get", New Object() {User, Psw, Num01, Tipo}, Me.Siniestros_Completa_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Siniestros_Completa_Get.
        ''' </summary>
        Private Sub OnSiniestros_Completa_GetOperationCompleted(ByVal arg As Object)
            ' The reply is dropped when no handler is subscribed.
            If (Not (Me.Siniestros_Completa_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results, error, cancel flag and state for the handler.
                RaiseEvent Siniestros_Completa_GetCompleted(Me, New Siniestros_Completa_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Siniestros_Completa_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Siniestros_Completa_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros_Completa_Estructura, ByVal Tipo As String) As String
            ' Blocking write of a Siniestros_Completa_Estructura, which goes fourth in the
            ' request, between Num01 and Tipo.
            Dim results() As Object = Me.Invoke("NoOperativo_Siniestros_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' Returns the service's reply string unchanged.
            Return CType(results(0),String)
        End Function
        
    End Class
    
End Namespace
