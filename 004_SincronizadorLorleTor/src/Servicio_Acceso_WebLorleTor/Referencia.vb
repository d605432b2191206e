' Calls a remote SOAP web service over HTTP through SoapHttpClientProtocol. It exposes seven
' remote operations: all their parameters are strings, five return a String and two return
' nothing. A blocking call goes straight to Invoke and returns its first result. An async call
' caches a completion callback and starts InvokeAsync; when the response arrives, it wraps the
' outcome in a typed event-args object and raises the matching Completed event. The service
' address comes from application settings, and the Url and UseDefaultCredentials properties share
' a flag that decides whether a change of address also turns default credentials off.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicio_Acceso_LorleTor
    
    ''' <summary>
    ''' Client for the Pro_AlleRexSoap binding. Every operation is sent by name with its arguments
    ''' in a positional array, so names, parameter order and the tempuri.org namespace must match
    ''' the service exactly. Each operation has a blocking call, an async call and a completion
    ''' event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Pro_AlleRexSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Pro_AlleRex
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callbacks, one per operation. Each is created on the first async call of its
        ''' operation and reused for every later call.
        ''' </summary>
        Private Capacidad_ServidorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Chequea_Clave_Acceso_DemoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Activa_Clave_DemoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Confirma_Acceso_WebOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Confirma_AccesoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Control_UsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Cambiar_SubAgente_del_UsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has chosen the credential setting, or when the constructor's
        ''' address is not local. While it is False, moving Url from a local address to a non-local
        ''' one turns default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The address is taken from application settings. If it is a localhost address on port
        ''' 1024 or higher, default credentials are switched on without marking them as set by the
        ''' caller.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter. MyBase.Url is not yet set here, so the
            ' setter's check on the old address does not touch credentials and the address is
            ' simply stored.
            Me.Url = My.MySettings.Default.Sincronizador_LorleTor_com_dralelorokn_Pro_AlleRex
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting address counts as an explicit choice, so later Url changes
                ' never alter the credential setting of this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base property rather than overriding it. The credential check
        ''' therefore runs only when the instance is used through a Pro_AlleRex variable; through a
        ''' SoapHttpClientProtocol variable, the base setter runs directly.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Turns default credentials off only when moving from a local address to a
                ' non-local one and the caller never set them. For example, localhost on 8080 to a
                ' remote host turns them off, while localhost on 8080 to localhost on 9090 leaves
                ' them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly so this automatic change does not set the explicit
                    ' flag; only the caller's own assignment to UseDefaultCredentials does.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The address is stored after the check because the check reads the old address
                ' from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows, like Url, so only assignments through a Pro_AlleRex variable set the explicit
        ''' flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any assignment, even of the current value, marks the choice as explicit, after
                ' which Url changes leave it alone.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event is raised from its operation's completion callback. If no handler
        ''' is attached, RaiseEvent does nothing and the result is dropped.
        ''' </summary>
        Public Event Capacidad_ServidorCompleted As Capacidad_ServidorCompletedEventHandler
        
        Public Event Chequea_Clave_Acceso_DemoCompleted As Chequea_Clave_Acceso_DemoCompletedEventHandler
        
        Public Event Activa_Clave_DemoCompleted As Activa_Clave_DemoCompletedEventHandler
        
        Public Event Confirma_Acceso_WebCompleted As Confirma_Acceso_WebCompletedEventHandler
        
        Public Event Confirma_AccesoCompleted As Confirma_AccesoCompletedEventHandler
        
        Public Event Control_UsuarioCompleted As Control_UsuarioCompletedEventHandler
        
        Public Event Cambiar_SubAgente_del_UsuarioCompleted As Cambiar_SubAgente_del_UsuarioCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Capacidad_Servidor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Capacidad_Servidor(ByVal Numero_Faxes As String) As String
            ' Invoke sends the request and waits for the response. A SOAP fault from the service
            ' surfaces here as a thrown SoapException, and an HTTP failure as a WebException.
            Dim results() As Object = Me.Invoke("Capacidad_Servidor", New Object() {Numero_Faxes})
            ' The operation's return value is element 0 of the results array.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Capacidad_ServidorAsync(ByVal Numero_Faxes As String)
            ' Passes Nothing as userState, so the Completed event's UserState is Nothing and
            ' cannot tell this call apart from other pending calls.
            Me.Capacidad_ServidorAsync(Numero_Faxes, Nothing)
        End Sub
        
        Public Overloads Sub Capacidad_ServidorAsync(ByVal Numero_Faxes As String, ByVal userState As Object)
            If (Me.Capacidad_ServidorOperationCompleted Is Nothing) Then
                Me.Capacidad_ServidorOperationCompleted = AddressOf Me.OnCapacidad_ServidorOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback runs when the response, an error or a
            ' cancellation arrives.
            Me.InvokeAsync("Capacidad_Servidor", New Object() {Numero_Faxes}, Me.Capacidad_ServidorOperationCompleted, userState)
        End Sub
        
        Private Sub OnCapacidad_ServidorOperationCompleted(ByVal arg As Object)
            ' The base class passes an InvokeCompletedEventArgs, whose Results, Error, Cancelled
            ' and UserState go unchanged into the typed event args. An error arrives in Error
            ' rather than being thrown.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Capacidad_ServidorCompleted(Me, New Capacidad_ServidorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Chequea_Clave_Acceso_Demo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Chequea_Clave_Acceso_Demo(ByVal Clave_Demo As String, ByVal Ultima_Sincronizacion_por_Internet As String) As String
            Dim results() As Object = Me.Invoke("Chequea_Clave_Acceso_Demo", New Object() {Clave_Demo, Ultima_Sincronizacion_por_Internet})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Chequea_Clave_Acceso_DemoAsync(ByVal Clave_Demo As String, ByVal Ultima_Sincronizacion_por_Internet As String)
            Me.Chequea_Clave_Acceso_DemoAsync(Clave_Demo, Ultima_Sincronizacion_por_Internet, Nothing)
        End Sub
        
        Public Overloads Sub Chequea_Clave_Acceso_DemoAsync(ByVal Clave_Demo As String, ByVal Ultima_Sincronizacion_por_Internet As String, ByVal userState As Object)
            If (Me.Chequea_Clave_Acceso_DemoOperationCompleted Is Nothing) Then
                Me.Chequea_Clave_Acceso_DemoOperationCompleted = AddressOf Me.OnChequea_Clave_Acceso_DemoOperationCompleted
            End If
            Me.InvokeAsync("Chequea_Clave_Acceso_Demo", New Object() {Clave_Demo, Ultima_Sincronizacion_por_Internet}, Me.Chequea_Clave_Acceso_DemoOperationCompleted, userState)
        End Sub
        
        Private Sub OnChequea_Clave_Acceso_DemoOperationCompleted(ByVal arg As Object)
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Chequea_Clave_Acceso_DemoCompleted(Me, New Chequea_Clave_Acceso_DemoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Activa_Clave_Demo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Activa_Clave_Demo(ByVal Clave_Demo As String)
            ' No return value is read; the call only waits for the reply, and a fault still
            ' throws.
            Me.Invoke("Activa_Clave_Demo", New Object() {Clave_Demo})
        End Sub
        
        Public Overloads Sub Activa_Clave_DemoAsync(ByVal Clave_Demo As String)
            Me.Activa_Clave_DemoAsync(Clave_Demo, Nothing)
        End Sub
        
        Public Overloads Sub Activa_Clave_DemoAsync(ByVal Clave_Demo As String, ByVal userState As Object)
            If (Me.Activa_Clave_DemoOperationCompleted Is Nothing) Then
                Me.Activa_Clave_DemoOperationCompleted = AddressOf Me.OnActiva_Clave_DemoOperationCompleted
            End If
            Me.InvokeAsync("Activa_Clave_Demo", New Object() {Clave_Demo}, Me.Activa_Clave_DemoOperationCompleted, userState)
        End Sub
        
        Private Sub OnActiva_Clave_DemoOperationCompleted(ByVal arg As Object)
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion event is still raised, so callers learn of success, error or
            ' cancellation even though there is no result.
            RaiseEvent Activa_Clave_DemoCompleted(Me, New Activa_Clave_DemoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Confirma_Acceso_Web", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Confirma_Acceso_Web(ByVal Clave_Usuario As String) As String
            Dim results() As Object = Me.Invoke("Confirma_Acceso_Web", New Object() {Clave_Usuario})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Confirma_Acceso_WebAsync(ByVal Clave_Usuario As String)
            Me.Confirma_Acceso_WebAsync(Clave_Usuario, Nothing)
        End Sub
        
        Public Overloads Sub Confirma_Acceso_WebAsync(ByVal Clave_Usuario As String, ByVal userState As Object)
            If (Me.Confirma_Acceso_WebOperationCompleted Is Nothing) Then
                Me.Confirma_Acceso_WebOperationCompleted = AddressOf Me.OnConfirma_Acceso_WebOperationCompleted
            End If
            Me.InvokeAsync("Confirma_Acceso_Web", New Object() {Clave_Usuario}, Me.Confirma_Acceso_WebOperationCompleted, userState)
        End Sub
        
        Private Sub OnConfirma_Acceso_WebOperationCompleted(ByVal arg As Object)
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Confirma_Acceso_WebCompleted(Me, New Confirma_Acceso_WebCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Confirma_Acceso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Confirma_Acceso(ByVal Clave_Usuario As String) As String
            Dim results() As Object = Me.Invoke("Confirma_Acceso", New Object() {Clave_Usuario})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Confirma_AccesoAsync(ByVal Clave_Usuario As String)
            Me.Confirma_AccesoAsync(Clave_Usuario, Nothing)
        End Sub
        
        Public Overloads Sub Confirma_AccesoAsync(ByVal Clave_Usuario As String, ByVal userState As Object)
            If (Me.Confirma_AccesoOperationCompleted Is Nothing) Then
                Me.Confirma_AccesoOperationCompleted = AddressOf Me.OnConfirma_AccesoOperationCompleted
            End If
            Me.InvokeAsync("Confirma_Acceso", New Object() {Clave_Usuario}, Me.Confirma_AccesoOperationCompleted, userState)
        End Sub
        
        Private Sub OnConfirma_AccesoOperationCompleted(ByVal arg As Object)
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Confirma_AccesoCompleted(Me, New Confirma_AccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Control_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Control_Usuario(ByVal Clave_Usuario As String) As String
            Dim results() As Object = Me.Invoke("Control_Usuario", New Object() {Clave_Usuario})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Control_UsuarioAsync(ByVal Clave_Usuario As String)
            Me.Control_UsuarioAsync(Clave_Usuario, Nothing)
        End Sub
        
        Public Overloads Sub Control_UsuarioAsync(ByVal Clave_Usuario As String, ByVal userState As Object)
            If (Me.Control_UsuarioOperationCompleted Is Nothing) Then
                Me.Control_UsuarioOperationCompleted = AddressOf Me.OnControl_UsuarioOperationCompleted
            End If
            Me.InvokeAsync("Control_Usuario", New Object() {Clave_Usuario}, Me.Control_UsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnControl_UsuarioOperationCompleted(ByVal arg As Object)
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Control_UsuarioCompleted(Me, New Control_UsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Cambiar_SubAgente_del_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Cambiar_SubAgente_del_Usuario(ByVal Usuario As String, ByVal Nuevo_SubAgente As String)
            ' Both strings are sent in this order, and nothing is read back from the reply.
            Me.Invoke("Cambiar_SubAgente_del_Usuario", New Object() {Usuario, Nuevo_SubAgente})
        End Sub
        
        Public Overloads Sub Cambiar_SubAgente_del_UsuarioAsync(ByVal Usuario As String, ByVal Nuevo_SubAgente As String)
            Me.Cambiar_SubAgente_del_UsuarioAsync(Usuario, Nuevo_SubAgente, Nothing)
        End Sub
        
        Public Overloads Sub Cambiar_SubAgente_del_UsuarioAsync(ByVal Usuario As String, ByVal Nuevo_SubAgente As String, ByVal userState As Object)
            If (Me.Cambiar_SubAgente_del_UsuarioOperationCompleted Is Nothing) Then
                Me.Cambiar_SubAgente_del_UsuarioOperationCompleted = AddressOf Me.OnCambiar_SubAgente_del_UsuarioOperationCompleted
            End If
            Me.InvokeAsync("Cambiar_SubAgente_del_Usuario", New Object() {Usuario, Nuevo_SubAgente}, Me.Cambiar_SubAgente_del_UsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnCambiar_SubAgente_del_UsuarioOperationCompleted(ByVal arg As Object)
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed along even for this operation, though the service returns no value
            ' for it.
            RaiseEvent Cambiar_SubAgente_del_UsuarioCompleted(Me, New Cambiar_SubAgente_del_UsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End Sub
        
        ''' <summary>
        ''' Cancels the pending async call started with the same userState, and its Completed event
        ''' then reports Cancelled. Calls started through the shorter overloads carry Nothing as
        ''' userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only when the host is localhost, compared without regard to case, and the
        ''' port is 1024 or higher; Nothing returns False before any parsing. For example, localhost
        ''' on 8080 gives True and localhost on the default HTTP port 80 gives False. A numeric
        ''' loopback address gives False because only the host name is compared.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for a string it cannot parse as an absolute
            ' address, so a malformed address fails in the constructor or in the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Each handler receives the Pro_AlleRex instance as sender, together with the operation's
    ''' typed event args, whose Error, Cancelled and UserState come from the completed call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Capacidad_ServidorCompletedEventHandler(ByVal sender As Object, ByVal e As Capacidad_ServidorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Chequea_Clave_Acceso_DemoCompletedEventHandler(ByVal sender As Object, ByVal e As Chequea_Clave_Acceso_DemoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Activa_Clave_DemoCompletedEventHandler(ByVal sender As Object, ByVal e As Activa_Clave_DemoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Confirma_Acceso_WebCompletedEventHandler(ByVal sender As Object, ByVal e As Confirma_Acceso_WebCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Confirma_AccesoCompletedEventHandler(ByVal sender As Object, ByVal e As Confirma_AccesoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Control_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Control_UsuarioCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Cambiar_SubAgente_del_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Cambiar_SubAgente_del_UsuarioCompletedEventArgs)
End Namespace
