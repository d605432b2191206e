' Calls a remote SOAP web service and wraps each remote operation in a blocking function, two
' async overloads and a private completion handler. A blocking call packs its arguments, in
' declared order, into an Object array. The base class sends that array as a wrapped
' document/literal request, and the function casts the first returned element to its declared
' type. An async call hands the same array to InvokeAsync with a callback delegate for that
' operation, built once and kept in a field. The base class later calls that handler, which raises
' the matching Completed event, so a handler must be attached before the call finishes or the
' outcome is lost.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Espacio_Ocupado_Bytes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Espacio_Ocupado_Bytes(ByVal User As String, ByVal Psw As String) As String
            ' The string must match this function's own name, because the base class uses it to
            ' find the SoapDocumentMethod attribute above, which sets the SOAP action and the
            ' wrapper namespaces. Values are serialized by position against the parameter list, so
            ' the array order must follow the parameter order. A SOAP fault comes back as a thrown
            ' SoapException and a transport failure as a WebException, and neither is caught here.
            Dim results() As Object = Me.Invoke("Espacio_Ocupado_Bytes", New Object() {User, Psw})
            ' In a wrapped response the return value is element 0 of the results array. If the
            ' reply carries no value, that element is Nothing, and CType turns it into a Nothing
            ' string rather than throwing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Espacio_Ocupado_BytesAsync(ByVal User As String, ByVal Psw As String)
            ' Forwards with a Nothing userState. A caller who needs to match a completion to its
            ' request, or to name one call in CancelAsync, should use the overload that takes a
            ' state object.
            Me.Espacio_Ocupado_BytesAsync(User, Psw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Espacio_Ocupado_BytesAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            ' The callback delegate is built on first use and then kept, so every later async call
            ' of this operation reuses the same instance instead of creating a new one.
            If (Me.Espacio_Ocupado_BytesOperationCompleted Is Nothing) Then
                Me.Espacio_Ocupado_BytesOperationCompleted = AddressOf Me.OnEspacio_Ocupado_BytesOperationCompleted
            End If
            ' Passes the same operation name as the blocking function, so the attribute on that
            ' function also governs the async request. The call returns at once, and the result,
            ' error or cancellation later reaches the cached delegate together with userState.
            Me.InvokeAsync("Espacio_Ocupado_Bytes", New Object() {User, Psw}, Me.Espacio_Ocupado_BytesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Target of the base class's completion callback, typed as Object because it is a
        ''' SendOrPostCallback. The base class posts it through the synchronization context captured
        ''' when the call started, so in a UI application it runs on the thread that began the call.
        ''' </summary>
        Private Sub OnEspacio_Ocupado_BytesOperationCompleted(ByVal arg As Object)
            ' Espacio_Ocupado_BytesCompletedEvent is the delegate field that Visual Basic keeps
            ' behind the Espacio_Ocupado_BytesCompleted event. Because Is binds tighter than Not,
            ' the test reads as "field is not Nothing". With no handler attached, the reply and
            ' any Error are dropped without notice.
            If (Not (Me.Espacio_Ocupado_BytesCompletedEvent) Is Nothing) Then
                ' The cast succeeds only for the InvokeCompletedEventArgs that the base class
                ' passes; any other argument type would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation's own
                ' event-args type, so subscribers receive them through a typed event; Results is
                ' still the raw Object array, with the return value at index 0.
                RaiseEvent Espacio_Ocupado_BytesCompleted(Me, New Espacio_Ocupado_BytesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubDominio_ON", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubDominio_ON(ByVal User As String, ByVal Psw As String) As String
            ' Sends only the two credential strings, User then Psw, as ordinary SOAP parameters in
            ' the request body. The reply is read the same way as in Espacio_Ocupado_Bytes.
            Dim results() As Object = Me.Invoke("SubDominio_ON", New Object() {User, Psw})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SubDominio_ONAsync(ByVal User As String, ByVal Psw As String)
            ' Adds a Nothing userState and forwards, exactly as the state-less overload of
            ' Espacio_Ocupado_Bytes does.
            Me.SubDominio_ONAsync(User, Psw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SubDominio_ONAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            If (Me.SubDominio_ONOperationCompleted Is Nothing) Then
                Me.SubDominio_ONOperationCompleted = AddressOf Me.OnSubDominio_ONOperationCompleted
            End If
            ' The blocking and async paths of SubDominio_ON build the same two-element array, so a
            ' parameter change has to be made in the function signature, in both arrays and in
            ' both overload signatures together.
            Me.InvokeAsync("SubDominio_ON", New Object() {User, Psw}, Me.SubDominio_ONOperationCompleted, userState)
        End Sub
        
        Private Sub OnSubDominio_ONOperationCompleted(ByVal arg As Object)
            ' Without a SubDominio_ONCompleted subscriber, the reply of an async SubDominio_ON
            ' call is ignored.
            If (Not (Me.SubDominio_ONCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SubDominio_ONCompleted(Me, New SubDominio_ONCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubDominio_OFF", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubDominio_OFF() As String
            ' New Object(-1) {} declares an array whose upper bound is -1, which means zero
            ' elements. The request wrapper therefore carries no parameters at all, not even User
            ' and Psw.
            Dim results() As Object = Me.Invoke("SubDominio_OFF", New Object(-1) {})
            ' The string result is taken from element 0, just as in the operations that do take
            ' arguments.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SubDominio_OFFAsync()
            ' SubDominio_OFF has no data parameters, so this overload is simply the state-less
            ' form of the one below it.
            Me.SubDominio_OFFAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SubDominio_OFFAsync(ByVal userState As Object)
            If (Me.SubDominio_OFFOperationCompleted Is Nothing) Then
                Me.SubDominio_OFFOperationCompleted = AddressOf Me.OnSubDominio_OFFOperationCompleted
            End If
            ' A new empty array is sent on each call, so the request body holds only the empty
            ' wrapper element named by the attribute on SubDominio_OFF.
            Me.InvokeAsync("SubDominio_OFF", New Object(-1) {}, Me.SubDominio_OFFOperationCompleted, userState)
        End Sub
        
        Private Sub OnSubDominio_OFFOperationCompleted(ByVal arg As Object)
            If (Not (Me.SubDominio_OFFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' SubDominio_OFFCompletedEventArgs receives the same four values as the other
                ' completion args types; only the event and type names change.
                RaiseEvent SubDominio_OFFCompleted(Me, New SubDominio_OFFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Clientes01_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Clientes01_Get(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As Estructura_Clientes01
            ' Four strings go out in the order User, Psw, NumFicha01, Tipo. Reordering the array
            ' while keeping the signature would send each value under another parameter's element
            ' name; for example, NumFicha01 would travel as Psw.
            Dim results() As Object = Me.Invoke("Clientes01_Get", New Object() {User, Psw, NumFicha01, Tipo})
            ' XmlSerializer has already turned the response element into an Estructura_Clientes01
            ' inside Invoke. If the service sends no element, the cast yields Nothing, so callers
            ' should check for it before reading fields.
            Return CType(results(0),Estructura_Clientes01)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Clientes01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String)
            ' Forwards the four values unchanged and adds a Nothing userState.
            Me.Clientes01_GetAsync(User, Psw, NumFicha01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Clientes01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Clientes01_GetOperationCompleted Is Nothing) Then
                Me.Clientes01_GetOperationCompleted = AddressOf Me.OnClientes01_GetOperationCompleted
            End If
            ' The async array must match the blocking one element for element, because both are
            ' serialized against the parameter list of Clientes01_Get, whose name is passed here.
            Me.InvokeAsync("Clientes01_Get", New Object() {User, Psw, NumFicha01, Tipo}, Me.Clientes01_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnClientes01_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Clientes01_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When the call succeeds, Results(0) already holds the deserialized
                ' Estructura_Clientes01; subscribers should read Error and Cancelled before using
                ' it.
                RaiseEvent Clientes01_GetCompleted(Me, New Clientes01_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Clientes01_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Clientes01_Put(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Clientes01, ByVal Tipo As String) As String
            ' Estructura is serialized by XmlSerializer in fourth place, between NumFicha01 and
            ' Tipo, matching the parameter order. No check for a Nothing structure is made on this
            ' side.
            Dim results() As Object = Me.Invoke("Clientes01_Put", New Object() {User, Psw, NumFicha01, Estructura, Tipo})
            ' The service answers the write with a string, which is read from element 0; how that
            ' text reports success is decided by the service, not here.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Clientes01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Clientes01, ByVal Tipo As String)
            ' Forwards all five values, Estructura included, with a Nothing userState.
            Me.Clientes01_PutAsync(User, Psw, NumFicha01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Clientes01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Clientes01, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Clientes01_PutOperationCompleted Is Nothing) Then
                Me.Clientes01_PutOperationCompleted = AddressOf Me.OnClientes01_PutOperationCompleted
            End If
            ' Carries the same five values, in the same order, as the blocking Clientes01_Put, and
            ' uses the same cached-delegate pattern as the other operations.
            Me.InvokeAsync("Clientes01_Put", New Object() {User, Psw, NumFicha01, Estructura, Tipo}, Me.Clientes01_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnClientes01_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.Clientes01_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Clientes01_PutCompletedEventArgs gets the raw results, whose element 0 is the
                ' string reply of the write.
                RaiseEvent Clientes01_PutCompleted(Me, New Clientes01_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Clientes01_DEL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Clientes01_DEL(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As String
            ' Uses the same four-string request as Clientes01_Get but answers with a string
            ' instead of a structure.
            Dim results() As Object = Me.Invoke("Clientes01_DEL", New Object() {User, Psw, NumFicha01, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Clientes01_DELAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String)
            Me.Clientes01_DELAsync(User, Psw, NumFicha01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Clientes01_DELAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Clientes01_DELOperationCompleted Is Nothing) Then
                Me.Clientes01_DELOperationCompleted = AddressOf Me.OnClientes01_DELOperationCompleted
            End If
            ' The async form of Clientes01_DEL sends the same four values and names the same
            ' operation, so both paths reach one SOAP action.
            Me.InvokeAsync("Clientes01_DEL", New Object() {User, Psw, NumFicha01, Tipo}, Me.Clientes01_DELOperationCompleted, userState)
        End Sub
        
        Private Sub OnClientes01_DELOperationCompleted(ByVal arg As Object)
            If (Not (Me.Clientes01_DELCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Clientes01_DELCompleted(Me, New Clientes01_DELCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Clientes01_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Clientes01_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As Estructura_Clientes01
            ' The request shape and return type match Clientes01_Get exactly; only the operation
            ' name, and so the SOAP action taken from the attribute, differs.
            Dim results() As Object = Me.Invoke("Clientes01_Get_CRIP", New Object() {User, Psw, NumFicha01, Tipo})
            ' Casts to Estructura_Clientes01, the same type that Clientes01_Get returns, so
            ' callers can handle both replies alike.
            Return CType(results(0),Estructura_Clientes01)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Clientes01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String)
            Me.Clientes01_Get_CRIPAsync(User, Psw, NumFicha01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Clientes01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Clientes01_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Clientes01_Get_CRIPOperationCompleted = AddressOf Me.OnClientes01_Get_CRIPOperationCompleted
            End If
            ' The argument array mirrors the blocking Clientes01_Get_CRIP call, and the name
            ' string selects that function's attribute.
            Me.InvokeAsync("Clientes01_Get_CRIP", New Object() {User, Psw, NumFicha01, Tipo}, Me.Clientes01_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnClientes01_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Clientes01_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Clientes01_Get_CRIPCompleted(Me, New Clientes01_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Clientes01_Put_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Clientes01_Put_CRIP(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Clientes01, ByVal Tipo As String) As String
            ' Uses the same argument layout as Clientes01_Put: five values, with Estructura fourth
            ' and Tipo last.
            Dim results() As Object = Me.Invoke("Clientes01_Put_CRIP", New Object() {User, Psw, NumFicha01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Clientes01_Put_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Clientes01, ByVal Tipo As String)
            Me.Clientes01_Put_CRIPAsync(User, Psw, NumFicha01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Clientes01_Put_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Clientes01, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Clientes01_Put_CRIPOperationCompleted Is Nothing) Then
                Me.Clientes01_Put_CRIPOperationCompleted = AddressOf Me.OnClientes01_Put_CRIPOperationCompleted
            End If
            ' As in Clientes01_Put_CRIP, Estructura stays fourth in the array; if the order
            ' changes here but not there, the two paths would send different requests.
            Me.InvokeAsync("Clientes01_Put_CRIP", New Object() {User, Psw, NumFicha01, Estructura, Tipo}, Me.Clientes01_Put_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnClientes01_Put_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Clientes01_Put_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Clientes01_Put_CRIPCompleted event fires only when a handler is attached at
                ' the moment the call completes.
                RaiseEvent Clientes01_Put_CRIPCompleted(Me, New Clientes01_Put_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propietarios01_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propietarios01_Get(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As Estructura_Propietarios01
            Dim results() As Object = Me.Invoke("Propietarios01_Get", New Object() {User, Psw, NumFicha01, Tipo})
            ' The Propietarios01 operations follow the Clientes01 layout but deserialize into
            ' Estructura_Propietarios01; a missing response element again gives Nothing.
            Return CType(results(0),Estructura_Propietarios01)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propietarios01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String)
            Me.Propietarios01_GetAsync(User, Psw, NumFicha01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propietarios01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Propietarios01_GetOperationCompleted Is Nothing) Then
                Me.Propietarios01_GetOperationCompleted = AddressOf Me.OnPropietarios01_GetOperationCompleted
            End If
            ' The four values keep the order of the blocking Propietarios01_Get, with a
            ' Nothing-able userState passed through to the completion.
            Me.InvokeAsync("Propietarios01_Get", New Object() {User, Psw, NumFicha01, Tipo}, Me.Propietarios01_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropietarios01_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Propietarios01_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Propietarios01_GetCompleted(Me, New Propietarios01_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propietarios01_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propietarios01_Put(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Propietarios01, ByVal Tipo As String) As String
            ' Sends an Estructura_Propietarios01 in fourth place; the reply is a string read from
            ' element 0.
            Dim results() As Object = Me.Invoke("Propietarios01_Put", New Object() {User, Psw, NumFicha01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propietarios01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Propietarios01, ByVal Tipo As String)
            Me.Propietarios01_PutAsync(User, Psw, NumFicha01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propietarios01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Propietarios01, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Propietarios01_PutOperationCompleted Is Nothing) Then
                Me.Propietarios01_PutOperationCompleted = AddressOf Me.OnPropietarios01_PutOperationCompleted
            End If
            ' The five-value array and the name string must stay in step with Propietarios01_Put,
            ' because the attribute on that function drives this request.
            Me.InvokeAsync("Propietarios01_Put", New Object() {User, Psw, NumFicha01, Estructura, Tipo}, Me.Propietarios01_PutOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropietarios01_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.Propietarios01_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Propietarios01_PutCompleted(Me, New Propietarios01_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propietarios01_DEL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propietarios01_DEL(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As String
            ' Same four-string request as Propietarios01_Get, returning a string, in the same way
            ' Clientes01_DEL relates to Clientes01_Get.
            Dim results() As Object = Me.Invoke("Propietarios01_DEL", New Object() {User, Psw, NumFicha01, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propietarios01_DELAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String)
            Me.Propietarios01_DELAsync(User, Psw, NumFicha01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propietarios01_DELAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Propietarios01_DELOperationCompleted Is Nothing) Then
                Me.Propietarios01_DELOperationCompleted = AddressOf Me.OnPropietarios01_DELOperationCompleted
            End If
            ' The async Propietarios01_DEL shares the delete's four-value array; its completion
            ' arrives through OnPropietarios01_DELOperationCompleted.
            Me.InvokeAsync("Propietarios01_DEL", New Object() {User, Psw, NumFicha01, Tipo}, Me.Propietarios01_DELOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropietarios01_DELOperationCompleted(ByVal arg As Object)
            If (Not (Me.Propietarios01_DELCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Propietarios01_DELCompleted(Me, New Propietarios01_DELCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propietarios01_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propietarios01_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As Estructura_Propietarios01
            ' Same request and return type as Propietarios01_Get; only the operation name and its
            ' SOAP action differ.
            Dim results() As Object = Me.Invoke("Propietarios01_Get_CRIP", New Object() {User, Psw, NumFicha01, Tipo})
            Return CType(results(0),Estructura_Propietarios01)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propietarios01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String)
            Me.Propietarios01_Get_CRIPAsync(User, Psw, NumFicha01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propietarios01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Propietarios01_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Propietarios01_Get_CRIPOperationCompleted = AddressOf Me.OnPropietarios01_Get_CRIPOperationCompleted
            End If
            ' The name string ties this async request to the attribute on Propietarios01_Get_CRIP,
            ' not to the plain Propietarios01_Get.
            Me.InvokeAsync("Propietarios01_Get_CRIP", New Object() {User, Psw, NumFicha01, Tipo}, Me.Propietarios01_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropietarios01_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Propietarios01_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Propietarios01_Get_CRIPCompleted(Me, New Propietarios01_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propietarios01_Put_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propietarios01_Put_CRIP(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Propietarios01, ByVal Tipo As String) As String
            ' Same layout as Propietarios01_Put: User, Psw, NumFicha01, Estructura, then Tipo.
            Dim results() As Object = Me.Invoke("Propietarios01_Put_CRIP", New Object() {User, Psw, NumFicha01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propietarios01_Put_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Propietarios01, ByVal Tipo As String)
            Me.Propietarios01_Put_CRIPAsync(User, Psw, NumFicha01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propietarios01_Put_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Propietarios01, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Propietarios01_Put_CRIPOperationCompleted Is Nothing) Then
                Me.Propietarios01_Put_CRIPOperationCompleted = AddressOf Me.OnPropietarios01_Put_CRIPOperationCompleted
            End If
            ' The cached delegate for this operation is created on the first async call and reused
            ' for every later one.
            Me.InvokeAsync("Propietarios01_Put_CRIP", New Object() {User, Psw, NumFicha01, Estructura, Tipo}, Me.Propietarios01_Put_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropietarios01_Put_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Propietarios01_Put_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) holds the string reply of Propietarios01_Put_CRIP when Error is
                ' Nothing and the call was not cancelled.
                RaiseEvent Propietarios01_Put_CRIPCompleted(Me, New Propietarios01_Put_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Inmuebles01_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Inmuebles01_Get(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As Estructura_Inmuebles01
            ' Starts the Inmuebles01 group, which keeps the four-string request shape of the other
            ' read operations.
            Dim results() As Object = Me.Invoke("Inmuebles01_Get", New Object() {User, Psw, NumFicha01, Tipo})
            ' Deserializes into Estructura_Inmuebles01; as with the other structure replies, a
            ' missing element casts to Nothing.
            Return CType(results(0),Estructura_Inmuebles01)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Inmuebles01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String)
            ' Forwards the four values unchanged, with a Nothing userState, as the other
            ' state-less overloads do.
            Me.Inmuebles01_GetAsync(User, Psw, NumFicha01, Tipo, Nothing)
        End Sub
        
    End Class
    
End Namespace
