' Exposes the operations of a remote SOAP web service as methods on a client proxy, each in a
' blocking form and an event-based asynchronous form. A blocking method packs its arguments into
' an object array in declared order, sends it through the inherited Invoke, and casts the first
' element of the reply to the declared return type. An asynchronous method hands the same array to
' InvokeAsync along with a completion callback that is kept in a per-operation field and created
' on first use. When the call ends, that callback unpacks the InvokeCompletedEventArgs and raises
' the operation's Completed event. Parameter names and the SoapDocumentMethod attribute values
' decide the XML on the wire, so the remote side must agree with them exactly.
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
        ''' Completion callback for the Espacio_Ocupado_Bytes asynchronous call. It follows the same
        ''' shape as every other On...OperationCompleted handler below: check for subscribers, cast
        ''' the state object, then raise the event with a freshly built args object.
        ''' </summary>
        Private Sub OnEspacio_Ocupado_BytesOperationCompleted(ByVal arg As Object)
            ' Espacio_Ocupado_BytesCompletedEvent is the hidden backing field that Visual Basic
            ' creates for the Espacio_Ocupado_BytesCompleted event. It is Nothing while no handler
            ' is attached. RaiseEvent would already do nothing in that case, so this test only
            ' avoids building an event-args object that nobody would receive.
            If (Not (Me.Espacio_Ocupado_BytesCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its callback an InvokeCompletedEventArgs as a plain Object,
                ' so this cast always matches for callbacks wired through InvokeAsync. Calling the
                ' method directly with any other object would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so a subscriber
                ' sees exactly the outcome that the protocol layer recorded. When Error is set,
                ' the reply values in Results should not be relied on.
                RaiseEvent Espacio_Ocupado_BytesCompleted(Me, New Espacio_Ocupado_BytesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubDominio_ON", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubDominio_ON(ByVal User As String, ByVal Psw As String) As String
            ' Invoke blocks the calling thread until the reply arrives. The action name and the
            ' argument order must match the parameters declared on the method, because with
            ' Wrapped style each value becomes a child element named after its parameter (User,
            ' then Psw). A SOAP fault surfaces as a SoapException and a transport failure as a
            ' WebException, and both reach the caller uncaught.
            Dim results() As Object = Me.Invoke("SubDominio_ON", New Object() {User, Psw})
            ' Invoke returns the return value at index 0, followed by any out parameters. The
            ' reply is already deserialized to String, so this cast only changes the static type.
            ' A nil or empty reply element can make it Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SubDominio_ONAsync(ByVal User As String, ByVal Psw As String)
            ' Overload without a state object. It delegates with userState Nothing, so the caller
            ' cannot tell this call apart from another one in the Completed event or cancel it by
            ' state.
            Me.SubDominio_ONAsync(User, Psw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SubDominio_ONAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            ' The completion delegate is created only on the first asynchronous call and then
            ' reused. All later SubDominio_ON calls on this proxy share the same callback field,
            ' so replacing that field changes where every subsequent completion goes.
            If (Me.SubDominio_ONOperationCompleted Is Nothing) Then
                Me.SubDominio_ONOperationCompleted = AddressOf Me.OnSubDominio_ONOperationCompleted
            End If
            ' InvokeAsync returns at once, and the callback runs later through the synchronization
            ' context captured at this call. On a UI thread, the Completed event therefore fires
            ' back on that thread. userState comes back in the event args and is the key that
            ' CancelAsync uses to find this call.
            Me.InvokeAsync("SubDominio_ON", New Object() {User, Psw}, Me.SubDominio_ONOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SubDominio_ONCompleted when a SubDominio_ON asynchronous call finishes, including
        ''' when it fails or is cancelled. Those outcomes are carried in the args, not thrown.
        ''' </summary>
        Private Sub OnSubDominio_ONOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event object is built. The reply is then discarded silently,
            ' because nothing else keeps it.
            If (Not (Me.SubDominio_ONCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SubDominio_ONCompleted(Me, New SubDominio_ONCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubDominio_OFF", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubDominio_OFF() As String
            ' New Object(-1) {} is a zero-length array, because this operation takes no
            ' parameters. Invoke still needs an array rather than Nothing, and the request body
            ' holds only the empty wrapper element.
            Dim results() As Object = Me.Invoke("SubDominio_OFF", New Object(-1) {})
            ' Only the return value is read. The operation declares no out parameters, so index 0
            ' is the sole element of the reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SubDominio_OFFAsync()
            ' Forwards with a Nothing state, matching the pattern used by every short async
            ' overload in this class.
            Me.SubDominio_OFFAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SubDominio_OFFAsync(ByVal userState As Object)
            ' Lazy creation of the SubDominio_OFF callback. It is kept separate from the
            ' SubDominio_ON one, so each operation raises only its own Completed event.
            If (Me.SubDominio_OFFOperationCompleted Is Nothing) Then
                Me.SubDominio_OFFOperationCompleted = AddressOf Me.OnSubDominio_OFFOperationCompleted
            End If
            ' The empty argument array mirrors the synchronous call. Both forms must send the same
            ' parameter list, or the server will see two different request shapes for one action.
            Me.InvokeAsync("SubDominio_OFF", New Object(-1) {}, Me.SubDominio_OFFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for SubDominio_OFF. A cancelled call still arrives here, with Cancelled
        ''' set to True.
        ''' </summary>
        Private Sub OnSubDominio_OFFOperationCompleted(ByVal arg As Object)
            If (Not (Me.SubDominio_OFFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args object is built from the raw result array. Reading the typed result is
                ' left to the args class, and this method does not inspect it.
                RaiseEvent SubDominio_OFFCompleted(Me, New SubDominio_OFFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Clientes_Completa_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Clientes_Completa_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Clientes_Completa_Estructura
            ' Sends four string parameters in the order User, Psw, Num01, Tipo. Swapping two
            ' arguments of the same type still compiles, but it sends the values under the wrong
            ' element names.
            Dim results() As Object = Me.Invoke("Clientes_Completa_Get", New Object() {User, Psw, Num01, Tipo})
            ' The reply element is deserialized into Clientes_Completa_Estructura by the XML
            ' serializer, based on the declared return type. The cast then only narrows from
            ' Object. If the service returns a nil element, the result is Nothing, so callers
            ' should check before using it.
            Return CType(results(0),Clientes_Completa_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Clientes_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Short overload; its only difference from the next one is the Nothing user state.
            Me.Clientes_Completa_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Clientes_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Created once per proxy instance. A new Service1 starts with an unset field and
            ' builds its own delegate on its first asynchronous call.
            If (Me.Clientes_Completa_GetOperationCompleted Is Nothing) Then
                Me.Clientes_Completa_GetOperationCompleted = AddressOf Me.OnClientes_Completa_GetOperationCompleted
            End If
            ' The argument array must keep the same order as the synchronous
            ' Clientes_Completa_Get, because both go through the same SOAP action and parameter
            ' mapping.
            Me.InvokeAsync("Clientes_Completa_Get", New Object() {User, Psw, Num01, Tipo}, Me.Clientes_Completa_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Clientes_Completa_GetCompleted. Subscribers added after the call starts still
        ''' receive it, because the backing field is read only when the call completes.
        ''' </summary>
        Private Sub OnClientes_Completa_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Clientes_Completa_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the result array on without casting. A malformed reply shows up in Error
                ' rather than as an exception on this thread.
                RaiseEvent Clientes_Completa_GetCompleted(Me, New Clientes_Completa_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Clientes_Completa_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Clientes_Completa_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Clientes_Completa_Estructura, ByVal Tipo As String) As String
            ' Five parameters are sent; Estructura is serialized as a nested XML element between
            ' Num01 and Tipo. If Estructura is Nothing, the element goes out as nil and the server
            ' decides how to treat it.
            Dim results() As Object = Me.Invoke("NoOperativo_Clientes_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The reply is a single string, read from index 0 like the other operations.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Clientes_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Clientes_Completa_Estructura, ByVal Tipo As String)
            ' Delegates with a Nothing state. Two overlapping puts made this way cannot be told
            ' apart in the Completed event.
            Me.NoOperativo_Clientes_Completa_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Clientes_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Clientes_Completa_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy delegate creation, as in the other operations. The field type is
            ' SendOrPostCallback, which is what InvokeAsync expects.
            If (Me.NoOperativo_Clientes_Completa_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Clientes_Completa_PutOperationCompleted = AddressOf Me.OnNoOperativo_Clientes_Completa_PutOperationCompleted
            End If
            ' Estructura is captured by reference in the argument array. Changing the object after
            ' this call but before serialization runs may change what is sent.
            Me.InvokeAsync("NoOperativo_Clientes_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Clientes_Completa_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises NoOperativo_Clientes_Completa_PutCompleted with the string reply inside the args.
        ''' </summary>
        Private Sub OnNoOperativo_Clientes_Completa_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.NoOperativo_Clientes_Completa_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is returned unchanged, so a caller that passed an identifying object
                ' can match this completion to its request.
                RaiseEvent NoOperativo_Clientes_Completa_PutCompleted(Me, New NoOperativo_Clientes_Completa_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Clientes01_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Clientes01_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Clientes01_Estructura
            ' Same four-argument request shape as Clientes_Completa_Get, but under its own SOAP
            ' action. It returns Clientes01_Estructura instead.
            Dim results() As Object = Me.Invoke("Clientes01_Get", New Object() {User, Psw, Num01, Tipo})
            ' Deserialization targets Clientes01_Estructura. If the reply's element layout differs
            ' from that type, members can come back empty rather than raising an error.
            Return CType(results(0),Clientes01_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Clientes01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards to the state-taking overload with Nothing.
            Me.Clientes01_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Clientes01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate is shared by all Clientes01_Get asynchronous calls on this instance.
            If (Me.Clientes01_GetOperationCompleted Is Nothing) Then
                Me.Clientes01_GetOperationCompleted = AddressOf Me.OnClientes01_GetOperationCompleted
            End If
            ' Queues the request and returns immediately; the result is available only through
            ' Clientes01_GetCompleted.
            Me.InvokeAsync("Clientes01_Get", New Object() {User, Psw, Num01, Tipo}, Me.Clientes01_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Clientes01_Get; it runs once for each InvokeAsync call that
        ''' finishes.
        ''' </summary>
        Private Sub OnClientes01_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Clientes01_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds Clientes01_GetCompletedEventArgs from the four values that the protocol
                ' layer supplies.
                RaiseEvent Clientes01_GetCompleted(Me, New Clientes01_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Clientes01_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Clientes01_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Clientes01_Estructura, ByVal Tipo As String) As String
            ' Sends a Clientes01_Estructura in the fourth position. Its serialized element name
            ' comes from the parameter name Estructura, not from the type name.
            Dim results() As Object = Me.Invoke("NoOperativo_Clientes01_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' Returns the server's string reply, and Nothing if the element is nil.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Clientes01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Clientes01_Estructura, ByVal Tipo As String)
            ' Nothing is passed as the user state.
            Me.NoOperativo_Clientes01_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Clientes01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Clientes01_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Created once and reused, like every other OperationCompleted field in this class.
            If (Me.NoOperativo_Clientes01_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Clientes01_PutOperationCompleted = AddressOf Me.OnNoOperativo_Clientes01_PutOperationCompleted
            End If
            ' Argument order User, Psw, Num01, Estructura, Tipo must match the synchronous
            ' NoOperativo_Clientes01_Put.
            Me.InvokeAsync("NoOperativo_Clientes01_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Clientes01_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises NoOperativo_Clientes01_PutCompleted; errors and cancellation travel inside the
        ''' args.
        ''' </summary>
        Private Sub OnNoOperativo_Clientes01_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.NoOperativo_Clientes01_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result array is passed through as is.
                RaiseEvent NoOperativo_Clientes01_PutCompleted(Me, New NoOperativo_Clientes01_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Clientes_Completa_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Clientes_Completa_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Clientes_Completa_Estructura
            ' Same parameters and return type as Clientes_Completa_Get, but under a separate
            ' action name. Which operation runs depends only on the action string and the
            ' attribute, not on the types.
            Dim results() As Object = Me.Invoke("Clientes_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' Cast to Clientes_Completa_Estructura, which is the same type used by
            ' Clientes_Completa_Get.
            Return CType(results(0),Clientes_Completa_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Clientes_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Nothing user state.
            Me.Clientes_Completa_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Clientes_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy assignment of this operation's callback, kept apart from the
            ' Clientes_Completa_Get callback even though the types match.
            If (Me.Clientes_Completa_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Clientes_Completa_Get_CRIPOperationCompleted = AddressOf Me.OnClientes_Completa_Get_CRIPOperationCompleted
            End If
            ' The action string here must stay in step with the attribute on
            ' Clientes_Completa_Get_CRIP. Otherwise the synchronous and asynchronous forms would
            ' call different operations.
            Me.InvokeAsync("Clientes_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Clientes_Completa_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Clientes_Completa_Get_CRIPCompleted.
        ''' </summary>
        Private Sub OnClientes_Completa_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Clientes_Completa_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation and state unchanged.
                RaiseEvent Clientes_Completa_Get_CRIPCompleted(Me, New Clientes_Completa_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Clientes01_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Clientes01_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Clientes01_Estructura
            ' Mirrors Clientes01_Get under its own action; the reply is typed as
            ' Clientes01_Estructura.
            Dim results() As Object = Me.Invoke("Clientes01_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' A nil reply gives Nothing.
            Return CType(results(0),Clientes01_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Clientes01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Nothing user state.
            Me.Clientes01_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Clientes01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Shared callback for Clientes01_Get_CRIP asynchronous calls.
            If (Me.Clientes01_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Clientes01_Get_CRIPOperationCompleted = AddressOf Me.OnClientes01_Get_CRIPOperationCompleted
            End If
            ' Non-blocking send; completion is reported only through Clientes01_Get_CRIPCompleted.
            Me.InvokeAsync("Clientes01_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Clientes01_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Clientes01_Get_CRIPCompleted when there are subscribers.
        ''' </summary>
        Private Sub OnClientes01_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Clientes01_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Constructs Clientes01_Get_CRIPCompletedEventArgs from the completion data.
                RaiseEvent Clientes01_Get_CRIPCompleted(Me, New Clientes01_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas_Completa_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas_Completa_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas_Completa_Estructura
            ' Four string parameters, same order as the client gets; the reply is read as
            ' Polizas_Completa_Estructura.
            Dim results() As Object = Me.Invoke("Polizas_Completa_Get", New Object() {User, Psw, Num01, Tipo})
            ' Deserialized by the XML serializer into the declared type; the cast narrows the
            ' static type only.
            Return CType(results(0),Polizas_Completa_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Polizas_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Nothing user state.
            Me.Polizas_Completa_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Polizas_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Created on first use and reused for every later call.
            If (Me.Polizas_Completa_GetOperationCompleted Is Nothing) Then
                Me.Polizas_Completa_GetOperationCompleted = AddressOf Me.OnPolizas_Completa_GetOperationCompleted
            End If
            ' Argument order must match Polizas_Completa_Get.
            Me.InvokeAsync("Polizas_Completa_Get", New Object() {User, Psw, Num01, Tipo}, Me.Polizas_Completa_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Polizas_Completa_GetCompleted.
        ''' </summary>
        Private Sub OnPolizas_Completa_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Polizas_Completa_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands over the raw result array and completion status.
                RaiseEvent Polizas_Completa_GetCompleted(Me, New Polizas_Completa_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Polizas_Completa_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Polizas_Completa_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas_Completa_Estructura, ByVal Tipo As String) As String
            ' Sends a Polizas_Completa_Estructura as the fourth element and reads back a string.
            Dim results() As Object = Me.Invoke("NoOperativo_Polizas_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' Index 0 holds the return value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Polizas_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas_Completa_Estructura, ByVal Tipo As String)
            ' Nothing user state.
            Me.NoOperativo_Polizas_Completa_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Polizas_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas_Completa_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy callback creation for NoOperativo_Polizas_Completa_Put.
            If (Me.NoOperativo_Polizas_Completa_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Polizas_Completa_PutOperationCompleted = AddressOf Me.OnNoOperativo_Polizas_Completa_PutOperationCompleted
            End If
            ' The Estructura object is serialized when the request is actually written, not at
            ' this line.
            Me.InvokeAsync("NoOperativo_Polizas_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Polizas_Completa_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises NoOperativo_Polizas_Completa_PutCompleted.
        ''' </summary>
        Private Sub OnNoOperativo_Polizas_Completa_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.NoOperativo_Polizas_Completa_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancellation and user state are passed through.
                RaiseEvent NoOperativo_Polizas_Completa_PutCompleted(Me, New NoOperativo_Polizas_Completa_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas01_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas01_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas01_Estructura
            ' Same request shape as Polizas_Completa_Get, with a reply typed as
            ' Polizas01_Estructura.
            Dim results() As Object = Me.Invoke("Polizas01_Get", New Object() {User, Psw, Num01, Tipo})
            ' A nil reply element yields Nothing.
            Return CType(results(0),Polizas01_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Polizas01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Nothing user state.
            Me.Polizas01_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Polizas01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Per-operation callback, set once.
            If (Me.Polizas01_GetOperationCompleted Is Nothing) Then
                Me.Polizas01_GetOperationCompleted = AddressOf Me.OnPolizas01_GetOperationCompleted
            End If
            ' Queues Polizas01_Get; the reply arrives through Polizas01_GetCompleted.
            Me.InvokeAsync("Polizas01_Get", New Object() {User, Psw, Num01, Tipo}, Me.Polizas01_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Polizas01_GetCompleted.
        ''' </summary>
        Private Sub OnPolizas01_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Polizas01_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data unchanged.
                RaiseEvent Polizas01_GetCompleted(Me, New Polizas01_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Polizas01_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Polizas01_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas01_Estructura, ByVal Tipo As String) As String
            ' Sends a Polizas01_Estructura between Num01 and Tipo.
            Dim results() As Object = Me.Invoke("NoOperativo_Polizas01_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' Returns the string reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Polizas01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas01_Estructura, ByVal Tipo As String)
            ' Nothing user state.
            Me.NoOperativo_Polizas01_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Polizas01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas01_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy assignment of the NoOperativo_Polizas01_Put callback.
            If (Me.NoOperativo_Polizas01_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Polizas01_PutOperationCompleted = AddressOf Me.OnNoOperativo_Polizas01_PutOperationCompleted
            End If
            ' The parameter order must match the synchronous form.
            Me.InvokeAsync("NoOperativo_Polizas01_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Polizas01_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises NoOperativo_Polizas01_PutCompleted.
        ''' </summary>
        Private Sub OnNoOperativo_Polizas01_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.NoOperativo_Polizas01_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the protocol's completion data straight through.
                RaiseEvent NoOperativo_Polizas01_PutCompleted(Me, New NoOperativo_Polizas01_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Polizas02_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Polizas02_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas02_Estructura
            ' Four string parameters; the reply is typed as Polizas02_Estructura.
            Dim results() As Object = Me.Invoke("Polizas02_Get", New Object() {User, Psw, Num01, Tipo})
            ' Cast after deserialization; the result is Nothing when the reply is nil.
            Return CType(results(0),Polizas02_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Polizas02_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Nothing user state.
            Me.Polizas02_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Polizas02_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Created on first use and then shared.
            If (Me.Polizas02_GetOperationCompleted Is Nothing) Then
                Me.Polizas02_GetOperationCompleted = AddressOf Me.OnPolizas02_GetOperationCompleted
            End If
            ' Non-blocking Polizas02_Get request.
            Me.InvokeAsync("Polizas02_Get", New Object() {User, Psw, Num01, Tipo}, Me.Polizas02_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Polizas02_GetCompleted, skipping the work when no handler is attached.
        ''' </summary>
        Private Sub OnPolizas02_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Polizas02_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds Polizas02_GetCompletedEventArgs from the completion data.
                RaiseEvent Polizas02_GetCompleted(Me, New Polizas02_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
