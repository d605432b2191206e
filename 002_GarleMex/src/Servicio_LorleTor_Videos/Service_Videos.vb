Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicio_LorleTor_Videos
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them.
    ''' DesignerCategory("code") keeps the Windows Forms designer from opening this class, a
    ''' Component, as a design surface. The binding name and namespace must match the service
    ''' description the server publishes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service_VideosSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service_Videos
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these fields holds the completion callback for one operation. It stays Nothing
        ''' until the first Async call of that operation.
        ''' </summary>
        Private Da_Ordenes_VideosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Set by Lectura_Orden_VideosAsync on its first run and then passed to InvokeAsync on
        ''' every call of that operation.
        ''' </summary>
        Private Lectura_Orden_VideosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound to OnLectura_Listado_VideosOperationCompleted the first time
        ''' Lectura_Listado_VideosAsync runs on this instance.
        ''' </summary>
        Private Lectura_Listado_VideosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept apart from the Lectura_Listado_Videos field, so a reply to the SinRegistro
        ''' operation raises only its own event.
        ''' </summary>
        Private Lectura_Listado_Videos_SinRegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Used only by Escritura_Listado_VideosAsync. It stays Nothing if only the blocking
        ''' Escritura_Listado_Videos is ever called.
        ''' </summary>
        Private Escritura_Listado_VideosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Points at OnLectura_Seguimiento_Orden_VideosOperationCompleted once the async form has
        ''' been used.
        ''' </summary>
        Private Lectura_Seguimiento_Orden_VideosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the six-string Escritura_Seguimiento_Orden_Videos request.
        ''' </summary>
        Private Escritura_Seguimiento_Orden_VideosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled by Borra_Video_C1Async and read again on each later call.
        ''' </summary>
        Private Borra_Video_C1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shared by every pending Borra_Guid_C1Async call on this object. The calls are told apart
        ''' only by their userState.
        ''' </summary>
        Private Borra_Guid_C1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the trio-only Confirma_Funcionamiento_Suministrador_C1 operation.
        ''' </summary>
        Private Confirma_Funcionamiento_Suministrador_C1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Set on the first Confirma_que_Existe_Registro_Videos_C2Async call.
        ''' </summary>
        Private Confirma_que_Existe_Registro_Videos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Generar_Registro_Videos_C2Async. It is never touched by the synchronous
        ''' method.
        ''' </summary>
        Private Generar_Registro_Videos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Routes replies of Leer_Evolucion_Registro_Videos_C2Async to its completion method.
        ''' </summary>
        Private Leer_Evolucion_Registro_Videos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Routes replies of Borra_Evolucion_Registro_Videos_C2Async to its completion method.
        ''' </summary>
        Private Borra_Evolucion_Registro_Videos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the rename operation that takes an old name and a new name.
        ''' </summary>
        Private Modifica_Nombre_Video_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Separate from the Modifica_Nombre_Video_C2 field, although the two operations send the
        ''' same parameters.
        ''' </summary>
        Private Modifica_Nombre_Video_C2_SinRegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Listado_Videos_C2Async, which sends NumRef01 and TipRef01.
        ''' </summary>
        Private Listado_Videos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the SinRegistro variant of the C2 listing.
        ''' </summary>
        Private Listado_Videos_C2_SinRegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the ConFecha variant of the C2 listing.
        ''' </summary>
        Private Listado_Videos_C2_SinRegistro_ConFechaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Set by Agrega_Video_al_Registro_C2Async on its first run.
        ''' </summary>
        Private Agrega_Video_al_Registro_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Borra_Video_C2Async, which sends NombDocu.
        ''' </summary>
        Private Borra_Video_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept separate from the Borra_Video_C2 field, so the two delete operations raise
        ''' different events.
        ''' </summary>
        Private Borra_Video_C2_SinRegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Visualiza_Video_en_Web_C2Async.
        ''' </summary>
        Private Visualiza_Video_en_Web_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Comprime_Video_desdeWeb_C2Async.
        ''' </summary>
        Private Comprime_Video_desdeWeb_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the operation that sends a names string and a dates string.
        ''' </summary>
        Private Revisa_Fecha_Creacion_Videos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Borrar_Registro_Videos_C2Async, the last operation in the class.
        ''' </summary>
        Private Borrar_Registro_Videos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False means the current UseDefaultCredentials value came from the localhost rule in the
        ''' constructor, and the Url setter may undo it. True means a caller set it, or the starting
        ''' address was not local, so it is left as it is.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Sets the address first and then decides the starting credentials. The state it leaves in
        ''' useDefaultCredentialsSetExplicitly decides whether later Url changes may switch
        ''' credentials off.
        ''' </summary>
        Public Sub New()
            ' VB requires the base constructor call as the first statement. The base properties
            ' therefore exist before the Url setter below reads MyBase.Url.
            MyBase.New
            ' Assigns through the shadowed Url setter, not the base one. The address is read from
            ' My.MySettings, so pointing the client at another server is a settings change.
            Me.Url = My.MySettings.Default.GarleMex_Servicio_LorleTor_Videos_Service_Videos
            ' A localhost address on a port of 1024 or higher gets the current user's default
            ' Windows credentials. The flag is left False so that a later move to a remote Url
            ' removes them.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must come after the line above. The shadowed UseDefaultCredentials setter has
                ' just set this flag to True, and resetting it to False is what lets a later
                ' switch to a remote Url drop the credentials again.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other starting address the base default is kept. Setting the flag stops
                ' the Url setter from touching credentials afterwards.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base member instead of overriding it. The credential logic below runs
        ''' only when the caller's reference is typed as Service_Videos. Code that holds the object
        ''' as SoapHttpClientProtocol or WebClientProtocol sets the base Url directly and skips it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Returns the base value directly. The address read here is always the same one
                ' that base-typed code sees.
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False. Going through
                    ' Me.UseDefaultCredentials would mark the choice as explicit, and later Url
                    ' changes would then leave credentials alone.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Must follow the test. The test has to see the old address in MyBase.Url. If this
                ' line ran first, the first and third checks would both read the new address, and
                ' the condition could never be True. When the first two checks fail, value reaches
                ' the base setter without being parsed by this class.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Shadows rule as Url: a choice is recorded as explicit only when it is set through a
        ''' Service_Videos reference.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Nothing is cached here. The value always reflects the base property, including
                ' changes made through a base-typed reference.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Setting False through this property also counts as explicit. The flag becomes
                ' True, and the Url setter stops adjusting credentials from then on.
                MyBase.UseDefaultCredentials = value
                ' Once this is True, the Url setter never changes credentials again, whatever
                ' address follows.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event is raised from its matching On...OperationCompleted method. It is raised only
        ''' if a handler is attached when the response arrives.
        ''' </summary>
        Public Event Da_Ordenes_VideosCompleted As Da_Ordenes_VideosCompletedEventHandler
        
        ''' <summary>
        ''' Raised only by OnLectura_Orden_VideosOperationCompleted, with the reply to the
        ''' three-argument Lectura_Orden_Videos request.
        ''' </summary>
        Public Event Lectura_Orden_VideosCompleted As Lectura_Orden_VideosCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnLectura_Listado_VideosOperationCompleted. Its args carry the userState given
        ''' to Lectura_Listado_VideosAsync.
        ''' </summary>
        Public Event Lectura_Listado_VideosCompleted As Lectura_Listado_VideosCompletedEventHandler
        
        ''' <summary>
        ''' Fires only for the SinRegistro listing, never for the plain Lectura_Listado_Videos call.
        ''' </summary>
        Public Event Lectura_Listado_Videos_SinRegistroCompleted As Lectura_Listado_Videos_SinRegistroCompletedEventHandler
        
        ''' <summary>
        ''' Signals completion of Escritura_Listado_VideosAsync, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Public Event Escritura_Listado_VideosCompleted As Escritura_Listado_VideosCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnLectura_Seguimiento_Orden_VideosOperationCompleted.
        ''' </summary>
        Public Event Lectura_Seguimiento_Orden_VideosCompleted As Lectura_Seguimiento_Orden_VideosCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for the six-string Escritura_Seguimiento_Orden_Videos request.
        ''' </summary>
        Public Event Escritura_Seguimiento_Orden_VideosCompleted As Escritura_Seguimiento_Orden_VideosCompletedEventHandler
        
        ''' <summary>
        ''' Raised once for each finished Borra_Video_C1Async call, if a handler is attached at that
        ''' moment.
        ''' </summary>
        Public Event Borra_Video_C1Completed As Borra_Video_C1CompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Borra_Guid_C1Async.
        ''' </summary>
        Public Event Borra_Guid_C1Completed As Borra_Guid_C1CompletedEventHandler
        
        ''' <summary>
        ''' Completion event for the trio-only Confirma_Funcionamiento_Suministrador_C1 call.
        ''' </summary>
        Public Event Confirma_Funcionamiento_Suministrador_C1Completed As Confirma_Funcionamiento_Suministrador_C1CompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnConfirma_que_Existe_Registro_Videos_C2OperationCompleted.
        ''' </summary>
        Public Event Confirma_que_Existe_Registro_Videos_C2Completed As Confirma_que_Existe_Registro_Videos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Generar_Registro_Videos_C2Async.
        ''' </summary>
        Public Event Generar_Registro_Videos_C2Completed As Generar_Registro_Videos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Leer_Evolucion_Registro_Videos_C2Async.
        ''' </summary>
        Public Event Leer_Evolucion_Registro_Videos_C2Completed As Leer_Evolucion_Registro_Videos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Borra_Evolucion_Registro_Videos_C2Async.
        ''' </summary>
        Public Event Borra_Evolucion_Registro_Videos_C2Completed As Borra_Evolucion_Registro_Videos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Completion event for the rename call that sends the old name first.
        ''' </summary>
        Public Event Modifica_Nombre_Video_C2Completed As Modifica_Nombre_Video_C2CompletedEventHandler
        
        ''' <summary>
        ''' Kept separate from Modifica_Nombre_Video_C2Completed, so a handler on one never sees
        ''' replies of the other.
        ''' </summary>
        Public Event Modifica_Nombre_Video_C2_SinRegistroCompleted As Modifica_Nombre_Video_C2_SinRegistroCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Listado_Videos_C2Async.
        ''' </summary>
        Public Event Listado_Videos_C2Completed As Listado_Videos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Completion event for the SinRegistro variant of the C2 listing.
        ''' </summary>
        Public Event Listado_Videos_C2_SinRegistroCompleted As Listado_Videos_C2_SinRegistroCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for the ConFecha variant of the C2 listing.
        ''' </summary>
        Public Event Listado_Videos_C2_SinRegistro_ConFechaCompleted As Listado_Videos_C2_SinRegistro_ConFechaCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Agrega_Video_al_Registro_C2Async.
        ''' </summary>
        Public Event Agrega_Video_al_Registro_C2Completed As Agrega_Video_al_Registro_C2CompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Borra_Video_C2Async.
        ''' </summary>
        Public Event Borra_Video_C2Completed As Borra_Video_C2CompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Borra_Video_C2_SinRegistroAsync.
        ''' </summary>
        Public Event Borra_Video_C2_SinRegistroCompleted As Borra_Video_C2_SinRegistroCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Visualiza_Video_en_Web_C2Async.
        ''' </summary>
        Public Event Visualiza_Video_en_Web_C2Completed As Visualiza_Video_en_Web_C2CompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Comprime_Video_desdeWeb_C2Async, which suits a call the blocking
        ''' form would hold the UI for.
        ''' </summary>
        Public Event Comprime_Video_desdeWeb_C2Completed As Comprime_Video_desdeWeb_C2CompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Revisa_Fecha_Creacion_Videos_C2Async.
        ''' </summary>
        Public Event Revisa_Fecha_Creacion_Videos_C2Completed As Revisa_Fecha_Creacion_Videos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Borrar_Registro_Videos_C2Async.
        ''' </summary>
        Public Event Borrar_Registro_Videos_C2Completed As Borrar_Registro_Videos_C2CompletedEventHandler
        
        ''' <summary>
        ''' The SOAPAction and both namespaces must match the server exactly. In wrapped
        ''' document-literal style each argument is sent as an XML element named after its
        ''' parameter. Renaming User, Psw, Tipo or any other parameter therefore changes the request
        ''' the server receives, even though callers still compile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Da_Ordenes_Videos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Da_Ordenes_Videos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Orden01 As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String) As String
            ' Blocks the calling thread until the response arrives or Timeout expires; on the UI
            ' thread the form does not repaint meanwhile. The name string must equal the name of
            ' the method that carries the SoapDocumentMethod attribute. The array must follow the
            ' parameter order exactly. A server fault arrives as a SoapException and a transport
            ' failure as a WebException.
            Dim results() As Object = Me.Invoke("Da_Ordenes_Videos", New Object() {User, Psw, Tipo, Orden01, NumRef01, TipRef01, NombFichero01, NewNombFichero01})
            ' The wrapped response holds one return value, at index 0. What that string contains,
            ' including any status text, is decided by the server; nothing on this side interprets
            ' it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The call runs in a chain: this overload, then the userState overload, then InvokeAsync.
        ''' The eight strings keep their positions through each step.
        ''' </summary>
        Public Overloads Sub Da_Ordenes_VideosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Orden01 As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String)
            ' Passes Nothing as userState, so the event carries nothing to tell this call apart
            ' from other pending calls of the same operation.
            Me.Da_Ordenes_VideosAsync(User, Psw, Tipo, Orden01, NumRef01, TipRef01, NombFichero01, NewNombFichero01, Nothing)
        End Sub
        
        ''' <summary>
        ''' The trailing Object parameter is the only thing that separates this overload from the
        ''' one above. Both share the same eight String parameters.
        ''' </summary>
        Public Overloads Sub Da_Ordenes_VideosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Orden01 As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String, ByVal userState As Object)
            ' The callback delegate is created on the first Async call of this operation and
            ' reused for every later call on the same instance.
            If (Me.Da_Ordenes_VideosOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance. Completions of this operation therefore always
                ' run on the same client object that started them.
                Me.Da_Ordenes_VideosOperationCompleted = AddressOf Me.OnDa_Ordenes_VideosOperationCompleted
            End If
            ' InvokeAsync returns at once. Completion is posted through the synchronization
            ' context that is current when the call starts, so a call started on a Windows Forms
            ' UI thread raises Da_Ordenes_VideosCompleted on that UI thread. The array must list
            ' the values in the same order as the parameters of Da_Ordenes_Videos, because they
            ' are matched to that method's parameters by position. userState comes back in the
            ' event args and is the key CancelAsync looks for.
            Me.InvokeAsync("Da_Ordenes_Videos", New Object() {User, Psw, Tipo, Orden01, NumRef01, TipRef01, NombFichero01, NewNombFichero01}, Me.Da_Ordenes_VideosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The callback type is SendOrPostCallback, which carries only an Object, so the real
        ''' arguments must be cast back inside.
        ''' </summary>
        Private Sub OnDa_Ordenes_VideosOperationCompleted(ByVal arg As Object)
            ' VB keeps each event's handler list in a hidden field named after the event plus
            ' "Event". When that field is Nothing no handler is attached, so no event args object
            ' is built and the result is dropped. Handlers added after completion never see it.
            If (Not (Me.Da_Ordenes_VideosCompletedEvent) Is Nothing) Then
                ' CType throws InvalidCastException for any other type. InvokeAsync supplies
                ' InvokeCompletedEventArgs, which exposes Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised for success, failure and cancellation alike, with Error and Cancelled
                ' passed through. A handler must check both before reading the returned value.
                RaiseEvent Da_Ordenes_VideosCompleted(Me, New Da_Ordenes_VideosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the leading trio, User, Psw and Tipo, which every operation in this class
        ''' passes first and in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lectura_Orden_Videos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lectura_Orden_Videos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Three values, so the request wrapper holds User, Psw and Tipo elements and nothing
            ' else.
            Dim results() As Object = Me.Invoke("Lectura_Orden_Videos", New Object() {User, Psw, Tipo})
            ' results(0) is the single return value. CType yields Nothing when results(0) is
            ' Nothing, so callers should test for Nothing as well as for empty text.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same threading, callback and userState rules as Da_Ordenes_VideosAsync.
        ''' </summary>
        Public Overloads Sub Lectura_Orden_VideosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards with Nothing as userState. Such a call leaves no object to hand to
            ' CancelAsync later.
            Me.Lectura_Orden_VideosAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Give each pending call its own userState object. If two calls share one, CancelAsync and
        ''' the event handler cannot tell them apart.
        ''' </summary>
        Public Overloads Sub Lectura_Orden_VideosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Stays Nothing for the life of the object if only the blocking Lectura_Orden_Videos
            ' is used.
            If (Me.Lectura_Orden_VideosOperationCompleted Is Nothing) Then
                ' Bound to this instance's OnLectura_Orden_VideosOperationCompleted.
                Me.Lectura_Orden_VideosOperationCompleted = AddressOf Me.OnLectura_Orden_VideosOperationCompleted
            End If
            ' Returns before the server replies. The reply comes back through
            ' OnLectura_Orden_VideosOperationCompleted.
            Me.InvokeAsync("Lectura_Orden_Videos", New Object() {User, Psw, Tipo}, Me.Lectura_Orden_VideosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs for each finished Lectura_Orden_VideosAsync call, whatever its outcome.
        ''' </summary>
        Private Sub OnLectura_Orden_VideosOperationCompleted(ByVal arg As Object)
            ' Tested when the reply arrives, not when the call starts. A handler removed in
            ' between means the result is discarded.
            If (Not (Me.Lectura_Orden_VideosCompletedEvent) Is Nothing) Then
                ' Unwraps the Object argument to reach the reply data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the whole Results array. The event args type decides how its first
                ' element is exposed.
                RaiseEvent Lectura_Orden_VideosCompleted(Me, New Lectura_Orden_VideosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds Guid01 after the common trio. It travels as text, and nothing here checks that it
        ''' parses as a Guid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lectura_Listado_Videos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lectura_Listado_Videos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String) As String
            ' Worked order: index 0 User, 1 Psw, 2 Tipo, 3 Guid01. If Guid01 were moved to index
            ' 0, its text would go out under the User element.
            Dim results() As Object = Me.Invoke("Lectura_Listado_Videos", New Object() {User, Psw, Tipo, Guid01})
            ' Returns the server's string without inspecting it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the four strings unchanged and adds Nothing for userState.
        ''' </summary>
        Public Overloads Sub Lectura_Listado_VideosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String)
            Me.Lectura_Listado_VideosAsync(User, Psw, Tipo, Guid01, Nothing)
        End Sub
        
        ''' <summary>
        ''' Every Lectura_Listado_VideosAsync call ends up here.
        ''' </summary>
        Public Overloads Sub Lectura_Listado_VideosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal userState As Object)
            ' Only the first call on this instance finds the field empty.
            If (Me.Lectura_Listado_VideosOperationCompleted Is Nothing) Then
                ' Binds OnLectura_Listado_VideosOperationCompleted to this object.
                Me.Lectura_Listado_VideosOperationCompleted = AddressOf Me.OnLectura_Listado_VideosOperationCompleted
            End If
            ' The name string must be Lectura_Listado_Videos, the method whose attribute supplies
            ' the SOAPAction and the namespaces.
            Me.InvokeAsync("Lectura_Listado_Videos", New Object() {User, Psw, Tipo, Guid01}, Me.Lectura_Listado_VideosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached only through the async path. The blocking call returns its result directly
        ''' instead.
        ''' </summary>
        Private Sub OnLectura_Listado_VideosOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, nothing is raised and nothing is kept for later.
            If (Not (Me.Lectura_Listado_VideosCompletedEvent) Is Nothing) Then
                ' Cast from the callback's Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on as received. No fault is rethrown here.
                RaiseEvent Lectura_Listado_VideosCompleted(Me, New Lectura_Listado_VideosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters as Lectura_Listado_Videos. In this client only the operation name and
        ''' the SOAPAction differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lectura_Listado_Videos_SinRegistro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lectura_Listado_Videos_SinRegistro(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String) As String
            ' Same four-value layout as Lectura_Listado_Videos. Only the operation name string
            ' selects the other server operation.
            Dim results() As Object = Me.Invoke("Lectura_Listado_Videos_SinRegistro", New Object() {User, Psw, Tipo, Guid01})
            ' The reply string, passed through untouched.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short form, with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Lectura_Listado_Videos_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String)
            Me.Lectura_Listado_Videos_SinRegistroAsync(User, Psw, Tipo, Guid01, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same four strings plus userState, passed on in the same order.
        ''' </summary>
        Public Overloads Sub Lectura_Listado_Videos_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal userState As Object)
            ' Uses its own field, not the one for Lectura_Listado_Videos.
            If (Me.Lectura_Listado_Videos_SinRegistroOperationCompleted Is Nothing) Then
                ' Delegate for this operation only.
                Me.Lectura_Listado_Videos_SinRegistroOperationCompleted = AddressOf Me.OnLectura_Listado_Videos_SinRegistroOperationCompleted
            End If
            ' The two operations share their parameters, so the wrong name here would still
            ' compile and send a well-formed request to the other operation.
            Me.InvokeAsync("Lectura_Listado_Videos_SinRegistro", New Object() {User, Psw, Tipo, Guid01}, Me.Lectura_Listado_Videos_SinRegistroOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises only Lectura_Listado_Videos_SinRegistroCompleted.
        ''' </summary>
        Private Sub OnLectura_Listado_Videos_SinRegistroOperationCompleted(ByVal arg As Object)
            ' Checks this event's hidden handler field.
            If (Not (Me.Lectura_Listado_Videos_SinRegistroCompletedEvent) Is Nothing) Then
                ' Turns the Object back into InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds a new args object for each completion, carrying that call's userState.
                RaiseEvent Lectura_Listado_Videos_SinRegistroCompleted(Me, New Lectura_Listado_Videos_SinRegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A1 follows Guid01 as a single string. Any structure inside it is for the server to read.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Escritura_Listado_Videos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Escritura_Listado_Videos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal A1 As String) As String
            ' Five values in order, with A1 last after Guid01.
            Dim results() As Object = Me.Invoke("Escritura_Listado_Videos", New Object() {User, Psw, Tipo, Guid01, A1})
            ' The reply string as the server wrote it.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Adds Nothing for userState and forwards.
        ''' </summary>
        Public Overloads Sub Escritura_Listado_VideosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal A1 As String)
            Me.Escritura_Listado_VideosAsync(User, Psw, Tipo, Guid01, A1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Five request strings, then userState. userState is never sent to the server.
        ''' </summary>
        Public Overloads Sub Escritura_Listado_VideosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal A1 As String, ByVal userState As Object)
            ' First-use check for this operation's callback.
            If (Me.Escritura_Listado_VideosOperationCompleted Is Nothing) Then
                ' Assigned once per instance.
                Me.Escritura_Listado_VideosOperationCompleted = AddressOf Me.OnEscritura_Listado_VideosOperationCompleted
            End If
            ' userState stays inside this process, from here to the completed event. The request
            ' body holds only the five strings.
            Me.InvokeAsync("Escritura_Listado_Videos", New Object() {User, Psw, Tipo, Guid01, A1}, Me.Escritura_Listado_VideosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path of Escritura_Listado_VideosAsync.
        ''' </summary>
        Private Sub OnEscritura_Listado_VideosOperationCompleted(ByVal arg As Object)
            ' The result is dropped when nobody listens.
            If (Not (Me.Escritura_Listado_VideosCompletedEvent) Is Nothing) Then
                ' Cast needed to read Results and Error.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when the call started.
                RaiseEvent Escritura_Listado_VideosCompleted(Me, New Escritura_Listado_VideosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same four strings as Lectura_Listado_Videos, sent under its own SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lectura_Seguimiento_Orden_Videos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lectura_Seguimiento_Orden_Videos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String) As String
            ' User, Psw, Tipo and Guid01, in that order.
            Dim results() As Object = Me.Invoke("Lectura_Seguimiento_Orden_Videos", New Object() {User, Psw, Tipo, Guid01})
            ' Returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Lectura_Seguimiento_Orden_VideosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String)
            ' All four strings are passed through in declaration order.
            Me.Lectura_Seguimiento_Orden_VideosAsync(User, Psw, Tipo, Guid01, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the event args.
        ''' </summary>
        Public Overloads Sub Lectura_Seguimiento_Orden_VideosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal userState As Object)
            ' Checked on every call of this operation.
            If (Me.Lectura_Seguimiento_Orden_VideosOperationCompleted Is Nothing) Then
                ' Bound once, then reused.
                Me.Lectura_Seguimiento_Orden_VideosOperationCompleted = AddressOf Me.OnLectura_Seguimiento_Orden_VideosOperationCompleted
            End If
            ' Starts the request and returns immediately.
            Me.InvokeAsync("Lectura_Seguimiento_Orden_Videos", New Object() {User, Psw, Tipo, Guid01}, Me.Lectura_Seguimiento_Orden_VideosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion for Lectura_Seguimiento_Orden_VideosAsync only.
        ''' </summary>
        Private Sub OnLectura_Seguimiento_Orden_VideosOperationCompleted(ByVal arg As Object)
            ' No handler means no args object is built.
            If (Not (Me.Lectura_Seguimiento_Orden_VideosCompletedEvent) Is Nothing) Then
                ' Unwraps the callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised for every outcome. Cancelled and Error go straight through.
                RaiseEvent Lectura_Seguimiento_Orden_VideosCompleted(Me, New Lectura_Seguimiento_Orden_VideosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Situa01 and Porcen01 are both strings. Whatever value Porcen01 holds goes out as text
        ''' with no range or format check on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Escritura_Seguimiento_Orden_Videos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Escritura_Seguimiento_Orden_Videos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal Situa01 As String, ByVal Porcen01 As String) As String
            ' Six values. Index 4 is Situa01 and index 5 is Porcen01.
            Dim results() As Object = Me.Invoke("Escritura_Seguimiento_Orden_Videos", New Object() {User, Psw, Tipo, Guid01, Situa01, Porcen01})
            ' The single string result.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards the six strings with Nothing added for userState.
        ''' </summary>
        Public Overloads Sub Escritura_Seguimiento_Orden_VideosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal Situa01 As String, ByVal Porcen01 As String)
            ' Argument order here mirrors the declaration, with Situa01 before Porcen01.
            Me.Escritura_Seguimiento_Orden_VideosAsync(User, Psw, Tipo, Guid01, Situa01, Porcen01, Nothing)
        End Sub
        
        ''' <summary>
        ''' The six values must keep the same order as in Escritura_Seguimiento_Orden_Videos.
        ''' Swapping Situa01 and Porcen01 here would send each under the other's element name.
        ''' </summary>
        Public Overloads Sub Escritura_Seguimiento_Orden_VideosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal Situa01 As String, ByVal Porcen01 As String, ByVal userState As Object)
            ' Lazy creation of this operation's callback.
            If (Me.Escritura_Seguimiento_Orden_VideosOperationCompleted Is Nothing) Then
                ' Binds the completion method for the six-string write.
                Me.Escritura_Seguimiento_Orden_VideosOperationCompleted = AddressOf Me.OnEscritura_Seguimiento_Orden_VideosOperationCompleted
            End If
            ' Porcen01 sits at index 5 and is sent as text under the Porcen01 element.
            Me.InvokeAsync("Escritura_Seguimiento_Orden_Videos", New Object() {User, Psw, Tipo, Guid01, Situa01, Porcen01}, Me.Escritura_Seguimiento_Orden_VideosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for Escritura_Seguimiento_Orden_VideosAsync.
        ''' </summary>
        Private Sub OnEscritura_Seguimiento_Orden_VideosOperationCompleted(ByVal arg As Object)
            ' Tested when the reply arrives.
            If (Not (Me.Escritura_Seguimiento_Orden_VideosCompletedEvent) Is Nothing) Then
                ' Object-to-args cast.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState to the matching args type.
                RaiseEvent Escritura_Seguimiento_Orden_VideosCompleted(Me, New Escritura_Seguimiento_Orden_VideosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NomDocZip is the only value beyond the trio, and its element in the request is named
        ''' NomDocZip exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Video_C1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Video_C1(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomDocZip As String) As String
            ' Four values, with NomDocZip at index 3.
            Dim results() As Object = Me.Invoke("Borra_Video_C1", New Object() {User, Psw, Tipo, NomDocZip})
            ' Returns whatever string the server sends back.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Short overload, with userState Nothing.
        ''' </summary>
        Public Overloads Sub Borra_Video_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomDocZip As String)
            ' The four strings are forwarded in order.
            Me.Borra_Video_C1Async(User, Psw, Tipo, NomDocZip, Nothing)
        End Sub
        
        ''' <summary>
        ''' Ends in InvokeAsync with this operation's callback.
        ''' </summary>
        Public Overloads Sub Borra_Video_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomDocZip As String, ByVal userState As Object)
            ' Stays Nothing until the async form is first used.
            If (Me.Borra_Video_C1OperationCompleted Is Nothing) Then
                ' Bound to OnBorra_Video_C1OperationCompleted.
                Me.Borra_Video_C1OperationCompleted = AddressOf Me.OnBorra_Video_C1OperationCompleted
            End If
            ' Returns at once. The outcome arrives through the completed event.
            Me.InvokeAsync("Borra_Video_C1", New Object() {User, Psw, Tipo, NomDocZip}, Me.Borra_Video_C1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once the Borra_Video_C1 reply or failure is known.
        ''' </summary>
        Private Sub OnBorra_Video_C1OperationCompleted(ByVal arg As Object)
            ' Drops the result if no handler is attached.
            If (Not (Me.Borra_Video_C1CompletedEvent) Is Nothing) Then
                ' Cast from Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Borra_Video_C1Completed with this call's userState.
                RaiseEvent Borra_Video_C1Completed(Me, New Borra_Video_C1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes Guid01 as plain text, as the reading calls do.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Guid_C1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Guid_C1(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String) As String
            ' Guid01 is the fourth and last value.
            Dim results() As Object = Me.Invoke("Borra_Guid_C1", New Object() {User, Psw, Tipo, Guid01})
            ' Returned as received.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Borra_Guid_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String)
            ' Four strings, unchanged.
            Me.Borra_Guid_C1Async(User, Psw, Tipo, Guid01, Nothing)
        End Sub
        
        ''' <summary>
        ''' The overload all Borra_Guid_C1Async calls reach.
        ''' </summary>
        Public Overloads Sub Borra_Guid_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal userState As Object)
            ' First-use check.
            If (Me.Borra_Guid_C1OperationCompleted Is Nothing) Then
                ' Binds OnBorra_Guid_C1OperationCompleted.
                Me.Borra_Guid_C1OperationCompleted = AddressOf Me.OnBorra_Guid_C1OperationCompleted
            End If
            ' Non-blocking request for Borra_Guid_C1.
            Me.InvokeAsync("Borra_Guid_C1", New Object() {User, Psw, Tipo, Guid01}, Me.Borra_Guid_C1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Borra_Guid_C1Async.
        ''' </summary>
        Private Sub OnBorra_Guid_C1OperationCompleted(ByVal arg As Object)
            ' Event field test.
            If (Not (Me.Borra_Guid_C1CompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised for success, failure and cancellation alike.
                RaiseEvent Borra_Guid_C1Completed(Me, New Borra_Guid_C1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No arguments beyond User, Psw and Tipo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Confirma_Funcionamiento_Suministrador_C1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Confirma_Funcionamiento_Suministrador_C1(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' The smallest request shape in this class: just the three common values.
            Dim results() As Object = Me.Invoke("Confirma_Funcionamiento_Suministrador_C1", New Object() {User, Psw, Tipo})
            ' The reply string, unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Confirma_Funcionamiento_Suministrador_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Three strings forwarded.
            Me.Confirma_Funcionamiento_Suministrador_C1Async(User, Psw, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Three request strings plus userState.
        ''' </summary>
        Public Overloads Sub Confirma_Funcionamiento_Suministrador_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Delegate created on first use.
            If (Me.Confirma_Funcionamiento_Suministrador_C1OperationCompleted Is Nothing) Then
                ' Bound to this operation's completion method.
                Me.Confirma_Funcionamiento_Suministrador_C1OperationCompleted = AddressOf Me.OnConfirma_Funcionamiento_Suministrador_C1OperationCompleted
            End If
            ' Returns before the server replies.
            Me.InvokeAsync("Confirma_Funcionamiento_Suministrador_C1", New Object() {User, Psw, Tipo}, Me.Confirma_Funcionamiento_Suministrador_C1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for Confirma_Funcionamiento_Suministrador_C1Async.
        ''' </summary>
        Private Sub OnConfirma_Funcionamiento_Suministrador_C1OperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a handler.
            If (Not (Me.Confirma_Funcionamiento_Suministrador_C1CompletedEvent) Is Nothing) Then
                ' Cast from Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Carries the reply and status to the handler.
                RaiseEvent Confirma_Funcionamiento_Suministrador_C1Completed(Me, New Confirma_Funcionamiento_Suministrador_C1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-argument signature. Only the method name and SOAPAction set this call apart from
        ''' the other trio-only operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Confirma_que_Existe_Registro_Videos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Confirma_que_Existe_Registro_Videos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Three values. This request has the same shape as Generar_Registro_Videos_C2 and
            ' Borrar_Registro_Videos_C2.
            Dim results() As Object = Me.Invoke("Confirma_que_Existe_Registro_Videos_C2", New Object() {User, Psw, Tipo})
            ' Returned without checks.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Confirma_que_Existe_Registro_Videos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' The trio passes through.
            Me.Confirma_que_Existe_Registro_Videos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Final overload in the async chain.
        ''' </summary>
        Public Overloads Sub Confirma_que_Existe_Registro_Videos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Stays Nothing until the first async call.
            If (Me.Confirma_que_Existe_Registro_Videos_C2OperationCompleted Is Nothing) Then
                ' Binds the completion method.
                Me.Confirma_que_Existe_Registro_Videos_C2OperationCompleted = AddressOf Me.OnConfirma_que_Existe_Registro_Videos_C2OperationCompleted
            End If
            ' Because other trio-only operations build identical arrays, only this name string
            ' decides which operation the server runs.
            Me.InvokeAsync("Confirma_que_Existe_Registro_Videos_C2", New Object() {User, Psw, Tipo}, Me.Confirma_que_Existe_Registro_Videos_C2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles this operation's replies only.
        ''' </summary>
        Private Sub OnConfirma_que_Existe_Registro_Videos_C2OperationCompleted(ByVal arg As Object)
            ' Tested when the reply arrives.
            If (Not (Me.Confirma_que_Existe_Registro_Videos_C2CompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Confirma_que_Existe_Registro_Videos_C2Completed.
                RaiseEvent Confirma_que_Existe_Registro_Videos_C2Completed(Me, New Confirma_que_Existe_Registro_Videos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three arguments as Confirma_que_Existe_Registro_Videos_C2, under a different
        ''' SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Generar_Registro_Videos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Generar_Registro_Videos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' The three-value array is the same as for the existence check. Only the name and the
            ' SOAPAction differ.
            Dim results() As Object = Me.Invoke("Generar_Registro_Videos_C2", New Object() {User, Psw, Tipo})
            ' The reply string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Generar_Registro_Videos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Three strings passed on.
            Me.Generar_Registro_Videos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Three strings and userState.
        ''' </summary>
        Public Overloads Sub Generar_Registro_Videos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy initialisation.
            If (Me.Generar_Registro_Videos_C2OperationCompleted Is Nothing) Then
                ' Binds OnGenerar_Registro_Videos_C2OperationCompleted.
                Me.Generar_Registro_Videos_C2OperationCompleted = AddressOf Me.OnGenerar_Registro_Videos_C2OperationCompleted
            End If
            ' Starts the request without waiting.
            Me.InvokeAsync("Generar_Registro_Videos_C2", New Object() {User, Psw, Tipo}, Me.Generar_Registro_Videos_C2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for Generar_Registro_Videos_C2Async.
        ''' </summary>
        Private Sub OnGenerar_Registro_Videos_C2OperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.Generar_Registro_Videos_C2CompletedEvent) Is Nothing) Then
                ' Cast from Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with this call's userState.
                RaiseEvent Generar_Registro_Videos_C2Completed(Me, New Generar_Registro_Videos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three arguments again. The reply is the only output.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Leer_Evolucion_Registro_Videos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Leer_Evolucion_Registro_Videos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Three values only.
            Dim results() As Object = Me.Invoke("Leer_Evolucion_Registro_Videos_C2", New Object() {User, Psw, Tipo})
            ' The returned string is the whole result.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Leer_Evolucion_Registro_Videos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Trio forwarded.
            Me.Leer_Evolucion_Registro_Videos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async chain ends here.
        ''' </summary>
        Public Overloads Sub Leer_Evolucion_Registro_Videos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' First-use check.
            If (Me.Leer_Evolucion_Registro_Videos_C2OperationCompleted Is Nothing) Then
                ' Binds the read-evolution completion method.
                Me.Leer_Evolucion_Registro_Videos_C2OperationCompleted = AddressOf Me.OnLeer_Evolucion_Registro_Videos_C2OperationCompleted
            End If
            ' Non-blocking request.
            Me.InvokeAsync("Leer_Evolucion_Registro_Videos_C2", New Object() {User, Psw, Tipo}, Me.Leer_Evolucion_Registro_Videos_C2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the reply or an error arrives.
        ''' </summary>
        Private Sub OnLeer_Evolucion_Registro_Videos_C2OperationCompleted(ByVal arg As Object)
            ' Handler test.
            If (Not (Me.Leer_Evolucion_Registro_Videos_C2CompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Leer_Evolucion_Registro_Videos_C2Completed.
                RaiseEvent Leer_Evolucion_Registro_Videos_C2Completed(Me, New Leer_Evolucion_Registro_Videos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three arguments, under its own SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Evolucion_Registro_Videos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Evolucion_Registro_Videos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Same trio shape as the read call. Only the name separates them.
            Dim results() As Object = Me.Invoke("Borra_Evolucion_Registro_Videos_C2", New Object() {User, Psw, Tipo})
            ' Returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Borra_Evolucion_Registro_Videos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Trio forwarded.
            Me.Borra_Evolucion_Registro_Videos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Three strings and userState.
        ''' </summary>
        Public Overloads Sub Borra_Evolucion_Registro_Videos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy creation.
            If (Me.Borra_Evolucion_Registro_Videos_C2OperationCompleted Is Nothing) Then
                ' Binds the completion method for this delete.
                Me.Borra_Evolucion_Registro_Videos_C2OperationCompleted = AddressOf Me.OnBorra_Evolucion_Registro_Videos_C2OperationCompleted
            End If
            ' Sending Leer_Evolucion_Registro_Videos_C2 here by mistake would compile and run the
            ' read instead.
            Me.InvokeAsync("Borra_Evolucion_Registro_Videos_C2", New Object() {User, Psw, Tipo}, Me.Borra_Evolucion_Registro_Videos_C2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for this operation.
        ''' </summary>
        Private Sub OnBorra_Evolucion_Registro_Videos_C2OperationCompleted(ByVal arg As Object)
            ' Handler test.
            If (Not (Me.Borra_Evolucion_Registro_Videos_C2CompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Borra_Evolucion_Registro_Videos_C2Completed.
                RaiseEvent Borra_Evolucion_Registro_Videos_C2Completed(Me, New Borra_Evolucion_Registro_Videos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The old name comes first and the new name second. Swapping the two still builds a valid
        ''' request, so the compiler cannot catch the mistake.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Nombre_Video_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modifica_Nombre_Video_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String) As String
            ' Index 3 is the old name and index 4 the new name.
            Dim results() As Object = Me.Invoke("Modifica_Nombre_Video_C2", New Object() {User, Psw, Tipo, NombFichero01, NewNombFichero01})
            ' The reply string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Modifica_Nombre_Video_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String)
            ' Both names are forwarded in the same positions.
            Me.Modifica_Nombre_Video_C2Async(User, Psw, Tipo, NombFichero01, NewNombFichero01, Nothing)
        End Sub
        
        ''' <summary>
        ''' The old name precedes the new name here too.
        ''' </summary>
        Public Overloads Sub Modifica_Nombre_Video_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String, ByVal userState As Object)
            ' First-use check.
            If (Me.Modifica_Nombre_Video_C2OperationCompleted Is Nothing) Then
                ' Binds this rename's completion method.
                Me.Modifica_Nombre_Video_C2OperationCompleted = AddressOf Me.OnModifica_Nombre_Video_C2OperationCompleted
            End If
            ' The array order decides which name the server treats as the old one.
            Me.InvokeAsync("Modifica_Nombre_Video_C2", New Object() {User, Psw, Tipo, NombFichero01, NewNombFichero01}, Me.Modifica_Nombre_Video_C2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for Modifica_Nombre_Video_C2Async.
        ''' </summary>
        Private Sub OnModifica_Nombre_Video_C2OperationCompleted(ByVal arg As Object)
            ' Handler test.
            If (Not (Me.Modifica_Nombre_Video_C2CompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Modifica_Nombre_Video_C2Completed.
                RaiseEvent Modifica_Nombre_Video_C2Completed(Me, New Modifica_Nombre_Video_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument order as Modifica_Nombre_Video_C2, with the old name first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Nombre_Video_C2_SinRegistro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modifica_Nombre_Video_C2_SinRegistro(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String) As String
            ' Same five-value layout as Modifica_Nombre_Video_C2.
            Dim results() As Object = Me.Invoke("Modifica_Nombre_Video_C2_SinRegistro", New Object() {User, Psw, Tipo, NombFichero01, NewNombFichero01})
            ' The reply string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Modifica_Nombre_Video_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String)
            ' Names forwarded, old name first.
            Me.Modifica_Nombre_Video_C2_SinRegistroAsync(User, Psw, Tipo, NombFichero01, NewNombFichero01, Nothing)
        End Sub
        
        ''' <summary>
        ''' Five strings and userState.
        ''' </summary>
        Public Overloads Sub Modifica_Nombre_Video_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String, ByVal userState As Object)
            ' Lazy creation.
            If (Me.Modifica_Nombre_Video_C2_SinRegistroOperationCompleted Is Nothing) Then
                ' Binds the SinRegistro rename handler.
                Me.Modifica_Nombre_Video_C2_SinRegistroOperationCompleted = AddressOf Me.OnModifica_Nombre_Video_C2_SinRegistroOperationCompleted
            End If
            ' A wrong operation name here would compile and silently call the other rename.
            Me.InvokeAsync("Modifica_Nombre_Video_C2_SinRegistro", New Object() {User, Psw, Tipo, NombFichero01, NewNombFichero01}, Me.Modifica_Nombre_Video_C2_SinRegistroOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the SinRegistro rename.
        ''' </summary>
        Private Sub OnModifica_Nombre_Video_C2_SinRegistroOperationCompleted(ByVal arg As Object)
            ' Handler test.
            If (Not (Me.Modifica_Nombre_Video_C2_SinRegistroCompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Modifica_Nombre_Video_C2_SinRegistroCompleted.
                RaiseEvent Modifica_Nombre_Video_C2_SinRegistroCompleted(Me, New Modifica_Nombre_Video_C2_SinRegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NumRef01 goes before TipRef01, and both are strings. Their element names are fixed by
        ''' these parameter names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Listado_Videos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Listado_Videos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String) As String
            ' Index 3 is NumRef01 and index 4 is TipRef01.
            Dim results() As Object = Me.Invoke("Listado_Videos_C2", New Object() {User, Psw, Tipo, NumRef01, TipRef01})
            ' The listing comes back as one string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Listado_Videos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String)
            ' Both reference strings forwarded.
            Me.Listado_Videos_C2Async(User, Psw, Tipo, NumRef01, TipRef01, Nothing)
        End Sub
        
        ''' <summary>
        ''' Five strings and userState.
        ''' </summary>
        Public Overloads Sub Listado_Videos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal userState As Object)
            ' First-use check.
            If (Me.Listado_Videos_C2OperationCompleted Is Nothing) Then
                ' Binds the listing completion method.
                Me.Listado_Videos_C2OperationCompleted = AddressOf Me.OnListado_Videos_C2OperationCompleted
            End If
            ' Non-blocking listing request.
            Me.InvokeAsync("Listado_Videos_C2", New Object() {User, Psw, Tipo, NumRef01, TipRef01}, Me.Listado_Videos_C2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for Listado_Videos_C2Async.
        ''' </summary>
        Private Sub OnListado_Videos_C2OperationCompleted(ByVal arg As Object)
            ' Handler test.
            If (Not (Me.Listado_Videos_C2CompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Listado_Videos_C2Completed.
                RaiseEvent Listado_Videos_C2Completed(Me, New Listado_Videos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters and order as Listado_Videos_C2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Listado_Videos_C2_SinRegistro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Listado_Videos_C2_SinRegistro(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String) As String
            ' Same five-value array as Listado_Videos_C2.
            Dim results() As Object = Me.Invoke("Listado_Videos_C2_SinRegistro", New Object() {User, Psw, Tipo, NumRef01, TipRef01})
            ' The reply string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Listado_Videos_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String)
            ' Five strings forwarded.
            Me.Listado_Videos_C2_SinRegistroAsync(User, Psw, Tipo, NumRef01, TipRef01, Nothing)
        End Sub
        
        ''' <summary>
        ''' End of the async chain for this listing.
        ''' </summary>
        Public Overloads Sub Listado_Videos_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal userState As Object)
            ' Lazy creation.
            If (Me.Listado_Videos_C2_SinRegistroOperationCompleted Is Nothing) Then
                ' Binds the SinRegistro listing handler.
                Me.Listado_Videos_C2_SinRegistroOperationCompleted = AddressOf Me.OnListado_Videos_C2_SinRegistroOperationCompleted
            End If
            ' Only the name string separates this request from the other two listings.
            Me.InvokeAsync("Listado_Videos_C2_SinRegistro", New Object() {User, Psw, Tipo, NumRef01, TipRef01}, Me.Listado_Videos_C2_SinRegistroOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for this listing.
        ''' </summary>
        Private Sub OnListado_Videos_C2_SinRegistroOperationCompleted(ByVal arg As Object)
            ' Handler test.
            If (Not (Me.Listado_Videos_C2_SinRegistroCompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Listado_Videos_C2_SinRegistroCompleted.
                RaiseEvent Listado_Videos_C2_SinRegistroCompleted(Me, New Listado_Videos_C2_SinRegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters and order as Listado_Videos_C2. Any date in the reply arrives inside the
        ''' returned string, not as a typed value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Listado_Videos_C2_SinRegistro_ConFecha", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Listado_Videos_C2_SinRegistro_ConFecha(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String) As String
            ' Third listing with the same five values.
            Dim results() As Object = Me.Invoke("Listado_Videos_C2_SinRegistro_ConFecha", New Object() {User, Psw, Tipo, NumRef01, TipRef01})
            ' The reply, dates included, as one string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Listado_Videos_C2_SinRegistro_ConFechaAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String)
            ' Five strings forwarded.
            Me.Listado_Videos_C2_SinRegistro_ConFechaAsync(User, Psw, Tipo, NumRef01, TipRef01, Nothing)
        End Sub
        
        ''' <summary>
        ''' Five strings and userState.
        ''' </summary>
        Public Overloads Sub Listado_Videos_C2_SinRegistro_ConFechaAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal userState As Object)
            ' First-use check.
            If (Me.Listado_Videos_C2_SinRegistro_ConFechaOperationCompleted Is Nothing) Then
                ' Binds the ConFecha listing handler.
                Me.Listado_Videos_C2_SinRegistro_ConFechaOperationCompleted = AddressOf Me.OnListado_Videos_C2_SinRegistro_ConFechaOperationCompleted
            End If
            ' Non-blocking request.
            Me.InvokeAsync("Listado_Videos_C2_SinRegistro_ConFecha", New Object() {User, Psw, Tipo, NumRef01, TipRef01}, Me.Listado_Videos_C2_SinRegistro_ConFechaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the ConFecha listing.
        ''' </summary>
        Private Sub OnListado_Videos_C2_SinRegistro_ConFechaOperationCompleted(ByVal arg As Object)
            ' Handler test.
            If (Not (Me.Listado_Videos_C2_SinRegistro_ConFechaCompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Listado_Videos_C2_SinRegistro_ConFechaCompleted.
                RaiseEvent Listado_Videos_C2_SinRegistro_ConFechaCompleted(Me, New Listado_Videos_C2_SinRegistro_ConFechaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NombDocu follows the trio. It is sent as given, with no trimming or path handling on
        ''' this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Agrega_Video_al_Registro_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Agrega_Video_al_Registro_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' NombDocu sits at index 3.
            Dim results() As Object = Me.Invoke("Agrega_Video_al_Registro_C2", New Object() {User, Psw, Tipo, NombDocu})
            ' The reply string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Agrega_Video_al_Registro_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            ' NombDocu forwarded unchanged.
            Me.Agrega_Video_al_Registro_C2Async(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        ''' <summary>
        ''' Four strings and userState.
        ''' </summary>
        Public Overloads Sub Agrega_Video_al_Registro_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            ' Lazy creation.
            If (Me.Agrega_Video_al_Registro_C2OperationCompleted Is Nothing) Then
                ' Binds the add-to-register handler.
                Me.Agrega_Video_al_Registro_C2OperationCompleted = AddressOf Me.OnAgrega_Video_al_Registro_C2OperationCompleted
            End If
            ' Starts the add without waiting.
            Me.InvokeAsync("Agrega_Video_al_Registro_C2", New Object() {User, Psw, Tipo, NombDocu}, Me.Agrega_Video_al_Registro_C2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for Agrega_Video_al_Registro_C2Async.
        ''' </summary>
        Private Sub OnAgrega_Video_al_Registro_C2OperationCompleted(ByVal arg As Object)
            ' Handler test.
            If (Not (Me.Agrega_Video_al_Registro_C2CompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Agrega_Video_al_Registro_C2Completed.
                RaiseEvent Agrega_Video_al_Registro_C2Completed(Me, New Agrega_Video_al_Registro_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same single NombDocu argument as Agrega_Video_al_Registro_C2, under its own SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Video_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Video_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' Same four-value shape as the add call.
            Dim results() As Object = Me.Invoke("Borra_Video_C2", New Object() {User, Psw, Tipo, NombDocu})
            ' The reply string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Borra_Video_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            ' NombDocu forwarded.
            Me.Borra_Video_C2Async(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        ''' <summary>
        ''' Four strings and userState.
        ''' </summary>
        Public Overloads Sub Borra_Video_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            ' First-use check.
            If (Me.Borra_Video_C2OperationCompleted Is Nothing) Then
                ' Binds the C2 delete handler.
                Me.Borra_Video_C2OperationCompleted = AddressOf Me.OnBorra_Video_C2OperationCompleted
            End If
            ' Non-blocking delete request.
            Me.InvokeAsync("Borra_Video_C2", New Object() {User, Psw, Tipo, NombDocu}, Me.Borra_Video_C2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Borra_Video_C2Async.
        ''' </summary>
        Private Sub OnBorra_Video_C2OperationCompleted(ByVal arg As Object)
            ' Handler test.
            If (Not (Me.Borra_Video_C2CompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Borra_Video_C2Completed.
                RaiseEvent Borra_Video_C2Completed(Me, New Borra_Video_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument as Borra_Video_C2; in this client only the operation name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Video_C2_SinRegistro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Video_C2_SinRegistro(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' Four values, as in Borra_Video_C2.
            Dim results() As Object = Me.Invoke("Borra_Video_C2_SinRegistro", New Object() {User, Psw, Tipo, NombDocu})
            ' The reply string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Borra_Video_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            ' NombDocu forwarded.
            Me.Borra_Video_C2_SinRegistroAsync(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        ''' <summary>
        ''' Four strings and userState.
        ''' </summary>
        Public Overloads Sub Borra_Video_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            ' Lazy creation.
            If (Me.Borra_Video_C2_SinRegistroOperationCompleted Is Nothing) Then
                ' Binds the SinRegistro delete handler.
                Me.Borra_Video_C2_SinRegistroOperationCompleted = AddressOf Me.OnBorra_Video_C2_SinRegistroOperationCompleted
            End If
            ' Only this name string separates it from the other delete operations on the wire.
            Me.InvokeAsync("Borra_Video_C2_SinRegistro", New Object() {User, Psw, Tipo, NombDocu}, Me.Borra_Video_C2_SinRegistroOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the SinRegistro delete.
        ''' </summary>
        Private Sub OnBorra_Video_C2_SinRegistroOperationCompleted(ByVal arg As Object)
            ' Handler test.
            If (Not (Me.Borra_Video_C2_SinRegistroCompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Borra_Video_C2_SinRegistroCompleted.
                RaiseEvent Borra_Video_C2_SinRegistroCompleted(Me, New Borra_Video_C2_SinRegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends NombDocu only. Whatever the server returns for viewing comes back as the plain
        ''' string result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Visualiza_Video_en_Web_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Visualiza_Video_en_Web_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' Four values, with NombDocu last.
            Dim results() As Object = Me.Invoke("Visualiza_Video_en_Web_C2", New Object() {User, Psw, Tipo, NombDocu})
            ' The string the server returns for display.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Visualiza_Video_en_Web_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            ' NombDocu forwarded.
            Me.Visualiza_Video_en_Web_C2Async(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        ''' <summary>
        ''' Four strings and userState.
        ''' </summary>
        Public Overloads Sub Visualiza_Video_en_Web_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            ' First-use check.
            If (Me.Visualiza_Video_en_Web_C2OperationCompleted Is Nothing) Then
                ' Binds the view handler.
                Me.Visualiza_Video_en_Web_C2OperationCompleted = AddressOf Me.OnVisualiza_Video_en_Web_C2OperationCompleted
            End If
            ' Non-blocking view request.
            Me.InvokeAsync("Visualiza_Video_en_Web_C2", New Object() {User, Psw, Tipo, NombDocu}, Me.Visualiza_Video_en_Web_C2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for Visualiza_Video_en_Web_C2Async.
        ''' </summary>
        Private Sub OnVisualiza_Video_en_Web_C2OperationCompleted(ByVal arg As Object)
            ' Handler test.
            If (Not (Me.Visualiza_Video_en_Web_C2CompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Visualiza_Video_en_Web_C2Completed.
                RaiseEvent Visualiza_Video_en_Web_C2Completed(Me, New Visualiza_Video_en_Web_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The synchronous form blocks until the server replies. On a UI thread the async form
        ''' keeps the form responsive while this runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Comprime_Video_desdeWeb_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Comprime_Video_desdeWeb_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' Four values, with NombDocu at index 3.
            Dim results() As Object = Me.Invoke("Comprime_Video_desdeWeb_C2", New Object() {User, Psw, Tipo, NombDocu})
            ' The reply string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Comprime_Video_desdeWeb_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            ' NombDocu forwarded.
            Me.Comprime_Video_desdeWeb_C2Async(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        ''' <summary>
        ''' Four strings and userState.
        ''' </summary>
        Public Overloads Sub Comprime_Video_desdeWeb_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            ' Lazy creation.
            If (Me.Comprime_Video_desdeWeb_C2OperationCompleted Is Nothing) Then
                ' Binds the compression handler.
                Me.Comprime_Video_desdeWeb_C2OperationCompleted = AddressOf Me.OnComprime_Video_desdeWeb_C2OperationCompleted
            End If
            ' Returns at once, leaving the caller's thread free while the server works.
            Me.InvokeAsync("Comprime_Video_desdeWeb_C2", New Object() {User, Psw, Tipo, NombDocu}, Me.Comprime_Video_desdeWeb_C2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Comprime_Video_desdeWeb_C2Async.
        ''' </summary>
        Private Sub OnComprime_Video_desdeWeb_C2OperationCompleted(ByVal arg As Object)
            ' Handler test.
            If (Not (Me.Comprime_Video_desdeWeb_C2CompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Comprime_Video_desdeWeb_C2Completed.
                RaiseEvent Comprime_Video_desdeWeb_C2Completed(Me, New Comprime_Video_desdeWeb_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Names and dates travel as two separate strings. Nothing on this side checks that they
        ''' line up or that the dates parse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Revisa_Fecha_Creacion_Videos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Revisa_Fecha_Creacion_Videos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombresVideos01 As String, ByVal FechasVideos01 As String) As String
            ' Index 3 is NombresVideos01 and index 4 is FechasVideos01.
            Dim results() As Object = Me.Invoke("Revisa_Fecha_Creacion_Videos_C2", New Object() {User, Psw, Tipo, NombresVideos01, FechasVideos01})
            ' The reply string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Revisa_Fecha_Creacion_Videos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombresVideos01 As String, ByVal FechasVideos01 As String)
            ' Names before dates, as declared.
            Me.Revisa_Fecha_Creacion_Videos_C2Async(User, Psw, Tipo, NombresVideos01, FechasVideos01, Nothing)
        End Sub
        
        ''' <summary>
        ''' Five strings and userState.
        ''' </summary>
        Public Overloads Sub Revisa_Fecha_Creacion_Videos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombresVideos01 As String, ByVal FechasVideos01 As String, ByVal userState As Object)
            ' First-use check.
            If (Me.Revisa_Fecha_Creacion_Videos_C2OperationCompleted Is Nothing) Then
                ' Binds the date-review handler.
                Me.Revisa_Fecha_Creacion_Videos_C2OperationCompleted = AddressOf Me.OnRevisa_Fecha_Creacion_Videos_C2OperationCompleted
            End If
            ' Swapping the two arrays would send the dates under the names element.
            Me.InvokeAsync("Revisa_Fecha_Creacion_Videos_C2", New Object() {User, Psw, Tipo, NombresVideos01, FechasVideos01}, Me.Revisa_Fecha_Creacion_Videos_C2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for Revisa_Fecha_Creacion_Videos_C2Async.
        ''' </summary>
        Private Sub OnRevisa_Fecha_Creacion_Videos_C2OperationCompleted(ByVal arg As Object)
            ' Handler test.
            If (Not (Me.Revisa_Fecha_Creacion_Videos_C2CompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Revisa_Fecha_Creacion_Videos_C2Completed.
                RaiseEvent Revisa_Fecha_Creacion_Videos_C2Completed(Me, New Revisa_Fecha_Creacion_Videos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-argument signature like Confirma_que_Existe_Registro_Videos_C2. The SOAPAction is
        ''' the only thing that separates the two on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borrar_Registro_Videos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borrar_Registro_Videos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Three values only.
            Dim results() As Object = Me.Invoke("Borrar_Registro_Videos_C2", New Object() {User, Psw, Tipo})
            ' The reply string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Borrar_Registro_Videos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Trio forwarded.
            Me.Borrar_Registro_Videos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same callback and userState rules as the other Async methods. The operation name here
        ''' must stay equal to the method name of Borrar_Registro_Videos_C2.
        ''' </summary>
        Public Overloads Sub Borrar_Registro_Videos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy creation.
            If (Me.Borrar_Registro_Videos_C2OperationCompleted Is Nothing) Then
                ' Binds the register-delete handler.
                Me.Borrar_Registro_Videos_C2OperationCompleted = AddressOf Me.OnBorrar_Registro_Videos_C2OperationCompleted
            End If
            ' Non-blocking request. The name string chooses this operation over the other
            ' trio-only calls.
            Me.InvokeAsync("Borrar_Registro_Videos_C2", New Object() {User, Psw, Tipo}, Me.Borrar_Registro_Videos_C2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Borrar_Registro_Videos_C2Async.
        ''' </summary>
        Private Sub OnBorrar_Registro_Videos_C2OperationCompleted(ByVal arg As Object)
            ' Handler test.
            If (Not (Me.Borrar_Registro_Videos_C2CompletedEvent) Is Nothing) Then
                ' Unwrap.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Borrar_Registro_Videos_C2Completed.
                RaiseEvent Borrar_Registro_Videos_C2Completed(Me, New Borrar_Registro_Videos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class. userState must be the same object that was given to one of
        ''' the Async calls. Only the pending call registered with that object is affected.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows means only callers holding a Service_Videos reference come through here.
            ' Both this path and the direct base call reach the same base method, so the behaviour
            ' is the same either way.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Nothing and String.Empty return False without building a Uri. Any other text is parsed
        ''' by New Uri, which throws UriFormatException for a relative or malformed address. That
        ''' exception then surfaces from the constructor or from the Url setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' New Uri would throw on Nothing, so this guard lets the constructor treat a missing
            ' setting as non-local. In the Url setter, assigning Nothing while the old address was
            ' local and the flag was False switches default credentials off, because Nothing
            ' counts as not local.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' False here makes the constructor mark the credential choice as explicit.
                Return false
            End If
            ' Needs an absolute address. A bare name such as x.asmx throws UriFormatException
            ' here.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Both conditions hold: a localhost name and a port of 1024 or above.
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
