Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicio_LorleTor_Fotos
    
    ''' <summary>
    ''' Client for one SOAP endpoint. Each remote operation comes as a blocking function, two async
    ''' overloads and a Completed event. Every operation sends User, Psw and Tipo first and returns
    ''' a single string whose content the service defines. DebuggerStepThrough makes the debugger
    ''' step over every member here, so stopping inside one needs a breakpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service_FotosSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service_Fotos
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each completion callback stays Nothing until the first async call of its operation, and
        ''' it is then kept for the life of the instance.
        ''' </summary>
        Private Da_Ordenes_FotosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the callback for Lectura_Orden_Fotos. The four-argument Lectura_Orden_FotosAsync
        ''' fills it on its first run, and every later InvokeAsync for that operation reuses it.
        ''' </summary>
        Private Lectura_Orden_FotosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Lectura_Listado_Fotos. After the first async call it points at
        ''' OnLectura_Listado_FotosOperationCompleted, and it keeps that value afterwards.
        ''' </summary>
        Private Lectura_Listado_FotosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the SinRegistro listing operation. It is separate from the
        ''' Lectura_Listado_Fotos field, so each operation routes to its own handler and event.
        ''' </summary>
        Private Lectura_Listado_Fotos_SinRegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Escritura_Listado_Fotos. Only the six-argument async overload sets it, and
        ''' the five-argument overload reaches that code by forwarding.
        ''' </summary>
        Private Escritura_Listado_FotosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Lectura_Seguimiento_Orden_Fotos. It stays Nothing if the program only ever
        ''' uses the blocking call.
        ''' </summary>
        Private Lectura_Seguimiento_Orden_FotosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Escritura_Seguimiento_Orden_Fotos. It is shared by every concurrent async
        ''' write of that operation on this instance.
        ''' </summary>
        Private Escritura_Seguimiento_Orden_FotosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Borra_Foto_C1. It is set on first use by Borra_Foto_C1Async.
        ''' </summary>
        Private Borra_Foto_C1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Borra_Guid_C1. It is bound to OnBorra_Guid_C1OperationCompleted on this
        ''' instance.
        ''' </summary>
        Private Borra_Guid_C1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Confirma_Funcionamiento_Suministrador_C1. It is filled by the userState
        ''' overload of its async method.
        ''' </summary>
        Private Confirma_Funcionamiento_Suministrador_C1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Confirma_que_Existe_Registro_Fotos_C2. It is created lazily, like every
        ''' field in this group.
        ''' </summary>
        Private Confirma_que_Existe_Registro_Fotos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Generar_Registro_Fotos_C2. It is passed to InvokeAsync on each async call
        ''' of that operation.
        ''' </summary>
        Private Generar_Registro_Fotos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Leer_Evolucion_Registro_Fotos_C2. It leads to
        ''' OnLeer_Evolucion_Registro_Fotos_C2OperationCompleted.
        ''' </summary>
        Private Leer_Evolucion_Registro_Fotos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Borra_Evolucion_Registro_Fotos_C2. It is assigned once and never cleared.
        ''' </summary>
        Private Borra_Evolucion_Registro_Fotos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Modifica_Nombre_Foto_C2. It is distinct from the SinRegistro rename
        ''' callback below.
        ''' </summary>
        Private Modifica_Nombre_Foto_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Modifica_Nombre_Foto_C2_SinRegistro. It routes results to that operation's
        ''' own event only.
        ''' </summary>
        Private Modifica_Nombre_Foto_C2_SinRegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Listado_Fotos_C2. It is set by Listado_Fotos_C2Async on its first call.
        ''' </summary>
        Private Listado_Fotos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Listado_Fotos_C2_SinRegistro. It is one of three separate listing callbacks
        ''' that take the same NumRef01 and TipRef01 arguments.
        ''' </summary>
        Private Listado_Fotos_C2_SinRegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Listado_Fotos_C2_SinRegistro_ConFecha. It feeds that operation's Completed
        ''' event.
        ''' </summary>
        Private Listado_Fotos_C2_SinRegistro_ConFechaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Agrega_Foto_al_Registro_C2. It is bound to its handler on first async use.
        ''' </summary>
        Private Agrega_Foto_al_Registro_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Borra_Foto_C2. It is separate from the Borra_Foto_C1 and
        ''' Borra_Foto_C2_SinRegistro callbacks.
        ''' </summary>
        Private Borra_Foto_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Borra_Foto_C2_SinRegistro. It is filled lazily by its async method.
        ''' </summary>
        Private Borra_Foto_C2_SinRegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Visualiza_Foto_en_Web_C2. It leads to
        ''' OnVisualiza_Foto_en_Web_C2OperationCompleted.
        ''' </summary>
        Private Visualiza_Foto_en_Web_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Comprime_Foto_desdeWeb_C2. It is set once and reused on later calls.
        ''' </summary>
        Private Comprime_Foto_desdeWeb_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Revisa_Fecha_Creacion_Fotos_C2. It is filled by the six-argument async
        ''' overload.
        ''' </summary>
        Private Revisa_Fecha_Creacion_Fotos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Borrar_Registro_Fotos_C2, the last of the lazily created completion
        ''' delegates.
        ''' </summary>
        Private Borrar_Registro_Fotos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller has set UseDefaultCredentials, or when the starting address was not
        ''' local. False only while the constructor's default for a localhost address is in force,
        ''' which is the only state in which the Url setter changes credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Builds a client aimed at the address stored in My.MySettings, then picks the credential
        ''' default from that address. The steps must run in this order: base construction, Url
        ''' assignment, then the credential branch, because the branch reads Me.Url.
        ''' </summary>
        Public Sub New()
            ' The base constructor must run before anything here reads MyBase.Url or
            ' MyBase.UseDefaultCredentials. The constructor's Url assignment is the first one, so
            ' the setter's old-address check finds no local address and leaves credentials alone.
            MyBase.New
            ' The assignment goes through the shadowed Url setter, so the configured address must
            ' be absolute for the reason given in IsLocalFileSystemWebService.
            Me.Url = My.MySettings.Default.GarleMex_Servicio_LorleTor_Fotos_Service_Fotos
            ' For a localhost address on port 1024 or above, the current Windows credentials are
            ' sent by default.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The shadowed UseDefaultCredentials setter always marks the choice as explicit,
                ' so the next line must come after it to reset the flag. Swapping the two lines
                ' would leave the flag True, and the Url setter would then never switch default
                ' credentials off when the client moves away from localhost.
                Me.UseDefaultCredentials = true
                ' Trace: with a setting on localhost port 8080, this leaves UseDefaultCredentials
                ' True and the flag False. A later Url on another host then passes all three tests
                ' in the setter and turns default credentials off. A localhost setting without a
                ' port has Uri.Port 80 for http and takes the Else branch instead.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting address counts as an explicit choice. Later Url changes
                ' then never switch default credentials, and they keep the base class value unless
                ' a caller sets them.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This is Shadows, not Overrides. Code that holds this object through a
        ''' SoapHttpClientProtocol or WebClientProtocol reference reaches the base property directly
        ''' and skips the credential logic in the setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads straight from the base, so the value is the same whether the last write
                ' came through this property or through a base-typed reference.
                Return MyBase.Url
            End Get
            Set
                ' The check reads the old address through MyBase.Url before the assignment below,
                ' so it compares where the client pointed with where it is going. Default
                ' credentials are dropped only when moving from a localhost address to a non-local
                ' one, and only while the constructor's own choice still stands. Once a caller has
                ' set UseDefaultCredentials, or the starting address was not local, changing Url
                ' never touches credentials.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase rather than Me.UseDefaultCredentials because the shadowed
                    ' setter would set the flag True and turn the constructor's default into an
                    ' apparent caller choice. Going back to localhost later does not switch
                    ' default credentials on again, because the old address is then not local.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base assignment must stay last. If it ran first, the check above would
                ' compare the new address with itself.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Shadows caveat as Url. Any assignment through this property, True or False, counts
        ''' as explicit and stops the Url setter from changing credentials afterwards.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Returns the base value, which the constructor, the Url setter or a caller may
                ' have set last.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Nothing reads the flag between this line and the next, so their order does not
                ' change the outcome.
                MyBase.UseDefaultCredentials = value
                ' This is the only place the flag becomes True after construction. Trace: a caller
                ' sets True while the client is on localhost port 8080. Moving Url to a remote
                ' host then keeps True, because the setter's second test fails.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event follows the same rules as Da_Ordenes_FotosCompleted: it is raised
        ''' once per async call on the captured context, and only when a handler is attached.
        ''' </summary>
        Public Event Da_Ordenes_FotosCompleted As Da_Ordenes_FotosCompletedEventHandler
        
        ''' <summary>
        ''' Delivers the outcome of Lectura_Orden_FotosAsync only. The blocking Lectura_Orden_Fotos
        ''' returns its string directly and never raises this event.
        ''' </summary>
        Public Event Lectura_Orden_FotosCompleted As Lectura_Orden_FotosCompletedEventHandler
        
        ''' <summary>
        ''' Raised from OnLectura_Listado_FotosOperationCompleted. A handler must be attached before
        ''' the call completes, or that result is discarded.
        ''' </summary>
        Public Event Lectura_Listado_FotosCompleted As Lectura_Listado_FotosCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Lectura_Listado_FotosCompleted. A handler on one never sees results of the
        ''' other, even though both operations take the same arguments.
        ''' </summary>
        Public Event Lectura_Listado_Fotos_SinRegistroCompleted As Lectura_Listado_Fotos_SinRegistroCompletedEventHandler
        
        ''' <summary>
        ''' Carries the string Escritura_Listado_Fotos returns after A1 was sent. The sender is this
        ''' client instance.
        ''' </summary>
        Public Event Escritura_Listado_FotosCompleted As Escritura_Listado_FotosCompletedEventHandler
        
        ''' <summary>
        ''' Raised once for each Lectura_Seguimiento_Orden_FotosAsync call, failed and cancelled
        ''' ones included, with that call's userState handed back.
        ''' </summary>
        Public Event Lectura_Seguimiento_Orden_FotosCompleted As Lectura_Seguimiento_Orden_FotosCompletedEventHandler
        
        ''' <summary>
        ''' Concurrent Escritura_Seguimiento_Orden_FotosAsync calls report here as each one
        ''' finishes, not in start order, so userState is how handlers match results to calls.
        ''' </summary>
        Public Event Escritura_Seguimiento_Orden_FotosCompleted As Escritura_Seguimiento_Orden_FotosCompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Borra_Foto_C1Async, the call driven by NomDocZip.
        ''' </summary>
        Public Event Borra_Foto_C1Completed As Borra_Foto_C1CompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Borra_Guid_C1Async for the Guid01 it was given.
        ''' </summary>
        Public Event Borra_Guid_C1Completed As Borra_Guid_C1CompletedEventHandler
        
        ''' <summary>
        ''' Outcome of the Confirma_Funcionamiento_Suministrador_C1Async call, which sends only the
        ''' three common values.
        ''' </summary>
        Public Event Confirma_Funcionamiento_Suministrador_C1Completed As Confirma_Funcionamiento_Suministrador_C1CompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Confirma_que_Existe_Registro_Fotos_C2Async. The result is whatever string the
        ''' service returns, with no conversion.
        ''' </summary>
        Public Event Confirma_que_Existe_Registro_Fotos_C2Completed As Confirma_que_Existe_Registro_Fotos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Generar_Registro_Fotos_C2Async.
        ''' </summary>
        Public Event Generar_Registro_Fotos_C2Completed As Generar_Registro_Fotos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Leer_Evolucion_Registro_Fotos_C2Async.
        ''' </summary>
        Public Event Leer_Evolucion_Registro_Fotos_C2Completed As Leer_Evolucion_Registro_Fotos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Borra_Evolucion_Registro_Fotos_C2Async.
        ''' </summary>
        Public Event Borra_Evolucion_Registro_Fotos_C2Completed As Borra_Evolucion_Registro_Fotos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Modifica_Nombre_Foto_C2Async. It is not raised by the SinRegistro rename.
        ''' </summary>
        Public Event Modifica_Nombre_Foto_C2Completed As Modifica_Nombre_Foto_C2CompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Modifica_Nombre_Foto_C2_SinRegistroAsync only.
        ''' </summary>
        Public Event Modifica_Nombre_Foto_C2_SinRegistroCompleted As Modifica_Nombre_Foto_C2_SinRegistroCompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Listado_Fotos_C2Async for the NumRef01 and TipRef01 pair that was sent.
        ''' </summary>
        Public Event Listado_Fotos_C2Completed As Listado_Fotos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Listado_Fotos_C2_SinRegistroAsync.
        ''' </summary>
        Public Event Listado_Fotos_C2_SinRegistroCompleted As Listado_Fotos_C2_SinRegistroCompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Listado_Fotos_C2_SinRegistro_ConFechaAsync, which is kept apart from the
        ''' other two listing events.
        ''' </summary>
        Public Event Listado_Fotos_C2_SinRegistro_ConFechaCompleted As Listado_Fotos_C2_SinRegistro_ConFechaCompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Agrega_Foto_al_Registro_C2Async.
        ''' </summary>
        Public Event Agrega_Foto_al_Registro_C2Completed As Agrega_Foto_al_Registro_C2CompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Borra_Foto_C2Async.
        ''' </summary>
        Public Event Borra_Foto_C2Completed As Borra_Foto_C2CompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Borra_Foto_C2_SinRegistroAsync.
        ''' </summary>
        Public Event Borra_Foto_C2_SinRegistroCompleted As Borra_Foto_C2_SinRegistroCompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Visualiza_Foto_en_Web_C2Async.
        ''' </summary>
        Public Event Visualiza_Foto_en_Web_C2Completed As Visualiza_Foto_en_Web_C2CompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Comprime_Foto_desdeWeb_C2Async.
        ''' </summary>
        Public Event Comprime_Foto_desdeWeb_C2Completed As Comprime_Foto_desdeWeb_C2CompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Revisa_Fecha_Creacion_Fotos_C2Async.
        ''' </summary>
        Public Event Revisa_Fecha_Creacion_Fotos_C2Completed As Revisa_Fecha_Creacion_Fotos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Outcome of Borrar_Registro_Fotos_C2Async, the last event in the class.
        ''' </summary>
        Public Event Borrar_Registro_Fotos_C2Completed As Borrar_Registro_Fotos_C2CompletedEventHandler
        
        ''' <summary>
        ''' This operation is document/literal and wrapped. The request is one element named after
        ''' the operation, with one child per parameter named exactly like the VB parameter, so
        ''' renaming a parameter changes what goes on the wire. The first string is the SOAPAction
        ''' header value and must match the service's.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Da_Ordenes_Fotos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Da_Ordenes_Fotos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Orden01 As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String) As String
            ' Invoke finds this method by the name string and serialises the array positionally
            ' against the method's declared parameters. The name must equal this method's own
            ' name, and the array order must equal the parameter order. A SOAP fault from the
            ' service is thrown here as SoapException, and transport failures surface as
            ' WebException.
            Dim results() As Object = Me.Invoke("Da_Ordenes_Fotos", New Object() {User, Psw, Tipo, Orden01, NumRef01, TipRef01, NombFichero01, NewNombFichero01})
            ' The wrapped response carries only the return value, which sits at index 0.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so in the event args this call cannot be told
        ''' apart from other calls made the same way.
        ''' </summary>
        Public Overloads Sub Da_Ordenes_FotosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Orden01 As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String)
            ' Forwards to the nine-argument overload, which does all the work, so any change to
            ' the async path belongs there.
            Me.Da_Ordenes_FotosAsync(User, Psw, Tipo, Orden01, NumRef01, TipRef01, NombFichero01, NewNombFichero01, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same eight strings as Da_Ordenes_Fotos plus userState. The outcome, failure
        ''' included, comes back through Da_Ordenes_FotosCompleted.
        ''' </summary>
        Public Overloads Sub Da_Ordenes_FotosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Orden01 As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String, ByVal userState As Object)
            ' The callback is created on the first async call of this operation and reused after
            ' that.
            If (Me.Da_Ordenes_FotosOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance, which lets the handler reach this
                ' object's event when the call ends.
                Me.Da_Ordenes_FotosOperationCompleted = AddressOf Me.OnDa_Ordenes_FotosOperationCompleted
            End If
            ' InvokeAsync returns at once. The result arrives in Da_Ordenes_FotosCompleted with
            ' userState handed back unchanged. Concurrent calls should pass distinct userState
            ' values so that handlers and CancelAsync can tell them apart.
            Me.InvokeAsync("Da_Ordenes_Fotos", New Object() {User, Psw, Tipo, Orden01, NumRef01, TipRef01, NombFichero01, NewNombFichero01}, Me.Da_Ordenes_FotosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after every async call of this operation, whether it succeeded, failed or was
        ''' cancelled. It runs on the synchronization context captured when the call started, which
        ''' in Windows Forms is the UI thread if the call was made from it.
        ''' </summary>
        Private Sub OnDa_Ordenes_FotosOperationCompleted(ByVal arg As Object)
            ' Da_Ordenes_FotosCompletedEvent is the hidden field VB keeps for the event. It is
            ' Nothing while no handler is attached, and then the result, including any error, is
            ' dropped without notice.
            If (Not (Me.Da_Ordenes_FotosCompletedEvent) Is Nothing) Then
                ' Error and Cancelled are forwarded, not thrown, so handlers must check them
                ' before reading the outcome.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run one after another inside RaiseEvent on the captured context. A
                ' handler that throws stops the handlers after it, and the exception propagates
                ' out of this method.
                RaiseEvent Da_Ordenes_FotosCompleted(Me, New Da_Ordenes_FotosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only User, Psw and Tipo are sent. The wire, threading and error rules are the same as
        ''' for Da_Ordenes_Fotos.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lectura_Orden_Fotos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lectura_Orden_Fotos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' The array holds three values, User, Psw and Tipo, in that order. Its length and
            ' order follow the signature, so a new parameter needs a new entry in the same
            ' position.
            Dim results() As Object = Me.Invoke("Lectura_Orden_Fotos", New Object() {User, Psw, Tipo})
            ' When the response holds no value, results(0) is Nothing and CType returns Nothing,
            ' so callers must allow for Nothing as well as text.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same as the four-argument overload with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Lectura_Orden_FotosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            Me.Lectura_Orden_FotosAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Lectura_Orden_FotosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Lectura_Orden_FotosOperationCompleted Is Nothing) Then
                Me.Lectura_Orden_FotosOperationCompleted = AddressOf Me.OnLectura_Orden_FotosOperationCompleted
            End If
            ' The cached callback goes with every call, and InvokeAsync posts it back through the
            ' synchronization context captured here.
            Me.InvokeAsync("Lectura_Orden_Fotos", New Object() {User, Psw, Tipo}, Me.Lectura_Orden_FotosOperationCompleted, userState)
        End Sub
        
        Private Sub OnLectura_Orden_FotosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Lectura_Orden_FotosCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs the base class built. The cast throws
                ' InvalidCastException for any other object, so this method only works as an
                ' InvokeAsync callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Lectura_Orden_FotosCompleted(Me, New Lectura_Orden_FotosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Guid01 travels as plain text, and this client does not check its format.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lectura_Listado_Fotos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lectura_Listado_Fotos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String) As String
            ' Guid01 is the fourth entry, after the three common values. The service receives it
            ' in an element named Guid01.
            Dim results() As Object = Me.Invoke("Lectura_Listado_Fotos", New Object() {User, Psw, Tipo, Guid01})
            ' Returns the service's string unchanged, and any parsing is left to the caller.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Lectura_Listado_FotosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String)
            Me.Lectura_Listado_FotosAsync(User, Psw, Tipo, Guid01, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns before the service answers. The string is read in Lectura_Listado_FotosCompleted
        ''' after Error and Cancelled are checked.
        ''' </summary>
        Public Overloads Sub Lectura_Listado_FotosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal userState As Object)
            If (Me.Lectura_Listado_FotosOperationCompleted Is Nothing) Then
                Me.Lectura_Listado_FotosOperationCompleted = AddressOf Me.OnLectura_Listado_FotosOperationCompleted
            End If
            ' The arguments go into a new array at this point, so reassigning the caller's
            ' variables afterwards does not change this request.
            Me.InvokeAsync("Lectura_Listado_Fotos", New Object() {User, Psw, Tipo, Guid01}, Me.Lectura_Listado_FotosOperationCompleted, userState)
        End Sub
        
        Private Sub OnLectura_Listado_FotosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Lectura_Listado_FotosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed to the event args, with the returned string at
                ' index 0.
                RaiseEvent Lectura_Listado_FotosCompleted(Me, New Lectura_Listado_FotosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters as Lectura_Listado_Fotos but a separate service operation with its own
        ''' SOAPAction, so the two names are not interchangeable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lectura_Listado_Fotos_SinRegistro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lectura_Listado_Fotos_SinRegistro(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String) As String
            ' The array is identical to the one in Lectura_Listado_Fotos. Only the method name
            ' string differs, and that name selects the SOAPAction and the request element.
            Dim results() As Object = Me.Invoke("Lectura_Listado_Fotos_SinRegistro", New Object() {User, Psw, Tipo, Guid01})
            ' The same Nothing-or-text rule as the other operations applies to this result.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Lectura_Listado_Fotos_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String)
            Me.Lectura_Listado_Fotos_SinRegistroAsync(User, Psw, Tipo, Guid01, Nothing)
        End Sub
        
        Public Overloads Sub Lectura_Listado_Fotos_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal userState As Object)
            If (Me.Lectura_Listado_Fotos_SinRegistroOperationCompleted Is Nothing) Then
                Me.Lectura_Listado_Fotos_SinRegistroOperationCompleted = AddressOf Me.OnLectura_Listado_Fotos_SinRegistroOperationCompleted
            End If
            ' A copy-paste slip that put the Lectura_Listado_Fotos name here would send this call
            ' to the other operation while its result still arrived on this event.
            Me.InvokeAsync("Lectura_Listado_Fotos_SinRegistro", New Object() {User, Psw, Tipo, Guid01}, Me.Lectura_Listado_Fotos_SinRegistroOperationCompleted, userState)
        End Sub
        
        Private Sub OnLectura_Listado_Fotos_SinRegistroOperationCompleted(ByVal arg As Object)
            If (Not (Me.Lectura_Listado_Fotos_SinRegistroCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the SinRegistro event, never Lectura_Listado_FotosCompleted.
                RaiseEvent Lectura_Listado_Fotos_SinRegistroCompleted(Me, New Lectura_Listado_Fotos_SinRegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A1 is sent as an element named A1, so the parameter name is part of the contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Escritura_Listado_Fotos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Escritura_Listado_Fotos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal A1 As String) As String
            ' The array holds five values, with A1 after Guid01. The serializer escapes whatever
            ' text A1 holds as element content.
            Dim results() As Object = Me.Invoke("Escritura_Listado_Fotos", New Object() {User, Psw, Tipo, Guid01, A1})
            ' The string returned here is the service's answer to the write, and the client does
            ' not check it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Escritura_Listado_FotosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal A1 As String)
            Me.Escritura_Listado_FotosAsync(User, Psw, Tipo, Guid01, A1, Nothing)
        End Sub
        
        ''' <summary>
        ''' A1 is captured in the request at the moment of the call, just like the other arguments.
        ''' </summary>
        Public Overloads Sub Escritura_Listado_FotosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal A1 As String, ByVal userState As Object)
            If (Me.Escritura_Listado_FotosOperationCompleted Is Nothing) Then
                Me.Escritura_Listado_FotosOperationCompleted = AddressOf Me.OnEscritura_Listado_FotosOperationCompleted
            End If
            ' The array order here must match the blocking Escritura_Listado_Fotos, or the two
            ' paths would send different elements.
            Me.InvokeAsync("Escritura_Listado_Fotos", New Object() {User, Psw, Tipo, Guid01, A1}, Me.Escritura_Listado_FotosOperationCompleted, userState)
        End Sub
        
        Private Sub OnEscritura_Listado_FotosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Escritura_Listado_FotosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Sender is Me, so a handler shared by several clients can tell which instance
                ' finished.
                RaiseEvent Escritura_Listado_FotosCompleted(Me, New Escritura_Listado_FotosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lectura_Seguimiento_Orden_Fotos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lectura_Seguimiento_Orden_Fotos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String) As String
            ' The array holds four values, with Guid01 last.
            Dim results() As Object = Me.Invoke("Lectura_Seguimiento_Orden_Fotos", New Object() {User, Psw, Tipo, Guid01})
            ' Nothing or the service's text, passed back unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Lectura_Seguimiento_Orden_FotosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String)
            Me.Lectura_Seguimiento_Orden_FotosAsync(User, Psw, Tipo, Guid01, Nothing)
        End Sub
        
        Public Overloads Sub Lectura_Seguimiento_Orden_FotosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal userState As Object)
            If (Me.Lectura_Seguimiento_Orden_FotosOperationCompleted Is Nothing) Then
                Me.Lectura_Seguimiento_Orden_FotosOperationCompleted = AddressOf Me.OnLectura_Seguimiento_Orden_FotosOperationCompleted
            End If
            ' The result arrives in Lectura_Seguimiento_Orden_FotosCompleted.
            Me.InvokeAsync("Lectura_Seguimiento_Orden_Fotos", New Object() {User, Psw, Tipo, Guid01}, Me.Lectura_Seguimiento_Orden_FotosOperationCompleted, userState)
        End Sub
        
        Private Sub OnLectura_Seguimiento_Orden_FotosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Lectura_Seguimiento_Orden_FotosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Cancelled flag is forwarded as it stands. After CancelAsync it is True and
                ' the result should not be read.
                RaiseEvent Lectura_Seguimiento_Orden_FotosCompleted(Me, New Lectura_Seguimiento_Orden_FotosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Situa01 and Porcen01 are typed String, so any number must be formatted by the caller.
        ''' The client converts nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Escritura_Seguimiento_Orden_Fotos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Escritura_Seguimiento_Orden_Fotos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal Situa01 As String, ByVal Porcen01 As String) As String
            ' The array holds six values in signature order: the common three, then Guid01,
            ' Situa01 and Porcen01. Swapping Situa01 and Porcen01 at a call site would swap the
            ' values sent.
            Dim results() As Object = Me.Invoke("Escritura_Seguimiento_Orden_Fotos", New Object() {User, Psw, Tipo, Guid01, Situa01, Porcen01})
            ' The returned string is passed on without conversion.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Escritura_Seguimiento_Orden_FotosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal Situa01 As String, ByVal Porcen01 As String)
            Me.Escritura_Seguimiento_Orden_FotosAsync(User, Psw, Tipo, Guid01, Situa01, Porcen01, Nothing)
        End Sub
        
        ''' <summary>
        ''' Seven parameters: the six strings of the blocking call plus userState.
        ''' </summary>
        Public Overloads Sub Escritura_Seguimiento_Orden_FotosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal Situa01 As String, ByVal Porcen01 As String, ByVal userState As Object)
            If (Me.Escritura_Seguimiento_Orden_FotosOperationCompleted Is Nothing) Then
                Me.Escritura_Seguimiento_Orden_FotosOperationCompleted = AddressOf Me.OnEscritura_Seguimiento_Orden_FotosOperationCompleted
            End If
            ' The array must match the one in the blocking method entry for entry.
            Me.InvokeAsync("Escritura_Seguimiento_Orden_Fotos", New Object() {User, Psw, Tipo, Guid01, Situa01, Porcen01}, Me.Escritura_Seguimiento_Orden_FotosOperationCompleted, userState)
        End Sub
        
        Private Sub OnEscritura_Seguimiento_Orden_FotosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Escritura_Seguimiento_Orden_FotosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Escritura_Seguimiento_Orden_FotosCompleted with this call's userState.
                RaiseEvent Escritura_Seguimiento_Orden_FotosCompleted(Me, New Escritura_Seguimiento_Orden_FotosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NomDocZip is passed through unchanged, and the service decides how the name is matched.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Foto_C1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Foto_C1(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomDocZip As String) As String
            ' The array holds four values, with NomDocZip last.
            Dim results() As Object = Me.Invoke("Borra_Foto_C1", New Object() {User, Psw, Tipo, NomDocZip})
            ' The result is the service's reply to the delete request, passed through unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Borra_Foto_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomDocZip As String)
            Me.Borra_Foto_C1Async(User, Psw, Tipo, NomDocZip, Nothing)
        End Sub
        
        Public Overloads Sub Borra_Foto_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomDocZip As String, ByVal userState As Object)
            If (Me.Borra_Foto_C1OperationCompleted Is Nothing) Then
                Me.Borra_Foto_C1OperationCompleted = AddressOf Me.OnBorra_Foto_C1OperationCompleted
            End If
            ' Returns at once, and the delete's outcome comes back through Borra_Foto_C1Completed.
            Me.InvokeAsync("Borra_Foto_C1", New Object() {User, Psw, Tipo, NomDocZip}, Me.Borra_Foto_C1OperationCompleted, userState)
        End Sub
        
        Private Sub OnBorra_Foto_C1OperationCompleted(ByVal arg As Object)
            If (Not (Me.Borra_Foto_C1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors from the delete travel in the Error argument, so the event's own handler
                ' is where they surface.
                RaiseEvent Borra_Foto_C1Completed(Me, New Borra_Foto_C1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Guid_C1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Guid_C1(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String) As String
            ' The array holds four values, with Guid01 last. Guid01 is sent as text.
            Dim results() As Object = Me.Invoke("Borra_Guid_C1", New Object() {User, Psw, Tipo, Guid01})
            ' The string is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Borra_Guid_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String)
            Me.Borra_Guid_C1Async(User, Psw, Tipo, Guid01, Nothing)
        End Sub
        
        Public Overloads Sub Borra_Guid_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal userState As Object)
            If (Me.Borra_Guid_C1OperationCompleted Is Nothing) Then
                Me.Borra_Guid_C1OperationCompleted = AddressOf Me.OnBorra_Guid_C1OperationCompleted
            End If
            ' The result comes back through Borra_Guid_C1Completed.
            Me.InvokeAsync("Borra_Guid_C1", New Object() {User, Psw, Tipo, Guid01}, Me.Borra_Guid_C1OperationCompleted, userState)
        End Sub
        
        Private Sub OnBorra_Guid_C1OperationCompleted(ByVal arg As Object)
            If (Not (Me.Borra_Guid_C1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Borra_Guid_C1Completed with the four values from the base class.
                RaiseEvent Borra_Guid_C1Completed(Me, New Borra_Guid_C1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no operation-specific arguments, so its result depends only on User, Psw and Tipo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Confirma_Funcionamiento_Suministrador_C1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Confirma_Funcionamiento_Suministrador_C1(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Only the three common values are sent.
            Dim results() As Object = Me.Invoke("Confirma_Funcionamiento_Suministrador_C1", New Object() {User, Psw, Tipo})
            ' The reply string is returned unchanged, and the client gives it no meaning.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Confirma_Funcionamiento_Suministrador_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            Me.Confirma_Funcionamiento_Suministrador_C1Async(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Confirma_Funcionamiento_Suministrador_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Confirma_Funcionamiento_Suministrador_C1OperationCompleted Is Nothing) Then
                Me.Confirma_Funcionamiento_Suministrador_C1OperationCompleted = AddressOf Me.OnConfirma_Funcionamiento_Suministrador_C1OperationCompleted
            End If
            ' The outcome arrives in Confirma_Funcionamiento_Suministrador_C1Completed. A
            ' transport failure shows up there as Error, not as an exception here.
            Me.InvokeAsync("Confirma_Funcionamiento_Suministrador_C1", New Object() {User, Psw, Tipo}, Me.Confirma_Funcionamiento_Suministrador_C1OperationCompleted, userState)
        End Sub
        
        Private Sub OnConfirma_Funcionamiento_Suministrador_C1OperationCompleted(ByVal arg As Object)
            If (Not (Me.Confirma_Funcionamiento_Suministrador_C1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the Results array intact.
                RaiseEvent Confirma_Funcionamiento_Suministrador_C1Completed(Me, New Confirma_Funcionamiento_Suministrador_C1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Confirma_que_Existe_Registro_Fotos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Confirma_que_Existe_Registro_Fotos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Only User, Psw and Tipo are sent, in that order.
            Dim results() As Object = Me.Invoke("Confirma_que_Existe_Registro_Fotos_C2", New Object() {User, Psw, Tipo})
            ' Returns Nothing or the service's text.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Confirma_que_Existe_Registro_Fotos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            Me.Confirma_que_Existe_Registro_Fotos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Confirma_que_Existe_Registro_Fotos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Confirma_que_Existe_Registro_Fotos_C2OperationCompleted Is Nothing) Then
                Me.Confirma_que_Existe_Registro_Fotos_C2OperationCompleted = AddressOf Me.OnConfirma_que_Existe_Registro_Fotos_C2OperationCompleted
            End If
            ' The outcome comes back through Confirma_que_Existe_Registro_Fotos_C2Completed.
            Me.InvokeAsync("Confirma_que_Existe_Registro_Fotos_C2", New Object() {User, Psw, Tipo}, Me.Confirma_que_Existe_Registro_Fotos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnConfirma_que_Existe_Registro_Fotos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Confirma_que_Existe_Registro_Fotos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the call's userState.
                RaiseEvent Confirma_que_Existe_Registro_Fotos_C2Completed(Me, New Confirma_que_Existe_Registro_Fotos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Generar_Registro_Fotos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Generar_Registro_Fotos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Only User, Psw and Tipo are sent.
            Dim results() As Object = Me.Invoke("Generar_Registro_Fotos_C2", New Object() {User, Psw, Tipo})
            ' Whatever string the service returns is passed on unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Generar_Registro_Fotos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            Me.Generar_Registro_Fotos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Generar_Registro_Fotos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Generar_Registro_Fotos_C2OperationCompleted Is Nothing) Then
                Me.Generar_Registro_Fotos_C2OperationCompleted = AddressOf Me.OnGenerar_Registro_Fotos_C2OperationCompleted
            End If
            ' The outcome comes back through Generar_Registro_Fotos_C2Completed.
            Me.InvokeAsync("Generar_Registro_Fotos_C2", New Object() {User, Psw, Tipo}, Me.Generar_Registro_Fotos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGenerar_Registro_Fotos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Generar_Registro_Fotos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Generar_Registro_Fotos_C2Completed.
                RaiseEvent Generar_Registro_Fotos_C2Completed(Me, New Generar_Registro_Fotos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Leer_Evolucion_Registro_Fotos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Leer_Evolucion_Registro_Fotos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Only User, Psw and Tipo are sent.
            Dim results() As Object = Me.Invoke("Leer_Evolucion_Registro_Fotos_C2", New Object() {User, Psw, Tipo})
            ' The string is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Leer_Evolucion_Registro_Fotos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            Me.Leer_Evolucion_Registro_Fotos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Leer_Evolucion_Registro_Fotos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Leer_Evolucion_Registro_Fotos_C2OperationCompleted Is Nothing) Then
                Me.Leer_Evolucion_Registro_Fotos_C2OperationCompleted = AddressOf Me.OnLeer_Evolucion_Registro_Fotos_C2OperationCompleted
            End If
            ' The outcome comes back through Leer_Evolucion_Registro_Fotos_C2Completed.
            Me.InvokeAsync("Leer_Evolucion_Registro_Fotos_C2", New Object() {User, Psw, Tipo}, Me.Leer_Evolucion_Registro_Fotos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnLeer_Evolucion_Registro_Fotos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Leer_Evolucion_Registro_Fotos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with Results, Error, Cancelled and UserState.
                RaiseEvent Leer_Evolucion_Registro_Fotos_C2Completed(Me, New Leer_Evolucion_Registro_Fotos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Evolucion_Registro_Fotos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Evolucion_Registro_Fotos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Only User, Psw and Tipo are sent.
            Dim results() As Object = Me.Invoke("Borra_Evolucion_Registro_Fotos_C2", New Object() {User, Psw, Tipo})
            ' The reply is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Borra_Evolucion_Registro_Fotos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            Me.Borra_Evolucion_Registro_Fotos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Borra_Evolucion_Registro_Fotos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Borra_Evolucion_Registro_Fotos_C2OperationCompleted Is Nothing) Then
                Me.Borra_Evolucion_Registro_Fotos_C2OperationCompleted = AddressOf Me.OnBorra_Evolucion_Registro_Fotos_C2OperationCompleted
            End If
            ' The outcome comes back through Borra_Evolucion_Registro_Fotos_C2Completed.
            Me.InvokeAsync("Borra_Evolucion_Registro_Fotos_C2", New Object() {User, Psw, Tipo}, Me.Borra_Evolucion_Registro_Fotos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnBorra_Evolucion_Registro_Fotos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Borra_Evolucion_Registro_Fotos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Borra_Evolucion_Registro_Fotos_C2Completed.
                RaiseEvent Borra_Evolucion_Registro_Fotos_C2Completed(Me, New Borra_Evolucion_Registro_Fotos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NombFichero01 comes before NewNombFichero01 in both the array and the wire order.
        ''' Swapping the two arguments at a call site would swap the names sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Nombre_Foto_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modifica_Nombre_Foto_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String) As String
            ' The array holds five values, with NombFichero01 as entry four and NewNombFichero01
            ' as entry five, matching the parameter order.
            Dim results() As Object = Me.Invoke("Modifica_Nombre_Foto_C2", New Object() {User, Psw, Tipo, NombFichero01, NewNombFichero01})
            ' Returns the service's reply to the rename.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Modifica_Nombre_Foto_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String)
            Me.Modifica_Nombre_Foto_C2Async(User, Psw, Tipo, NombFichero01, NewNombFichero01, Nothing)
        End Sub
        
        Public Overloads Sub Modifica_Nombre_Foto_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String, ByVal userState As Object)
            If (Me.Modifica_Nombre_Foto_C2OperationCompleted Is Nothing) Then
                Me.Modifica_Nombre_Foto_C2OperationCompleted = AddressOf Me.OnModifica_Nombre_Foto_C2OperationCompleted
            End If
            ' This array must keep the same order as the one in the blocking method, old name
            ' before new name.
            Me.InvokeAsync("Modifica_Nombre_Foto_C2", New Object() {User, Psw, Tipo, NombFichero01, NewNombFichero01}, Me.Modifica_Nombre_Foto_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnModifica_Nombre_Foto_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Modifica_Nombre_Foto_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Modifica_Nombre_Foto_C2Completed.
                RaiseEvent Modifica_Nombre_Foto_C2Completed(Me, New Modifica_Nombre_Foto_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument order as Modifica_Nombre_Foto_C2 but a distinct service operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Nombre_Foto_C2_SinRegistro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modifica_Nombre_Foto_C2_SinRegistro(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String) As String
            ' The array is the same shape as Modifica_Nombre_Foto_C2's, sent under the SinRegistro
            ' operation name.
            Dim results() As Object = Me.Invoke("Modifica_Nombre_Foto_C2_SinRegistro", New Object() {User, Psw, Tipo, NombFichero01, NewNombFichero01})
            ' The reply is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Modifica_Nombre_Foto_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String)
            Me.Modifica_Nombre_Foto_C2_SinRegistroAsync(User, Psw, Tipo, NombFichero01, NewNombFichero01, Nothing)
        End Sub
        
        Public Overloads Sub Modifica_Nombre_Foto_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String, ByVal userState As Object)
            If (Me.Modifica_Nombre_Foto_C2_SinRegistroOperationCompleted Is Nothing) Then
                Me.Modifica_Nombre_Foto_C2_SinRegistroOperationCompleted = AddressOf Me.OnModifica_Nombre_Foto_C2_SinRegistroOperationCompleted
            End If
            ' The outcome comes back through Modifica_Nombre_Foto_C2_SinRegistroCompleted.
            Me.InvokeAsync("Modifica_Nombre_Foto_C2_SinRegistro", New Object() {User, Psw, Tipo, NombFichero01, NewNombFichero01}, Me.Modifica_Nombre_Foto_C2_SinRegistroOperationCompleted, userState)
        End Sub
        
        Private Sub OnModifica_Nombre_Foto_C2_SinRegistroOperationCompleted(ByVal arg As Object)
            If (Not (Me.Modifica_Nombre_Foto_C2_SinRegistroCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the SinRegistro rename event only.
                RaiseEvent Modifica_Nombre_Foto_C2_SinRegistroCompleted(Me, New Modifica_Nombre_Foto_C2_SinRegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NumRef01 is sent before TipRef01, and the same order holds for both SinRegistro variants
        ''' below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Listado_Fotos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Listado_Fotos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String) As String
            ' The array holds five values, with NumRef01 as entry four and TipRef01 as entry five.
            Dim results() As Object = Me.Invoke("Listado_Fotos_C2", New Object() {User, Psw, Tipo, NumRef01, TipRef01})
            ' The listing comes back as one string, and splitting it is up to the caller.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Listado_Fotos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String)
            Me.Listado_Fotos_C2Async(User, Psw, Tipo, NumRef01, TipRef01, Nothing)
        End Sub
        
        Public Overloads Sub Listado_Fotos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal userState As Object)
            If (Me.Listado_Fotos_C2OperationCompleted Is Nothing) Then
                Me.Listado_Fotos_C2OperationCompleted = AddressOf Me.OnListado_Fotos_C2OperationCompleted
            End If
            ' The outcome comes back through Listado_Fotos_C2Completed.
            Me.InvokeAsync("Listado_Fotos_C2", New Object() {User, Psw, Tipo, NumRef01, TipRef01}, Me.Listado_Fotos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnListado_Fotos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Listado_Fotos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Listado_Fotos_C2Completed.
                RaiseEvent Listado_Fotos_C2Completed(Me, New Listado_Fotos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Listado_Fotos_C2_SinRegistro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Listado_Fotos_C2_SinRegistro(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String) As String
            ' The array is the same as Listado_Fotos_C2's, under a different operation name.
            Dim results() As Object = Me.Invoke("Listado_Fotos_C2_SinRegistro", New Object() {User, Psw, Tipo, NumRef01, TipRef01})
            ' The reply is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Listado_Fotos_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String)
            Me.Listado_Fotos_C2_SinRegistroAsync(User, Psw, Tipo, NumRef01, TipRef01, Nothing)
        End Sub
        
        Public Overloads Sub Listado_Fotos_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal userState As Object)
            If (Me.Listado_Fotos_C2_SinRegistroOperationCompleted Is Nothing) Then
                Me.Listado_Fotos_C2_SinRegistroOperationCompleted = AddressOf Me.OnListado_Fotos_C2_SinRegistroOperationCompleted
            End If
            ' The outcome comes back through Listado_Fotos_C2_SinRegistroCompleted.
            Me.InvokeAsync("Listado_Fotos_C2_SinRegistro", New Object() {User, Psw, Tipo, NumRef01, TipRef01}, Me.Listado_Fotos_C2_SinRegistroOperationCompleted, userState)
        End Sub
        
        Private Sub OnListado_Fotos_C2_SinRegistroOperationCompleted(ByVal arg As Object)
            If (Not (Me.Listado_Fotos_C2_SinRegistroCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the SinRegistro listing event.
                RaiseEvent Listado_Fotos_C2_SinRegistroCompleted(Me, New Listado_Fotos_C2_SinRegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Listado_Fotos_C2_SinRegistro_ConFecha", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Listado_Fotos_C2_SinRegistro_ConFecha(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String) As String
            ' The array is the same as the other two listing calls. Only the operation name string
            ' sets this one apart.
            Dim results() As Object = Me.Invoke("Listado_Fotos_C2_SinRegistro_ConFecha", New Object() {User, Psw, Tipo, NumRef01, TipRef01})
            ' Whatever string the service builds is returned as is.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Listado_Fotos_C2_SinRegistro_ConFechaAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String)
            Me.Listado_Fotos_C2_SinRegistro_ConFechaAsync(User, Psw, Tipo, NumRef01, TipRef01, Nothing)
        End Sub
        
        Public Overloads Sub Listado_Fotos_C2_SinRegistro_ConFechaAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal userState As Object)
            If (Me.Listado_Fotos_C2_SinRegistro_ConFechaOperationCompleted Is Nothing) Then
                Me.Listado_Fotos_C2_SinRegistro_ConFechaOperationCompleted = AddressOf Me.OnListado_Fotos_C2_SinRegistro_ConFechaOperationCompleted
            End If
            ' The outcome comes back through Listado_Fotos_C2_SinRegistro_ConFechaCompleted.
            Me.InvokeAsync("Listado_Fotos_C2_SinRegistro_ConFecha", New Object() {User, Psw, Tipo, NumRef01, TipRef01}, Me.Listado_Fotos_C2_SinRegistro_ConFechaOperationCompleted, userState)
        End Sub
        
        Private Sub OnListado_Fotos_C2_SinRegistro_ConFechaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Listado_Fotos_C2_SinRegistro_ConFechaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the ConFecha listing event.
                RaiseEvent Listado_Fotos_C2_SinRegistro_ConFechaCompleted(Me, New Listado_Fotos_C2_SinRegistro_ConFechaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NombDocu is the only operation-specific value. The photo-name operations below take the
        ''' same four arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Agrega_Foto_al_Registro_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Agrega_Foto_al_Registro_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' The array holds four values, with NombDocu last.
            Dim results() As Object = Me.Invoke("Agrega_Foto_al_Registro_C2", New Object() {User, Psw, Tipo, NombDocu})
            ' The reply is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Agrega_Foto_al_Registro_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            Me.Agrega_Foto_al_Registro_C2Async(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        Public Overloads Sub Agrega_Foto_al_Registro_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            If (Me.Agrega_Foto_al_Registro_C2OperationCompleted Is Nothing) Then
                Me.Agrega_Foto_al_Registro_C2OperationCompleted = AddressOf Me.OnAgrega_Foto_al_Registro_C2OperationCompleted
            End If
            ' The outcome comes back through Agrega_Foto_al_Registro_C2Completed.
            Me.InvokeAsync("Agrega_Foto_al_Registro_C2", New Object() {User, Psw, Tipo, NombDocu}, Me.Agrega_Foto_al_Registro_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnAgrega_Foto_al_Registro_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Agrega_Foto_al_Registro_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Agrega_Foto_al_Registro_C2Completed.
                RaiseEvent Agrega_Foto_al_Registro_C2Completed(Me, New Agrega_Foto_al_Registro_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Foto_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Foto_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' The array holds four values, with NombDocu last.
            Dim results() As Object = Me.Invoke("Borra_Foto_C2", New Object() {User, Psw, Tipo, NombDocu})
            ' The reply is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Borra_Foto_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            Me.Borra_Foto_C2Async(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        Public Overloads Sub Borra_Foto_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            If (Me.Borra_Foto_C2OperationCompleted Is Nothing) Then
                Me.Borra_Foto_C2OperationCompleted = AddressOf Me.OnBorra_Foto_C2OperationCompleted
            End If
            ' The outcome comes back through Borra_Foto_C2Completed.
            Me.InvokeAsync("Borra_Foto_C2", New Object() {User, Psw, Tipo, NombDocu}, Me.Borra_Foto_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnBorra_Foto_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Borra_Foto_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Borra_Foto_C2Completed.
                RaiseEvent Borra_Foto_C2Completed(Me, New Borra_Foto_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Foto_C2_SinRegistro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Foto_C2_SinRegistro(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' The array is the same as Borra_Foto_C2's, sent under the SinRegistro name.
            Dim results() As Object = Me.Invoke("Borra_Foto_C2_SinRegistro", New Object() {User, Psw, Tipo, NombDocu})
            ' The reply is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Borra_Foto_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            Me.Borra_Foto_C2_SinRegistroAsync(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        Public Overloads Sub Borra_Foto_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            If (Me.Borra_Foto_C2_SinRegistroOperationCompleted Is Nothing) Then
                Me.Borra_Foto_C2_SinRegistroOperationCompleted = AddressOf Me.OnBorra_Foto_C2_SinRegistroOperationCompleted
            End If
            ' The outcome comes back through Borra_Foto_C2_SinRegistroCompleted.
            Me.InvokeAsync("Borra_Foto_C2_SinRegistro", New Object() {User, Psw, Tipo, NombDocu}, Me.Borra_Foto_C2_SinRegistroOperationCompleted, userState)
        End Sub
        
        Private Sub OnBorra_Foto_C2_SinRegistroOperationCompleted(ByVal arg As Object)
            If (Not (Me.Borra_Foto_C2_SinRegistroCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the SinRegistro delete event.
                RaiseEvent Borra_Foto_C2_SinRegistroCompleted(Me, New Borra_Foto_C2_SinRegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Visualiza_Foto_en_Web_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Visualiza_Foto_en_Web_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' The array holds four values, with NombDocu last.
            Dim results() As Object = Me.Invoke("Visualiza_Foto_en_Web_C2", New Object() {User, Psw, Tipo, NombDocu})
            ' The string is returned exactly as the service sent it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Visualiza_Foto_en_Web_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            Me.Visualiza_Foto_en_Web_C2Async(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        Public Overloads Sub Visualiza_Foto_en_Web_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            If (Me.Visualiza_Foto_en_Web_C2OperationCompleted Is Nothing) Then
                Me.Visualiza_Foto_en_Web_C2OperationCompleted = AddressOf Me.OnVisualiza_Foto_en_Web_C2OperationCompleted
            End If
            ' The outcome comes back through Visualiza_Foto_en_Web_C2Completed.
            Me.InvokeAsync("Visualiza_Foto_en_Web_C2", New Object() {User, Psw, Tipo, NombDocu}, Me.Visualiza_Foto_en_Web_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnVisualiza_Foto_en_Web_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Visualiza_Foto_en_Web_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Visualiza_Foto_en_Web_C2Completed.
                RaiseEvent Visualiza_Foto_en_Web_C2Completed(Me, New Visualiza_Foto_en_Web_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Comprime_Foto_desdeWeb_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Comprime_Foto_desdeWeb_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' The array holds four values, with NombDocu last.
            Dim results() As Object = Me.Invoke("Comprime_Foto_desdeWeb_C2", New Object() {User, Psw, Tipo, NombDocu})
            ' The reply is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Comprime_Foto_desdeWeb_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            Me.Comprime_Foto_desdeWeb_C2Async(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        Public Overloads Sub Comprime_Foto_desdeWeb_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            If (Me.Comprime_Foto_desdeWeb_C2OperationCompleted Is Nothing) Then
                Me.Comprime_Foto_desdeWeb_C2OperationCompleted = AddressOf Me.OnComprime_Foto_desdeWeb_C2OperationCompleted
            End If
            ' The outcome comes back through Comprime_Foto_desdeWeb_C2Completed.
            Me.InvokeAsync("Comprime_Foto_desdeWeb_C2", New Object() {User, Psw, Tipo, NombDocu}, Me.Comprime_Foto_desdeWeb_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnComprime_Foto_desdeWeb_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Comprime_Foto_desdeWeb_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Comprime_Foto_desdeWeb_C2Completed.
                RaiseEvent Comprime_Foto_desdeWeb_C2Completed(Me, New Comprime_Foto_desdeWeb_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NombresFotos01 and FechasFotos01 are two separate strings. Any pairing between them is
        ''' done by the service, not by this client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Revisa_Fecha_Creacion_Fotos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Revisa_Fecha_Creacion_Fotos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombresFotos01 As String, ByVal FechasFotos01 As String) As String
            ' The array holds five values, with NombresFotos01 before FechasFotos01. Swapping them
            ' at a call site swaps the elements sent.
            Dim results() As Object = Me.Invoke("Revisa_Fecha_Creacion_Fotos_C2", New Object() {User, Psw, Tipo, NombresFotos01, FechasFotos01})
            ' The reply is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Revisa_Fecha_Creacion_Fotos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombresFotos01 As String, ByVal FechasFotos01 As String)
            Me.Revisa_Fecha_Creacion_Fotos_C2Async(User, Psw, Tipo, NombresFotos01, FechasFotos01, Nothing)
        End Sub
        
        Public Overloads Sub Revisa_Fecha_Creacion_Fotos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombresFotos01 As String, ByVal FechasFotos01 As String, ByVal userState As Object)
            If (Me.Revisa_Fecha_Creacion_Fotos_C2OperationCompleted Is Nothing) Then
                Me.Revisa_Fecha_Creacion_Fotos_C2OperationCompleted = AddressOf Me.OnRevisa_Fecha_Creacion_Fotos_C2OperationCompleted
            End If
            ' The outcome comes back through Revisa_Fecha_Creacion_Fotos_C2Completed.
            Me.InvokeAsync("Revisa_Fecha_Creacion_Fotos_C2", New Object() {User, Psw, Tipo, NombresFotos01, FechasFotos01}, Me.Revisa_Fecha_Creacion_Fotos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnRevisa_Fecha_Creacion_Fotos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Revisa_Fecha_Creacion_Fotos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Revisa_Fecha_Creacion_Fotos_C2Completed.
                RaiseEvent Revisa_Fecha_Creacion_Fotos_C2Completed(Me, New Revisa_Fecha_Creacion_Fotos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the other three-argument operations, only User, Psw and Tipo are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borrar_Registro_Fotos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borrar_Registro_Fotos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Only User, Psw and Tipo are sent.
            Dim results() As Object = Me.Invoke("Borrar_Registro_Fotos_C2", New Object() {User, Psw, Tipo})
            ' The reply is returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Borrar_Registro_Fotos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            Me.Borrar_Registro_Fotos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Borrar_Registro_Fotos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Borrar_Registro_Fotos_C2OperationCompleted Is Nothing) Then
                Me.Borrar_Registro_Fotos_C2OperationCompleted = AddressOf Me.OnBorrar_Registro_Fotos_C2OperationCompleted
            End If
            ' The outcome comes back through Borrar_Registro_Fotos_C2Completed.
            Me.InvokeAsync("Borrar_Registro_Fotos_C2", New Object() {User, Psw, Tipo}, Me.Borrar_Registro_Fotos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnBorrar_Registro_Fotos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Borrar_Registro_Fotos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Borrar_Registro_Fotos_C2Completed.
                RaiseEvent Borrar_Registro_Fotos_C2Completed(Me, New Borrar_Registro_Fotos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class. The call started with this userState is aborted, and its
        ''' Completed event still fires with Cancelled set.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' The base class finds the pending call by its userState. A call started with a
            ' different userState keeps running, and the blocking methods are not affected.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides from host and port alone whether an address is treated as local. The result
        ''' drives both the constructor's credential default and the Url setter's switch-off rule.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing address counts as not local, and no Uri is built from it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' This early return lets the Url setter run its old-address check during
                ' construction, before any address exists, without building a Uri.
                Return false
            End If
            ' An address that is not an absolute URI makes this constructor throw
            ' UriFormatException. The exception surfaces from the Url setter and from the class
            ' constructor, so the configured setting must be a full address.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both tests must hold. A localhost address on port 8080 gives True. The same host
            ' with no port gives Port 80 for http, which is below 1024, so False. A loopback IP
            ' address gives False because only the host name localhost matches, in any letter
            ' case.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' A True result here is what makes the constructor switch default credentials on.
                Return true
            End If
            ' Every other absolute address lands here, and so does localhost on a port below 1024.
            Return false
        End Function
    End Class
    
End Namespace
