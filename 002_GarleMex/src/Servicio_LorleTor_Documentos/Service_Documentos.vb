Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicio_LorleTor_Documentos
    
    ''' <summary>
    ''' Client for the document service's SOAP operations. Each operation comes as four members: a
    ''' blocking function, two Async overloads and a private completion handler that raises the
    ''' matching ...Completed event. The binding name and namespace in this attribute must match the
    ''' binding the service declares. DebuggerStepThrough makes the debugger step over these members
    ''' unless a breakpoint is set inside one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service_DocumentosSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service_Documentos
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One completion delegate per operation, created on that operation's first async call and
        ''' reused afterwards. The fields below follow the same rule.
        ''' </summary>
        Private Da_Ordenes_DocumentosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback slot for Lectura_Orden_DocumentosAsync. It stays Nothing until that operation
        ''' is first started asynchronously and is never reset afterwards.
        ''' </summary>
        Private Lectura_Orden_DocumentosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Lectura_Listado_Documentos. It is kept apart from the _SinRegistro slot below,
        ''' so two operations with identical argument lists still end on separate Completed events.
        ''' </summary>
        Private Lectura_Listado_DocumentosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Lectura_Listado_Documentos_SinRegistro. If it pointed at another handler,
        ''' replies would appear on that operation's event without any error.
        ''' </summary>
        Private Lectura_Listado_Documentos_SinRegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Escritura_Listado_Documentos. The userState overload writes it, and InvokeAsync
        ''' reads it each time a call starts.
        ''' </summary>
        Private Escritura_Listado_DocumentosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Lectura_Seguimiento_Orden_Documentos. One delegate serves every concurrent call
        ''' of that operation, because calls are told apart by userState, not by delegate.
        ''' </summary>
        Private Lectura_Seguimiento_Orden_DocumentosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Escritura_Seguimiento_Orden_Documentos. Once assigned, it stays bound to this
        ''' client instance.
        ''' </summary>
        Private Escritura_Seguimiento_Orden_DocumentosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Borra_Documento_C1. It is unrelated to the Borra_Documento_C2 slot further
        ''' down, even though the names start alike.
        ''' </summary>
        Private Borra_Documento_C1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Borra_Guid_C1, filled on that operation's first asynchronous call.
        ''' </summary>
        Private Borra_Guid_C1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Confirma_Funcionamiento_Suministrador_C1. Blocking calls of that operation
        ''' never touch it.
        ''' </summary>
        Private Confirma_Funcionamiento_Suministrador_C1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Confirma_que_Existe_Registro_Documentos_C2, filled lazily like the others.
        ''' </summary>
        Private Confirma_que_Existe_Registro_Documentos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Generar_Registro_Documentos_C2, one of four operations that send the same
        ''' three-value request.
        ''' </summary>
        Private Generar_Registro_Documentos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Leer_Evolucion_Registro_Documentos_C2. It is kept apart from the other
        ''' three-value operations so that each raises its own event.
        ''' </summary>
        Private Leer_Evolucion_Registro_Documentos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Borra_Evolucion_Registro_Documentos_C2, assigned at most once per instance.
        ''' </summary>
        Private Borra_Evolucion_Registro_Documentos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Modifica_Nombre_Documento_C2. The _SinRegistro variant has its own slot just
        ''' below.
        ''' </summary>
        Private Modifica_Nombre_Documento_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Modifica_Nombre_Documento_C2_SinRegistro, filled on that operation's first
        ''' asynchronous call.
        ''' </summary>
        Private Modifica_Nombre_Documento_C2_SinRegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Listado_Documentos_C2, the first of three listing operations with identical
        ''' arguments.
        ''' </summary>
        Private Listado_Documentos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Listado_Documentos_C2_SinRegistro. Only its own Async overload writes it.
        ''' </summary>
        Private Listado_Documentos_C2_SinRegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Listado_Documentos_C2_SinRegistro_ConFecha, the third listing variant.
        ''' </summary>
        Private Listado_Documentos_C2_SinRegistro_ConFechaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Agrega_Documento_al_Registro_C2, the first of the four operations that take
        ''' NombDocu.
        ''' </summary>
        Private Agrega_Documento_al_Registro_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Borra_Documento_C2, written lazily by Borra_Documento_C2Async.
        ''' </summary>
        Private Borra_Documento_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Borra_Documento_C2_SinRegistro, separate from the Borra_Documento_C2 slot
        ''' above.
        ''' </summary>
        Private Borra_Documento_C2_SinRegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Visualiza_Documento_en_Web_C2, filled on first asynchronous use.
        ''' </summary>
        Private Visualiza_Documento_en_Web_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Comprime_Documento_desdeWeb_C2, filled on first asynchronous use.
        ''' </summary>
        Private Comprime_Documento_desdeWeb_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Revisa_Fecha_Creacion_Documentos_C2, the only operation with a
        ''' FechasDocumentos01 argument.
        ''' </summary>
        Private Revisa_Fecha_Creacion_Documentos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Borrar_Registro_Documentos_C2. Its name is spelled Borrar, unlike the Borra
        ''' operations, and every string tied to it must keep that spelling.
        ''' </summary>
        Private Borrar_Registro_Documentos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Slot for Copia_Documentos_C2. Like each of the 27 slots, it is private and read only by
        ''' its own Async overload.
        ''' </summary>
        Private Copia_Documentos_C2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the credential choice is fixed, either by a direct write to
        ''' UseDefaultCredentials or by the constructor for a non-local address. While it is False,
        ''' the Url setter may turn default credentials off when the address moves away from
        ''' localhost.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from the application setting when the instance is built. Instances
        ''' created earlier keep the address they were given.
        ''' </summary>
        Public Sub New()
            ' Runs the SoapHttpClientProtocol constructor first, so the base Url and
            ' UseDefaultCredentials exist before the assignment below goes through the shadowed
            ' setter and reads MyBase.Url.
            MyBase.New
            ' This assignment goes through the shadowed Url setter below. A setting that is
            ' non-empty but not an absolute URL makes construction throw.
            Me.Url = My.MySettings.Default.GarleMex_Servicio_LorleTor_Documentos_Service_Documentos
            ' For a local address, default credentials are turned on but left marked as not
            ' explicit. That way a later move to a remote Url can turn them off again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This write goes through the shadowed UseDefaultCredentials setter, which also
                ' sets useDefaultCredentialsSetExplicitly to True. That side effect is why the
                ' next line must come after it; swapping the two lines would leave the flag pinned
                ' at True.
                Me.UseDefaultCredentials = true
                ' Example: built with a localhost address on port 8080, the flag is False here. If
                ' Url is later set to an address on another host, the setter sees an old local
                ' address, an unset flag and a new non-local address, and turns default
                ' credentials off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other address the credential choice is pinned at once, so later Url
                ' changes never touch UseDefaultCredentials. The credentials themselves stay at
                ' the base class default.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows, not Overrides. Code that holds this object through a
        ''' SoapHttpClientProtocol or WebClientProtocol variable calls the base property and skips
        ''' the credential logic here.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads straight through to the base value; only writes carry extra logic.
                Return MyBase.Url
            End Get
            Set
                ' The first check reads MyBase.Url, which still holds the previous address, so it
                ' has to run before the assignment below. If the two were reversed, the first and
                ' third checks would test the same new address, contradict each other, and the
                ' branch could never run.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Default credentials are switched off only when the address moves from a
                    ' local one to a non-local one and nobody has set UseDefaultCredentials
                    ' directly. This setter never switches them on: moving from a remote address
                    ' to a local one keeps whatever setting is in place.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Because AndAlso stops at the first False, IsLocalFileSystemWebService parses the
                ' new value only when the old address was local and the flag is unset. In every
                ' other case the new address reaches the base setter without being checked by this
                ' class.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Shadows rule as Url: only writes made through this class's own type mark the
        ''' credential choice as explicit.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' The flag plays no part in reads. This returns whatever the base holds, whether
                ' it was written here, by the constructor or by the Url setter.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any value, True or False, reaches the base first. Example: writing False to an
                ' instance built for localhost on port 8080 pins the flag, so a later move to a
                ' remote address keeps False by that write, not through the Url setter.
                MyBase.UseDefaultCredentials = value
                ' Any write pins the choice, including False or the value already in place. From
                ' then on, changing Url never alters the credentials of this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' These events are raised only from the private On...OperationCompleted handlers, that is,
        ''' only for Async calls. Blocking calls return their result directly and raise nothing.
        ''' </summary>
        Public Event Da_Ordenes_DocumentosCompleted As Da_Ordenes_DocumentosCompletedEventHandler
        
        ''' <summary>
        ''' Raised only by OnLectura_Orden_DocumentosOperationCompleted, with this client instance
        ''' as sender.
        ''' </summary>
        Public Event Lectura_Orden_DocumentosCompleted As Lectura_Orden_DocumentosCompletedEventHandler
        
        ''' <summary>
        ''' Lectura_Listado_Documentos completions arrive here and never on the _SinRegistro event,
        ''' because each handler raises only its own event.
        ''' </summary>
        Public Event Lectura_Listado_DocumentosCompleted As Lectura_Listado_DocumentosCompletedEventHandler
        
        ''' <summary>
        ''' A handler attached after a Lectura_Listado_Documentos_SinRegistro call has started still
        ''' receives that call's completion, since the event field is read only when the call ends.
        ''' </summary>
        Public Event Lectura_Listado_Documentos_SinRegistroCompleted As Lectura_Listado_Documentos_SinRegistroCompletedEventHandler
        
        ''' <summary>
        ''' Fires for Escritura_Listado_Documentos completions, including failed ones, with the
        ''' exception carried in the arguments.
        ''' </summary>
        Public Event Escritura_Listado_DocumentosCompleted As Escritura_Listado_DocumentosCompletedEventHandler
        
        ''' <summary>
        ''' If every handler is detached before a Lectura_Seguimiento_Orden_Documentos reply
        ''' arrives, that reply is discarded.
        ''' </summary>
        Public Event Lectura_Seguimiento_Orden_DocumentosCompleted As Lectura_Seguimiento_Orden_DocumentosCompletedEventHandler
        
        ''' <summary>
        ''' Escritura_Seguimiento_Orden_Documentos completions, raised through the context captured
        ''' when the call began.
        ''' </summary>
        Public Event Escritura_Seguimiento_Orden_DocumentosCompleted As Escritura_Seguimiento_Orden_DocumentosCompletedEventHandler
        
        ''' <summary>
        ''' Borra_Documento_C1 completions only; Borra_Documento_C2 has its own event.
        ''' </summary>
        Public Event Borra_Documento_C1Completed As Borra_Documento_C1CompletedEventHandler
        
        ''' <summary>
        ''' Borra_Guid_C1 completions.
        ''' </summary>
        Public Event Borra_Guid_C1Completed As Borra_Guid_C1CompletedEventHandler
        
        ''' <summary>
        ''' Confirma_Funcionamiento_Suministrador_C1 completions. The reply text travels inside the
        ''' Results array handed to the event arguments.
        ''' </summary>
        Public Event Confirma_Funcionamiento_Suministrador_C1Completed As Confirma_Funcionamiento_Suministrador_C1CompletedEventHandler
        
        ''' <summary>
        ''' Confirma_que_Existe_Registro_Documentos_C2 completions.
        ''' </summary>
        Public Event Confirma_que_Existe_Registro_Documentos_C2Completed As Confirma_que_Existe_Registro_Documentos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Generar_Registro_Documentos_C2 completions.
        ''' </summary>
        Public Event Generar_Registro_Documentos_C2Completed As Generar_Registro_Documentos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Leer_Evolucion_Registro_Documentos_C2 completions.
        ''' </summary>
        Public Event Leer_Evolucion_Registro_Documentos_C2Completed As Leer_Evolucion_Registro_Documentos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Borra_Evolucion_Registro_Documentos_C2 completions.
        ''' </summary>
        Public Event Borra_Evolucion_Registro_Documentos_C2Completed As Borra_Evolucion_Registro_Documentos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Modifica_Nombre_Documento_C2 completions.
        ''' </summary>
        Public Event Modifica_Nombre_Documento_C2Completed As Modifica_Nombre_Documento_C2CompletedEventHandler
        
        ''' <summary>
        ''' Modifica_Nombre_Documento_C2_SinRegistro completions, kept apart from the event above.
        ''' </summary>
        Public Event Modifica_Nombre_Documento_C2_SinRegistroCompleted As Modifica_Nombre_Documento_C2_SinRegistroCompletedEventHandler
        
        ''' <summary>
        ''' Listado_Documentos_C2 completions.
        ''' </summary>
        Public Event Listado_Documentos_C2Completed As Listado_Documentos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Listado_Documentos_C2_SinRegistro completions.
        ''' </summary>
        Public Event Listado_Documentos_C2_SinRegistroCompleted As Listado_Documentos_C2_SinRegistroCompletedEventHandler
        
        ''' <summary>
        ''' Listado_Documentos_C2_SinRegistro_ConFecha completions.
        ''' </summary>
        Public Event Listado_Documentos_C2_SinRegistro_ConFechaCompleted As Listado_Documentos_C2_SinRegistro_ConFechaCompletedEventHandler
        
        ''' <summary>
        ''' Agrega_Documento_al_Registro_C2 completions.
        ''' </summary>
        Public Event Agrega_Documento_al_Registro_C2Completed As Agrega_Documento_al_Registro_C2CompletedEventHandler
        
        ''' <summary>
        ''' Borra_Documento_C2 completions.
        ''' </summary>
        Public Event Borra_Documento_C2Completed As Borra_Documento_C2CompletedEventHandler
        
        ''' <summary>
        ''' Borra_Documento_C2_SinRegistro completions.
        ''' </summary>
        Public Event Borra_Documento_C2_SinRegistroCompleted As Borra_Documento_C2_SinRegistroCompletedEventHandler
        
        ''' <summary>
        ''' Visualiza_Documento_en_Web_C2 completions.
        ''' </summary>
        Public Event Visualiza_Documento_en_Web_C2Completed As Visualiza_Documento_en_Web_C2CompletedEventHandler
        
        ''' <summary>
        ''' Comprime_Documento_desdeWeb_C2 completions.
        ''' </summary>
        Public Event Comprime_Documento_desdeWeb_C2Completed As Comprime_Documento_desdeWeb_C2CompletedEventHandler
        
        ''' <summary>
        ''' Revisa_Fecha_Creacion_Documentos_C2 completions.
        ''' </summary>
        Public Event Revisa_Fecha_Creacion_Documentos_C2Completed As Revisa_Fecha_Creacion_Documentos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Borrar_Registro_Documentos_C2 completions.
        ''' </summary>
        Public Event Borrar_Registro_Documentos_C2Completed As Borrar_Registro_Documentos_C2CompletedEventHandler
        
        ''' <summary>
        ''' Copia_Documentos_C2 completions.
        ''' </summary>
        Public Event Copia_Documentos_C2Completed As Copia_Documentos_C2CompletedEventHandler
        
        ''' <summary>
        ''' The first argument is the SOAPAction sent with the request. With literal, wrapped
        ''' parameters, the Visual Basic parameter names become the XML element names. Renaming
        ''' User, Psw or any other parameter therefore changes what the service receives, even
        ''' though callers still compile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Da_Ordenes_Documentos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Da_Ordenes_Documentos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Orden01 As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String) As String
            ' The string must be the exact name of this method, since Invoke looks up the method
            ' carrying the SOAP attribute by that name. The array must list the arguments in
            ' declaration order. A mismatch in either fails at run time, not at compile time.
            Dim results() As Object = Me.Invoke("Da_Ordenes_Documentos", New Object() {User, Psw, Tipo, Orden01, NumRef01, TipRef01, NombFichero01, NewNombFichero01})
            ' The reply carries a single string in results(0). A SOAP fault arrives as
            ' SoapException and a transport failure as WebException; both are thrown to the
            ' caller, not returned.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so calls started through this overload cannot be told apart
        ''' by state in the Completed event.
        ''' </summary>
        Public Overloads Sub Da_Ordenes_DocumentosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Orden01 As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String)
            ' Forwards all eight strings unchanged and adds Nothing. Every argument is a String,
            ' so a swapped pair here would still compile yet send values under the wrong elements.
            Me.Da_Ordenes_DocumentosAsync(User, Psw, Tipo, Orden01, NumRef01, TipRef01, NombFichero01, NewNombFichero01, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is never sent to the service. InvokeAsync keeps it on this side and hands it
        ''' back as UserState in the completion arguments. The eight strings follow the order of
        ''' Da_Ordenes_Documentos.
        ''' </summary>
        Public Overloads Sub Da_Ordenes_DocumentosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Orden01 As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String, ByVal userState As Object)
            ' The delegate is built on the first async call of this operation and reused
            ' afterwards. It stays bound to this instance.
            If (Me.Da_Ordenes_DocumentosOperationCompleted Is Nothing) Then
                ' The callback's single Object parameter receives the InvokeCompletedEventArgs
                ' that InvokeAsync produces, which is why the handler below takes Object and casts
                ' it.
                Me.Da_Ordenes_DocumentosOperationCompleted = AddressOf Me.OnDa_Ordenes_DocumentosOperationCompleted
            End If
            ' Returns as soon as the request is started. Errors are not thrown here; they reach
            ' the handler through the Error property of the event arguments. When several calls
            ' run at once, give each its own userState, because CancelAsync finds a call by that
            ' object.
            Me.InvokeAsync("Da_Ordenes_Documentos", New Object() {User, Psw, Tipo, Orden01, NumRef01, TipRef01, NombFichero01, NewNombFichero01}, Me.Da_Ordenes_DocumentosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the request ends, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnDa_Ordenes_DocumentosOperationCompleted(ByVal arg As Object)
            ' Da_Ordenes_DocumentosCompletedEvent is the field Visual Basic keeps behind the
            ' event. When nothing has subscribed, the result, including any error, is dropped
            ' without notice.
            If (Not (Me.Da_Ordenes_DocumentosCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, so the cast holds
                ' for every call started above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' InvokeAsync posts completion through the SynchronizationContext that was current
                ' when the call started. A call begun on the Windows Forms UI thread therefore
                ' raises this event on that thread, where handlers may touch controls.
                RaiseEvent Da_Ordenes_DocumentosCompleted(Me, New Da_Ordenes_DocumentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only User, Psw and Tipo. It follows the same blocking, async and error rules as
        ''' Da_Ordenes_Documentos above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lectura_Orden_Documentos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lectura_Orden_Documentos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Sends three values, User, Psw and Tipo, each as an element of the same name inside a
            ' Lectura_Orden_Documentos request element. The call blocks the calling thread until
            ' the reply arrives or the base Timeout elapses; a timeout surfaces as WebException.
            Dim results() As Object = Me.Invoke("Lectura_Orden_Documentos", New Object() {User, Psw, Tipo})
            ' No parameter is ByRef, so results holds only the return value, at index 0. If that
            ' value is Nothing, CType yields Nothing instead of throwing, and the caller receives
            ' Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Lectura_Orden_DocumentosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Adds Nothing as userState and passes the three strings through in the same order.
            Me.Lectura_Orden_DocumentosAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Lectura_Orden_DocumentosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' The field is tested on every call but assigned only on the first, so all
            ' asynchronous calls of this operation on one instance share one delegate.
            If (Me.Lectura_Orden_DocumentosOperationCompleted Is Nothing) Then
                Me.Lectura_Orden_DocumentosOperationCompleted = AddressOf Me.OnLectura_Orden_DocumentosOperationCompleted
            End If
            ' A new three-element array is built for each call, so a pending call keeps the values
            ' it was started with even if the caller reuses its variables for the next call.
            Me.InvokeAsync("Lectura_Orden_Documentos", New Object() {User, Psw, Tipo}, Me.Lectura_Orden_DocumentosOperationCompleted, userState)
        End Sub
        
        Private Sub OnLectura_Orden_DocumentosOperationCompleted(ByVal arg As Object)
            ' Only subscribers to Lectura_Orden_DocumentosCompleted are checked. RaiseEvent would
            ' skip a Nothing delegate by itself, so this test mainly avoids building event
            ' arguments nobody reads.
            If (Not (Me.Lectura_Orden_DocumentosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are passed by position in the order Results, Error, Cancelled,
                ' UserState. On a failed or cancelled call the reply part carries nothing
                ' meaningful, so handlers should check Error and Cancelled before reading the
                ' result.
                RaiseEvent Lectura_Orden_DocumentosCompleted(Me, New Lectura_Orden_DocumentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lectura_Listado_Documentos and Lectura_Listado_Documentos_SinRegistro take the same four
        ''' strings in the same order. Only the action name and the Invoke string tell them apart,
        ''' so a copied string would call the other operation without any error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lectura_Listado_Documentos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lectura_Listado_Documentos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String) As String
            ' Four values in the order User, Psw, Tipo, Guid01. Guid01 is not parsed or validated
            ' here, so any text, including an empty string, is sent as given.
            Dim results() As Object = Me.Invoke("Lectura_Listado_Documentos", New Object() {User, Psw, Tipo, Guid01})
            ' The service's reply is handed back as received, without trimming or interpretation.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Lectura_Listado_DocumentosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String)
            ' Same forwarding as the other short overloads: the four strings plus Nothing for
            ' userState.
            Me.Lectura_Listado_DocumentosAsync(User, Psw, Tipo, Guid01, Nothing)
        End Sub
        
        Public Overloads Sub Lectura_Listado_DocumentosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal userState As Object)
            ' The field is read and written without a lock. If two threads start the first call
            ' together, each may build a delegate, but both point at the same handler on this
            ' instance.
            If (Me.Lectura_Listado_DocumentosOperationCompleted Is Nothing) Then
                Me.Lectura_Listado_DocumentosOperationCompleted = AddressOf Me.OnLectura_Listado_DocumentosOperationCompleted
            End If
            ' The action and element names come from the blocking function's attributes, found
            ' through this string, so the asynchronous request on the wire matches the blocking
            ' one.
            Me.InvokeAsync("Lectura_Listado_Documentos", New Object() {User, Psw, Tipo, Guid01}, Me.Lectura_Listado_DocumentosOperationCompleted, userState)
        End Sub
        
        Private Sub OnLectura_Listado_DocumentosOperationCompleted(ByVal arg As Object)
            ' Without a SynchronizationContext, as in a console program or a Windows service, this
            ' handler and the event it raises run on a thread-pool thread, not the thread that
            ' started the call.
            If (Not (Me.Lectura_Listado_DocumentosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive this client as sender, so one handler attached to several
                ' instances can tell which client finished.
                RaiseEvent Lectura_Listado_DocumentosCompleted(Me, New Lectura_Listado_DocumentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument list as Lectura_Listado_Documentos. The action in the attribute and the
        ''' name passed to Invoke must both stay equal to this method's name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lectura_Listado_Documentos_SinRegistro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lectura_Listado_Documentos_SinRegistro(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String) As String
            ' Same four values as Lectura_Listado_Documentos. On the wire, only the action and the
            ' request element name differ, and both are taken from this method.
            Dim results() As Object = Me.Invoke("Lectura_Listado_Documentos_SinRegistro", New Object() {User, Psw, Tipo, Guid01})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Lectura_Listado_Documentos_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String)
            ' Because Nothing is passed here, the Completed event for a call started this way
            ' carries Nothing in UserState.
            Me.Lectura_Listado_Documentos_SinRegistroAsync(User, Psw, Tipo, Guid01, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and returns before any reply. The strings are not checked for Nothing
        ''' or empty text here.
        ''' </summary>
        Public Overloads Sub Lectura_Listado_Documentos_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal userState As Object)
            If (Me.Lectura_Listado_Documentos_SinRegistroOperationCompleted Is Nothing) Then
                ' Binds to OnLectura_Listado_Documentos_SinRegistroOperationCompleted, not the
                ' Lectura_Listado handler, which keeps the two look-alike operations on separate
                ' events.
                Me.Lectura_Listado_Documentos_SinRegistroOperationCompleted = AddressOf Me.OnLectura_Listado_Documentos_SinRegistroOperationCompleted
            End If
            Me.InvokeAsync("Lectura_Listado_Documentos_SinRegistro", New Object() {User, Psw, Tipo, Guid01}, Me.Lectura_Listado_Documentos_SinRegistroOperationCompleted, userState)
        End Sub
        
        Private Sub OnLectura_Listado_Documentos_SinRegistroOperationCompleted(ByVal arg As Object)
            ' When calls of this operation overlap, their completions can arrive in any order. The
            ' UserState in each event's arguments is how a handler matches a reply to its call.
            If (Not (Me.Lectura_Listado_Documentos_SinRegistroCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Lectura_Listado_Documentos_SinRegistroCompleted(Me, New Lectura_Listado_Documentos_SinRegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds A1 after Guid01. As with every parameter here, the name A1 is also the element name
        ''' on the wire, so it must keep that spelling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Escritura_Listado_Documentos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Escritura_Listado_Documentos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal A1 As String) As String
            ' Five values, with A1 last. A1 goes through as a plain string like the rest, so the
            ' caller must build any structure it needs.
            Dim results() As Object = Me.Invoke("Escritura_Listado_Documentos", New Object() {User, Psw, Tipo, Guid01, A1})
            ' The reply string comes back unchanged; a Nothing in results(0) becomes Nothing for
            ' the caller.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Escritura_Listado_DocumentosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal A1 As String)
            Me.Escritura_Listado_DocumentosAsync(User, Psw, Tipo, Guid01, A1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Adds userState as a sixth parameter; the five strings keep the blocking function's
        ''' order.
        ''' </summary>
        Public Overloads Sub Escritura_Listado_DocumentosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal A1 As String, ByVal userState As Object)
            If (Me.Escritura_Listado_DocumentosOperationCompleted Is Nothing) Then
                Me.Escritura_Listado_DocumentosOperationCompleted = AddressOf Me.OnEscritura_Listado_DocumentosOperationCompleted
            End If
            ' The five-element array must stay in step with the parameter list of
            ' Escritura_Listado_Documentos, because values are matched to elements by position.
            Me.InvokeAsync("Escritura_Listado_Documentos", New Object() {User, Psw, Tipo, Guid01, A1}, Me.Escritura_Listado_DocumentosOperationCompleted, userState)
        End Sub
        
        Private Sub OnEscritura_Listado_DocumentosOperationCompleted(ByVal arg As Object)
            ' The event field is read only here, when the call ends, so the set of handlers that
            ' run is the one attached at completion, not at start.
            If (Not (Me.Escritura_Listado_DocumentosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Fresh event arguments are built for every completion; nothing is cached between
                ' calls.
                RaiseEvent Escritura_Listado_DocumentosCompleted(Me, New Escritura_Listado_DocumentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same four arguments as the two Lectura_Listado operations. The Guid01 element name is
        ''' shared by every operation that takes it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lectura_Seguimiento_Orden_Documentos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lectura_Seguimiento_Orden_Documentos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String) As String
            ' Four values ending with Guid01. Psw is sent as ordinary element text inside the SOAP
            ' body, so any protection depends on the transport named by Url.
            Dim results() As Object = Me.Invoke("Lectura_Seguimiento_Orden_Documentos", New Object() {User, Psw, Tipo, Guid01})
            ' Index 0 is the only entry, since the method has no ByRef parameters.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Lectura_Seguimiento_Orden_DocumentosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String)
            Me.Lectura_Seguimiento_Orden_DocumentosAsync(User, Psw, Tipo, Guid01, Nothing)
        End Sub
        
        Public Overloads Sub Lectura_Seguimiento_Orden_DocumentosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal userState As Object)
            ' Each operation has its own callback field; this one holds the delegate for
            ' Lectura_Seguimiento_Orden_Documentos only.
            If (Me.Lectura_Seguimiento_Orden_DocumentosOperationCompleted Is Nothing) Then
                Me.Lectura_Seguimiento_Orden_DocumentosOperationCompleted = AddressOf Me.OnLectura_Seguimiento_Orden_DocumentosOperationCompleted
            End If
            ' The stored field, not a new delegate, is passed, so every completion of this
            ' operation enters the same handler method.
            Me.InvokeAsync("Lectura_Seguimiento_Orden_Documentos", New Object() {User, Psw, Tipo, Guid01}, Me.Lectura_Seguimiento_Orden_DocumentosOperationCompleted, userState)
        End Sub
        
        Private Sub OnLectura_Seguimiento_Orden_DocumentosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Lectura_Seguimiento_Orden_DocumentosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments type is specific to this operation, and handlers for
                ' Lectura_Seguimiento_Orden_DocumentosCompleted receive that type.
                RaiseEvent Lectura_Seguimiento_Orden_DocumentosCompleted(Me, New Lectura_Seguimiento_Orden_DocumentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Situa01 and Porcen01 travel as strings like every other argument. Nothing here converts
        ''' or checks them, so the caller must supply text in the form the service reads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Escritura_Seguimiento_Orden_Documentos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Escritura_Seguimiento_Orden_Documentos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal Situa01 As String, ByVal Porcen01 As String) As String
            ' Six values, with Situa01 then Porcen01 after Guid01. All six are strings, so passing
            ' them in the wrong order still compiles and sends each value under the wrong element.
            Dim results() As Object = Me.Invoke("Escritura_Seguimiento_Orden_Documentos", New Object() {User, Psw, Tipo, Guid01, Situa01, Porcen01})
            ' Returned exactly as the service replied.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Escritura_Seguimiento_Orden_DocumentosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal Situa01 As String, ByVal Porcen01 As String)
            ' Passes the six strings through unchanged and adds Nothing as userState.
            Me.Escritura_Seguimiento_Orden_DocumentosAsync(User, Psw, Tipo, Guid01, Situa01, Porcen01, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState overload has seven parameters, but only the first six reach the service.
        ''' </summary>
        Public Overloads Sub Escritura_Seguimiento_Orden_DocumentosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal Situa01 As String, ByVal Porcen01 As String, ByVal userState As Object)
            If (Me.Escritura_Seguimiento_Orden_DocumentosOperationCompleted Is Nothing) Then
                Me.Escritura_Seguimiento_Orden_DocumentosOperationCompleted = AddressOf Me.OnEscritura_Seguimiento_Orden_DocumentosOperationCompleted
            End If
            ' Array order matches the parameter order above: User, Psw, Tipo, Guid01, Situa01,
            ' Porcen01.
            Me.InvokeAsync("Escritura_Seguimiento_Orden_Documentos", New Object() {User, Psw, Tipo, Guid01, Situa01, Porcen01}, Me.Escritura_Seguimiento_Orden_DocumentosOperationCompleted, userState)
        End Sub
        
        Private Sub OnEscritura_Seguimiento_Orden_DocumentosOperationCompleted(ByVal arg As Object)
            ' If a subscribed handler throws, the exception comes out on the thread that runs this
            ' callback, not in the code that started the call, which has long since returned.
            If (Not (Me.Escritura_Seguimiento_Orden_DocumentosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Escritura_Seguimiento_Orden_DocumentosCompleted(Me, New Escritura_Seguimiento_Orden_DocumentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here with a NomDocZip parameter. Its element name follows that
        ''' spelling, not NombDocu.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Documento_C1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Documento_C1(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomDocZip As String) As String
            ' Four values with NomDocZip last. Whatever name is passed is sent as given, with no
            ' path or extension handling on this side.
            Dim results() As Object = Me.Invoke("Borra_Documento_C1", New Object() {User, Psw, Tipo, NomDocZip})
            ' A Nothing reply value reaches the caller as Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Borra_Documento_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomDocZip As String)
            ' Forwards the four strings with Nothing as userState.
            Me.Borra_Documento_C1Async(User, Psw, Tipo, NomDocZip, Nothing)
        End Sub
        
        Public Overloads Sub Borra_Documento_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NomDocZip As String, ByVal userState As Object)
            ' Created once per instance; later Borra_Documento_C1Async calls reuse it.
            If (Me.Borra_Documento_C1OperationCompleted Is Nothing) Then
                Me.Borra_Documento_C1OperationCompleted = AddressOf Me.OnBorra_Documento_C1OperationCompleted
            End If
            ' The Borra_Documento_C1 string selects the C1 operation; the Borra_Documento_C2
            ' methods use their own string.
            Me.InvokeAsync("Borra_Documento_C1", New Object() {User, Psw, Tipo, NomDocZip}, Me.Borra_Documento_C1OperationCompleted, userState)
        End Sub
        
        Private Sub OnBorra_Documento_C1OperationCompleted(ByVal arg As Object)
            If (Not (Me.Borra_Documento_C1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only for Borra_Documento_C1; handlers attached to
                ' Borra_Documento_C2Completed never see these replies.
                RaiseEvent Borra_Documento_C1Completed(Me, New Borra_Documento_C1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends Guid01 as a plain string; no format check happens on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Guid_C1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Guid_C1(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String) As String
            ' Same four-value shape as Lectura_Listado_Documentos but a different action, so a
            ' wrong name string here would run the other operation instead without any error.
            Dim results() As Object = Me.Invoke("Borra_Guid_C1", New Object() {User, Psw, Tipo, Guid01})
            ' Returned unchanged; there is no local check of what the service answered.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Borra_Guid_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String)
            ' Adds Nothing for userState.
            Me.Borra_Guid_C1Async(User, Psw, Tipo, Guid01, Nothing)
        End Sub
        
        Public Overloads Sub Borra_Guid_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Guid01 As String, ByVal userState As Object)
            ' The first asynchronous call of Borra_Guid_C1 assigns the field; afterwards the test
            ' is always False.
            If (Me.Borra_Guid_C1OperationCompleted Is Nothing) Then
                Me.Borra_Guid_C1OperationCompleted = AddressOf Me.OnBorra_Guid_C1OperationCompleted
            End If
            ' Starts the request and returns at once; the reply arrives later through the handler
            ' below.
            Me.InvokeAsync("Borra_Guid_C1", New Object() {User, Psw, Tipo, Guid01}, Me.Borra_Guid_C1OperationCompleted, userState)
        End Sub
        
        Private Sub OnBorra_Guid_C1OperationCompleted(ByVal arg As Object)
            If (Not (Me.Borra_Guid_C1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Sender is this instance; the reply, error and cancellation state arrive in the
                ' arguments.
                RaiseEvent Borra_Guid_C1Completed(Me, New Borra_Guid_C1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-argument call with no document name or Guid. The service's reply string is
        ''' returned unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Confirma_Funcionamiento_Suministrador_C1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Confirma_Funcionamiento_Suministrador_C1(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Sends only the three common values. As a blocking call it holds the calling thread
            ' for the whole round trip, so on a UI thread the window stops responding until it
            ' returns.
            Dim results() As Object = Me.Invoke("Confirma_Funcionamiento_Suministrador_C1", New Object() {User, Psw, Tipo})
            ' Reply passed back unchanged.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Confirma_Funcionamiento_Suministrador_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Three strings plus Nothing for userState.
            Me.Confirma_Funcionamiento_Suministrador_C1Async(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Confirma_Funcionamiento_Suministrador_C1Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy creation, as in the other operations; the field belongs to this operation
            ' alone.
            If (Me.Confirma_Funcionamiento_Suministrador_C1OperationCompleted Is Nothing) Then
                Me.Confirma_Funcionamiento_Suministrador_C1OperationCompleted = AddressOf Me.OnConfirma_Funcionamiento_Suministrador_C1OperationCompleted
            End If
            ' Runs without blocking, which suits a UI thread better than the function above.
            Me.InvokeAsync("Confirma_Funcionamiento_Suministrador_C1", New Object() {User, Psw, Tipo}, Me.Confirma_Funcionamiento_Suministrador_C1OperationCompleted, userState)
        End Sub
        
        Private Sub OnConfirma_Funcionamiento_Suministrador_C1OperationCompleted(ByVal arg As Object)
            If (Not (Me.Confirma_Funcionamiento_Suministrador_C1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments receive the whole Results array; the reply text is its only
                ' element.
                RaiseEvent Confirma_Funcionamiento_Suministrador_C1Completed(Me, New Confirma_Funcionamiento_Suministrador_C1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-argument call. The returned string is passed back as is, with no parsing into a
        ''' Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Confirma_que_Existe_Registro_Documentos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Confirma_que_Existe_Registro_Documentos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Three values, User, Psw and Tipo. Each blocking call opens its own request, and
            ' nothing is kept between calls except the settings on this instance.
            Dim results() As Object = Me.Invoke("Confirma_que_Existe_Registro_Documentos_C2", New Object() {User, Psw, Tipo})
            ' Index 0 holds the reply; there are no further entries because no parameter is ByRef.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Confirma_que_Existe_Registro_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Three strings forwarded, plus Nothing for userState.
            Me.Confirma_que_Existe_Registro_Documentos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Confirma_que_Existe_Registro_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Tested on every asynchronous call, assigned on the first.
            If (Me.Confirma_que_Existe_Registro_Documentos_C2OperationCompleted Is Nothing) Then
                Me.Confirma_que_Existe_Registro_Documentos_C2OperationCompleted = AddressOf Me.OnConfirma_que_Existe_Registro_Documentos_C2OperationCompleted
            End If
            ' The request carries the Confirma_que_Existe_Registro_Documentos_C2 action taken from
            ' the attribute on the blocking method.
            Me.InvokeAsync("Confirma_que_Existe_Registro_Documentos_C2", New Object() {User, Psw, Tipo}, Me.Confirma_que_Existe_Registro_Documentos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnConfirma_que_Existe_Registro_Documentos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Confirma_que_Existe_Registro_Documentos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get Cancelled set to True if this call was stopped through CancelAsync
                ' with its userState.
                RaiseEvent Confirma_que_Existe_Registro_Documentos_C2Completed(Me, New Confirma_que_Existe_Registro_Documentos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three arguments as Leer_Evolucion_Registro_Documentos_C2,
        ''' Borra_Evolucion_Registro_Documentos_C2 and Borrar_Registro_Documentos_C2. The action
        ''' name alone selects which of them runs, so check it before changing any of the four.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Generar_Registro_Documentos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Generar_Registro_Documentos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Same three values as three other operations. Only this name string and the attribute
            ' above route the request to Generar_Registro_Documentos_C2.
            Dim results() As Object = Me.Invoke("Generar_Registro_Documentos_C2", New Object() {User, Psw, Tipo})
            ' Nothing in results(0) reaches the caller as Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Generar_Registro_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards with Nothing as userState.
            Me.Generar_Registro_Documentos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Generar_Registro_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate is created once and reused for every later asynchronous call on this
            ' instance.
            If (Me.Generar_Registro_Documentos_C2OperationCompleted Is Nothing) Then
                Me.Generar_Registro_Documentos_C2OperationCompleted = AddressOf Me.OnGenerar_Registro_Documentos_C2OperationCompleted
            End If
            ' The three-element array matches the blocking function's parameters in count and
            ' order.
            Me.InvokeAsync("Generar_Registro_Documentos_C2", New Object() {User, Psw, Tipo}, Me.Generar_Registro_Documentos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnGenerar_Registro_Documentos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Generar_Registro_Documentos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Generar_Registro_Documentos_C2Completed is raised, even though three other
                ' operations send identical arguments.
                RaiseEvent Generar_Registro_Documentos_C2Completed(Me, New Generar_Registro_Documentos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three-argument shape as Generar_Registro_Documentos_C2; only the action name
        ''' differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Leer_Evolucion_Registro_Documentos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Leer_Evolucion_Registro_Documentos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Three values; the action name is the only difference from
            ' Generar_Registro_Documentos_C2, so it must match the attribute above exactly.
            Dim results() As Object = Me.Invoke("Leer_Evolucion_Registro_Documentos_C2", New Object() {User, Psw, Tipo})
            ' Reply handed back unchanged.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Leer_Evolucion_Registro_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Three strings plus Nothing.
            Me.Leer_Evolucion_Registro_Documentos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Leer_Evolucion_Registro_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Each of the four three-value operations keeps its own field, so they never share a
            ' handler.
            If (Me.Leer_Evolucion_Registro_Documentos_C2OperationCompleted Is Nothing) Then
                Me.Leer_Evolucion_Registro_Documentos_C2OperationCompleted = AddressOf Me.OnLeer_Evolucion_Registro_Documentos_C2OperationCompleted
            End If
            ' Starts the Leer_Evolucion_Registro_Documentos_C2 request and returns at once.
            Me.InvokeAsync("Leer_Evolucion_Registro_Documentos_C2", New Object() {User, Psw, Tipo}, Me.Leer_Evolucion_Registro_Documentos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnLeer_Evolucion_Registro_Documentos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Leer_Evolucion_Registro_Documentos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Fresh event arguments are built for each completion of this operation.
                RaiseEvent Leer_Evolucion_Registro_Documentos_C2Completed(Me, New Leer_Evolucion_Registro_Documentos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three-argument shape as Generar_Registro_Documentos_C2; only the action name
        ''' differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Evolucion_Registro_Documentos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Evolucion_Registro_Documentos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Three values. If this string said Borrar_Registro_Documentos_C2 instead, the request
            ' would go to that operation without any error on this side.
            Dim results() As Object = Me.Invoke("Borra_Evolucion_Registro_Documentos_C2", New Object() {User, Psw, Tipo})
            ' The reply string comes back exactly as received.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Borra_Evolucion_Registro_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Adds Nothing as userState.
            Me.Borra_Evolucion_Registro_Documentos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Borra_Evolucion_Registro_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Assigned on first asynchronous use only.
            If (Me.Borra_Evolucion_Registro_Documentos_C2OperationCompleted Is Nothing) Then
                Me.Borra_Evolucion_Registro_Documentos_C2OperationCompleted = AddressOf Me.OnBorra_Evolucion_Registro_Documentos_C2OperationCompleted
            End If
            ' The action comes from the attribute on Borra_Evolucion_Registro_Documentos_C2, found
            ' through this string.
            Me.InvokeAsync("Borra_Evolucion_Registro_Documentos_C2", New Object() {User, Psw, Tipo}, Me.Borra_Evolucion_Registro_Documentos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnBorra_Evolucion_Registro_Documentos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Borra_Evolucion_Registro_Documentos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the captured context; with none, on a thread-pool thread.
                RaiseEvent Borra_Evolucion_Registro_Documentos_C2Completed(Me, New Borra_Evolucion_Registro_Documentos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Modifica_Nombre_Documento_C2 and its _SinRegistro twin share NombFichero01 followed by
        ''' NewNombFichero01. The array maps values to those elements by position, so swapping the
        ''' two entries would send each name under the other element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Nombre_Documento_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modifica_Nombre_Documento_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String) As String
            ' Five values: NombFichero01 fourth and NewNombFichero01 fifth. Names are sent as
            ' given, with no check that they differ or are non-empty.
            Dim results() As Object = Me.Invoke("Modifica_Nombre_Documento_C2", New Object() {User, Psw, Tipo, NombFichero01, NewNombFichero01})
            ' Reply returned unchanged.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Modifica_Nombre_Documento_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String)
            ' The two file-name strings are forwarded in the same order; swapping them here would
            ' swap them on the wire too.
            Me.Modifica_Nombre_Documento_C2Async(User, Psw, Tipo, NombFichero01, NewNombFichero01, Nothing)
        End Sub
        
        Public Overloads Sub Modifica_Nombre_Documento_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String, ByVal userState As Object)
            ' Lazy assignment, once per instance.
            If (Me.Modifica_Nombre_Documento_C2OperationCompleted Is Nothing) Then
                Me.Modifica_Nombre_Documento_C2OperationCompleted = AddressOf Me.OnModifica_Nombre_Documento_C2OperationCompleted
            End If
            ' This array must keep NombFichero01 before NewNombFichero01 to match the parameter
            ' order above.
            Me.InvokeAsync("Modifica_Nombre_Documento_C2", New Object() {User, Psw, Tipo, NombFichero01, NewNombFichero01}, Me.Modifica_Nombre_Documento_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnModifica_Nombre_Documento_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Modifica_Nombre_Documento_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only for Modifica_Nombre_Documento_C2, never for its _SinRegistro twin.
                RaiseEvent Modifica_Nombre_Documento_C2Completed(Me, New Modifica_Nombre_Documento_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same arguments and order as Modifica_Nombre_Documento_C2; only the action name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Nombre_Documento_C2_SinRegistro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modifica_Nombre_Documento_C2_SinRegistro(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String) As String
            ' Same five values as Modifica_Nombre_Documento_C2; only this string and the attribute
            ' select the _SinRegistro action.
            Dim results() As Object = Me.Invoke("Modifica_Nombre_Documento_C2_SinRegistro", New Object() {User, Psw, Tipo, NombFichero01, NewNombFichero01})
            ' A Nothing reply value reaches the caller as Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Modifica_Nombre_Documento_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String)
            ' Five strings forwarded in order, plus Nothing.
            Me.Modifica_Nombre_Documento_C2_SinRegistroAsync(User, Psw, Tipo, NombFichero01, NewNombFichero01, Nothing)
        End Sub
        
        Public Overloads Sub Modifica_Nombre_Documento_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String, ByVal userState As Object)
            ' This field is distinct from the Modifica_Nombre_Documento_C2 field, so the two
            ' operations keep separate handlers.
            If (Me.Modifica_Nombre_Documento_C2_SinRegistroOperationCompleted Is Nothing) Then
                Me.Modifica_Nombre_Documento_C2_SinRegistroOperationCompleted = AddressOf Me.OnModifica_Nombre_Documento_C2_SinRegistroOperationCompleted
            End If
            ' Starts the _SinRegistro request and returns before any reply.
            Me.InvokeAsync("Modifica_Nombre_Documento_C2_SinRegistro", New Object() {User, Psw, Tipo, NombFichero01, NewNombFichero01}, Me.Modifica_Nombre_Documento_C2_SinRegistroOperationCompleted, userState)
        End Sub
        
        Private Sub OnModifica_Nombre_Documento_C2_SinRegistroOperationCompleted(ByVal arg As Object)
            If (Not (Me.Modifica_Nombre_Documento_C2_SinRegistroCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Event arguments are built from the four InvokeCompletedEventArgs values in the
                ' fixed order.
                RaiseEvent Modifica_Nombre_Documento_C2_SinRegistroCompleted(Me, New Modifica_Nombre_Documento_C2_SinRegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The three Listado_Documentos_C2 operations share User, Psw, Tipo, NumRef01 and TipRef01
        ''' in that order. They differ only in the action name and the Invoke string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Listado_Documentos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Listado_Documentos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String) As String
            ' Five values: User, Psw, Tipo, NumRef01, TipRef01. NumRef01 goes as text like
            ' everything else, so any numeric form must already be in the string.
            Dim results() As Object = Me.Invoke("Listado_Documentos_C2", New Object() {User, Psw, Tipo, NumRef01, TipRef01})
            ' The listing arrives as one string and is returned without being split.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Listado_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String)
            ' Forwards the five strings with Nothing as userState.
            Me.Listado_Documentos_C2Async(User, Psw, Tipo, NumRef01, TipRef01, Nothing)
        End Sub
        
        Public Overloads Sub Listado_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal userState As Object)
            ' Created on the first asynchronous Listado_Documentos_C2 call.
            If (Me.Listado_Documentos_C2OperationCompleted Is Nothing) Then
                Me.Listado_Documentos_C2OperationCompleted = AddressOf Me.OnListado_Documentos_C2OperationCompleted
            End If
            ' The array order must match the blocking function, since elements are filled by
            ' position.
            Me.InvokeAsync("Listado_Documentos_C2", New Object() {User, Psw, Tipo, NumRef01, TipRef01}, Me.Listado_Documentos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnListado_Documentos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Listado_Documentos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Listado_Documentos_C2Completed is raised, although two other operations
                ' send the same five values.
                RaiseEvent Listado_Documentos_C2Completed(Me, New Listado_Documentos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same arguments as Listado_Documentos_C2; only the action name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Listado_Documentos_C2_SinRegistro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Listado_Documentos_C2_SinRegistro(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String) As String
            ' Same five values as Listado_Documentos_C2; this name string alone routes the call to
            ' the _SinRegistro action.
            Dim results() As Object = Me.Invoke("Listado_Documentos_C2_SinRegistro", New Object() {User, Psw, Tipo, NumRef01, TipRef01})
            ' Returned as one unsplit string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Listado_Documentos_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String)
            ' Forwards with Nothing as userState.
            Me.Listado_Documentos_C2_SinRegistroAsync(User, Psw, Tipo, NumRef01, TipRef01, Nothing)
        End Sub
        
        Public Overloads Sub Listado_Documentos_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal userState As Object)
            ' Separate from the Listado_Documentos_C2 field, so each listing operation has its own
            ' completion path.
            If (Me.Listado_Documentos_C2_SinRegistroOperationCompleted Is Nothing) Then
                Me.Listado_Documentos_C2_SinRegistroOperationCompleted = AddressOf Me.OnListado_Documentos_C2_SinRegistroOperationCompleted
            End If
            ' Starts the request and returns before the reply.
            Me.InvokeAsync("Listado_Documentos_C2_SinRegistro", New Object() {User, Psw, Tipo, NumRef01, TipRef01}, Me.Listado_Documentos_C2_SinRegistroOperationCompleted, userState)
        End Sub
        
        Private Sub OnListado_Documentos_C2_SinRegistroOperationCompleted(ByVal arg As Object)
            If (Not (Me.Listado_Documentos_C2_SinRegistroCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler reading the result should check Error first, since a failed call still
                ' raises this event.
                RaiseEvent Listado_Documentos_C2_SinRegistroCompleted(Me, New Listado_Documentos_C2_SinRegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same arguments as Listado_Documentos_C2; only the action name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Listado_Documentos_C2_SinRegistro_ConFecha", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Listado_Documentos_C2_SinRegistro_ConFecha(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String) As String
            ' Same five values again. The ConFecha variant differs only in its action, so no date
            ' is sent from this side.
            Dim results() As Object = Me.Invoke("Listado_Documentos_C2_SinRegistro_ConFecha", New Object() {User, Psw, Tipo, NumRef01, TipRef01})
            ' Reply returned unchanged as a single string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Listado_Documentos_C2_SinRegistro_ConFechaAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String)
            ' Five strings plus Nothing.
            Me.Listado_Documentos_C2_SinRegistro_ConFechaAsync(User, Psw, Tipo, NumRef01, TipRef01, Nothing)
        End Sub
        
        Public Overloads Sub Listado_Documentos_C2_SinRegistro_ConFechaAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String, ByVal userState As Object)
            ' Assigned once, on first asynchronous use.
            If (Me.Listado_Documentos_C2_SinRegistro_ConFechaOperationCompleted Is Nothing) Then
                Me.Listado_Documentos_C2_SinRegistro_ConFechaOperationCompleted = AddressOf Me.OnListado_Documentos_C2_SinRegistro_ConFechaOperationCompleted
            End If
            ' The name string and the attribute above must both keep the full
            ' _SinRegistro_ConFecha suffix.
            Me.InvokeAsync("Listado_Documentos_C2_SinRegistro_ConFecha", New Object() {User, Psw, Tipo, NumRef01, TipRef01}, Me.Listado_Documentos_C2_SinRegistro_ConFechaOperationCompleted, userState)
        End Sub
        
        Private Sub OnListado_Documentos_C2_SinRegistro_ConFechaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Listado_Documentos_C2_SinRegistro_ConFechaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised for this variant only.
                RaiseEvent Listado_Documentos_C2_SinRegistro_ConFechaCompleted(Me, New Listado_Documentos_C2_SinRegistro_ConFechaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The NombDocu operations below all send four strings in the same order. Which one runs
        ''' depends only on the action name and the Invoke string, which must match each other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Agrega_Documento_al_Registro_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Agrega_Documento_al_Registro_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' Four values, with NombDocu last. The document name is sent as given, with no path
            ' handling here.
            Dim results() As Object = Me.Invoke("Agrega_Documento_al_Registro_C2", New Object() {User, Psw, Tipo, NombDocu})
            ' Reply handed back unchanged.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Agrega_Documento_al_Registro_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            ' Forwards with Nothing as userState.
            Me.Agrega_Documento_al_Registro_C2Async(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        Public Overloads Sub Agrega_Documento_al_Registro_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            ' The first asynchronous call creates the delegate; later calls reuse it.
            If (Me.Agrega_Documento_al_Registro_C2OperationCompleted Is Nothing) Then
                Me.Agrega_Documento_al_Registro_C2OperationCompleted = AddressOf Me.OnAgrega_Documento_al_Registro_C2OperationCompleted
            End If
            ' Starts the Agrega_Documento_al_Registro_C2 request and returns at once.
            Me.InvokeAsync("Agrega_Documento_al_Registro_C2", New Object() {User, Psw, Tipo, NombDocu}, Me.Agrega_Documento_al_Registro_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnAgrega_Documento_al_Registro_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Agrega_Documento_al_Registro_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only subscribers of Agrega_Documento_al_Registro_C2Completed are notified.
                RaiseEvent Agrega_Documento_al_Registro_C2Completed(Me, New Agrega_Documento_al_Registro_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same four-argument shape as Agrega_Documento_al_Registro_C2; only the action name
        ''' differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Documento_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Documento_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' Same four values as Agrega_Documento_al_Registro_C2. A copied name string here would
            ' run that operation instead, without any error.
            Dim results() As Object = Me.Invoke("Borra_Documento_C2", New Object() {User, Psw, Tipo, NombDocu})
            ' A Nothing value in results(0) comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Borra_Documento_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            ' Adds Nothing for userState.
            Me.Borra_Documento_C2Async(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        Public Overloads Sub Borra_Documento_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            ' Lazy creation, kept apart from the Borra_Documento_C1 and _SinRegistro fields.
            If (Me.Borra_Documento_C2OperationCompleted Is Nothing) Then
                Me.Borra_Documento_C2OperationCompleted = AddressOf Me.OnBorra_Documento_C2OperationCompleted
            End If
            ' The four-element array follows the blocking function's order.
            Me.InvokeAsync("Borra_Documento_C2", New Object() {User, Psw, Tipo, NombDocu}, Me.Borra_Documento_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnBorra_Documento_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Borra_Documento_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only for Borra_Documento_C2.
                RaiseEvent Borra_Documento_C2Completed(Me, New Borra_Documento_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same four-argument shape as Borra_Documento_C2; only the action name differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_Documento_C2_SinRegistro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_Documento_C2_SinRegistro(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' Four values; the _SinRegistro suffix in this string and the attribute is what
            ' separates it from Borra_Documento_C2.
            Dim results() As Object = Me.Invoke("Borra_Documento_C2_SinRegistro", New Object() {User, Psw, Tipo, NombDocu})
            ' Reply returned as received.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Borra_Documento_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            ' Forwards the four strings plus Nothing.
            Me.Borra_Documento_C2_SinRegistroAsync(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        Public Overloads Sub Borra_Documento_C2_SinRegistroAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            ' Created on first asynchronous use of this operation only.
            If (Me.Borra_Documento_C2_SinRegistroOperationCompleted Is Nothing) Then
                Me.Borra_Documento_C2_SinRegistroOperationCompleted = AddressOf Me.OnBorra_Documento_C2_SinRegistroOperationCompleted
            End If
            ' Starts the request and returns before any reply.
            Me.InvokeAsync("Borra_Documento_C2_SinRegistro", New Object() {User, Psw, Tipo, NombDocu}, Me.Borra_Documento_C2_SinRegistroOperationCompleted, userState)
        End Sub
        
        Private Sub OnBorra_Documento_C2_SinRegistroOperationCompleted(ByVal arg As Object)
            If (Not (Me.Borra_Documento_C2_SinRegistroCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion reaches only Borra_Documento_C2_SinRegistroCompleted handlers.
                RaiseEvent Borra_Documento_C2_SinRegistroCompleted(Me, New Borra_Documento_C2_SinRegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same four-argument shape as the other NombDocu operations. The reply string is returned
        ''' unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Visualiza_Documento_en_Web_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Visualiza_Documento_en_Web_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' Four values with NombDocu last. The single string reply is returned without any
            ' local processing.
            Dim results() As Object = Me.Invoke("Visualiza_Documento_en_Web_C2", New Object() {User, Psw, Tipo, NombDocu})
            ' Nothing in results(0) comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Visualiza_Documento_en_Web_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            ' Forwards with Nothing as userState.
            Me.Visualiza_Documento_en_Web_C2Async(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        Public Overloads Sub Visualiza_Documento_en_Web_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            ' Tested on every call, assigned on the first.
            If (Me.Visualiza_Documento_en_Web_C2OperationCompleted Is Nothing) Then
                Me.Visualiza_Documento_en_Web_C2OperationCompleted = AddressOf Me.OnVisualiza_Documento_en_Web_C2OperationCompleted
            End If
            ' The action comes from the Visualiza_Documento_en_Web_C2 attribute, found through
            ' this string.
            Me.InvokeAsync("Visualiza_Documento_en_Web_C2", New Object() {User, Psw, Tipo, NombDocu}, Me.Visualiza_Documento_en_Web_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnVisualiza_Documento_en_Web_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Visualiza_Documento_en_Web_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured at start, or on a thread-pool thread if there was
                ' none.
                RaiseEvent Visualiza_Documento_en_Web_C2Completed(Me, New Visualiza_Documento_en_Web_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same four-argument shape as the other NombDocu operations. The reply string is returned
        ''' unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Comprime_Documento_desdeWeb_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Comprime_Documento_desdeWeb_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
            ' Four values with NombDocu last. The call waits for the full reply, so a slow
            ' operation on the service side keeps the caller blocked until it finishes or Timeout
            ' elapses.
            Dim results() As Object = Me.Invoke("Comprime_Documento_desdeWeb_C2", New Object() {User, Psw, Tipo, NombDocu})
            ' Reply returned unchanged.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Comprime_Documento_desdeWeb_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String)
            ' Four strings plus Nothing.
            Me.Comprime_Documento_desdeWeb_C2Async(User, Psw, Tipo, NombDocu, Nothing)
        End Sub
        
        Public Overloads Sub Comprime_Documento_desdeWeb_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String, ByVal userState As Object)
            ' Lazy assignment, once per instance.
            If (Me.Comprime_Documento_desdeWeb_C2OperationCompleted Is Nothing) Then
                Me.Comprime_Documento_desdeWeb_C2OperationCompleted = AddressOf Me.OnComprime_Documento_desdeWeb_C2OperationCompleted
            End If
            ' The asynchronous form suits long calls, since the calling thread is free while the
            ' request runs.
            Me.InvokeAsync("Comprime_Documento_desdeWeb_C2", New Object() {User, Psw, Tipo, NombDocu}, Me.Comprime_Documento_desdeWeb_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnComprime_Documento_desdeWeb_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Comprime_Documento_desdeWeb_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only for Comprime_Documento_desdeWeb_C2.
                RaiseEvent Comprime_Documento_desdeWeb_C2Completed(Me, New Comprime_Documento_desdeWeb_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NombresDocumentos01 and FechasDocumentos01 each travel as a single string. Nothing here
        ''' splits them or converts dates, so the caller builds both values in the form the service
        ''' reads.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Revisa_Fecha_Creacion_Documentos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Revisa_Fecha_Creacion_Documentos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombresDocumentos01 As String, ByVal FechasDocumentos01 As String) As String
            ' Five values with NombresDocumentos01 before FechasDocumentos01. Both are strings, so
            ' a swap would still compile and send names as dates and dates as names.
            Dim results() As Object = Me.Invoke("Revisa_Fecha_Creacion_Documentos_C2", New Object() {User, Psw, Tipo, NombresDocumentos01, FechasDocumentos01})
            ' Reply handed back as received.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Revisa_Fecha_Creacion_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombresDocumentos01 As String, ByVal FechasDocumentos01 As String)
            ' Forwards both list strings in the same order, plus Nothing.
            Me.Revisa_Fecha_Creacion_Documentos_C2Async(User, Psw, Tipo, NombresDocumentos01, FechasDocumentos01, Nothing)
        End Sub
        
        Public Overloads Sub Revisa_Fecha_Creacion_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombresDocumentos01 As String, ByVal FechasDocumentos01 As String, ByVal userState As Object)
            ' Created on the first asynchronous call of this operation.
            If (Me.Revisa_Fecha_Creacion_Documentos_C2OperationCompleted Is Nothing) Then
                Me.Revisa_Fecha_Creacion_Documentos_C2OperationCompleted = AddressOf Me.OnRevisa_Fecha_Creacion_Documentos_C2OperationCompleted
            End If
            ' Array order must match the parameter order: names fourth, dates fifth.
            Me.InvokeAsync("Revisa_Fecha_Creacion_Documentos_C2", New Object() {User, Psw, Tipo, NombresDocumentos01, FechasDocumentos01}, Me.Revisa_Fecha_Creacion_Documentos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnRevisa_Fecha_Creacion_Documentos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Revisa_Fecha_Creacion_Documentos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Event arguments are built per completion, in the order Results, Error,
                ' Cancelled, UserState.
                RaiseEvent Revisa_Fecha_Creacion_Documentos_C2Completed(Me, New Revisa_Fecha_Creacion_Documentos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three-argument shape as Generar_Registro_Documentos_C2; only the action name
        ''' differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borrar_Registro_Documentos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borrar_Registro_Documentos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Three values. The string spells Borrar, not Borra; it must match this method's name
            ' exactly for Invoke to find the attribute.
            Dim results() As Object = Me.Invoke("Borrar_Registro_Documentos_C2", New Object() {User, Psw, Tipo})
            ' Reply returned unchanged.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Borrar_Registro_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Three strings plus Nothing.
            Me.Borrar_Registro_Documentos_C2Async(User, Psw, Tipo, Nothing)
        End Sub
        
        Public Overloads Sub Borrar_Registro_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Assigned on first asynchronous use.
            If (Me.Borrar_Registro_Documentos_C2OperationCompleted Is Nothing) Then
                Me.Borrar_Registro_Documentos_C2OperationCompleted = AddressOf Me.OnBorrar_Registro_Documentos_C2OperationCompleted
            End If
            ' Starts the Borrar_Registro_Documentos_C2 request and returns at once.
            Me.InvokeAsync("Borrar_Registro_Documentos_C2", New Object() {User, Psw, Tipo}, Me.Borrar_Registro_Documentos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnBorrar_Registro_Documentos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Borrar_Registro_Documentos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Borrar_Registro_Documentos_C2Completed handlers run.
                RaiseEvent Borrar_Registro_Documentos_C2Completed(Me, New Borrar_Registro_Documentos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NombDocu01 is sent before NombDocu02. Swapping the values in the array swaps the two
        ''' element values on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Copia_Documentos_C2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Copia_Documentos_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu01 As String, ByVal NombDocu02 As String) As String
            ' Five values: NombDocu01 fourth, NombDocu02 fifth. Both are sent as given, and no
            ' local check compares them.
            Dim results() As Object = Me.Invoke("Copia_Documentos_C2", New Object() {User, Psw, Tipo, NombDocu01, NombDocu02})
            ' Reply passed back unchanged; Nothing stays Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub Copia_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu01 As String, ByVal NombDocu02 As String)
            ' Forwards both document names in the same order, plus Nothing.
            Me.Copia_Documentos_C2Async(User, Psw, Tipo, NombDocu01, NombDocu02, Nothing)
        End Sub
        
        Public Overloads Sub Copia_Documentos_C2Async(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu01 As String, ByVal NombDocu02 As String, ByVal userState As Object)
            ' The last of the 27 lazily filled callback fields.
            If (Me.Copia_Documentos_C2OperationCompleted Is Nothing) Then
                Me.Copia_Documentos_C2OperationCompleted = AddressOf Me.OnCopia_Documentos_C2OperationCompleted
            End If
            ' The array keeps NombDocu01 ahead of NombDocu02, matching the blocking function.
            Me.InvokeAsync("Copia_Documentos_C2", New Object() {User, Psw, Tipo, NombDocu01, NombDocu02}, Me.Copia_Documentos_C2OperationCompleted, userState)
        End Sub
        
        Private Sub OnCopia_Documentos_C2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Copia_Documentos_C2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only for Copia_Documentos_C2, with this instance as sender.
                RaiseEvent Copia_Documentos_C2Completed(Me, New Copia_Documentos_C2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base method but only forwards to it. The call whose userState matches is
        ''' aborted, and its Completed event still fires with Cancelled set.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Simply calls the base CancelAsync. Code holding a base-typed variable reaches the
            ' same base method directly, so cancellation behaves the same either way.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Judges an address only from its text: the host must equal localHost in any letter case,
        ''' and the port must be 1024 or higher. For example, localhost on port 8080 gives True,
        ''' localhost with no port gives port 80 and False, and a numeric loopback host on port 8080
        ''' gives False because only the name is compared.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and the shared String.Empty instance count as not local and return before
            ' the Uri is parsed, so an unset address never throws here.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' An unset previous address counts as not local here, so the first assignment of
                ' Url never changes credentials.
                Return false
            End If
            ' New Uri throws UriFormatException on a relative or malformed address. Nothing in
            ' this class catches it, so the constructor and the Url setter pass it straight to the
            ' caller.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold. Ports below 1024 always give False, including the 80 or
            ' 443 that Uri supplies when the address names no port.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Both tests passed: a localhost name on a port of 1024 or above.
                Return true
            End If
            ' Any other host, or localhost below port 1024, ends here.
            Return false
        End Function
    End Class
    
End Namespace
