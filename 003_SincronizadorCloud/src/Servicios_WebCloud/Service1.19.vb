' Client-side SOAP proxy methods that send User, Psw, Num01 and Tipo to remote service operations,
' plus an Estructura object for Put calls, and hand back the reply. Each operation follows one
' pattern. A blocking function passes its arguments to the inherited Invoke and casts the first
' element of the reply array. A pair of Async subs starts the same operation through InvokeAsync,
' and on completion a private handler turns the base class's InvokeCompletedEventArgs into an
' operation-specific completed event. Get operations return a structure type and Put operations
' return a String. Each operation's completion delegate is stored in its own field, filled on
' first use and then reused.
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
        Public Overloads Sub NoOperativo_Siniestros_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros_Completa_Estructura, ByVal Tipo As String)
            ' The shorter overload forwards with a state object of Nothing, so the completed event
            ' for this call carries no caller state. Use the longer overload when several calls
            ' run at once and their results must be told apart.
            Me.NoOperativo_Siniestros_Completa_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Siniestros_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros_Completa_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call only, and cached in
            ' this field so later calls pass the same instance instead of allocating a new one. It
            ' must be set before InvokeAsync below, because that call receives it as the
            ' completion callback.
            If (Me.NoOperativo_Siniestros_Completa_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Siniestros_Completa_PutOperationCompleted = AddressOf Me.OnNoOperativo_Siniestros_Completa_PutOperationCompleted
            End If
            ' InvokeAsync returns at once. The string names the operation, which the base class
            ' resolves to the method of that name in this class to read its SOAP metadata. The
            ' array must list the arguments in that method's parameter order: five here, with
            ' Estructura fourth. userState comes back untouched in the completed event.
            Me.InvokeAsync("NoOperativo_Siniestros_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Siniestros_Completa_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class reports that the asynchronous call has finished, whether it
        ''' succeeded, failed or was canceled. arg is expected to be an InvokeCompletedEventArgs,
        ''' and the cast below throws if it is anything else.
        ''' </summary>
        Private Sub OnNoOperativo_Siniestros_Completa_PutOperationCompleted(ByVal arg As Object)
            ' In Visual Basic, an event named X is backed by a hidden field named XEvent. Testing
            ' that field for Nothing skips building event arguments when no handler is attached,
            ' and in that case the reply is simply dropped.
            If (Not (Me.NoOperativo_Siniestros_Completa_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array, the Error, the Cancelled flag and the caller's
                ' userState are passed on unchanged. A subscriber should therefore check Error and
                ' Cancelled before it reads the result.
                RaiseEvent NoOperativo_Siniestros_Completa_PutCompleted(Me, New NoOperativo_Siniestros_Completa_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Siniestros01_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Siniestros01_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Siniestros01_Estructura
            ' Invoke sends the request and blocks the calling thread until the reply arrives. A
            ' SOAP fault or a transport failure surfaces as an exception thrown from here, not as
            ' a return value. The four arguments are placed in the same order as the function's
            ' parameter list.
            Dim results() As Object = Me.Invoke("Siniestros01_Get", New Object() {User, Psw, Num01, Tipo})
            ' Element 0 of the array holds the operation's return value. Further elements would
            ' hold ByRef parameters, and this operation has none.
            Return CType(results(0),Siniestros01_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Siniestros01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards to the five-argument overload with Nothing as the state, in the same way as
            ' the Put wrappers.
            Me.Siniestros01_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Siniestros01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The field stays Nothing until the first asynchronous Siniestros01_Get call; after
            ' that, this check skips the reassignment.
            If (Me.Siniestros01_GetOperationCompleted Is Nothing) Then
                Me.Siniestros01_GetOperationCompleted = AddressOf Me.OnSiniestros01_GetOperationCompleted
            End If
            ' Uses the same operation name as the blocking Siniestros01_Get above. Both paths
            ' therefore share the SOAP action and the wrapped, literal message shape declared on
            ' that function's attribute.
            Me.InvokeAsync("Siniestros01_Get", New Object() {User, Psw, Num01, Tipo}, Me.Siniestros01_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Siniestros01_GetCompleted once the reply, an error or a cancellation arrives for
        ''' an asynchronous Siniestros01_Get.
        ''' </summary>
        Private Sub OnSiniestros01_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Siniestros01_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Siniestros01_GetCompletedEventArgs receives the raw Results array rather than an
                ' already cast Siniestros01_Estructura.
                RaiseEvent Siniestros01_GetCompleted(Me, New Siniestros01_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Siniestros01_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Siniestros01_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros01_Estructura, ByVal Tipo As String) As String
            ' Put operations send Estructura as the fourth element, between Num01 and Tipo,
            ' matching this function's parameter order. The XmlSerializer used by the base class
            ' writes the object as a child element of the wrapped request.
            Dim results() As Object = Me.Invoke("NoOperativo_Siniestros01_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' A Put's reply is a plain String taken from element 0; the service decides what its
            ' text means.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Siniestros01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros01_Estructura, ByVal Tipo As String)
            ' Same forwarding as the other short overloads: only the state argument is fixed to
            ' Nothing.
            Me.NoOperativo_Siniestros01_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Siniestros01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros01_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Each operation keeps its own delegate field, so caching here does not affect the
            ' other operations' callbacks.
            If (Me.NoOperativo_Siniestros01_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Siniestros01_PutOperationCompleted = AddressOf Me.OnNoOperativo_Siniestros01_PutOperationCompleted
            End If
            ' The array has five entries, unlike the four of the Get calls, because the Put
            ' signature adds Estructura.
            Me.InvokeAsync("NoOperativo_Siniestros01_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Siniestros01_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Siniestros01_PutOperationCompleted(ByVal arg As Object)
            ' With no subscriber to NoOperativo_Siniestros01_PutCompleted, the returned String and
            ' any error from the asynchronous call go unobserved.
            If (Not (Me.NoOperativo_Siniestros01_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The caller learns the outcome of an asynchronous Put only through this event,
                ' because the PutAsync subs return nothing.
                RaiseEvent NoOperativo_Siniestros01_PutCompleted(Me, New NoOperativo_Siniestros01_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Siniestros02_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Siniestros02_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Siniestros02_Estructura
            ' Identical in shape to Siniestros01_Get; only the operation name and the returned
            ' type differ. A change to the argument list must be made in the function signature
            ' and in this array together, or the request will not match the method's metadata.
            Dim results() As Object = Me.Invoke("Siniestros02_Get", New Object() {User, Psw, Num01, Tipo})
            ' The cast must name the same type as the function's return type, here
            ' Siniestros02_Estructura.
            Return CType(results(0),Siniestros02_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Siniestros02_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Siniestros02_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Siniestros02_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Siniestros02_GetOperationCompleted Is Nothing) Then
                Me.Siniestros02_GetOperationCompleted = AddressOf Me.OnSiniestros02_GetOperationCompleted
            End If
            ' The operation-name string must match the blocking function's name exactly, because
            ' that is how the base class finds the attribute describing the request.
            Me.InvokeAsync("Siniestros02_Get", New Object() {User, Psw, Num01, Tipo}, Me.Siniestros02_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiniestros02_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Siniestros02_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the reply of an asynchronous Siniestros02_Get to subscribers of
                ' Siniestros02_GetCompleted.
                RaiseEvent Siniestros02_GetCompleted(Me, New Siniestros02_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Siniestros02_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Siniestros02_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros02_Estructura, ByVal Tipo As String) As String
            ' Sends a Siniestros02_Estructura for Num01 and Tipo and blocks until the service
            ' answers.
            Dim results() As Object = Me.Invoke("NoOperativo_Siniestros02_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Siniestros02_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros02_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Siniestros02_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Siniestros02_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros02_Estructura, ByVal Tipo As String, ByVal userState As Object)
            If (Me.NoOperativo_Siniestros02_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Siniestros02_PutOperationCompleted = AddressOf Me.OnNoOperativo_Siniestros02_PutOperationCompleted
            End If
            ' Starts the asynchronous Put without waiting; the outcome reaches the caller only
            ' through NoOperativo_Siniestros02_PutCompleted.
            Me.InvokeAsync("NoOperativo_Siniestros02_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Siniestros02_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Siniestros02_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.NoOperativo_Siniestros02_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Siniestros02_PutCompleted(Me, New NoOperativo_Siniestros02_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Siniestros03_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Siniestros03_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Siniestros03_Estructura
            ' Blocking read for Siniestros03; the returned Siniestros03_Estructura is the same
            ' type NoOperativo_Siniestros03_Put accepts, so a fetched value can be sent back
            ' through that call.
            Dim results() As Object = Me.Invoke("Siniestros03_Get", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Siniestros03_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Siniestros03_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Siniestros03_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Siniestros03_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Siniestros03_GetOperationCompleted Is Nothing) Then
                Me.Siniestros03_GetOperationCompleted = AddressOf Me.OnSiniestros03_GetOperationCompleted
            End If
            ' Starts the asynchronous Siniestros03_Get; the reply is reported through
            ' OnSiniestros03_GetOperationCompleted below.
            Me.InvokeAsync("Siniestros03_Get", New Object() {User, Psw, Num01, Tipo}, Me.Siniestros03_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiniestros03_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Siniestros03_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Siniestros03_GetCompleted(Me, New Siniestros03_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Siniestros03_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Siniestros03_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros03_Estructura, ByVal Tipo As String) As String
            ' Exceptions from a failed request propagate directly to the caller of this function.
            Dim results() As Object = Me.Invoke("NoOperativo_Siniestros03_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Siniestros03_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros03_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Siniestros03_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Siniestros03_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros03_Estructura, ByVal Tipo As String, ByVal userState As Object)
            If (Me.NoOperativo_Siniestros03_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Siniestros03_PutOperationCompleted = AddressOf Me.OnNoOperativo_Siniestros03_PutOperationCompleted
            End If
            ' Several asynchronous Puts may be outstanding at once, and each is told apart in the
            ' completed event only by its userState.
            Me.InvokeAsync("NoOperativo_Siniestros03_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Siniestros03_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Siniestros03_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.NoOperativo_Siniestros03_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Siniestros03_PutCompleted(Me, New NoOperativo_Siniestros03_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Siniestros04_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Siniestros04_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Siniestros04_Estructura
            ' Siniestros04_Get follows the same four-argument request as the other Get operations
            ' and returns a Siniestros04_Estructura.
            Dim results() As Object = Me.Invoke("Siniestros04_Get", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Siniestros04_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Siniestros04_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Siniestros04_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Siniestros04_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Siniestros04_GetOperationCompleted Is Nothing) Then
                Me.Siniestros04_GetOperationCompleted = AddressOf Me.OnSiniestros04_GetOperationCompleted
            End If
            ' If this is called again before the previous call finishes, both completions reach
            ' the same handler and are distinguished only by userState.
            Me.InvokeAsync("Siniestros04_Get", New Object() {User, Psw, Num01, Tipo}, Me.Siniestros04_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiniestros04_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Siniestros04_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Siniestros04_GetCompleted(Me, New Siniestros04_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Siniestros04_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Siniestros04_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros04_Estructura, ByVal Tipo As String) As String
            ' Sends the Siniestros04_Estructura passed in and returns the service's String reply.
            Dim results() As Object = Me.Invoke("NoOperativo_Siniestros04_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Siniestros04_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros04_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Siniestros04_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Siniestros04_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Siniestros04_Estructura, ByVal Tipo As String, ByVal userState As Object)
            If (Me.NoOperativo_Siniestros04_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Siniestros04_PutOperationCompleted = AddressOf Me.OnNoOperativo_Siniestros04_PutOperationCompleted
            End If
            ' Hands the cached delegate and the caller's state to the base class, which calls back
            ' on completion.
            Me.InvokeAsync("NoOperativo_Siniestros04_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Siniestros04_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Siniestros04_PutOperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when nothing is subscribed to
            ' NoOperativo_Siniestros04_PutCompleted.
            If (Not (Me.NoOperativo_Siniestros04_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Siniestros04_PutCompleted(Me, New NoOperativo_Siniestros04_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Siniestros_Completa_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Siniestros_Completa_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Siniestros_Completa_Estructura
            ' Unlike the numbered Get calls, this one returns Siniestros_Completa_Estructura, the
            ' type that NoOperativo_Siniestros_Completa_PutAsync sends. A value fetched here can
            ' therefore be passed back through that call.
            Dim results() As Object = Me.Invoke("Siniestros_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Siniestros_Completa_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Siniestros_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Uses the same forwarding pattern as the other Get wrappers: the state object is
            ' Nothing.
            Me.Siniestros_Completa_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Siniestros_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Siniestros_Completa_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Siniestros_Completa_Get_CRIPOperationCompleted = AddressOf Me.OnSiniestros_Completa_Get_CRIPOperationCompleted
            End If
            ' The operation name includes the _CRIP suffix and must be written exactly as in the
            ' blocking function, or the base class will not find its SOAP metadata.
            Me.InvokeAsync("Siniestros_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Siniestros_Completa_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiniestros_Completa_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Siniestros_Completa_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the result through
                ' Siniestros_Completa_Get_CRIPCompletedEventArgs, built from the same four values
                ' as the other operations.
                RaiseEvent Siniestros_Completa_Get_CRIPCompleted(Me, New Siniestros_Completa_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows hides the base CancelAsync by name and forwards to it unchanged. userState
            ' must be the same object that was passed to one of the Async overloads.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Reports whether url points to a service on the local machine on a non-privileged port.
        ''' It returns True only for an absolute URI whose host is localhost (compared ignoring
        ''' case) and whose port is 1024 or higher. For example, an http address on localhost with
        ''' explicit port 8080 gives True, while the same address with no port uses the default 80
        ''' and gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing reference returns False before any parsing, so the Uri constructor below
            ' never sees it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed string;
            ' the exception propagates to the caller instead of becoming False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port holds the explicit port or, when none is written, the scheme's default, so an
            ' https address without a port is checked as 443. AndAlso skips the host comparison
            ' when the port test already fails.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Any other host returns False, including a numeric loopback address for the same
            ' machine, because only the literal name localhost is compared.
            Return false
        End Function
    End Class
    
End Namespace
