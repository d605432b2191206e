' Client-side SOAP proxy calls for a remote web service, grouped by operation: Get, Put and DEL
' calls for structured records, Get and Put calls for notes, and Get calls for agenda files. Each
' synchronous function packs its arguments in parameter order into an object array and hands it to
' the base SoapHttpClientProtocol.Invoke, which sends a wrapped document-literal request and
' returns the first result cast to the declared type. Each asynchronous pair forwards a Nothing
' user state to its full overload. That overload creates the operation's completion callback on
' first use and starts InvokeAsync. When the call ends, the callback raises the matching Completed
' event, but only if a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicio_LorleTor
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts Inmuebles01_Get without blocking. userState comes back unchanged in the
        ''' completion event args, and the base class also uses it as the key when CancelAsync is
        ''' called, so calls running at the same time should each pass a distinct object.
        ''' </summary>
        Public Overloads Sub Inmuebles01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call and reused by every later
            ' call of this operation on the same proxy instance, so repeated calls do not build a
            ' new delegate each time.
            If (Me.Inmuebles01_GetOperationCompleted Is Nothing) Then
                Me.Inmuebles01_GetOperationCompleted = AddressOf Me.OnInmuebles01_GetOperationCompleted
            End If
            ' The array order User, Psw, NumFicha01, Tipo must match the parameters of the
            ' synchronous method with the name "Inmuebles01_Get". The base class finds that method
            ' by this string and pairs the array items with its parameters when it serializes the
            ' request.
            Me.InvokeAsync("Inmuebles01_Get", New Object() {User, Psw, NumFicha01, Tipo}, Me.Inmuebles01_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled. arg
        ''' is the InvokeCompletedEventArgs that the base class builds.
        ''' </summary>
        Private Sub OnInmuebles01_GetOperationCompleted(ByVal arg As Object)
            ' Inmuebles01_GetCompletedEvent is the hidden backing field Visual Basic generates for
            ' the Inmuebles01_GetCompleted event. It is Nothing when no handler is attached, and
            ' in that case the result and any error are dropped without notice.
            If (Not (Me.Inmuebles01_GetCompletedEvent) Is Nothing) Then
                ' The explicit CType gives typed access to Results, Error, Cancelled and UserState
                ' even though Option Strict is Off in this file.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized return values, with the declared return in slot
                ' 0. Error is set when the request or the server failed, and Cancelled is set when
                ' CancelAsync stopped the call.
                RaiseEvent Inmuebles01_GetCompleted(Me, New Inmuebles01_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and both namespaces must match the service description exactly. In the
        ''' Wrapped style the arguments travel as child elements of a request element named after
        ''' the operation, so renaming a parameter here also renames the element sent on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Inmuebles01_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Inmuebles01_Put(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Inmuebles01, ByVal Tipo As String) As String
            ' Blocks until the response arrives. A SOAP fault from the server surfaces as a
            ' SoapException thrown from Invoke, and a transport failure as a WebException, so
            ' callers see failures as exceptions, not as return values.
            Dim results() As Object = Me.Invoke("Inmuebles01_Put", New Object() {User, Psw, NumFicha01, Estructura, Tipo})
            ' Slot 0 holds the declared return value. If the response carries no value, the cast
            ' passes Nothing through, so callers should be ready for a Nothing reply as well as an
            ' empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means this particular call cannot be singled out later by
        ''' CancelAsync, and the completion handler receives Nothing in UserState.
        ''' </summary>
        Public Overloads Sub Inmuebles01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Inmuebles01, ByVal Tipo As String)
            Me.Inmuebles01_PutAsync(User, Psw, NumFicha01, Estructura, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Estructura is serialized by XmlSerializer, so only its public read/write fields and
        ''' properties reach the server.
        ''' </summary>
        Public Overloads Sub Inmuebles01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Inmuebles01, ByVal Tipo As String, ByVal userState As Object)
            ' The callback is created lazily, in the same way as for the other operations, so the
            ' first call pays for the delegate and later calls share it.
            If (Me.Inmuebles01_PutOperationCompleted Is Nothing) Then
                Me.Inmuebles01_PutOperationCompleted = AddressOf Me.OnInmuebles01_PutOperationCompleted
            End If
            ' Estructura is fourth, between NumFicha01 and Tipo, which is the order
            ' Inmuebles01_Put declares. Reordering the parameters in one place but not the other
            ' would send values under the wrong element names.
            Me.InvokeAsync("Inmuebles01_Put", New Object() {User, Psw, NumFicha01, Estructura, Tipo}, Me.Inmuebles01_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnInmuebles01_PutOperationCompleted(ByVal arg As Object)
            ' The handler list is checked before casting, so no event args object is built when
            ' nobody is listening.
            If (Not (Me.Inmuebles01_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' InvokeAsync posts this callback through the synchronization context it captured
                ' when the call started. In a Windows Forms or WPF client, the handler therefore
                ' runs on the thread that started the call.
                RaiseEvent Inmuebles01_PutCompleted(Me, New Inmuebles01_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The delete operation sends no payload, only the credentials, NumFicha01 and Tipo. Its
        ''' string reply is returned as is, and interpreting it is left to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Inmuebles01_DEL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Inmuebles01_DEL(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As String
            ' User and Psw travel as ordinary body parameters, not in a SOAP header, so they must
            ' be passed again on every call in this class.
            Dim results() As Object = Me.Invoke("Inmuebles01_DEL", New Object() {User, Psw, NumFicha01, Tipo})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Inmuebles01_DELAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String)
            Me.Inmuebles01_DELAsync(User, Psw, NumFicha01, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delete call is started in the background, and its outcome arrives only through
        ''' Inmuebles01_DELCompleted.
        ''' </summary>
        Public Overloads Sub Inmuebles01_DELAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate for this operation is initialized only once, on the first call, and
            ' reused by later calls.
            If (Me.Inmuebles01_DELOperationCompleted Is Nothing) Then
                Me.Inmuebles01_DELOperationCompleted = AddressOf Me.OnInmuebles01_DELOperationCompleted
            End If
            ' The argument order here must stay identical to Inmuebles01_DEL, because InvokeAsync
            ' resolves the same method by its name string.
            Me.InvokeAsync("Inmuebles01_DEL", New Object() {User, Psw, NumFicha01, Tipo}, Me.Inmuebles01_DELOperationCompleted, userState)
        End Sub
        
        Private Sub OnInmuebles01_DELOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the result of the delete, including any failure, is not
            ' reported anywhere.
            If (Not (Me.Inmuebles01_DELCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the same four values the base class produced, so a handler
                ' should check Error and Cancelled before reading the result.
                RaiseEvent Inmuebles01_DELCompleted(Me, New Inmuebles01_DELCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the Put and DEL operations, this one returns a structure, which XmlSerializer
        ''' builds from the response body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tipo_de_Inmueble_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tipo_de_Inmueble_Get(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As Estructura_Tipos_de_Inmuebles
            ' The operation name string must equal the method name, because Invoke looks up this
            ' method's SOAP metadata by that name.
            Dim results() As Object = Me.Invoke("Tipo_de_Inmueble_Get", New Object() {User, Psw, NumFicha01, Tipo})
            ' If the response element is nil, results(0) is Nothing and the cast passes it
            ' through, so callers should check before reading its members.
            Return CType(results(0),Estructura_Tipos_de_Inmuebles)
        End Function
        
        ''' <summary>
        ''' Convenience overload without a user state.
        ''' </summary>
        Public Overloads Sub Tipo_de_Inmueble_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String)
            Me.Tipo_de_Inmueble_GetAsync(User, Psw, NumFicha01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Tipo_de_Inmueble_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The callback delegate is created on first use, as for the other operations.
            If (Me.Tipo_de_Inmueble_GetOperationCompleted Is Nothing) Then
                Me.Tipo_de_Inmueble_GetOperationCompleted = AddressOf Me.OnTipo_de_Inmueble_GetOperationCompleted
            End If
            ' The four arguments follow the order of Tipo_de_Inmueble_Get, and completion is
            ' routed to OnTipo_de_Inmueble_GetOperationCompleted.
            Me.InvokeAsync("Tipo_de_Inmueble_Get", New Object() {User, Psw, NumFicha01, Tipo}, Me.Tipo_de_Inmueble_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnTipo_de_Inmueble_GetOperationCompleted(ByVal arg As Object)
            ' No event args are built and nothing is raised when no handler is attached.
            If (Not (Me.Tipo_de_Inmueble_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The deserialized structure sits in Results(0) of the args passed to the handler.
                RaiseEvent Tipo_de_Inmueble_GetCompleted(Me, New Tipo_de_Inmueble_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Put form sends a whole Estructura_Tipos_de_Inmuebles and gets back only a string
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tipo_de_Inmueble_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tipo_de_Inmueble_Put(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Tipos_de_Inmuebles, ByVal Tipo As String) As String
            ' The structure is serialized between NumFicha01 and Tipo, in the same position as in
            ' the other Put operations.
            Dim results() As Object = Me.Invoke("Tipo_de_Inmueble_Put", New Object() {User, Psw, NumFicha01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Tipo_de_Inmueble_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Tipos_de_Inmuebles, ByVal Tipo As String)
            ' Forwards with a Nothing user state, so this call cannot be targeted by CancelAsync.
            Me.Tipo_de_Inmueble_PutAsync(User, Psw, NumFicha01, Estructura, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Tipo_de_Inmueble_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Tipos_de_Inmuebles, ByVal Tipo As String, ByVal userState As Object)
            ' The completion delegate is created only once and shared by all later
            ' Tipo_de_Inmueble_PutAsync calls.
            If (Me.Tipo_de_Inmueble_PutOperationCompleted Is Nothing) Then
                Me.Tipo_de_Inmueble_PutOperationCompleted = AddressOf Me.OnTipo_de_Inmueble_PutOperationCompleted
            End If
            ' The same five-argument array as the synchronous Put, started without blocking the
            ' caller.
            Me.InvokeAsync("Tipo_de_Inmueble_Put", New Object() {User, Psw, NumFicha01, Estructura, Tipo}, Me.Tipo_de_Inmueble_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnTipo_de_Inmueble_PutOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the string reply and any error are discarded.
            If (Not (Me.Tipo_de_Inmueble_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through to the handler as the base class reported
                ' them.
                RaiseEvent Tipo_de_Inmueble_PutCompleted(Me, New Tipo_de_Inmueble_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Estructura_Visitas01 that XmlSerializer builds from the response body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Visitas_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Visitas_Get(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As Estructura_Visitas01
            ' Invoke blocks the calling thread until the server answers or the request fails.
            Dim results() As Object = Me.Invoke("Visitas_Get", New Object() {User, Psw, NumFicha01, Tipo})
            ' A nil response element gives Nothing here rather than an empty structure.
            Return CType(results(0),Estructura_Visitas01)
        End Function
        
        Public Overloads Sub Visitas_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String)
            ' Forwards to the full overload with no user state.
            Me.Visitas_GetAsync(User, Psw, NumFicha01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Visitas_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate is built on the first async call and reused by later ones.
            If (Me.Visitas_GetOperationCompleted Is Nothing) Then
                Me.Visitas_GetOperationCompleted = AddressOf Me.OnVisitas_GetOperationCompleted
            End If
            ' The argument order must match Visitas_Get, since InvokeAsync resolves that method by
            ' the "Visitas_Get" name string.
            Me.InvokeAsync("Visitas_Get", New Object() {User, Psw, NumFicha01, Tipo}, Me.Visitas_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnVisitas_GetOperationCompleted(ByVal arg As Object)
            ' The backing field of Visitas_GetCompleted is Nothing when no handler is attached.
            If (Not (Me.Visitas_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the structure in Results(0) along with the completion
                ' status.
                RaiseEvent Visitas_GetCompleted(Me, New Visitas_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an Estructura_Visitas01 and returns the server's string reply unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Visitas_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Visitas_Put(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Visitas01, ByVal Tipo As String) As String
            ' Only the public read/write members of Estructura are serialized into the request.
            Dim results() As Object = Me.Invoke("Visitas_Put", New Object() {User, Psw, NumFicha01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Visitas_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Visitas01, ByVal Tipo As String)
            ' Forwards with a Nothing user state.
            Me.Visitas_PutAsync(User, Psw, NumFicha01, Estructura, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Visitas_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Visitas01, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy creation keeps one callback delegate per operation for the life of the proxy.
            If (Me.Visitas_PutOperationCompleted Is Nothing) Then
                Me.Visitas_PutOperationCompleted = AddressOf Me.OnVisitas_PutOperationCompleted
            End If
            ' Five arguments, with Estructura fourth, matching Visitas_Put's parameter order.
            Me.InvokeAsync("Visitas_Put", New Object() {User, Psw, NumFicha01, Estructura, Tipo}, Me.Visitas_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnVisitas_PutOperationCompleted(ByVal arg As Object)
            ' A Put that completes with no handler attached reports neither success nor failure.
            If (Not (Me.Visitas_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed on unchanged.
                RaiseEvent Visitas_PutCompleted(Me, New Visitas_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes on the server side using only the identifying strings; no structure is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Visitas_DEL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Visitas_DEL(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As String
            ' Any SOAP fault is thrown as a SoapException instead of being returned in the string.
            Dim results() As Object = Me.Invoke("Visitas_DEL", New Object() {User, Psw, NumFicha01, Tipo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Visitas_DELAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String)
            ' Forwards with no user state.
            Me.Visitas_DELAsync(User, Psw, NumFicha01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Visitas_DELAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The callback is assigned once, on the first async delete.
            If (Me.Visitas_DELOperationCompleted Is Nothing) Then
                Me.Visitas_DELOperationCompleted = AddressOf Me.OnVisitas_DELOperationCompleted
            End If
            ' The argument order mirrors Visitas_DEL exactly.
            Me.InvokeAsync("Visitas_DEL", New Object() {User, Psw, NumFicha01, Tipo}, Me.Visitas_DELOperationCompleted, userState)
        End Sub
        
        Private Sub OnVisitas_DELOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.Visitas_DELCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error before reading the string in Results(0).
                RaiseEvent Visitas_DELCompleted(Me, New Visitas_DELCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Estructura_Zonas_GruposClientes deserialized from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Zonas_GruposClientes_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Zonas_GruposClientes_Get(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As Estructura_Zonas_GruposClientes
            ' The four identifying strings are sent in the same order as for the other Get
            ' operations in this class.
            Dim results() As Object = Me.Invoke("Zonas_GruposClientes_Get", New Object() {User, Psw, NumFicha01, Tipo})
            ' A nil reply gives Nothing, so callers should check before reading members.
            Return CType(results(0),Estructura_Zonas_GruposClientes)
        End Function
        
        Public Overloads Sub Zonas_GruposClientes_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String)
            ' Forwards with a Nothing user state.
            Me.Zonas_GruposClientes_GetAsync(User, Psw, NumFicha01, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Zonas_GruposClientes_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' One callback delegate per operation, created on first use.
            If (Me.Zonas_GruposClientes_GetOperationCompleted Is Nothing) Then
                Me.Zonas_GruposClientes_GetOperationCompleted = AddressOf Me.OnZonas_GruposClientes_GetOperationCompleted
            End If
            ' Starts the request without blocking; the result arrives through
            ' Zonas_GruposClientes_GetCompleted.
            Me.InvokeAsync("Zonas_GruposClientes_Get", New Object() {User, Psw, NumFicha01, Tipo}, Me.Zonas_GruposClientes_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnZonas_GruposClientes_GetOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the reply is not delivered anywhere.
            If (Not (Me.Zonas_GruposClientes_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The structure travels in Results(0) of the event args.
                RaiseEvent Zonas_GruposClientes_GetCompleted(Me, New Zonas_GruposClientes_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the whole structure; the string reply is returned for the caller to interpret.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Zonas_GruposClientes_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Zonas_GruposClientes_Put(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Zonas_GruposClientes, ByVal Tipo As String) As String
            ' Estructura is fourth in the array, between NumFicha01 and Tipo.
            Dim results() As Object = Me.Invoke("Zonas_GruposClientes_Put", New Object() {User, Psw, NumFicha01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Zonas_GruposClientes_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Zonas_GruposClientes, ByVal Tipo As String)
            ' Forwards with no user state.
            Me.Zonas_GruposClientes_PutAsync(User, Psw, NumFicha01, Estructura, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Zonas_GruposClientes_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Zonas_GruposClientes, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate is created on the first call and then reused.
            If (Me.Zonas_GruposClientes_PutOperationCompleted Is Nothing) Then
                Me.Zonas_GruposClientes_PutOperationCompleted = AddressOf Me.OnZonas_GruposClientes_PutOperationCompleted
            End If
            ' The same argument layout as the synchronous Zonas_GruposClientes_Put.
            Me.InvokeAsync("Zonas_GruposClientes_Put", New Object() {User, Psw, NumFicha01, Estructura, Tipo}, Me.Zonas_GruposClientes_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnZonas_GruposClientes_PutOperationCompleted(ByVal arg As Object)
            ' Nothing is raised and nothing is built when no handler is attached.
            If (Not (Me.Zonas_GruposClientes_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion data is passed through to the handler unchanged.
                RaiseEvent Zonas_GruposClientes_PutCompleted(Me, New Zonas_GruposClientes_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nota_Get has a different shape from the other operations: it takes Tipo before
        ''' TipoyReferencia, has no NumFicha01, and returns a plain string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Nota_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Nota_Get(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal TipoyReferencia As String) As String
            ' The array follows the order User, Psw, Tipo, TipoyReferencia, which differs from the
            ' record operations, so copying another call's array here would misplace the values.
            Dim results() As Object = Me.Invoke("Nota_Get", New Object() {User, Psw, Tipo, TipoyReferencia})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Nota_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal TipoyReferencia As String)
            Me.Nota_GetAsync(User, Psw, Tipo, TipoyReferencia, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same one-time delegate setup as the other async methods.
        ''' </summary>
        Public Overloads Sub Nota_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal TipoyReferencia As String, ByVal userState As Object)
            If (Me.Nota_GetOperationCompleted Is Nothing) Then
                Me.Nota_GetOperationCompleted = AddressOf Me.OnNota_GetOperationCompleted
            End If
            ' Starts the note read in the background, with the four arguments in Nota_Get's order.
            Me.InvokeAsync("Nota_Get", New Object() {User, Psw, Tipo, TipoyReferencia}, Me.Nota_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnNota_GetOperationCompleted(ByVal arg As Object)
            ' Without a handler attached, the note text is dropped.
            If (Not (Me.Nota_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The note string arrives in Results(0) of the event args.
                RaiseEvent Nota_GetCompleted(Me, New Nota_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nota01 is the text to store and is the last parameter, after the two identifying
        ''' strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Nota_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Nota_Put(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal TipoyReferencia As String, ByVal Nota01 As String) As String
            ' The reply is a string status from the server, not the stored note.
            Dim results() As Object = Me.Invoke("Nota_Put", New Object() {User, Psw, Tipo, TipoyReferencia, Nota01})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Nota_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal TipoyReferencia As String, ByVal Nota01 As String)
            ' Forwards with no user state.
            Me.Nota_PutAsync(User, Psw, Tipo, TipoyReferencia, Nota01, Nothing)
        End Sub
        
        Public Overloads Sub Nota_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal TipoyReferencia As String, ByVal Nota01 As String, ByVal userState As Object)
            ' The callback is created once and reused.
            If (Me.Nota_PutOperationCompleted Is Nothing) Then
                Me.Nota_PutOperationCompleted = AddressOf Me.OnNota_PutOperationCompleted
            End If
            ' Five arguments, with Nota01 last, matching Nota_Put.
            Me.InvokeAsync("Nota_Put", New Object() {User, Psw, Tipo, TipoyReferencia, Nota01}, Me.Nota_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnNota_PutOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.Nota_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled come through as the base class reported them.
                RaiseEvent Nota_PutCompleted(Me, New Nota_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NumPosFch_3 and NomFichero are sent before Tipo, and the reply is deserialized into a
        ''' Ficha_Agenda_Structura.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FicheroAgenda_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FicheroAgenda_Get(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String) As Ficha_Agenda_Structura
            ' Blocks until the agenda structure has been received and deserialized.
            Dim results() As Object = Me.Invoke("FicheroAgenda_Get", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo})
            Return CType(results(0),Ficha_Agenda_Structura)
        End Function
        
        Public Overloads Sub FicheroAgenda_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String)
            ' Forwards with a Nothing user state.
            Me.FicheroAgenda_GetAsync(User, Psw, NumPosFch_3, NomFichero, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub FicheroAgenda_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate is created on the first async call and kept for later ones.
            If (Me.FicheroAgenda_GetOperationCompleted Is Nothing) Then
                Me.FicheroAgenda_GetOperationCompleted = AddressOf Me.OnFicheroAgenda_GetOperationCompleted
            End If
            ' The argument order must match FicheroAgenda_Get, which InvokeAsync finds by its name
            ' string.
            Me.InvokeAsync("FicheroAgenda_Get", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo}, Me.FicheroAgenda_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnFicheroAgenda_GetOperationCompleted(ByVal arg As Object)
            ' No event args are built when nobody is listening.
            If (Not (Me.FicheroAgenda_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The agenda structure is in Results(0) of the event args.
                RaiseEvent FicheroAgenda_GetCompleted(Me, New FicheroAgenda_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same parameters and returns the same type as FicheroAgenda_Get, but sends its
        ''' own SOAP action and request element name, so the server tells the two apart only by
        ''' those.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FicheroAgenda_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FicheroAgenda_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String) As Ficha_Agenda_Structura
            ' The arguments are in the same order as for FicheroAgenda_Get.
            Dim results() As Object = Me.Invoke("FicheroAgenda_Get_CRIP", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo})
            ' As with the other Get operations, a nil reply yields Nothing.
            Return CType(results(0),Ficha_Agenda_Structura)
        End Function
        
    End Class
    
End Namespace
