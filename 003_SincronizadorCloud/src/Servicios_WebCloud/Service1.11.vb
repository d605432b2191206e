' Exposes remote SOAP operations as methods on a client proxy. Each operation can be called in two
' ways: a blocking call that returns the decoded response, or an event-based call that returns at
' once and later raises a matching completed event. A blocking method passes its arguments, in
' declared order, to the base class Invoke under its own method name and casts the first result
' element. An async method creates a per-operation callback delegate the first time it is needed
' and hands it to InvokeAsync along with the caller's state. That callback wraps the base
' completion data in a typed argument and raises the operation's event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_WebCloud
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Private Sub OnRamos_Completo_GetOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached. With no handler, the
            ' finished call's outcome, including any error it carried, is dropped without notice.
            If (Not (Me.Ramos_Completo_GetCompletedEvent) Is Nothing) Then
                ' The base class delivers its completion data as Object, so it must be cast back
                ' to InvokeCompletedEventArgs to reach Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on unchanged, so the returned value stays in
                ' its first element, the same slot the blocking method reads.
                RaiseEvent Ramos_Completo_GetCompleted(Me, New Ramos_Completo_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Ramos_Completo_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Ramos_Completo_Put(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal RamosTodos15 As String) As String
            ' Invoke looks up the method of this class whose name equals the string
            ' "Ramos_Completo_Put" to read its SOAP attribute and parameter list. The string must
            ' therefore equal the method's name, and the array must list the arguments in
            ' declaration order. Changing only one side breaks the call. The call blocks until the
            ' response arrives and throws if the server answers with a SOAP fault.
            Dim results() As Object = Me.Invoke("Ramos_Completo_Put", New Object() {User, Psw, Tipo, RamosTodos15})
            ' The operation's return value is at index 0 of the results. If that slot holds
            ' Nothing, CType yields Nothing rather than failing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Ramos_Completo_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal RamosTodos15 As String)
            ' Passing Nothing as the state means the completed event carries no caller token. A
            ' caller running several of these at once cannot tell the results apart by UserState.
            Me.Ramos_Completo_PutAsync(User, Psw, Tipo, RamosTodos15, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Ramos_Completo_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal RamosTodos15 As String, ByVal userState As Object)
            ' The delegate is built once and reused; later calls find the field already set and
            ' skip creating it.
            If (Me.Ramos_Completo_PutOperationCompleted Is Nothing) Then
                ' Points the callback at the private handler below, which turns the raw completion
                ' into the typed event.
                Me.Ramos_Completo_PutOperationCompleted = AddressOf Me.OnRamos_Completo_PutOperationCompleted
            End If
            ' Returns immediately. The base class sends the request in the background and runs the
            ' callback when a response, a fault or a cancellation arrives, with userState handed
            ' back unchanged. Errors surface through the event argument, not as an exception
            ' thrown here.
            Me.InvokeAsync("Ramos_Completo_Put", New Object() {User, Psw, Tipo, RamosTodos15}, Me.Ramos_Completo_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for asynchronous Ramos_Completo_Put calls; it only forwards data and
        ''' does no decoding of its own.
        ''' </summary>
        Private Sub OnRamos_Completo_PutOperationCompleted(ByVal arg As Object)
            ' Same guard as the get handler above: without a subscriber, a finished put leaves no
            ' trace.
            If (Not (Me.Ramos_Completo_PutCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync always passing this argument type to its
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result of the put travels inside Results, together with the error,
                ' cancellation flag and original state.
                RaiseEvent Ramos_Completo_PutCompleted(Me, New Ramos_Completo_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Cobertura_Completo_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cobertura_Completo_Get(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Only the credentials and Tipo are sent. With the wrapped parameter style, Invoke
            ' serializes each one as a child element, named after the parameter, inside an element
            ' named after the operation.
            Dim results() As Object = Me.Invoke("Cobertura_Completo_Get", New Object() {User, Psw, Tipo})
            ' A server fault throws before this line; otherwise the string result is read from the
            ' first slot.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Cobertura_Completo_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards to the stateful overload with Nothing as the state object.
            Me.Cobertura_Completo_GetAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Cobertura_Completo_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Checked on every async start, so only the first call allocates the callback.
            If (Me.Cobertura_Completo_GetOperationCompleted Is Nothing) Then
                ' Stored in the field so every asynchronous Cobertura_Completo_Get call shares one
                ' delegate.
                Me.Cobertura_Completo_GetOperationCompleted = AddressOf Me.OnCobertura_Completo_GetOperationCompleted
            End If
            ' The operation name and argument array here must match Cobertura_Completo_Get above.
            ' The base class resolves the SOAP details from that method, not from this async one.
            Me.InvokeAsync("Cobertura_Completo_Get", New Object() {User, Psw, Tipo}, Me.Cobertura_Completo_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for Cobertura_Completo_Get calls started through InvokeAsync.
        ''' </summary>
        Private Sub OnCobertura_Completo_GetOperationCompleted(ByVal arg As Object)
            ' Skips building the event argument when nothing listens.
            If (Not (Me.Cobertura_Completo_GetCompletedEvent) Is Nothing) Then
                ' Converts the untyped callback argument so its four completion values can be
                ' read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive this proxy as sender, so one handler can serve several proxy
                ' instances.
                RaiseEvent Cobertura_Completo_GetCompleted(Me, New Cobertura_Completo_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Cobertura_Completo_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cobertura_Completo_Put(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal CoberturasTodos63 As String) As String
            ' CoberturasTodos63 is sent as a plain string. The serializer escapes any markup
            ' characters in it instead of embedding them as XML.
            Dim results() As Object = Me.Invoke("Cobertura_Completo_Put", New Object() {User, Psw, Tipo, CoberturasTodos63})
            ' Returns the server's string reply as-is; nothing here interprets its content.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Cobertura_Completo_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal CoberturasTodos63 As String)
            ' Shorter overload that forwards to the stateful version with Nothing as the state.
            Me.Cobertura_Completo_PutAsync(User, Psw, Tipo, CoberturasTodos63, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Cobertura_Completo_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal CoberturasTodos63 As String, ByVal userState As Object)
            ' Lazily creates the callback for this put the first time any async put is started.
            If (Me.Cobertura_Completo_PutOperationCompleted Is Nothing) Then
                ' After this assignment the field is never reset here, so the same delegate serves
                ' every later call.
                Me.Cobertura_Completo_PutOperationCompleted = AddressOf Me.OnCobertura_Completo_PutOperationCompleted
            End If
            ' The four arguments keep the order of Cobertura_Completo_Put; reordering them would
            ' send values under the wrong element names.
            Me.InvokeAsync("Cobertura_Completo_Put", New Object() {User, Psw, Tipo, CoberturasTodos63}, Me.Cobertura_Completo_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished Cobertura_Completo_Put call from the base class.
        ''' </summary>
        Private Sub OnCobertura_Completo_PutOperationCompleted(ByVal arg As Object)
            ' With no subscribers, the reply and any error are discarded.
            If (Not (Me.Cobertura_Completo_PutCompletedEvent) Is Nothing) Then
                ' The argument's concrete type is InvokeCompletedEventArgs, so this cast matches
                ' what InvokeAsync passes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through so handlers can check them before using
                ' the result.
                RaiseEvent Cobertura_Completo_PutCompleted(Me, New Cobertura_Completo_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubAgentes_Completa_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubAgentes_Completa_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As SubAgentes_Completa_Estructura
            ' Num01 sits between the credentials and Tipo. The array must follow the method's
            ' parameter order, not the order suggested by the operation name.
            Dim results() As Object = Me.Invoke("SubAgentes_Completa_Get", New Object() {User, Psw, Num01, Tipo})
            ' Results(0) has already been deserialized by XmlSerializer into
            ' SubAgentes_Completa_Estructura; the cast only changes its static type.
            Return CType(results(0),SubAgentes_Completa_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SubAgentes_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Delegates to the stateful overload, leaving UserState as Nothing in the completed
            ' event.
            Me.SubAgentes_Completa_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SubAgentes_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate is created only if the field is still empty.
            If (Me.SubAgentes_Completa_GetOperationCompleted Is Nothing) Then
                ' Binds the callback that raises SubAgentes_Completa_GetCompleted.
                Me.SubAgentes_Completa_GetOperationCompleted = AddressOf Me.OnSubAgentes_Completa_GetOperationCompleted
            End If
            ' Starts the request without blocking; the structure result reaches handlers only
            ' through the completed event.
            Me.InvokeAsync("SubAgentes_Completa_Get", New Object() {User, Psw, Num01, Tipo}, Me.SubAgentes_Completa_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for asynchronous SubAgentes_Completa_Get; it forwards the deserialized
        ''' structure untouched.
        ''' </summary>
        Private Sub OnSubAgentes_Completa_GetOperationCompleted(ByVal arg As Object)
            ' Handler check happens here, after the network call has already finished.
            If (Not (Me.SubAgentes_Completa_GetCompletedEvent) Is Nothing) Then
                ' Reads the completion data the base class collected for this call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The structure stays inside Results; the typed event argument is responsible for
                ' exposing it.
                RaiseEvent SubAgentes_Completa_GetCompleted(Me, New SubAgentes_Completa_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_SubAgentes_Completa_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_SubAgentes_Completa_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As SubAgentes_Completa_Estructura, ByVal Tipo As String) As String
            ' Estructura is serialized by XmlSerializer into the request body, so only its public
            ' read/write properties and fields are sent. Tipo follows it, matching the declared
            ' order.
            Dim results() As Object = Me.Invoke("NoOperativo_SubAgentes_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The reply to this put is a string, unlike the structure returned by the matching
            ' get.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_SubAgentes_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As SubAgentes_Completa_Estructura, ByVal Tipo As String)
            ' Adds Nothing as the sixth argument and defers to the overload that accepts state.
            Me.NoOperativo_SubAgentes_Completa_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_SubAgentes_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As SubAgentes_Completa_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Lazily prepares the callback shared by all asynchronous calls of this operation.
            If (Me.NoOperativo_SubAgentes_Completa_PutOperationCompleted Is Nothing) Then
                ' Wires the callback to the handler that raises
                ' NoOperativo_SubAgentes_Completa_PutCompleted.
                Me.NoOperativo_SubAgentes_Completa_PutOperationCompleted = AddressOf Me.OnNoOperativo_SubAgentes_Completa_PutOperationCompleted
            End If
            ' Sends five arguments, including the structure, in the same order as the blocking
            ' method.
            Me.InvokeAsync("NoOperativo_SubAgentes_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_SubAgentes_Completa_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once the asynchronous NoOperativo_SubAgentes_Completa_Put call ends, whether it
        ''' succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnNoOperativo_SubAgentes_Completa_PutOperationCompleted(ByVal arg As Object)
            ' A finished call with no listener is silently ignored.
            If (Not (Me.NoOperativo_SubAgentes_Completa_PutCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data from the Object parameter.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs the string reply and status flags into the operation's own event argument
                ' type.
                RaiseEvent NoOperativo_SubAgentes_Completa_PutCompleted(Me, New NoOperativo_SubAgentes_Completa_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubAgentes01_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubAgentes01_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As SubAgentes01_Estructura
            ' Same input shape as SubAgentes_Completa_Get, but it names a different SOAP operation
            ' and returns a different structure type.
            Dim results() As Object = Me.Invoke("SubAgentes01_Get", New Object() {User, Psw, Num01, Tipo})
            ' Casts the deserialized reply to SubAgentes01_Estructura.
            Return CType(results(0),SubAgentes01_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SubAgentes01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Convenience overload with no state object.
            Me.SubAgentes01_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SubAgentes01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Creates the callback delegate only on first use.
            If (Me.SubAgentes01_GetOperationCompleted Is Nothing) Then
                ' Routes completion to OnSubAgentes01_GetOperationCompleted.
                Me.SubAgentes01_GetOperationCompleted = AddressOf Me.OnSubAgentes01_GetOperationCompleted
            End If
            ' The argument list must match SubAgentes01_Get exactly, since the base class reads
            ' the parameter layout from that method.
            Me.InvokeAsync("SubAgentes01_Get", New Object() {User, Psw, Num01, Tipo}, Me.SubAgentes01_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for asynchronous SubAgentes01_Get.
        ''' </summary>
        Private Sub OnSubAgentes01_GetOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached.
            If (Not (Me.SubAgentes01_GetCompletedEvent) Is Nothing) Then
                ' Needed to reach the results and status of the finished call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with this proxy as sender and the call's original state.
                RaiseEvent SubAgentes01_GetCompleted(Me, New SubAgentes01_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_SubAgentes01_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_SubAgentes01_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As SubAgentes01_Estructura, ByVal Tipo As String) As String
            ' The SubAgentes01_Estructura instance is sent as XML in fourth position, with Tipo
            ' last.
            Dim results() As Object = Me.Invoke("NoOperativo_SubAgentes01_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' Only the string reply is returned; the sent structure is not read back.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_SubAgentes01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As SubAgentes01_Estructura, ByVal Tipo As String)
            ' Forwards with Nothing as the state.
            Me.NoOperativo_SubAgentes01_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_SubAgentes01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As SubAgentes01_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Allocates the callback on the first async call only.
            If (Me.NoOperativo_SubAgentes01_PutOperationCompleted Is Nothing) Then
                ' Links the callback to its completion handler.
                Me.NoOperativo_SubAgentes01_PutOperationCompleted = AddressOf Me.OnNoOperativo_SubAgentes01_PutOperationCompleted
            End If
            ' Starts the put in the background; the outcome arrives through
            ' NoOperativo_SubAgentes01_PutCompleted.
            Me.InvokeAsync("NoOperativo_SubAgentes01_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_SubAgentes01_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of asynchronous NoOperativo_SubAgentes01_Put calls.
        ''' </summary>
        Private Sub OnNoOperativo_SubAgentes01_PutOperationCompleted(ByVal arg As Object)
            ' Skips raising when there are no subscribers.
            If (Not (Me.NoOperativo_SubAgentes01_PutCompletedEvent) Is Nothing) Then
                ' Casts the base completion data to its known type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the reply, error, cancellation flag and state together.
                RaiseEvent NoOperativo_SubAgentes01_PutCompleted(Me, New NoOperativo_SubAgentes01_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubAgentes02_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubAgentes02_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal Letra01 As String) As SubAgentes02_Estructura
            ' Letra01 comes fifth, which makes this the only get here with five inputs. It must
            ' stay last in the array.
            Dim results() As Object = Me.Invoke("SubAgentes02_Get", New Object() {User, Psw, Num01, Tipo, Letra01})
            ' Returns the reply as SubAgentes02_Estructura.
            Return CType(results(0),SubAgentes02_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SubAgentes02_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal Letra01 As String)
            ' Appends Nothing as the sixth argument, after Letra01.
            Me.SubAgentes02_GetAsync(User, Psw, Num01, Tipo, Letra01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SubAgentes02_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal Letra01 As String, ByVal userState As Object)
            ' The callback field is filled on the first async request.
            If (Me.SubAgentes02_GetOperationCompleted Is Nothing) Then
                ' Uses the handler that raises SubAgentes02_GetCompleted.
                Me.SubAgentes02_GetOperationCompleted = AddressOf Me.OnSubAgentes02_GetOperationCompleted
            End If
            ' The five-element array mirrors SubAgentes02_Get, including Letra01 at the end.
            Me.InvokeAsync("SubAgentes02_Get", New Object() {User, Psw, Num01, Tipo, Letra01}, Me.SubAgentes02_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for asynchronous SubAgentes02_Get.
        ''' </summary>
        Private Sub OnSubAgentes02_GetOperationCompleted(ByVal arg As Object)
            ' Does nothing when no listener is attached.
            If (Not (Me.SubAgentes02_GetCompletedEvent) Is Nothing) Then
                ' Gives access to the deserialized structure and the call status.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SubAgentes02_GetCompleted with the structure still held in Results.
                RaiseEvent SubAgentes02_GetCompleted(Me, New SubAgentes02_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_SubAgentes02_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_SubAgentes02_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As SubAgentes02_Estructura, ByVal Tipo As String) As String
            ' The structure parameter is SubAgentes02_Estructura and takes the fourth position,
            ' and there is no Letra01 input here.
            Dim results() As Object = Me.Invoke("NoOperativo_SubAgentes02_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The reply is a string taken from the first result slot.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_SubAgentes02_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As SubAgentes02_Estructura, ByVal Tipo As String)
            ' Defaults the state to Nothing.
            Me.NoOperativo_SubAgentes02_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_SubAgentes02_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As SubAgentes02_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate is created lazily, once per proxy instance.
            If (Me.NoOperativo_SubAgentes02_PutOperationCompleted Is Nothing) Then
                ' Assigns the handler for NoOperativo_SubAgentes02_Put completion.
                Me.NoOperativo_SubAgentes02_PutOperationCompleted = AddressOf Me.OnNoOperativo_SubAgentes02_PutOperationCompleted
            End If
            ' Sends the same five arguments as the blocking put, without waiting for the reply.
            Me.InvokeAsync("NoOperativo_SubAgentes02_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_SubAgentes02_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous NoOperativo_SubAgentes02_Put call ends.
        ''' </summary>
        Private Sub OnNoOperativo_SubAgentes02_PutOperationCompleted(ByVal arg As Object)
            ' Returns early in effect when nothing subscribes.
            If (Not (Me.NoOperativo_SubAgentes02_PutCompletedEvent) Is Nothing) Then
                ' Casts the callback argument to read its fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the result in NoOperativo_SubAgentes02_PutCompletedEventArgs.
                RaiseEvent NoOperativo_SubAgentes02_PutCompleted(Me, New NoOperativo_SubAgentes02_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubAgentes03_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubAgentes03_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As SubAgentes03_Estructura
            ' Same four inputs as SubAgentes01_Get, sent to the SubAgentes03_Get operation.
            Dim results() As Object = Me.Invoke("SubAgentes03_Get", New Object() {User, Psw, Num01, Tipo})
            ' Casts the result to SubAgentes03_Estructura.
            Return CType(results(0),SubAgentes03_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SubAgentes03_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Calls the stateful overload with Nothing.
            Me.SubAgentes03_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SubAgentes03_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Builds the callback only when the field is empty.
            If (Me.SubAgentes03_GetOperationCompleted Is Nothing) Then
                ' Connects the callback to OnSubAgentes03_GetOperationCompleted.
                Me.SubAgentes03_GetOperationCompleted = AddressOf Me.OnSubAgentes03_GetOperationCompleted
            End If
            ' Non-blocking start; the result is reported through SubAgentes03_GetCompleted.
            Me.InvokeAsync("SubAgentes03_Get", New Object() {User, Psw, Num01, Tipo}, Me.SubAgentes03_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for asynchronous SubAgentes03_Get.
        ''' </summary>
        Private Sub OnSubAgentes03_GetOperationCompleted(ByVal arg As Object)
            ' Drops the result when no handler exists.
            If (Not (Me.SubAgentes03_GetCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with the completion data passed through unchanged.
                RaiseEvent SubAgentes03_GetCompleted(Me, New SubAgentes03_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_SubAgentes03_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_SubAgentes03_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As SubAgentes03_Estructura, ByVal Tipo As String) As String
            ' Sends SubAgentes03_Estructura in fourth position and Tipo last.
            Dim results() As Object = Me.Invoke("NoOperativo_SubAgentes03_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' Returns the string answer.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_SubAgentes03_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As SubAgentes03_Estructura, ByVal Tipo As String)
            ' Forwards with no state object.
            Me.NoOperativo_SubAgentes03_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_SubAgentes03_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As SubAgentes03_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy creation avoids building a new delegate on every call.
            If (Me.NoOperativo_SubAgentes03_PutOperationCompleted Is Nothing) Then
                ' Binds to the put's completion handler.
                Me.NoOperativo_SubAgentes03_PutOperationCompleted = AddressOf Me.OnNoOperativo_SubAgentes03_PutOperationCompleted
            End If
            ' The array order must stay equal to NoOperativo_SubAgentes03_Put's parameter list.
            Me.InvokeAsync("NoOperativo_SubAgentes03_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_SubAgentes03_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of asynchronous NoOperativo_SubAgentes03_Put.
        ''' </summary>
        Private Sub OnNoOperativo_SubAgentes03_PutOperationCompleted(ByVal arg As Object)
            ' No subscribers means nothing is raised.
            If (Not (Me.NoOperativo_SubAgentes03_PutCompletedEvent) Is Nothing) Then
                ' Casts the base callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the put's completed event with the reply and status.
                RaiseEvent NoOperativo_SubAgentes03_PutCompleted(Me, New NoOperativo_SubAgentes03_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubAgentes_Completa_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubAgentes_Completa_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As SubAgentes_Completa_Estructura
            ' Takes the same inputs and returns the same structure type as
            ' SubAgentes_Completa_Get, but it is a separate SOAP operation. Each name string must
            ' match its own method.
            Dim results() As Object = Me.Invoke("SubAgentes_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' The reply is deserialized into SubAgentes_Completa_Estructura, like the non-suffixed
            ' get.
            Return CType(results(0),SubAgentes_Completa_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SubAgentes_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards with Nothing as the state.
            Me.SubAgentes_Completa_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SubAgentes_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The callback for this operation is created on first use.
            If (Me.SubAgentes_Completa_Get_CRIPOperationCompleted Is Nothing) Then
                ' Routes completion to the _CRIP handler, separate from SubAgentes_Completa_Get's,
                ' so each raises its own event.
                Me.SubAgentes_Completa_Get_CRIPOperationCompleted = AddressOf Me.OnSubAgentes_Completa_Get_CRIPOperationCompleted
            End If
            ' Starts the _CRIP request; its result reaches only
            ' SubAgentes_Completa_Get_CRIPCompleted handlers.
            Me.InvokeAsync("SubAgentes_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.SubAgentes_Completa_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for asynchronous SubAgentes_Completa_Get_CRIP.
        ''' </summary>
        Private Sub OnSubAgentes_Completa_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' The result is discarded if nobody has subscribed.
            If (Not (Me.SubAgentes_Completa_Get_CRIPCompletedEvent) Is Nothing) Then
                ' Casts to reach the four completion values.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the _CRIP completed event with this proxy as sender and the caller's
                ' state.
                RaiseEvent SubAgentes_Completa_Get_CRIPCompleted(Me, New SubAgentes_Completa_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
