' Client-side SOAP calls to a remote web service, grouped by operation. Most operations have a
' blocking function that sends its arguments through Invoke and casts the first returned object, a
' short Async overload that forwards with a Nothing user state, a full Async overload that starts
' the call through InvokeAsync, and a private completion handler. On the asynchronous path,
' control goes from the full overload to the base class, which later calls the cached
' per-operation delegate with an InvokeCompletedEventArgs; the handler then raises the matching
' Completed event. The delegate fields and the events belong to the proxy instance, so a handler
' must be attached before the call it should observe completes.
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
        Public Overloads Sub Guarda_Registro_WebSerAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo_Fichero As String, ByVal Numero_Fichero As String, ByVal NumFicha As String, ByVal NommbreFichero As String, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call through this proxy
            ' instance and reused afterwards, so every later call hands InvokeAsync the same
            ' delegate object, which the base class runs once the reply, a failure or a
            ' cancellation arrives.
            If (Me.Guarda_Registro_WebSerOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so completions of calls started
                ' here are reported through this proxy's own event.
                Me.Guarda_Registro_WebSerOperationCompleted = AddressOf Me.OnGuarda_Registro_WebSerOperationCompleted
            End If
            ' The object array is positional: InvokeAsync matches it by position to the parameters
            ' of the SOAP method of that name, so the six values must stay in User, Psw,
            ' Tipo_Fichero, Numero_Fichero, NumFicha, NommbreFichero order. userState is passed
            ' through unchanged to the completed event and is also the key CancelAsync takes to
            ' cancel this pending call.
            Me.InvokeAsync("Guarda_Registro_WebSer", New Object() {User, Psw, Tipo_Fichero, Numero_Fichero, NumFicha, NommbreFichero}, Me.Guarda_Registro_WebSerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The parameter is typed Object because the callback is a SendOrPostCallback; the cast
        ''' below depends on InvokeAsync passing an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnGuarda_Registro_WebSerOperationCompleted(ByVal arg As Object)
            ' Guarda_Registro_WebSerCompletedEvent is the backing field that Visual Basic creates
            ' for the Guarda_Registro_WebSerCompleted event. It is Nothing while no handler is
            ' attached, and in that case the cast and the allocation are skipped and the outcome
            ' of the call is dropped.
            If (Not (Me.Guarda_Registro_WebSerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized reply values, Error carries the exception when
                ' the call failed, and Cancelled is True after CancelAsync. The typed args object
                ' receives all four so that a handler can tell these cases apart.
                RaiseEvent Guarda_Registro_WebSerCompleted(Me, New Guarda_Registro_WebSerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Chequea_Nuevos_Ficheros_SubAgentesNN2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Chequea_Nuevos_Ficheros_SubAgentesNN2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Invoke blocks until the reply arrives. It serializes the three strings as child
            ' elements of a wrapped Chequea_Nuevos_Ficheros_SubAgentesNN2 element. A server fault
            ' surfaces as a thrown SoapException and a transport failure as a thrown exception,
            ' not as an error value in the returned string.
            Dim results() As Object = Me.Invoke("Chequea_Nuevos_Ficheros_SubAgentesNN2", New Object() {User, Psw, Tipo})
            ' results holds the return value first, followed by any ByRef values. With only ByVal
            ' parameters here, index 0 is the whole answer. A missing or nil result element
            ' arrives as Nothing, and CType passes it on as Nothing rather than as an empty
            ' string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Chequea_Nuevos_Ficheros_SubAgentesNN2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Passing Nothing as userState is allowed, and the completed event then reports
            ' Nothing in UserState. A caller that starts several of these calls at once needs its
            ' own distinct userState values to match each completion to its request.
            Chequea_Nuevos_Ficheros_SubAgentesNN2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Chequea_Nuevos_Ficheros_SubAgentesNN2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' The field is tested before it is assigned, so the proxy keeps one delegate instance
            ' for this operation for its whole lifetime.
            If (Me.Chequea_Nuevos_Ficheros_SubAgentesNN2OperationCompleted Is Nothing) Then
                Me.Chequea_Nuevos_Ficheros_SubAgentesNN2OperationCompleted = AddressOf Me.OnChequea_Nuevos_Ficheros_SubAgentesNN2OperationCompleted
            End If
            ' The call returns at once while the request runs in the background. The handler below
            ' is posted through the synchronization context captured when the call starts, so a
            ' Windows Forms or WPF caller receives the completed event on its UI thread.
            Me.InvokeAsync("Chequea_Nuevos_Ficheros_SubAgentesNN2", New Object() {User, Psw, Tipo}, Me.Chequea_Nuevos_Ficheros_SubAgentesNN2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler is reached only through the delegate cached above, and only after the base
        ''' class has finished the request started by the full Async overload.
        ''' </summary>
        Private Sub OnChequea_Nuevos_Ficheros_SubAgentesNN2OperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the outcome of the call, including any Error, is discarded
            ' silently.
            If (Not (Me.Chequea_Nuevos_Ficheros_SubAgentesNN2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string answer stays inside invokeArgs.Results, and the typed args class is
                ' the place where it is exposed to handlers of
                ' Chequea_Nuevos_Ficheros_SubAgentesNN2Completed.
                RaiseEvent Chequea_Nuevos_Ficheros_SubAgentesNN2Completed(Me, New Chequea_Nuevos_Ficheros_SubAgentesNN2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Crea_Directorios_Inicial_Cloud", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Crea_Directorios_Inicial_Cloud(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' The first attribute argument is sent as the SOAPAction header, and Wrapped/Literal
            ' shapes the body. With User "u", Psw "p" and Tipo "t", the body holds one
            ' Crea_Directorios_Inicial_Cloud element with User, Psw and Tipo children in that
            ' order. The reply's Crea_Directorios_Inicial_CloudResult element becomes results(0).
            Dim results() As Object = Me.Invoke("Crea_Directorios_Inicial_Cloud", New Object() {User, Psw, Tipo})
            ' The server's answer is returned as text, and nothing in this method inspects it. Any
            ' success or failure codes it carries are left for the caller to interpret.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Crea_Directorios_Inicial_CloudAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' The method forwards to the five-argument overload, so both overloads share the same
            ' cached delegate and the same completed event.
            Crea_Directorios_Inicial_CloudAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Crea_Directorios_Inicial_CloudAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Two calls that are in flight at the same time reuse this one delegate, and they are
            ' told apart only by the userState they carry.
            If (Me.Crea_Directorios_Inicial_CloudOperationCompleted Is Nothing) Then
                Me.Crea_Directorios_Inicial_CloudOperationCompleted = AddressOf Me.OnCrea_Directorios_Inicial_CloudOperationCompleted
            End If
            ' The argument order here must match the blocking Crea_Directorios_Inicial_Cloud
            ' exactly, because both are serialized against the same SOAP method definition.
            Me.InvokeAsync("Crea_Directorios_Inicial_Cloud", New Object() {User, Psw, Tipo}, Me.Crea_Directorios_Inicial_CloudOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler runs once per completed, failed or cancelled call of this operation.
        ''' </summary>
        Private Sub OnCrea_Directorios_Inicial_CloudOperationCompleted(ByVal arg As Object)
            ' The test reads the implicit event field, so subscribers added or removed on another
            ' thread while the call is running decide whether anything is raised.
            If (Not (Me.Crea_Directorios_Inicial_CloudCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with Me as the sender, so one handler attached to several
                ' proxies can tell which proxy finished.
                RaiseEvent Crea_Directorios_Inicial_CloudCompleted(Me, New Crea_Directorios_Inicial_CloudCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Crea_Directorios_Cloud", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Crea_Directorios_Cloud(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' The signature and the return type are the same as Crea_Directorios_Inicial_Cloud.
            ' Only the operation name and the SOAPAction differ, so the server is the one that
            ' chooses which behavior runs, and swapping the two names would silently call the
            ' other operation.
            Dim results() As Object = Me.Invoke("Crea_Directorios_Cloud", New Object() {User, Psw, Tipo})
            ' An empty string is a real server answer here, and an absent result element arrives
            ' as Nothing; callers that test only for one of these miss the other.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Crea_Directorios_CloudAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' The same user-state rules apply as for the other short overloads: the completion
            ' carries Nothing as its UserState.
            Crea_Directorios_CloudAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Crea_Directorios_CloudAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Crea_Directorios_CloudOperationCompleted Is Nothing) Then
                ' The handler is assigned only on the first call, so replacing
                ' OnCrea_Directorios_CloudOperationCompleted later would not affect a proxy
                ' instance that has already made an asynchronous call.
                Me.Crea_Directorios_CloudOperationCompleted = AddressOf Me.OnCrea_Directorios_CloudOperationCompleted
            End If
            ' Tipo travels third, after the credentials, in the same order the blocking version
            ' uses.
            Me.InvokeAsync("Crea_Directorios_Cloud", New Object() {User, Psw, Tipo}, Me.Crea_Directorios_CloudOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrea_Directorios_CloudOperationCompleted(ByVal arg As Object)
            ' No subscriber means the call still runs on the server but its result is never seen
            ' by this process.
            If (Not (Me.Crea_Directorios_CloudCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are copied as they are, so a cancelled call still reports its
                ' own userState.
                RaiseEvent Crea_Directorios_CloudCompleted(Me, New Crea_Directorios_CloudCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Crea_Directorios_Inicial_Cloud_DEMO", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Crea_Directorios_Inicial_Cloud_DEMO(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' The arguments and the result type are shaped exactly like the non-DEMO directory
            ' operations. The SOAP operation name is the only thing that routes the request to the
            ' DEMO behavior on the server.
            Dim results() As Object = Me.Invoke("Crea_Directorios_Inicial_Cloud_DEMO", New Object() {User, Psw, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Crea_Directorios_Inicial_Cloud_DEMOAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' The method forwards with Nothing as the user state, so the completed event reports
            ' no state for calls started through this overload.
            Crea_Directorios_Inicial_Cloud_DEMOAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Crea_Directorios_Inicial_Cloud_DEMOAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Crea_Directorios_Inicial_Cloud_DEMOOperationCompleted Is Nothing) Then
                ' The delegate cached here is used only for the DEMO operation, and each operation
                ' in this class keeps a separate field.
                Me.Crea_Directorios_Inicial_Cloud_DEMOOperationCompleted = AddressOf Me.OnCrea_Directorios_Inicial_Cloud_DEMOOperationCompleted
            End If
            ' The name string must match the SOAP method name exactly; a typo fails only at run
            ' time, when the base class looks the method up.
            Me.InvokeAsync("Crea_Directorios_Inicial_Cloud_DEMO", New Object() {User, Psw, Tipo}, Me.Crea_Directorios_Inicial_Cloud_DEMOOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrea_Directorios_Inicial_Cloud_DEMOOperationCompleted(ByVal arg As Object)
            If (Not (Me.Crea_Directorios_Inicial_Cloud_DEMOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Crea_Directorios_Inicial_Cloud_DEMOCompleted subscribers receive their own
                ' args type, even though the payload is a single string, just as in the other
                ' directory operations.
                RaiseEvent Crea_Directorios_Inicial_Cloud_DEMOCompleted(Me, New Crea_Directorios_Inicial_Cloud_DEMOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modificar_Numero_BD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modificar_Numero_BD(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Modifica01 As String) As String
            ' Four strings are sent. Modifica01 is the last child element of the request, and its
            ' text reaches the server as the caller wrote it, since this method does no conversion
            ' or validation.
            Dim results() As Object = Me.Invoke("Modificar_Numero_BD", New Object() {User, Psw, Tipo, Modifica01})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Modificar_Numero_BDAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Modifica01 As String)
            ' The short overload keeps the same four-argument order and adds Nothing as the state.
            Modificar_Numero_BDAsync(User, Psw, Tipo, Modifica01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Modificar_Numero_BDAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Modifica01 As String, ByVal userState As Object)
            If (Me.Modificar_Numero_BDOperationCompleted Is Nothing) Then
                Me.Modificar_Numero_BDOperationCompleted = AddressOf Me.OnModificar_Numero_BDOperationCompleted
            End If
            ' The array lists the values in the order User, Psw, Tipo, Modifica01. Reordering it
            ' without changing the parameter order of the blocking method would send each value
            ' under the wrong element name.
            Me.InvokeAsync("Modificar_Numero_BD", New Object() {User, Psw, Tipo, Modifica01}, Me.Modificar_Numero_BDOperationCompleted, userState)
        End Sub
        
        Private Sub OnModificar_Numero_BDOperationCompleted(ByVal arg As Object)
            If (Not (Me.Modificar_Numero_BDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler receives the server string through the typed args and should check
                ' Error before using it.
                RaiseEvent Modificar_Numero_BDCompleted(Me, New Modificar_Numero_BDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Causas_Anulacion_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Causas_Anulacion_Get(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Num01 As String) As String
            ' Here Num01 comes after Tipo, which is the reverse of the Siniestros and Propuestas
            ' calls below. Because every argument is a String, a swapped call still compiles and
            ' sends the values under the wrong elements.
            Dim results() As Object = Me.Invoke("Causas_Anulacion_Get", New Object() {User, Psw, Tipo, Num01})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Causas_Anulacion_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Num01 As String)
            ' Num01 stays fourth in this forwarding call, and Nothing fills the userState slot.
            Causas_Anulacion_GetAsync(User, Psw, Tipo, Num01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Causas_Anulacion_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Num01 As String, ByVal userState As Object)
            If (Me.Causas_Anulacion_GetOperationCompleted Is Nothing) Then
                Me.Causas_Anulacion_GetOperationCompleted = AddressOf Me.OnCausas_Anulacion_GetOperationCompleted
            End If
            ' The same positional rule applies as in the blocking Causas_Anulacion_Get, with Num01
            ' as the fourth entry of the array.
            Me.InvokeAsync("Causas_Anulacion_Get", New Object() {User, Psw, Tipo, Num01}, Me.Causas_Anulacion_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnCausas_Anulacion_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Causas_Anulacion_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion is raised only when Causas_Anulacion_GetCompleted has at least
                ' one handler attached.
                RaiseEvent Causas_Anulacion_GetCompleted(Me, New Causas_Anulacion_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Revisa_Agenda", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Revisa_Agenda(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal FechaAviso01 As String, ByVal HoraAviso01 As String) As String
            ' The date and time for the notice are passed as plain strings, and this method does
            ' no formatting or parsing. The server receives exactly the text the caller supplies,
            ' so the agreed format must be produced before the call.
            Dim results() As Object = Me.Invoke("Revisa_Agenda", New Object() {User, Psw, Tipo, Usuario01, FechaAviso01, HoraAviso01})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Revisa_AgendaAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal FechaAviso01 As String, ByVal HoraAviso01 As String)
            ' All six values pass through to the full overload in their declared order.
            Revisa_AgendaAsync(User, Psw, Tipo, Usuario01, FechaAviso01, HoraAviso01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Revisa_AgendaAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal FechaAviso01 As String, ByVal HoraAviso01 As String, ByVal userState As Object)
            If (Me.Revisa_AgendaOperationCompleted Is Nothing) Then
                Me.Revisa_AgendaOperationCompleted = AddressOf Me.OnRevisa_AgendaOperationCompleted
            End If
            ' A seven-argument call is needed to pass a userState. The six data values form the
            ' array, and userState is given separately to InvokeAsync.
            Me.InvokeAsync("Revisa_Agenda", New Object() {User, Psw, Tipo, Usuario01, FechaAviso01, HoraAviso01}, Me.Revisa_AgendaOperationCompleted, userState)
        End Sub
        
        Private Sub OnRevisa_AgendaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Revisa_AgendaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the same single-result array that the blocking Revisa_Agenda
                ' returns through results(0).
                RaiseEvent Revisa_AgendaCompleted(Me, New Revisa_AgendaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Siniestros01_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Siniestros01_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Siniestros01_Estructura
            ' The parameter order is User, Psw, Num01, Tipo, and the array mirrors it. The reply
            ' is deserialized by XmlSerializer into a Siniestros01_Estructura instead of a string.
            Dim results() As Object = Me.Invoke("Siniestros01_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' The CType is a reference cast of the deserialized object. A nil or missing result
            ' element produces Nothing, so callers must check for Nothing before reading its
            ' members.
            Return CType(results(0),Siniestros01_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Siniestros01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' The forwarding call keeps Num01 before Tipo, in line with the blocking
            ' Siniestros01_Get_CRIP.
            Siniestros01_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Siniestros01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Siniestros01_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Siniestros01_Get_CRIPOperationCompleted = AddressOf Me.OnSiniestros01_Get_CRIPOperationCompleted
            End If
            ' The completion arrives on the captured context, carrying the deserialized
            ' Siniestros01_Estructura inside Results.
            Me.InvokeAsync("Siniestros01_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Siniestros01_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiniestros01_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Siniestros01_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call still raises Siniestros01_Get_CRIPCompleted with Error set, so a
                ' handler that ignores Error reads no usable result.
                RaiseEvent Siniestros01_Get_CRIPCompleted(Me, New Siniestros01_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Siniestros02_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Siniestros02_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Siniestros02_Estructura
            ' The argument layout is the same as in Siniestros01_Get_CRIP, but the reply is read
            ' into Siniestros02_Estructura. Calling the wrong numbered operation would return a
            ' different structure type and fail to compile at the assignment.
            Dim results() As Object = Me.Invoke("Siniestros02_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' As with the other structure results, Nothing is a possible return value when the
            ' reply holds no result element.
            Return CType(results(0),Siniestros02_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Siniestros02_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Siniestros02_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Siniestros02_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Siniestros02_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Siniestros02_Get_CRIPOperationCompleted = AddressOf Me.OnSiniestros02_Get_CRIPOperationCompleted
            End If
            ' Num01 is third and Tipo is fourth in the array, as in the rest of this numbered
            ' family.
            Me.InvokeAsync("Siniestros02_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Siniestros02_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiniestros02_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Siniestros02_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler copies the result array without inspecting it, so the cast to
                ' Siniestros02_Estructura happens in the typed args class.
                RaiseEvent Siniestros02_Get_CRIPCompleted(Me, New Siniestros02_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Siniestros03_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Siniestros03_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Siniestros03_Estructura
            ' The request has the same four-string shape as the other Siniestros calls. Only the
            ' operation name and the Siniestros03_Estructura result type differ.
            Dim results() As Object = Me.Invoke("Siniestros03_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Siniestros03_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Siniestros03_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Siniestros03_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Siniestros03_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Siniestros03_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Siniestros03_Get_CRIPOperationCompleted = AddressOf Me.OnSiniestros03_Get_CRIPOperationCompleted
            End If
            ' The state and delegate handling is the same as for the earlier operations, with its
            ' own cached field for this operation.
            Me.InvokeAsync("Siniestros03_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Siniestros03_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiniestros03_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Siniestros03_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Siniestros03_Get_CRIPCompleted(Me, New Siniestros03_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Siniestros04_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Siniestros04_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Siniestros04_Estructura
            ' Siniestros04_Estructura is filled from the reply's result element, so a change to
            ' that element on the server shows up here as missing members or Nothing.
            Dim results() As Object = Me.Invoke("Siniestros04_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Siniestros04_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Siniestros04_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Siniestros04_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Siniestros04_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Siniestros04_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Siniestros04_Get_CRIPOperationCompleted = AddressOf Me.OnSiniestros04_Get_CRIPOperationCompleted
            End If
            ' Concurrent Siniestros04 calls share one delegate, so distinct userState values are
            ' the only way to pair each reply with its request.
            Me.InvokeAsync("Siniestros04_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Siniestros04_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiniestros04_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Siniestros04_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Siniestros04_Get_CRIPCompleted(Me, New Siniestros04_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas_Completa_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas_Completa_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Propuestas_Completa_Estructura
            ' The arguments follow the Siniestros order, Num01 before Tipo. The reply is
            ' deserialized into Propuestas_Completa_Estructura, and a Nothing result must be
            ' handled by the caller.
            Dim results() As Object = Me.Invoke("Propuestas_Completa_Get", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Propuestas_Completa_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Propuestas_Completa_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Propuestas_Completa_GetOperationCompleted Is Nothing) Then
                Me.Propuestas_Completa_GetOperationCompleted = AddressOf Me.OnPropuestas_Completa_GetOperationCompleted
            End If
            ' The array order must stay User, Psw, Num01, Tipo to match the blocking
            ' Propuestas_Completa_Get.
            Me.InvokeAsync("Propuestas_Completa_Get", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas_Completa_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnPropuestas_Completa_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Propuestas_Completa_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Propuestas_Completa_GetCompleted is the last completion path in this class,
                ' built the same way as the others, with the sender, results, error, cancel flag
                ' and state passed through unchanged.
                RaiseEvent Propuestas_Completa_GetCompleted(Me, New Propuestas_Completa_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
