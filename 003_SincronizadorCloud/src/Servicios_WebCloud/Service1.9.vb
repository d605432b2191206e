' Exposes remote SOAP operations as methods of a client proxy. Each operation has a blocking
' function that sends its arguments and casts the first returned value, plus two asynchronous
' overloads and a private completion handler. A call goes from the public method into the
' inherited Invoke or InvokeAsync. These serialize the argument array, in order, into a wrapped
' document-literal request named after the operation. Each asynchronous operation keeps one
' callback in its own field, built on the first call and reused afterwards. When a response
' arrives, the handler repackages the framework's completion arguments into an operation-specific
' event argument and raises the matching event, but only when a handler is attached.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_WebCloud
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP action and both namespaces must match the service description, or the server
        ''' will not dispatch the request. With the Wrapped style, the request body is one element
        ''' named after the operation, holding User, Psw, Num01 and Tipo as child elements in that
        ''' order. The response is unwrapped to a single return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas08_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas08_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas08_Estructura
            ' Invoke finds this method's metadata by the name string, so the string must stay
            ' identical to the function name. The array is matched to the parameters by position,
            ' so reordering either the signature or the array puts values under the wrong element
            ' names. A SOAP fault surfaces here as a SoapException and an HTTP failure as a
            ' WebException.
            Dim results() As Object = Me.Invoke("Propuestas08_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' The wrapped response carries one return element, which lands at index 0. The
            ' deserializer builds it from the declared return type, so the cast only narrows
            ' Object back to that type.
            Return CType(results(0),Polizas08_Estructura)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Use the overload that takes userState when concurrent calls
        ''' must be told apart in the completed event, or when one must be cancelled through the
        ''' inherited CancelAsync.
        ''' </summary>
        Public Overloads Sub Propuestas08_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Propuestas08_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request without blocking. The outcome is delivered later through the
        ''' Propuestas08_Get_CRIPCompleted event rather than a return value.
        ''' </summary>
        Public Overloads Sub Propuestas08_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The callback field is filled once and then reused by every later call. Because of
            ' the check, any delegate already stored in the field is kept rather than replaced.
            If (Me.Propuestas08_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Propuestas08_Get_CRIPOperationCompleted = AddressOf Me.OnPropuestas08_Get_CRIPOperationCompleted
            End If
            ' InvokeAsync returns immediately. The callback is later posted through the
            ' synchronization context captured at this call, so in a UI application the event is
            ' raised on the thread that started the call. The argument order must follow the same
            ' positional rule as the blocking call.
            Me.InvokeAsync("Propuestas08_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas08_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's generic completion data and converts it into this operation's
        ''' typed event arguments.
        ''' </summary>
        Private Sub OnPropuestas08_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Visual Basic exposes an event's delegate through a hidden field named with an Event
            ' suffix. Testing it skips building the arguments when nobody is subscribed; in that
            ' case the result, including any error, is dropped silently.
            If (Not (Me.Propuestas08_Get_CRIPCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, so the cast matches
                ' what the framework sends for calls started above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized return values in the same order as the blocking
                ' call's array. Error and Cancelled are passed on unchanged, so subscribers must
                ' check them before reading the result. UserState is whatever was given to the
                ' five-argument overload, or Nothing from the four-argument one.
                RaiseEvent Propuestas08_Get_CRIPCompleted(Me, New Propuestas08_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as Propuestas08_Get_CRIP, but a different SOAP action, returning
        ''' Extornos_Completa_Estructura. NoOperativo_Extornos_Completa_Put accepts that same type,
        ''' so a value fetched here can be passed straight to it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Extornos_Completa_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Extornos_Completa_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Extornos_Completa_Estructura
            ' Four arguments in signature order. The operation name string must track the function
            ' name, exactly as in the other blocking calls.
            Dim results() As Object = Me.Invoke("Extornos_Completa_Get", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Extornos_Completa_Estructura)
        End Function
        
        ''' <summary>
        ''' Delegates to the userState overload with Nothing, so completions from several such calls
        ''' cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub Extornos_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Extornos_Completa_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Extornos_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Has its own cached callback field, so completions of this operation never reach
            ' another operation's handler.
            If (Me.Extornos_Completa_GetOperationCompleted Is Nothing) Then
                Me.Extornos_Completa_GetOperationCompleted = AddressOf Me.OnExtornos_Completa_GetOperationCompleted
            End If
            ' The completion is posted to OnExtornos_Completa_GetOperationCompleted through the
            ' delegate cached just above.
            Me.InvokeAsync("Extornos_Completa_Get", New Object() {User, Psw, Num01, Tipo}, Me.Extornos_Completa_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnExtornos_Completa_GetOperationCompleted(ByVal arg As Object)
            ' No subscriber means the completion, including any error, is discarded.
            If (Not (Me.Extornos_Completa_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState without inspecting them, so error
                ' handling is left to subscribers.
                RaiseEvent Extornos_Completa_GetCompleted(Me, New Extornos_Completa_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Put operations add an Estructura argument between Num01 and Tipo. XmlSerializer writes
        ''' the object as a nested element, so its serializable public members determine what the
        ''' service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Extornos_Completa_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Extornos_Completa_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Extornos_Completa_Estructura, ByVal Tipo As String) As String
            ' Estructura is fourth in the array, matching its position in the signature. Swapping
            ' it with Tipo would put each value under the other's element name, and the object
            ' could not be written as that string parameter.
            Dim results() As Object = Me.Invoke("NoOperativo_Extornos_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The service answers with a plain string, returned as is. Its content is not examined
            ' here, so callers must interpret it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same argument order as the blocking Put, with Nothing as userState.
        ''' </summary>
        Public Overloads Sub NoOperativo_Extornos_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Extornos_Completa_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Extornos_Completa_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the callback on first use. The Estructura object is captured in the array and
        ''' serialized when the request is sent.
        ''' </summary>
        Public Overloads Sub NoOperativo_Extornos_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Extornos_Completa_Estructura, ByVal Tipo As String, ByVal userState As Object)
            If (Me.NoOperativo_Extornos_Completa_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Extornos_Completa_PutOperationCompleted = AddressOf Me.OnNoOperativo_Extornos_Completa_PutOperationCompleted
            End If
            ' Passes five arguments plus the cached callback. The string result later arrives as
            ' Results(0) in the completed event.
            Me.InvokeAsync("NoOperativo_Extornos_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Extornos_Completa_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Extornos_Completa_PutOperationCompleted(ByVal arg As Object)
            ' Raising is skipped when no handler is attached, so a failed Put started this way can
            ' go unnoticed.
            If (Not (Me.NoOperativo_Extornos_Completa_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Extornos_Completa_PutCompleted(Me, New NoOperativo_Extornos_Completa_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extornos01 operations exchange Recibos01_Estructura rather than an Extornos type. The
        ''' numbered pairs 01 to 04 follow the same pattern: each Get returns, and each matching Put
        ''' accepts, the Recibos type with the same number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Extornos01_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Extornos01_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos01_Estructura
            ' Same four-value request as the other Get operations; only the operation name and the
            ' return type differ.
            Dim results() As Object = Me.Invoke("Extornos01_Get", New Object() {User, Psw, Num01, Tipo})
            ' The cast targets Recibos01_Estructura, the type NoOperativo_Extornos01_Put also
            ' accepts.
            Return CType(results(0),Recibos01_Estructura)
        End Function
        
        Public Overloads Sub Extornos01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Extornos01_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Extornos01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Caches this operation's own callback; the field is separate from those of the other
            ' numbered operations.
            If (Me.Extornos01_GetOperationCompleted Is Nothing) Then
                Me.Extornos01_GetOperationCompleted = AddressOf Me.OnExtornos01_GetOperationCompleted
            End If
            Me.InvokeAsync("Extornos01_Get", New Object() {User, Psw, Num01, Tipo}, Me.Extornos01_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnExtornos01_GetOperationCompleted(ByVal arg As Object)
            ' Checks the hidden event field before building arguments, as in every handler here.
            If (Not (Me.Extornos01_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Extornos01_GetCompleted(Me, New Extornos01_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes Recibos01_Estructura, the type returned by Extornos01_Get and Extornos01_Get_CRIP,
        ''' so a record read by either can be sent back through this call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Extornos01_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Extornos01_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos01_Estructura, ByVal Tipo As String) As String
            ' Estructura sits between Num01 and Tipo, as in every Put here.
            Dim results() As Object = Me.Invoke("NoOperativo_Extornos01_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub NoOperativo_Extornos01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos01_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Extornos01_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub NoOperativo_Extornos01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos01_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' The callback is created on the first asynchronous Put and reused for all later ones.
            If (Me.NoOperativo_Extornos01_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Extornos01_PutOperationCompleted = AddressOf Me.OnNoOperativo_Extornos01_PutOperationCompleted
            End If
            Me.InvokeAsync("NoOperativo_Extornos01_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Extornos01_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Extornos01_PutOperationCompleted(ByVal arg As Object)
            ' Completion data is forwarded only when a subscriber exists.
            If (Not (Me.NoOperativo_Extornos01_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Extornos01_PutCompleted(Me, New NoOperativo_Extornos01_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as Extornos01_Get, but with Recibos02_Estructura as the result type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Extornos02_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Extornos02_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos02_Estructura
            ' The name string selects both the SOAP action metadata and the wire element name, so
            ' it must stay equal to the function name.
            Dim results() As Object = Me.Invoke("Extornos02_Get", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Recibos02_Estructura)
        End Function
        
        Public Overloads Sub Extornos02_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Extornos02_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Extornos02_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Separate cached callback for this operation.
            If (Me.Extornos02_GetOperationCompleted Is Nothing) Then
                Me.Extornos02_GetOperationCompleted = AddressOf Me.OnExtornos02_GetOperationCompleted
            End If
            Me.InvokeAsync("Extornos02_Get", New Object() {User, Psw, Num01, Tipo}, Me.Extornos02_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnExtornos02_GetOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the response of an asynchronous call is dropped.
            If (Not (Me.Extornos02_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Extornos02_GetCompleted(Me, New Extornos02_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Accepts Recibos02_Estructura, pairing with Extornos02_Get, and returns the service's
        ''' string reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Extornos02_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Extornos02_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos02_Estructura, ByVal Tipo As String) As String
            ' Positional array in signature order, with Estructura fourth.
            Dim results() As Object = Me.Invoke("NoOperativo_Extornos02_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub NoOperativo_Extornos02_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos02_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Extornos02_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub NoOperativo_Extornos02_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos02_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Lazily initializes this Put's callback field on first use.
            If (Me.NoOperativo_Extornos02_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Extornos02_PutOperationCompleted = AddressOf Me.OnNoOperativo_Extornos02_PutOperationCompleted
            End If
            Me.InvokeAsync("NoOperativo_Extornos02_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Extornos02_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Extornos02_PutOperationCompleted(ByVal arg As Object)
            ' Skips event construction when nothing is attached.
            If (Not (Me.NoOperativo_Extornos02_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Extornos02_PutCompleted(Me, New NoOperativo_Extornos02_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns Recibos03_Estructura; the request carries the same four values as the other Get
        ''' operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Extornos03_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Extornos03_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos03_Estructura
            ' Index 0 holds the single unwrapped return value.
            Dim results() As Object = Me.Invoke("Extornos03_Get", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Recibos03_Estructura)
        End Function
        
        Public Overloads Sub Extornos03_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Extornos03_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Extornos03_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The cached delegate is shared by every asynchronous call to this operation on this
            ' proxy instance.
            If (Me.Extornos03_GetOperationCompleted Is Nothing) Then
                Me.Extornos03_GetOperationCompleted = AddressOf Me.OnExtornos03_GetOperationCompleted
            End If
            Me.InvokeAsync("Extornos03_Get", New Object() {User, Psw, Num01, Tipo}, Me.Extornos03_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnExtornos03_GetOperationCompleted(ByVal arg As Object)
            ' Raises only for attached handlers.
            If (Not (Me.Extornos03_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Extornos03_GetCompleted(Me, New Extornos03_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Pairs with Extornos03_Get through the shared Recibos03_Estructura type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Extornos03_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Extornos03_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos03_Estructura, ByVal Tipo As String) As String
            ' The array order must match the signature: User, Psw, Num01, Estructura, Tipo.
            Dim results() As Object = Me.Invoke("NoOperativo_Extornos03_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub NoOperativo_Extornos03_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos03_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Extornos03_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub NoOperativo_Extornos03_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos03_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Creates this Put's callback once per proxy instance.
            If (Me.NoOperativo_Extornos03_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Extornos03_PutOperationCompleted = AddressOf Me.OnNoOperativo_Extornos03_PutOperationCompleted
            End If
            Me.InvokeAsync("NoOperativo_Extornos03_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Extornos03_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Extornos03_PutOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when the event has no handlers.
            If (Not (Me.NoOperativo_Extornos03_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Extornos03_PutCompleted(Me, New NoOperativo_Extornos03_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns Recibos04_Estructura, the last of the numbered Recibos types used by these
        ''' operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Extornos04_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Extornos04_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos04_Estructura
            ' Sent as a wrapped request named after the operation, with four child elements.
            Dim results() As Object = Me.Invoke("Extornos04_Get", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Recibos04_Estructura)
        End Function
        
        Public Overloads Sub Extornos04_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Extornos04_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Extornos04_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Its own callback field keeps this operation's completions separate from the others.
            If (Me.Extornos04_GetOperationCompleted Is Nothing) Then
                Me.Extornos04_GetOperationCompleted = AddressOf Me.OnExtornos04_GetOperationCompleted
            End If
            Me.InvokeAsync("Extornos04_Get", New Object() {User, Psw, Num01, Tipo}, Me.Extornos04_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnExtornos04_GetOperationCompleted(ByVal arg As Object)
            ' Forwards completion data only when a subscriber is present.
            If (Not (Me.Extornos04_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Extornos04_GetCompleted(Me, New Extornos04_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Accepts Recibos04_Estructura, matching Extornos04_Get, and returns the service's string
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Extornos04_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Extornos04_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos04_Estructura, ByVal Tipo As String) As String
            ' Estructura fourth, Tipo last, as in every Put here.
            Dim results() As Object = Me.Invoke("NoOperativo_Extornos04_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub NoOperativo_Extornos04_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos04_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Extornos04_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub NoOperativo_Extornos04_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Recibos04_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' The callback is built only on the first asynchronous call.
            If (Me.NoOperativo_Extornos04_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Extornos04_PutOperationCompleted = AddressOf Me.OnNoOperativo_Extornos04_PutOperationCompleted
            End If
            Me.InvokeAsync("NoOperativo_Extornos04_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Extornos04_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNoOperativo_Extornos04_PutOperationCompleted(ByVal arg As Object)
            ' The last handler in this set to follow the raise-if-subscribed pattern; its typed
            ' event arguments carry the string result.
            If (Not (Me.NoOperativo_Extornos04_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Extornos04_PutCompleted(Me, New NoOperativo_Extornos04_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A second operation returning Extornos_Completa_Estructura. It takes the same arguments
        ''' as Extornos_Completa_Get but uses its own SOAP action, so the two are dispatched
        ''' separately by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Extornos_Completa_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Extornos_Completa_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Extornos_Completa_Estructura
            ' The name string differs from Extornos_Completa_Get only by the _CRIP suffix; mixing
            ' them up would call the other operation.
            Dim results() As Object = Me.Invoke("Extornos_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' The cast target is the same type as in Extornos_Completa_Get, so callers can treat
            ' both results alike.
            Return CType(results(0),Extornos_Completa_Estructura)
        End Function
        
        ''' <summary>
        ''' Starts the CRIP variant asynchronously with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Extornos_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Extornos_Completa_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Extornos_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Keeps its own callback, separate from the one used by Extornos_Completa_GetAsync, so
            ' each operation raises only its own event.
            If (Me.Extornos_Completa_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Extornos_Completa_Get_CRIPOperationCompleted = AddressOf Me.OnExtornos_Completa_Get_CRIPOperationCompleted
            End If
            ' Completion goes to OnExtornos_Completa_Get_CRIPOperationCompleted via the cached
            ' delegate.
            Me.InvokeAsync("Extornos_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Extornos_Completa_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnExtornos_Completa_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Discards the result when no handler is attached.
            If (Not (Me.Extornos_Completa_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses the CRIP-specific event arguments, so subscribers to
                ' Extornos_Completa_GetCompleted do not see these results.
                RaiseEvent Extornos_Completa_Get_CRIPCompleted(Me, New Extornos_Completa_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CRIP counterpart of Extornos01_Get: same four values and return type, but a different
        ''' SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Extornos01_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Extornos01_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos01_Estructura
            ' The operation name string must equal this function's name for Invoke to find the
            ' method metadata.
            Dim results() As Object = Me.Invoke("Extornos01_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' Returns Recibos01_Estructura, which can be passed on to NoOperativo_Extornos01_Put.
            Return CType(results(0),Recibos01_Estructura)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub Extornos01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Extornos01_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Extornos01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The callback is cached in a field separate from Extornos01_GetAsync's, so
            ' completions of the two operations stay apart.
            If (Me.Extornos01_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Extornos01_Get_CRIPOperationCompleted = AddressOf Me.OnExtornos01_Get_CRIPOperationCompleted
            End If
            ' Starts the request and returns immediately; the result is delivered later through
            ' the cached callback.
            Me.InvokeAsync("Extornos01_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Extornos01_Get_CRIPOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
