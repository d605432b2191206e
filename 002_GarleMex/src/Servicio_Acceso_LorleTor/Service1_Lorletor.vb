' Wraps a SOAP web service for Visual Basic callers. Each public operation packs its String
' arguments, in signature order, into an object array and passes the array with the operation's
' name to the inherited Invoke (blocking) or InvokeAsync (non-blocking) of SoapHttpClientProtocol;
' those methods build the request, post it to Url and unpack the reply. An async call completes
' through a per-operation SendOrPostCallback field that is filled on first use; its handler turns
' the framework's InvokeCompletedEventArgs into the operation's own Completed event. The
' constructor reads the endpoint from application settings, and the shadowed Url and
' UseDefaultCredentials properties share one flag, so default credentials switched on
' automatically for a localhost address are switched off again when the address moves elsewhere.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicio_Acceso_LorleTor
    
    ''' <summary>
    ''' Client proxy for the SOAP service bound as Service1_LorletorSoap in the tempuri.org
    ''' namespace. Each operation has a blocking function, two Async overloads, a private completion
    ''' callback and a Completed event. Every argument and every return value is a String.
    ''' DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1_LorletorSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service1_Lorletor
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the completion delegate for Confirma_Acceso. It stays Nothing until the first
        ''' Confirma_AccesoAsync call creates it, and every later async call of that operation on
        ''' this instance reuses the same delegate.
        ''' </summary>
        Private Confirma_AccesoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazy pattern as the field above, with one field per operation. Each field must stay
        ''' paired with its own On...OperationCompleted handler, because InvokeAsync calls whatever
        ''' delegate it is given and that handler decides which Completed event fires.
        ''' </summary>
        Private Confirma_Acceso_WebOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Devuelve_SituacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tipo_de_Servidor_LorleTorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Dominio_y_Ruta_Servidor_LorleTorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Espacio_en_Servidor_LorleTorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Pone_ConectadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Pone_DesconectadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_Permisos_Usuarios_el_SupervisorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Put_Permisos_Usuarios_el_SupervisorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_Permisos_UsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_Lista_UsuariosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_Lista_Usuarios_TodosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Cambiar_SubAgente_del_UsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like every callback field here, it is an instance field, so two proxy instances never
        ''' share completion delegates.
        ''' </summary>
        Private Devuelve_Numero_Licencias_DisponiblesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Recupera_Correo_UsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Modifica_Correo_UsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Recupera_Nombre_ClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Enviar_Correo_al_UsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Revisa_Obligatorio_ClaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Entrada_UsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Salida_UsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Control_UsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Capacidad_ServidorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Guarda_RegistroTraspasoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Recupera_RegistroTraspasoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Devuelve_Lista_Clientes_LorleTorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tiene_AceleraciónOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Modifica_Obligatorio_ClaveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Modifica_Clave_AccesoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Modifica_Clave_Acceso_el_SupervisorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the callback fields. Adding an operation needs a field like this one, plus an
        ''' event, a handler and a pair of Async overloads in the same shape.
        ''' </summary>
        Private Get_SubDominioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True when UseDefaultCredentials reflects a caller's choice; False when it reflects only
        ''' the constructor's automatic localhost setting. The Url setter reads it to decide whether
        ''' it may switch default credentials off by itself. Only the constructor and the shadowed
        ''' UseDefaultCredentials setter write it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Aims a new proxy at the address stored in application settings. The order of steps
        ''' matters because Me.Url and Me.UseDefaultCredentials go through this class's shadowing
        ''' properties, which read and write the credentials flag.
        ''' </summary>
        Public Sub New()
            ' Initialises the SoapHttpClientProtocol base before any of its properties is touched.
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter. Unless the base already holds a
            ' localhost address, that setter's test is False and the setting's value is simply
            ' stored. Each new instance reads the setting again, so a change to it affects only
            ' proxies created afterwards.
            Me.Url = My.MySettings.Default.GarleMex_Servicio_Acceso_LorleTor_Service1_Lorletor
            ' Tests the address just stored. Host localhost with port 8080 takes this branch; host
            ' localhost over http with no port yields Port 80 and goes to Else.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Going through the shadowed setter also sets the flag to True, so the next line
                ' must follow this one to mark the choice as automatic. With the two lines swapped
                ' the flag would stay True, and the Url setter would never drop these credentials.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address the credentials keep the base's value, and the flag
                ' records an explicit choice. Later Url changes on this instance therefore never
                ' switch credentials off automatically.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the address can undo the automatic localhost
        ''' credentials. Shadows hides rather than overrides, so code that holds the proxy through a
        ''' SoapHttpClientProtocol reference reaches the base property and skips this logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are dropped only when all three tests hold: the current address is
                ' local, the credentials were switched on automatically, and the new address is
                ' not local. Moving from localhost port 8080 to another host while the flag is
                ' False sets UseDefaultCredentials to False. Moving from localhost 8080 to
                ' localhost 9090 leaves them on. Because of AndAlso, the new value is parsed as a
                ' Uri only when the first two tests pass.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly rather than the shadowed one, so the flag
                    ' stays False. A later move back to a local address does not switch
                    ' credentials on again, since only the constructor does that.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The address is stored last, so the test above compares the old base address with
                ' the new value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any write, even of the value already in effect,
        ''' records that the caller chose the credentials. The Url setter then leaves them alone.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Set after the base write. The constructor depends on clearing this flag again
                ' right after its own automatic write.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by OnConfirma_AccesoOperationCompleted when a Confirma_AccesoAsync call ends,
        ''' whether it succeeded, failed or was cancelled. Handlers run on the synchronization
        ''' context captured when InvokeAsync was called, for example the UI thread of a Windows
        ''' Forms application.
        ''' </summary>
        Public Event Confirma_AccesoCompleted As Confirma_AccesoCompletedEventHandler
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden field, Confirma_Acceso_WebCompletedEvent.
        ''' The completion handler tests that field for Nothing before building any arguments.
        ''' </summary>
        Public Event Confirma_Acceso_WebCompleted As Confirma_Acceso_WebCompletedEventHandler
        
        Public Event Devuelve_SituacionCompleted As Devuelve_SituacionCompletedEventHandler
        
        Public Event Tipo_de_Servidor_LorleTorCompleted As Tipo_de_Servidor_LorleTorCompletedEventHandler
        
        Public Event Dominio_y_Ruta_Servidor_LorleTorCompleted As Dominio_y_Ruta_Servidor_LorleTorCompletedEventHandler
        
        Public Event Espacio_en_Servidor_LorleTorCompleted As Espacio_en_Servidor_LorleTorCompletedEventHandler
        
        Public Event Pone_ConectadoCompleted As Pone_ConectadoCompletedEventHandler
        
        Public Event Pone_DesconectadoCompleted As Pone_DesconectadoCompletedEventHandler
        
        Public Event Get_Permisos_Usuarios_el_SupervisorCompleted As Get_Permisos_Usuarios_el_SupervisorCompletedEventHandler
        
        Public Event Put_Permisos_Usuarios_el_SupervisorCompleted As Put_Permisos_Usuarios_el_SupervisorCompletedEventHandler
        
        Public Event Get_Permisos_UsuarioCompleted As Get_Permisos_UsuarioCompletedEventHandler
        
        Public Event Get_Lista_UsuariosCompleted As Get_Lista_UsuariosCompletedEventHandler
        
        Public Event Get_Lista_Usuarios_TodosCompleted As Get_Lista_Usuarios_TodosCompletedEventHandler
        
        Public Event Cambiar_SubAgente_del_UsuarioCompleted As Cambiar_SubAgente_del_UsuarioCompletedEventHandler
        
        ''' <summary>
        ''' The blocking form of each operation raises none of these events; only calls started
        ''' through an Async overload reach them.
        ''' </summary>
        Public Event Devuelve_Numero_Licencias_DisponiblesCompleted As Devuelve_Numero_Licencias_DisponiblesCompletedEventHandler
        
        Public Event Recupera_Correo_UsuarioCompleted As Recupera_Correo_UsuarioCompletedEventHandler
        
        Public Event Modifica_Correo_UsuarioCompleted As Modifica_Correo_UsuarioCompletedEventHandler
        
        Public Event Recupera_Nombre_ClienteCompleted As Recupera_Nombre_ClienteCompletedEventHandler
        
        Public Event Enviar_Correo_al_UsuarioCompleted As Enviar_Correo_al_UsuarioCompletedEventHandler
        
        Public Event Revisa_Obligatorio_ClaveCompleted As Revisa_Obligatorio_ClaveCompletedEventHandler
        
        Public Event Entrada_UsuarioCompleted As Entrada_UsuarioCompletedEventHandler
        
        Public Event Salida_UsuarioCompleted As Salida_UsuarioCompletedEventHandler
        
        Public Event Control_UsuarioCompleted As Control_UsuarioCompletedEventHandler
        
        Public Event Capacidad_ServidorCompleted As Capacidad_ServidorCompletedEventHandler
        
        Public Event Guarda_RegistroTraspasoCompleted As Guarda_RegistroTraspasoCompletedEventHandler
        
        Public Event Recupera_RegistroTraspasoCompleted As Recupera_RegistroTraspasoCompletedEventHandler
        
        Public Event Devuelve_Lista_Clientes_LorleTorCompleted As Devuelve_Lista_Clientes_LorleTorCompletedEventHandler
        
        Public Event Tiene_AceleraciónCompleted As Tiene_AceleraciónCompletedEventHandler
        
        Public Event Modifica_Obligatorio_ClaveCompleted As Modifica_Obligatorio_ClaveCompletedEventHandler
        
        Public Event Modifica_Clave_AccesoCompleted As Modifica_Clave_AccesoCompletedEventHandler
        
        Public Event Modifica_Clave_Acceso_el_SupervisorCompleted As Modifica_Clave_Acceso_el_SupervisorCompletedEventHandler
        
        ''' <summary>
        ''' The event list pairs one to one with the callback fields above and with the operations
        ''' below.
        ''' </summary>
        Public Event Get_SubDominioCompleted As Get_SubDominioCompletedEventHandler
        
        ''' <summary>
        ''' The first argument becomes the SOAPAction header. Literal use with Wrapped style sends
        ''' Pedido_Lamb, Psw_Lamb, Usr and Psw as child elements of a Confirma_Acceso wrapper, each
        ''' named after its parameter, so renaming a parameter here changes the XML the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Confirma_Acceso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Confirma_Acceso(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            ' Invoke finds this method's SOAP description by the name string, so the string must
            ' equal the function name. It serializes the array by position against the parameters
            ' and blocks until the reply arrives. A fault returned by the service surfaces as a
            ' SoapException, and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("Confirma_Acceso", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            ' The return value sits at element 0 of the results array. CType to String keeps a
            ' Nothing result as Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Confirma_AccesoAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String)
            ' Passes Nothing as the token, so the Completed event's UserState is Nothing and
            ' handlers cannot tell two overlapping Confirma_Acceso calls apart.
            Me.Confirma_AccesoAsync(Pedido_Lamb, Psw_Lamb, Usr, Psw, Nothing)
        End Sub
        
        Public Overloads Sub Confirma_AccesoAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal userState As Object)
            ' Creates the callback delegate only on first use, so later calls skip the allocation.
            If (Me.Confirma_AccesoOperationCompleted Is Nothing) Then
                Me.Confirma_AccesoOperationCompleted = AddressOf Me.OnConfirma_AccesoOperationCompleted
            End If
            ' Returns at once. The framework sends the request in the background and later posts
            ' the completion delegate with an InvokeCompletedEventArgs as its argument.
            Me.InvokeAsync("Confirma_Acceso", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw}, Me.Confirma_AccesoOperationCompleted, userState)
        End Sub
        
        Private Sub OnConfirma_AccesoOperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed the method does nothing, so the outcome, including any
            ' error, is dropped silently.
            If (Not (Me.Confirma_AccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands on the raw Results array together with Error, Cancelled and UserState.
                ' Results is not read here, so a failed call reaches subscribers without an
                ' exception being thrown at this point.
                RaiseEvent Confirma_AccesoCompleted(Me, New Confirma_AccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the operations around it, this one sends only Usr1 and Psw1, with no Pedido_Lamb
        ''' and Psw_Lamb pair. On the wire the element names are Usr1 and Psw1.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Confirma_Acceso_Web", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Confirma_Acceso_Web(ByVal Usr1 As String, ByVal Psw1 As String) As String
            ' The array needs one entry per parameter, in declaration order. A parameter added to
            ' the signature but not to this array would not be sent in its place.
            Dim results() As Object = Me.Invoke("Confirma_Acceso_Web", New Object() {Usr1, Psw1})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Confirma_Acceso_WebAsync(ByVal Usr1 As String, ByVal Psw1 As String)
            ' Short overload. The call gets no token, and its Completed arguments carry UserState
            ' Nothing.
            Me.Confirma_Acceso_WebAsync(Usr1, Psw1, Nothing)
        End Sub
        
        Public Overloads Sub Confirma_Acceso_WebAsync(ByVal Usr1 As String, ByVal Psw1 As String, ByVal userState As Object)
            If (Me.Confirma_Acceso_WebOperationCompleted Is Nothing) Then
                Me.Confirma_Acceso_WebOperationCompleted = AddressOf Me.OnConfirma_Acceso_WebOperationCompleted
            End If
            ' The name passed here must match the one in Confirma_Acceso_Web's Invoke call,
            ' because both look up the same method description.
            Me.InvokeAsync("Confirma_Acceso_Web", New Object() {Usr1, Psw1}, Me.Confirma_Acceso_WebOperationCompleted, userState)
        End Sub
        
        Private Sub OnConfirma_Acceso_WebOperationCompleted(ByVal arg As Object)
            If (Not (Me.Confirma_Acceso_WebCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When Error is Nothing and Cancelled is False, the string reply is at index 0 of
                ' Results.
                RaiseEvent Confirma_Acceso_WebCompleted(Me, New Confirma_Acceso_WebCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the Pedido_Lamb and Psw_Lamb pair. The same two-parameter shape recurs in
        ''' Tipo_de_Servidor_LorleTor, Dominio_y_Ruta_Servidor_LorleTor,
        ''' Espacio_en_Servidor_LorleTor, Devuelve_Numero_Licencias_Disponibles,
        ''' Recupera_Nombre_Cliente, Devuelve_Lista_Clientes_LorleTor and Tiene_Aceleración.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Devuelve_Situacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Devuelve_Situacion(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
            ' The time limit for this blocking call is the inherited Timeout property, in
            ' milliseconds. When it expires, Invoke throws a WebException instead of returning.
            Dim results() As Object = Me.Invoke("Devuelve_Situacion", New Object() {Pedido_Lamb, Psw_Lamb})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Devuelve_SituacionAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String)
            Me.Devuelve_SituacionAsync(Pedido_Lamb, Psw_Lamb, Nothing)
        End Sub
        
        Public Overloads Sub Devuelve_SituacionAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal userState As Object)
            If (Me.Devuelve_SituacionOperationCompleted Is Nothing) Then
                Me.Devuelve_SituacionOperationCompleted = AddressOf Me.OnDevuelve_SituacionOperationCompleted
            End If
            ' userState is passed through untouched and comes back as UserState on the Completed
            ' arguments, which lets a caller match each reply to its request.
            Me.InvokeAsync("Devuelve_Situacion", New Object() {Pedido_Lamb, Psw_Lamb}, Me.Devuelve_SituacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnDevuelve_SituacionOperationCompleted(ByVal arg As Object)
            ' The same Nothing test guards every handler. Subscribing after a call has started
            ' still catches that call's completion, since the test runs only when the completion
            ' is posted.
            If (Not (Me.Devuelve_SituacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Devuelve_SituacionCompleted(Me, New Devuelve_SituacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tipo_de_Servidor_LorleTor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tipo_de_Servidor_LorleTor(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
            ' Returns the first result as it is; this proxy does no parsing of the returned text.
            Dim results() As Object = Me.Invoke("Tipo_de_Servidor_LorleTor", New Object() {Pedido_Lamb, Psw_Lamb})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Tipo_de_Servidor_LorleTorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String)
            Me.Tipo_de_Servidor_LorleTorAsync(Pedido_Lamb, Psw_Lamb, Nothing)
        End Sub
        
        Public Overloads Sub Tipo_de_Servidor_LorleTorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal userState As Object)
            ' The field test is per operation, so starting Tipo_de_Servidor_LorleTor creates no
            ' callbacks for any other operation.
            If (Me.Tipo_de_Servidor_LorleTorOperationCompleted Is Nothing) Then
                Me.Tipo_de_Servidor_LorleTorOperationCompleted = AddressOf Me.OnTipo_de_Servidor_LorleTorOperationCompleted
            End If
            Me.InvokeAsync("Tipo_de_Servidor_LorleTor", New Object() {Pedido_Lamb, Psw_Lamb}, Me.Tipo_de_Servidor_LorleTorOperationCompleted, userState)
        End Sub
        
        Private Sub OnTipo_de_Servidor_LorleTorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tipo_de_Servidor_LorleTorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy instance, so one handler subscribed to several proxies
                ' can tell them apart by sender.
                RaiseEvent Tipo_de_Servidor_LorleTorCompleted(Me, New Tipo_de_Servidor_LorleTorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction, the request namespace and the response namespace all come from this
        ''' attribute. The response namespace has to match the one the service writes for the reply
        ''' to be read as expected.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Dominio_y_Ruta_Servidor_LorleTor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Dominio_y_Ruta_Servidor_LorleTor(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
            Dim results() As Object = Me.Invoke("Dominio_y_Ruta_Servidor_LorleTor", New Object() {Pedido_Lamb, Psw_Lamb})
            ' A Nothing result comes back to the caller as Nothing. Callers that call methods on
            ' the string must allow for that.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Dominio_y_Ruta_Servidor_LorleTorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String)
            Me.Dominio_y_Ruta_Servidor_LorleTorAsync(Pedido_Lamb, Psw_Lamb, Nothing)
        End Sub
        
        Public Overloads Sub Dominio_y_Ruta_Servidor_LorleTorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal userState As Object)
            If (Me.Dominio_y_Ruta_Servidor_LorleTorOperationCompleted Is Nothing) Then
                Me.Dominio_y_Ruta_Servidor_LorleTorOperationCompleted = AddressOf Me.OnDominio_y_Ruta_Servidor_LorleTorOperationCompleted
            End If
            ' Each call builds a new argument array, so changing the caller's variables after this
            ' line does not alter a request already started.
            Me.InvokeAsync("Dominio_y_Ruta_Servidor_LorleTor", New Object() {Pedido_Lamb, Psw_Lamb}, Me.Dominio_y_Ruta_Servidor_LorleTorOperationCompleted, userState)
        End Sub
        
        Private Sub OnDominio_y_Ruta_Servidor_LorleTorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Dominio_y_Ruta_Servidor_LorleTorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied from the framework's arguments in this
                ' order, the same order every handler here uses for its constructor call.
                RaiseEvent Dominio_y_Ruta_Servidor_LorleTorCompleted(Me, New Dominio_y_Ruta_Servidor_LorleTorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two arguments only. The Capacidad_Servidor summary below describes how the two differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Espacio_en_Servidor_LorleTor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Espacio_en_Servidor_LorleTor(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
            ' On a UI thread this call freezes the interface for the whole round trip; the Async
            ' overloads avoid that.
            Dim results() As Object = Me.Invoke("Espacio_en_Servidor_LorleTor", New Object() {Pedido_Lamb, Psw_Lamb})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Espacio_en_Servidor_LorleTorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String)
            Me.Espacio_en_Servidor_LorleTorAsync(Pedido_Lamb, Psw_Lamb, Nothing)
        End Sub
        
        Public Overloads Sub Espacio_en_Servidor_LorleTorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal userState As Object)
            If (Me.Espacio_en_Servidor_LorleTorOperationCompleted Is Nothing) Then
                Me.Espacio_en_Servidor_LorleTorOperationCompleted = AddressOf Me.OnEspacio_en_Servidor_LorleTorOperationCompleted
            End If
            ' Several calls of this operation may be in flight at once. Each completion arrives
            ' separately through the same cached delegate.
            Me.InvokeAsync("Espacio_en_Servidor_LorleTor", New Object() {Pedido_Lamb, Psw_Lamb}, Me.Espacio_en_Servidor_LorleTorOperationCompleted, userState)
        End Sub
        
        Private Sub OnEspacio_en_Servidor_LorleTorOperationCompleted(ByVal arg As Object)
            ' The cast in the next line relies on arg being the InvokeCompletedEventArgs that
            ' InvokeAsync posts to this delegate.
            If (Not (Me.Espacio_en_Servidor_LorleTorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Espacio_en_Servidor_LorleTorCompleted(Me, New Espacio_en_Servidor_LorleTorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same four arguments, in the same order, as Confirma_Acceso and Pone_Desconectado; only
        ''' the action name and the wrapper element differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Pone_Conectado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pone_Conectado(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            ' The four values are sent in the order Pedido_Lamb, Psw_Lamb, Usr, Psw. Since all are
            ' Strings, swapping two of them would still compile but would fill the wrong elements.
            Dim results() As Object = Me.Invoke("Pone_Conectado", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Pone_ConectadoAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String)
            Me.Pone_ConectadoAsync(Pedido_Lamb, Psw_Lamb, Usr, Psw, Nothing)
        End Sub
        
        Public Overloads Sub Pone_ConectadoAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal userState As Object)
            If (Me.Pone_ConectadoOperationCompleted Is Nothing) Then
                Me.Pone_ConectadoOperationCompleted = AddressOf Me.OnPone_ConectadoOperationCompleted
            End If
            ' Completion is reported through Pone_ConectadoCompleted only. A subscriber to
            ' Pone_DesconectadoCompleted never sees this call.
            Me.InvokeAsync("Pone_Conectado", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw}, Me.Pone_ConectadoOperationCompleted, userState)
        End Sub
        
        Private Sub OnPone_ConectadoOperationCompleted(ByVal arg As Object)
            If (Not (Me.Pone_ConectadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled call still raises the event, with Cancelled set to True, so
                ' subscribers should check it before using the result.
                RaiseEvent Pone_ConectadoCompleted(Me, New Pone_ConectadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mirrors Pone_Conectado in parameters and in wire shape. The two share no state in this
        ''' proxy beyond Url and the credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Pone_Desconectado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pone_Desconectado(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            Dim results() As Object = Me.Invoke("Pone_Desconectado", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Pone_DesconectadoAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String)
            Me.Pone_DesconectadoAsync(Pedido_Lamb, Psw_Lamb, Usr, Psw, Nothing)
        End Sub
        
        Public Overloads Sub Pone_DesconectadoAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal userState As Object)
            If (Me.Pone_DesconectadoOperationCompleted Is Nothing) Then
                Me.Pone_DesconectadoOperationCompleted = AddressOf Me.OnPone_DesconectadoOperationCompleted
            End If
            ' Started asynchronously, this call may finish before or after other pending calls on
            ' the same instance. Completion order is not tied to start order.
            Me.InvokeAsync("Pone_Desconectado", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw}, Me.Pone_DesconectadoOperationCompleted, userState)
        End Sub
        
        Private Sub OnPone_DesconectadoOperationCompleted(ByVal arg As Object)
            ' With no handler attached, an asynchronous Pone_Desconectado still goes out; only its
            ' outcome is lost.
            If (Not (Me.Pone_DesconectadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Pone_DesconectadoCompleted(Me, New Pone_DesconectadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Carries UsrSU and PswSU alongside UsrBuscado. The service receives them as separate
        ''' elements, and this proxy checks none of them before sending.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_Permisos_Usuarios_el_Supervisor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Permisos_Usuarios_el_Supervisor(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String) As String
            ' Five-element array in the declared order. Swapping UsrSU and UsrBuscado here would
            ' still compile, since every entry is a String, but each element would carry the
            ' other's value.
            Dim results() As Object = Me.Invoke("Get_Permisos_Usuarios_el_Supervisor", New Object() {Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, UsrBuscado})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Get_Permisos_Usuarios_el_SupervisorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String)
            Me.Get_Permisos_Usuarios_el_SupervisorAsync(Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, UsrBuscado, Nothing)
        End Sub
        
        Public Overloads Sub Get_Permisos_Usuarios_el_SupervisorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String, ByVal userState As Object)
            If (Me.Get_Permisos_Usuarios_el_SupervisorOperationCompleted Is Nothing) Then
                Me.Get_Permisos_Usuarios_el_SupervisorOperationCompleted = AddressOf Me.OnGet_Permisos_Usuarios_el_SupervisorOperationCompleted
            End If
            ' Must list the same five values in the same order as the blocking form, so that both
            ' forms send identical requests.
            Me.InvokeAsync("Get_Permisos_Usuarios_el_Supervisor", New Object() {Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, UsrBuscado}, Me.Get_Permisos_Usuarios_el_SupervisorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Permisos_Usuarios_el_SupervisorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_Permisos_Usuarios_el_SupervisorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_Permisos_Usuarios_el_SupervisorCompleted(Me, New Get_Permisos_Usuarios_el_SupervisorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The same first five arguments as Get_Permisos_Usuarios_el_Supervisor, followed by
        ''' Permisos01, which is sent as a plain string with no formatting by the proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Put_Permisos_Usuarios_el_Supervisor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Put_Permisos_Usuarios_el_Supervisor(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String, ByVal Permisos01 As String) As String
            Dim results() As Object = Me.Invoke("Put_Permisos_Usuarios_el_Supervisor", New Object() {Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, UsrBuscado, Permisos01})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Put_Permisos_Usuarios_el_SupervisorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String, ByVal Permisos01 As String)
            ' Forwards with Nothing as token; only the seven-argument overload can tag the call.
            Me.Put_Permisos_Usuarios_el_SupervisorAsync(Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, UsrBuscado, Permisos01, Nothing)
        End Sub
        
        Public Overloads Sub Put_Permisos_Usuarios_el_SupervisorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String, ByVal Permisos01 As String, ByVal userState As Object)
            If (Me.Put_Permisos_Usuarios_el_SupervisorOperationCompleted Is Nothing) Then
                Me.Put_Permisos_Usuarios_el_SupervisorOperationCompleted = AddressOf Me.OnPut_Permisos_Usuarios_el_SupervisorOperationCompleted
            End If
            Me.InvokeAsync("Put_Permisos_Usuarios_el_Supervisor", New Object() {Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, UsrBuscado, Permisos01}, Me.Put_Permisos_Usuarios_el_SupervisorOperationCompleted, userState)
        End Sub
        
        Private Sub OnPut_Permisos_Usuarios_el_SupervisorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Put_Permisos_Usuarios_el_SupervisorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The arguments object is built only after the Nothing test, so no allocation
                ' happens when nobody listens.
                RaiseEvent Put_Permisos_Usuarios_el_SupervisorCompleted(Me, New Put_Permisos_Usuarios_el_SupervisorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The element names here are Usr01 and Psw01, not Usr and Psw as in neighbouring
        ''' operations, because Literal Wrapped style names each element after its parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_Permisos_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Permisos_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr01 As String, ByVal Psw01 As String) As String
            Dim results() As Object = Me.Invoke("Get_Permisos_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr01, Psw01})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Get_Permisos_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr01 As String, ByVal Psw01 As String)
            Me.Get_Permisos_UsuarioAsync(Pedido_Lamb, Psw_Lamb, Usr01, Psw01, Nothing)
        End Sub
        
        Public Overloads Sub Get_Permisos_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr01 As String, ByVal Psw01 As String, ByVal userState As Object)
            ' The delegate is built from AddressOf on this instance, so it keeps the proxy alive
            ' while a call is pending.
            If (Me.Get_Permisos_UsuarioOperationCompleted Is Nothing) Then
                Me.Get_Permisos_UsuarioOperationCompleted = AddressOf Me.OnGet_Permisos_UsuarioOperationCompleted
            End If
            Me.InvokeAsync("Get_Permisos_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr01, Psw01}, Me.Get_Permisos_UsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Permisos_UsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_Permisos_UsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState carries back whatever object the caller passed to the six-argument
                ' overload, or Nothing from the short one.
                RaiseEvent Get_Permisos_UsuarioCompleted(Me, New Get_Permisos_UsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes Usr and Psw after the Pedido_Lamb pair; the reply is one String whatever its
        ''' content.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_Lista_Usuarios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Lista_Usuarios(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            ' The whole reply arrives as one String. This proxy does not split it or turn it into
            ' a collection.
            Dim results() As Object = Me.Invoke("Get_Lista_Usuarios", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Get_Lista_UsuariosAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String)
            Me.Get_Lista_UsuariosAsync(Pedido_Lamb, Psw_Lamb, Usr, Psw, Nothing)
        End Sub
        
        Public Overloads Sub Get_Lista_UsuariosAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal userState As Object)
            If (Me.Get_Lista_UsuariosOperationCompleted Is Nothing) Then
                Me.Get_Lista_UsuariosOperationCompleted = AddressOf Me.OnGet_Lista_UsuariosOperationCompleted
            End If
            Me.InvokeAsync("Get_Lista_Usuarios", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw}, Me.Get_Lista_UsuariosOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Lista_UsuariosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_Lista_UsuariosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_Lista_UsuariosCompleted(Me, New Get_Lista_UsuariosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter list as Get_Lista_Usuarios; on the wire the two differ only in the action
        ''' header and the wrapper element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_Lista_Usuarios_Todos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Lista_Usuarios_Todos(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            Dim results() As Object = Me.Invoke("Get_Lista_Usuarios_Todos", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Get_Lista_Usuarios_TodosAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String)
            Me.Get_Lista_Usuarios_TodosAsync(Pedido_Lamb, Psw_Lamb, Usr, Psw, Nothing)
        End Sub
        
        Public Overloads Sub Get_Lista_Usuarios_TodosAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal userState As Object)
            ' Kept separate from Get_Lista_UsuariosOperationCompleted, so each operation's
            ' completions reach their own event.
            If (Me.Get_Lista_Usuarios_TodosOperationCompleted Is Nothing) Then
                Me.Get_Lista_Usuarios_TodosOperationCompleted = AddressOf Me.OnGet_Lista_Usuarios_TodosOperationCompleted
            End If
            Me.InvokeAsync("Get_Lista_Usuarios_Todos", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw}, Me.Get_Lista_Usuarios_TodosOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Lista_Usuarios_TodosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_Lista_Usuarios_TodosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_Lista_Usuarios_TodosCompleted(Me, New Get_Lista_Usuarios_TodosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Cambiar_SubAgente_del_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cambiar_SubAgente_del_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String, ByVal SubAgente01 As String) As String
            ' Six strings, with SubAgente01 last. This order and the one in the async overload
            ' must stay identical, or the two forms would send different elements.
            Dim results() As Object = Me.Invoke("Cambiar_SubAgente_del_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, UsrBuscado, SubAgente01})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Cambiar_SubAgente_del_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String, ByVal SubAgente01 As String)
            Me.Cambiar_SubAgente_del_UsuarioAsync(Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, UsrBuscado, SubAgente01, Nothing)
        End Sub
        
        Public Overloads Sub Cambiar_SubAgente_del_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String, ByVal SubAgente01 As String, ByVal userState As Object)
            If (Me.Cambiar_SubAgente_del_UsuarioOperationCompleted Is Nothing) Then
                Me.Cambiar_SubAgente_del_UsuarioOperationCompleted = AddressOf Me.OnCambiar_SubAgente_del_UsuarioOperationCompleted
            End If
            ' Element 4 is UsrBuscado and element 5 is SubAgente01, the same positions as in the
            ' blocking call.
            Me.InvokeAsync("Cambiar_SubAgente_del_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, UsrBuscado, SubAgente01}, Me.Cambiar_SubAgente_del_UsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnCambiar_SubAgente_del_UsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.Cambiar_SubAgente_del_UsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised once per finished call, on the captured context, like the other Completed
                ' events.
                RaiseEvent Cambiar_SubAgente_del_UsuarioCompleted(Me, New Cambiar_SubAgente_del_UsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is a String; this proxy does no numeric conversion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Devuelve_Numero_Licencias_Disponibles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Devuelve_Numero_Licencias_Disponibles(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
            ' A reply that is not numeric text reaches the caller unchanged, so any parsing must
            ' handle that case itself.
            Dim results() As Object = Me.Invoke("Devuelve_Numero_Licencias_Disponibles", New Object() {Pedido_Lamb, Psw_Lamb})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Devuelve_Numero_Licencias_DisponiblesAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String)
            Me.Devuelve_Numero_Licencias_DisponiblesAsync(Pedido_Lamb, Psw_Lamb, Nothing)
        End Sub
        
        Public Overloads Sub Devuelve_Numero_Licencias_DisponiblesAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal userState As Object)
            If (Me.Devuelve_Numero_Licencias_DisponiblesOperationCompleted Is Nothing) Then
                Me.Devuelve_Numero_Licencias_DisponiblesOperationCompleted = AddressOf Me.OnDevuelve_Numero_Licencias_DisponiblesOperationCompleted
            End If
            ' The two-element array matches the blocking form exactly.
            Me.InvokeAsync("Devuelve_Numero_Licencias_Disponibles", New Object() {Pedido_Lamb, Psw_Lamb}, Me.Devuelve_Numero_Licencias_DisponiblesOperationCompleted, userState)
        End Sub
        
        Private Sub OnDevuelve_Numero_Licencias_DisponiblesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Devuelve_Numero_Licencias_DisponiblesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Devuelve_Numero_Licencias_DisponiblesCompleted(Me, New Devuelve_Numero_Licencias_DisponiblesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three arguments: the Pedido_Lamb pair plus Usr alone, with no Psw, unlike
        ''' Modifica_Correo_Usuario, which also sends Psw.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Recupera_Correo_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recupera_Correo_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String) As String
            ' Three-element array. Adding Psw here without adding it to the signature and the
            ' attribute-described method would not match the request the service expects.
            Dim results() As Object = Me.Invoke("Recupera_Correo_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Recupera_Correo_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String)
            ' Forwards with Nothing as token, in the same pattern as every short overload.
            Me.Recupera_Correo_UsuarioAsync(Pedido_Lamb, Psw_Lamb, Usr, Nothing)
        End Sub
        
        Public Overloads Sub Recupera_Correo_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal userState As Object)
            If (Me.Recupera_Correo_UsuarioOperationCompleted Is Nothing) Then
                Me.Recupera_Correo_UsuarioOperationCompleted = AddressOf Me.OnRecupera_Correo_UsuarioOperationCompleted
            End If
            Me.InvokeAsync("Recupera_Correo_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr}, Me.Recupera_Correo_UsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnRecupera_Correo_UsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.Recupera_Correo_UsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Recupera_Correo_UsuarioCompleted(Me, New Recupera_Correo_UsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Correo_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modifica_Correo_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal NewEmail As String) As String
            ' NewEmail is sent as given. The proxy neither trims nor checks it, and the serializer
            ' escapes any XML special characters in it.
            Dim results() As Object = Me.Invoke("Modifica_Correo_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw, NewEmail})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Modifica_Correo_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal NewEmail As String)
            Me.Modifica_Correo_UsuarioAsync(Pedido_Lamb, Psw_Lamb, Usr, Psw, NewEmail, Nothing)
        End Sub
        
        Public Overloads Sub Modifica_Correo_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal NewEmail As String, ByVal userState As Object)
            If (Me.Modifica_Correo_UsuarioOperationCompleted Is Nothing) Then
                Me.Modifica_Correo_UsuarioOperationCompleted = AddressOf Me.OnModifica_Correo_UsuarioOperationCompleted
            End If
            ' Five values, with NewEmail last, in the same order as the blocking call.
            Me.InvokeAsync("Modifica_Correo_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw, NewEmail}, Me.Modifica_Correo_UsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnModifica_Correo_UsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.Modifica_Correo_UsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the call failed, and reading the result from such arguments is
                ' not meaningful, so subscribers should check Error first.
                RaiseEvent Modifica_Correo_UsuarioCompleted(Me, New Modifica_Correo_UsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Recupera_Nombre_Cliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recupera_Nombre_Cliente(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
            ' Like the other two-argument calls, the request holds just the Pedido_Lamb pair.
            Dim results() As Object = Me.Invoke("Recupera_Nombre_Cliente", New Object() {Pedido_Lamb, Psw_Lamb})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Recupera_Nombre_ClienteAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String)
            Me.Recupera_Nombre_ClienteAsync(Pedido_Lamb, Psw_Lamb, Nothing)
        End Sub
        
        Public Overloads Sub Recupera_Nombre_ClienteAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal userState As Object)
            If (Me.Recupera_Nombre_ClienteOperationCompleted Is Nothing) Then
                ' Creating the delegate here rather than in the constructor means an instance that
                ' never uses this operation never allocates it.
                Me.Recupera_Nombre_ClienteOperationCompleted = AddressOf Me.OnRecupera_Nombre_ClienteOperationCompleted
            End If
            Me.InvokeAsync("Recupera_Nombre_Cliente", New Object() {Pedido_Lamb, Psw_Lamb}, Me.Recupera_Nombre_ClienteOperationCompleted, userState)
        End Sub
        
        Private Sub OnRecupera_Nombre_ClienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.Recupera_Nombre_ClienteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Recupera_Nombre_ClienteCompleted(Me, New Recupera_Nombre_ClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Enviar_Correo_al_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Enviar_Correo_al_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            ' Four arguments in the Confirma_Acceso order. The reply String is the only feedback
            ' this proxy returns.
            Dim results() As Object = Me.Invoke("Enviar_Correo_al_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Enviar_Correo_al_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String)
            Me.Enviar_Correo_al_UsuarioAsync(Pedido_Lamb, Psw_Lamb, Usr, Psw, Nothing)
        End Sub
        
        Public Overloads Sub Enviar_Correo_al_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal userState As Object)
            If (Me.Enviar_Correo_al_UsuarioOperationCompleted Is Nothing) Then
                Me.Enviar_Correo_al_UsuarioOperationCompleted = AddressOf Me.OnEnviar_Correo_al_UsuarioOperationCompleted
            End If
            ' Fire-and-report: the request goes out now, and the reply comes back only through
            ' Enviar_Correo_al_UsuarioCompleted.
            Me.InvokeAsync("Enviar_Correo_al_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw}, Me.Enviar_Correo_al_UsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnEnviar_Correo_al_UsuarioOperationCompleted(ByVal arg As Object)
            ' Each handler follows the same two steps: check for subscribers, then wrap the
            ' framework arguments in the operation's own type.
            If (Not (Me.Enviar_Correo_al_UsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Enviar_Correo_al_UsuarioCompleted(Me, New Enviar_Correo_al_UsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Revisa_Obligatorio_Clave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Revisa_Obligatorio_Clave(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            ' Same four-argument shape as Enviar_Correo_al_Usuario; only the operation name
            ' differs.
            Dim results() As Object = Me.Invoke("Revisa_Obligatorio_Clave", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Revisa_Obligatorio_ClaveAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String)
            Me.Revisa_Obligatorio_ClaveAsync(Pedido_Lamb, Psw_Lamb, Usr, Psw, Nothing)
        End Sub
        
        Public Overloads Sub Revisa_Obligatorio_ClaveAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal userState As Object)
            If (Me.Revisa_Obligatorio_ClaveOperationCompleted Is Nothing) Then
                Me.Revisa_Obligatorio_ClaveOperationCompleted = AddressOf Me.OnRevisa_Obligatorio_ClaveOperationCompleted
            End If
            ' Uses its own callback field, so it never mixes with Modifica_Obligatorio_Clave,
            ' which has a similar name but takes Modi01 as a fifth value.
            Me.InvokeAsync("Revisa_Obligatorio_Clave", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw}, Me.Revisa_Obligatorio_ClaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnRevisa_Obligatorio_ClaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.Revisa_Obligatorio_ClaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Revisa_Obligatorio_ClaveCompleted(Me, New Revisa_Obligatorio_ClaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Entrada_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Entrada_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal TipoAcceso As String) As String
            ' TipoAcceso is the fifth element. Control_Usuario sends the same five values in the
            ' same positions, followed by Guid01.
            Dim results() As Object = Me.Invoke("Entrada_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw, TipoAcceso})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Entrada_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal TipoAcceso As String)
            Me.Entrada_UsuarioAsync(Pedido_Lamb, Psw_Lamb, Usr, Psw, TipoAcceso, Nothing)
        End Sub
        
        Public Overloads Sub Entrada_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal TipoAcceso As String, ByVal userState As Object)
            If (Me.Entrada_UsuarioOperationCompleted Is Nothing) Then
                Me.Entrada_UsuarioOperationCompleted = AddressOf Me.OnEntrada_UsuarioOperationCompleted
            End If
            ' The array order here must match the blocking form: Pedido_Lamb, Psw_Lamb, Usr, Psw,
            ' TipoAcceso.
            Me.InvokeAsync("Entrada_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw, TipoAcceso}, Me.Entrada_UsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnEntrada_UsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.Entrada_UsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Entrada_UsuarioCompleted(Me, New Entrada_UsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Salida_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Salida_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            ' Same four arguments as Pone_Desconectado, but a separate action and wrapper element.
            Dim results() As Object = Me.Invoke("Salida_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Salida_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String)
            Me.Salida_UsuarioAsync(Pedido_Lamb, Psw_Lamb, Usr, Psw, Nothing)
        End Sub
        
        Public Overloads Sub Salida_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal userState As Object)
            If (Me.Salida_UsuarioOperationCompleted Is Nothing) Then
                Me.Salida_UsuarioOperationCompleted = AddressOf Me.OnSalida_UsuarioOperationCompleted
            End If
            ' The userState passed here is also the key that CancelAsync uses to find this pending
            ' call.
            Me.InvokeAsync("Salida_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw}, Me.Salida_UsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnSalida_UsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.Salida_UsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Salida_UsuarioCompleted(Me, New Salida_UsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Control_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Control_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal TipoAcceso As String, ByVal Guid01 As String) As String
            ' Guid01 travels as a string element. The proxy does not parse it as a Guid, so any
            ' text is accepted and sent.
            Dim results() As Object = Me.Invoke("Control_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw, TipoAcceso, Guid01})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Control_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal TipoAcceso As String, ByVal Guid01 As String)
            Me.Control_UsuarioAsync(Pedido_Lamb, Psw_Lamb, Usr, Psw, TipoAcceso, Guid01, Nothing)
        End Sub
        
        Public Overloads Sub Control_UsuarioAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal TipoAcceso As String, ByVal Guid01 As String, ByVal userState As Object)
            If (Me.Control_UsuarioOperationCompleted Is Nothing) Then
                Me.Control_UsuarioOperationCompleted = AddressOf Me.OnControl_UsuarioOperationCompleted
            End If
            ' Six values; Guid01 is the last element, after TipoAcceso.
            Me.InvokeAsync("Control_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw, TipoAcceso, Guid01}, Me.Control_UsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnControl_UsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.Control_UsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with this proxy as sender, like every Completed event here.
                RaiseEvent Control_UsuarioCompleted(Me, New Control_UsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four arguments. Unlike Espacio_en_Servidor_LorleTor, it also sends Usr and Psw.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Capacidad_Servidor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Capacidad_Servidor(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            ' Four values in the Confirma_Acceso order.
            Dim results() As Object = Me.Invoke("Capacidad_Servidor", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Capacidad_ServidorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String)
            Me.Capacidad_ServidorAsync(Pedido_Lamb, Psw_Lamb, Usr, Psw, Nothing)
        End Sub
        
        Public Overloads Sub Capacidad_ServidorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal userState As Object)
            If (Me.Capacidad_ServidorOperationCompleted Is Nothing) Then
                Me.Capacidad_ServidorOperationCompleted = AddressOf Me.OnCapacidad_ServidorOperationCompleted
            End If
            ' Its completion goes through Capacidad_ServidorCompleted, separate from the
            ' two-argument server calls.
            Me.InvokeAsync("Capacidad_Servidor", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw}, Me.Capacidad_ServidorOperationCompleted, userState)
        End Sub
        
        Private Sub OnCapacidad_ServidorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Capacidad_ServidorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Capacidad_ServidorCompleted(Me, New Capacidad_ServidorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Guarda_RegistroTraspaso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Guarda_RegistroTraspaso(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Datos01 As String) As String
            ' Datos01 is a single string. The proxy does not look at any structure inside it and
            ' sends it as the element's text, with XML special characters escaped by the
            ' serializer.
            Dim results() As Object = Me.Invoke("Guarda_RegistroTraspaso", New Object() {Pedido_Lamb, Psw_Lamb, Datos01})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Guarda_RegistroTraspasoAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Datos01 As String)
            Me.Guarda_RegistroTraspasoAsync(Pedido_Lamb, Psw_Lamb, Datos01, Nothing)
        End Sub
        
        Public Overloads Sub Guarda_RegistroTraspasoAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Datos01 As String, ByVal userState As Object)
            If (Me.Guarda_RegistroTraspasoOperationCompleted Is Nothing) Then
                Me.Guarda_RegistroTraspasoOperationCompleted = AddressOf Me.OnGuarda_RegistroTraspasoOperationCompleted
            End If
            ' Three values; Datos01 goes in the third position.
            Me.InvokeAsync("Guarda_RegistroTraspaso", New Object() {Pedido_Lamb, Psw_Lamb, Datos01}, Me.Guarda_RegistroTraspasoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuarda_RegistroTraspasoOperationCompleted(ByVal arg As Object)
            If (Not (Me.Guarda_RegistroTraspasoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Guarda_RegistroTraspasoCompleted(Me, New Guarda_RegistroTraspasoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Recupera_RegistroTraspaso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recupera_RegistroTraspaso(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Datos01 As String) As String
            ' Same three-element shape as Guarda_RegistroTraspaso, with its own action name.
            Dim results() As Object = Me.Invoke("Recupera_RegistroTraspaso", New Object() {Pedido_Lamb, Psw_Lamb, Datos01})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Recupera_RegistroTraspasoAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Datos01 As String)
            Me.Recupera_RegistroTraspasoAsync(Pedido_Lamb, Psw_Lamb, Datos01, Nothing)
        End Sub
        
        Public Overloads Sub Recupera_RegistroTraspasoAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Datos01 As String, ByVal userState As Object)
            If (Me.Recupera_RegistroTraspasoOperationCompleted Is Nothing) Then
                Me.Recupera_RegistroTraspasoOperationCompleted = AddressOf Me.OnRecupera_RegistroTraspasoOperationCompleted
            End If
            ' The name string must match Recupera_RegistroTraspaso exactly, or the lookup of the
            ' method description fails.
            Me.InvokeAsync("Recupera_RegistroTraspaso", New Object() {Pedido_Lamb, Psw_Lamb, Datos01}, Me.Recupera_RegistroTraspasoOperationCompleted, userState)
        End Sub
        
        Private Sub OnRecupera_RegistroTraspasoOperationCompleted(ByVal arg As Object)
            If (Not (Me.Recupera_RegistroTraspasoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Recupera_RegistroTraspasoCompleted(Me, New Recupera_RegistroTraspasoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Devuelve_Lista_Clientes_LorleTor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Devuelve_Lista_Clientes_LorleTor(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
            ' Returns the reply as one String; no list type is built here.
            Dim results() As Object = Me.Invoke("Devuelve_Lista_Clientes_LorleTor", New Object() {Pedido_Lamb, Psw_Lamb})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Devuelve_Lista_Clientes_LorleTorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String)
            Me.Devuelve_Lista_Clientes_LorleTorAsync(Pedido_Lamb, Psw_Lamb, Nothing)
        End Sub
        
        Public Overloads Sub Devuelve_Lista_Clientes_LorleTorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal userState As Object)
            If (Me.Devuelve_Lista_Clientes_LorleTorOperationCompleted Is Nothing) Then
                Me.Devuelve_Lista_Clientes_LorleTorOperationCompleted = AddressOf Me.OnDevuelve_Lista_Clientes_LorleTorOperationCompleted
            End If
            ' Two values, matching the blocking form.
            Me.InvokeAsync("Devuelve_Lista_Clientes_LorleTor", New Object() {Pedido_Lamb, Psw_Lamb}, Me.Devuelve_Lista_Clientes_LorleTorOperationCompleted, userState)
        End Sub
        
        Private Sub OnDevuelve_Lista_Clientes_LorleTorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Devuelve_Lista_Clientes_LorleTorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Devuelve_Lista_Clientes_LorleTorCompleted(Me, New Devuelve_Lista_Clientes_LorleTorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The accented character appears in the action value and in the wrapper element. The name
        ''' string given to Invoke and InvokeAsync must match the function name exactly, accent
        ''' included, so the source file must be saved in an encoding that keeps it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tiene_Aceleración", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tiene_Aceleración(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
            ' The name string repeats the accented function name; both must stay identical for the
            ' lookup to succeed.
            Dim results() As Object = Me.Invoke("Tiene_Aceleración", New Object() {Pedido_Lamb, Psw_Lamb})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Tiene_AceleraciónAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String)
            Me.Tiene_AceleraciónAsync(Pedido_Lamb, Psw_Lamb, Nothing)
        End Sub
        
        Public Overloads Sub Tiene_AceleraciónAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal userState As Object)
            If (Me.Tiene_AceleraciónOperationCompleted Is Nothing) Then
                Me.Tiene_AceleraciónOperationCompleted = AddressOf Me.OnTiene_AceleraciónOperationCompleted
            End If
            ' Same accented name as in the blocking call.
            Me.InvokeAsync("Tiene_Aceleración", New Object() {Pedido_Lamb, Psw_Lamb}, Me.Tiene_AceleraciónOperationCompleted, userState)
        End Sub
        
        Private Sub OnTiene_AceleraciónOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tiene_AceleraciónCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Tiene_AceleraciónCompleted(Me, New Tiene_AceleraciónCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Obligatorio_Clave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modifica_Obligatorio_Clave(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal Modi01 As String) As String
            ' Modi01 is the fifth element, after Usr and Psw. The proxy sends it unchanged.
            Dim results() As Object = Me.Invoke("Modifica_Obligatorio_Clave", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw, Modi01})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Modifica_Obligatorio_ClaveAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal Modi01 As String)
            Me.Modifica_Obligatorio_ClaveAsync(Pedido_Lamb, Psw_Lamb, Usr, Psw, Modi01, Nothing)
        End Sub
        
        Public Overloads Sub Modifica_Obligatorio_ClaveAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal Modi01 As String, ByVal userState As Object)
            If (Me.Modifica_Obligatorio_ClaveOperationCompleted Is Nothing) Then
                Me.Modifica_Obligatorio_ClaveOperationCompleted = AddressOf Me.OnModifica_Obligatorio_ClaveOperationCompleted
            End If
            ' Five values in the same order as the blocking call.
            Me.InvokeAsync("Modifica_Obligatorio_Clave", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw, Modi01}, Me.Modifica_Obligatorio_ClaveOperationCompleted, userState)
        End Sub
        
        Private Sub OnModifica_Obligatorio_ClaveOperationCompleted(ByVal arg As Object)
            If (Not (Me.Modifica_Obligatorio_ClaveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Modifica_Obligatorio_ClaveCompleted(Me, New Modifica_Obligatorio_ClaveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Clave_Acceso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modifica_Clave_Acceso(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal OldUsr As String, ByVal OldPsw As String, ByVal NewUsr As String, ByVal NewPsw As String) As String
            ' The old pair comes before the new pair. Because all six values are Strings, mixing
            ' up the order would compile but send values in the wrong elements.
            Dim results() As Object = Me.Invoke("Modifica_Clave_Acceso", New Object() {Pedido_Lamb, Psw_Lamb, OldUsr, OldPsw, NewUsr, NewPsw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Modifica_Clave_AccesoAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal OldUsr As String, ByVal OldPsw As String, ByVal NewUsr As String, ByVal NewPsw As String)
            Me.Modifica_Clave_AccesoAsync(Pedido_Lamb, Psw_Lamb, OldUsr, OldPsw, NewUsr, NewPsw, Nothing)
        End Sub
        
        Public Overloads Sub Modifica_Clave_AccesoAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal OldUsr As String, ByVal OldPsw As String, ByVal NewUsr As String, ByVal NewPsw As String, ByVal userState As Object)
            If (Me.Modifica_Clave_AccesoOperationCompleted Is Nothing) Then
                Me.Modifica_Clave_AccesoOperationCompleted = AddressOf Me.OnModifica_Clave_AccesoOperationCompleted
            End If
            ' Six values; OldUsr and OldPsw sit in positions 2 and 3, NewUsr and NewPsw in 4 and
            ' 5.
            Me.InvokeAsync("Modifica_Clave_Acceso", New Object() {Pedido_Lamb, Psw_Lamb, OldUsr, OldPsw, NewUsr, NewPsw}, Me.Modifica_Clave_AccesoOperationCompleted, userState)
        End Sub
        
        Private Sub OnModifica_Clave_AccesoOperationCompleted(ByVal arg As Object)
            If (Not (Me.Modifica_Clave_AccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Modifica_Clave_AccesoCompleted(Me, New Modifica_Clave_AccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike Modifica_Clave_Acceso, sends no OldPsw: OldUsr, NewUsr and NewPsw follow the
        ''' Pedido_Lamb pair.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Clave_Acceso_el_Supervisor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modifica_Clave_Acceso_el_Supervisor(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal OldUsr As String, ByVal NewUsr As String, ByVal NewPsw As String) As String
            ' Five values. Element 3 is NewUsr here, where Modifica_Clave_Acceso puts OldPsw, so
            ' the two arrays are not interchangeable.
            Dim results() As Object = Me.Invoke("Modifica_Clave_Acceso_el_Supervisor", New Object() {Pedido_Lamb, Psw_Lamb, OldUsr, NewUsr, NewPsw})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Modifica_Clave_Acceso_el_SupervisorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal OldUsr As String, ByVal NewUsr As String, ByVal NewPsw As String)
            Me.Modifica_Clave_Acceso_el_SupervisorAsync(Pedido_Lamb, Psw_Lamb, OldUsr, NewUsr, NewPsw, Nothing)
        End Sub
        
        Public Overloads Sub Modifica_Clave_Acceso_el_SupervisorAsync(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal OldUsr As String, ByVal NewUsr As String, ByVal NewPsw As String, ByVal userState As Object)
            If (Me.Modifica_Clave_Acceso_el_SupervisorOperationCompleted Is Nothing) Then
                Me.Modifica_Clave_Acceso_el_SupervisorOperationCompleted = AddressOf Me.OnModifica_Clave_Acceso_el_SupervisorOperationCompleted
            End If
            ' The order matches the blocking form: Pedido_Lamb, Psw_Lamb, OldUsr, NewUsr, NewPsw.
            Me.InvokeAsync("Modifica_Clave_Acceso_el_Supervisor", New Object() {Pedido_Lamb, Psw_Lamb, OldUsr, NewUsr, NewPsw}, Me.Modifica_Clave_Acceso_el_SupervisorOperationCompleted, userState)
        End Sub
        
        Private Sub OnModifica_Clave_Acceso_el_SupervisorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Modifica_Clave_Acceso_el_SupervisorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Modifica_Clave_Acceso_el_SupervisorCompleted(Me, New Modifica_Clave_Acceso_el_SupervisorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation whose request carries a single element, SubDominio, with no
        ''' Pedido_Lamb pair.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_SubDominio", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_SubDominio(ByVal SubDominio As String) As String
            ' One-element array. SubDominio is sent as given, and a Nothing value is passed on to
            ' the serializer as Nothing.
            Dim results() As Object = Me.Invoke("Get_SubDominio", New Object() {SubDominio})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Get_SubDominioAsync(ByVal SubDominio As String)
            ' Short overload with Nothing as token.
            Me.Get_SubDominioAsync(SubDominio, Nothing)
        End Sub
        
        Public Overloads Sub Get_SubDominioAsync(ByVal SubDominio As String, ByVal userState As Object)
            If (Me.Get_SubDominioOperationCompleted Is Nothing) Then
                Me.Get_SubDominioOperationCompleted = AddressOf Me.OnGet_SubDominioOperationCompleted
            End If
            ' The last operation to use the cached-delegate pattern; its structure matches all the
            ' others.
            Me.InvokeAsync("Get_SubDominio", New Object() {SubDominio}, Me.Get_SubDominioOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_SubDominioOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_SubDominioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_SubDominioCompleted(Me, New Get_SubDominioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Re-exposes the inherited protected CancelAsync as Public. It cancels the pending call
        ''' started with this userState, and that call's Completed event then reports Cancelled as
        ''' True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats an address as local when its host is the name localhost, compared ignoring case,
        ''' and its port is 1024 or higher. The constructor and the Url setter use the result to
        ''' decide on default credentials.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal address As String) As Boolean
            ' Nothing and String.Empty count as not local and are never parsed.
            If ((address Is Nothing)  _
                        OrElse (address Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for a string that is not an absolute URI. That
            ' exception passes out through the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(address)
            ' Port is the explicit port, or the scheme's default when none is given. Host
            ' localhost over http with no port yields 80 and is not local; localhost with port
            ' 1024 is local. A numeric loopback address fails the host-name test.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
