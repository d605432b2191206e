Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicio_LorleTor

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Raised when an asynchronous call finishes. Each event carries the call's result, error,
        ''' cancellation flag and userState.
        ''' </summary>
        Public Event Copia_Default_en_NuevoClienteCompleted As Copia_Default_en_NuevoClienteCompletedEventHandler

        ''' <summary>
        ''' Raised from OnAgregar_IndiceOperationCompleted after each Agregar_IndiceAsync call ends.
        ''' A handler has to be attached by the time the call completes, because the check for
        ''' subscribers happens only at that moment.
        ''' </summary>
        Public Event Agregar_IndiceCompleted As Agregar_IndiceCompletedEventHandler

        ''' <summary>
        ''' Raised for Buscar_IndiceAsync calls on the same terms as Agregar_IndiceCompleted. A
        ''' handler should check Error and Cancelled before it reads the result, because a failed or
        ''' cancelled search raises this event as well.
        ''' </summary>
        Public Event Buscar_IndiceCompleted As Buscar_IndiceCompletedEventHandler

        ''' <summary>
        ''' Raised for OBSOLETO_Agenda_GetAsync calls. Its event args wrap the same four values
        ''' taken from InvokeCompletedEventArgs: Results, Error, Cancelled and UserState.
        ''' </summary>
        Public Event OBSOLETO_Agenda_GetCompleted As OBSOLETO_Agenda_GetCompletedEventHandler

        ''' <summary>
        ''' Raised for OBSOLETO_Agenda_PutAsync calls. It follows the same
        ''' subscribe-before-completion rule as the other completed events.
        ''' </summary>
        Public Event OBSOLETO_Agenda_PutCompleted As OBSOLETO_Agenda_PutCompletedEventHandler

        ''' <summary>
        ''' Raised only when Copia_Default_en_NuevoClienteCompleted has a subscriber. Otherwise the
        ''' outcome, including any error, is discarded.
        ''' </summary>
        Private Sub OnCopia_Default_en_NuevoClienteOperationCompleted(ByVal arg As Object)
            If (Not (Me.Copia_Default_en_NuevoClienteCompletedEvent) Is Nothing) Then
                ' The base class hands this callback an Object, which is the
                ' InvokeCompletedEventArgs built for the finished call. The cast recovers Results,
                ' Error, Cancelled and UserState so they can be copied into the typed event args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' RaiseEvent runs the attached handlers one after another on the thread that runs
                ' this callback. That thread belongs to the SynchronizationContext captured when
                ' the asynchronous call started.
                RaiseEvent Copia_Default_en_NuevoClienteCompleted(Me, New Copia_Default_en_NuevoClienteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The first string is sent as the SOAPAction header, and the two namespaces qualify the
        ''' request and response wrapper elements. With Literal use and Wrapped style, each
        ''' parameter travels as a child element named after the parameter, inside a wrapper named
        ''' after the method. Renaming a parameter here therefore changes the XML the server
        ''' receives, even though Visual Basic callers compile unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Agregar_Indice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Agregar_Indice(ByVal User As String, ByVal Psw As String, ByVal TipoIndexado As String, ByVal NumReg01 As String, ByVal Tipo As String) As String
            ' Invoke uses the first argument to find the method of this class with that name and
            ' reads its SOAP attributes. The string must therefore stay equal to the function's
            ' own name. The array must hold the arguments in the same order as the parameters,
            ' because they are matched to the parameters by position.
            Dim results() As Object = Me.Invoke("Agregar_Indice", New Object() {User, Psw, TipoIndexado, NumReg01, Tipo})
            ' Element 0 of the result array is the web method's return value. A missing or nil
            ' result element comes back as Nothing, and CType passes it through without raising an
            ' error.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' This overload passes Nothing as userState. Handlers then see Nothing in UserState and
        ''' cannot tell apart several calls started this way.
        ''' </summary>
        Public Overloads Sub Agregar_IndiceAsync(ByVal User As String, ByVal Psw As String, ByVal TipoIndexado As String, ByVal NumReg01 As String, ByVal Tipo As String)
            ' Forwards to the six-argument overload so that both entry points share one completion
            ' setup.
            Me.Agregar_IndiceAsync(User, Psw, TipoIndexado, NumReg01, Tipo, Nothing)
        End Sub

        ''' <summary>
        ''' Give each call that may be in flight at the same time its own userState object. Handlers
        ''' and CancelAsync can then tell those calls apart.
        ''' </summary>
        Public Overloads Sub Agregar_IndiceAsync(ByVal User As String, ByVal Psw As String, ByVal TipoIndexado As String, ByVal NumReg01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and then reused
            ' for every later call to this operation.
            If (Me.Agregar_IndiceOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this client instance. The field then holds that
                ' delegate for later calls on the same instance, so every Agregar_Indice
                ' completion goes through one handler.
                Me.Agregar_IndiceOperationCompleted = AddressOf Me.OnAgregar_IndiceOperationCompleted
            End If
            ' InvokeAsync returns at once. Completion arrives through the callback on the
            ' SynchronizationContext that was current when this method was called. In Windows
            ' Forms, a call made from the UI thread is therefore completed on the UI thread.
            ' userState is handed back unchanged in the completed event and is also the key that
            ' CancelAsync uses.
            Me.InvokeAsync("Agregar_Indice", New Object() {User, Psw, TipoIndexado, NumReg01, Tipo}, Me.Agregar_IndiceOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs once for every finished call, whether it succeeded, failed or was cancelled.
        ''' invokeArgs.Error and invokeArgs.Cancelled carry the outcome, and Results is only
        ''' meaningful when neither reports a problem.
        ''' </summary>
        Private Sub OnAgregar_IndiceOperationCompleted(ByVal arg As Object)
            ' Agregar_IndiceCompletedEvent is the hidden field that Visual Basic creates for the
            ' event. When nobody has subscribed, the outcome of the call, including any error, is
            ' dropped without notice.
            If (Not (Me.Agregar_IndiceCompletedEvent) Is Nothing) Then
                ' The cast is the same as in the other completion handlers: the Object argument is
                ' the InvokeCompletedEventArgs for this call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are passed in the order Results, Error, Cancelled, UserState,
                ' which is the order the typed event args constructor receives them here.
                RaiseEvent Agregar_IndiceCompleted(Me, New Agregar_IndiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same message layout as Agregar_Indice, with Dato01 in the fourth position instead of
        ''' NumReg01. Swapping arguments of the same String type compiles without complaint but
        ''' sends the values under the wrong element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Buscar_Indice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Buscar_Indice(ByVal User As String, ByVal Psw As String, ByVal TipoIndexado As String, ByVal Dato01 As String, ByVal Tipo As String) As String
            ' The five values travel under the element names User, Psw, TipoIndexado, Dato01 and
            ' Tipo. The array order must match the parameter list for the same reason as in
            ' Agregar_Indice.
            Dim results() As Object = Me.Invoke("Buscar_Indice", New Object() {User, Psw, TipoIndexado, Dato01, Tipo})
            ' A SOAP fault from the server comes out of Invoke as an exception before this line
            ' runs. Reaching this line means the call returned a response.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Starts Buscar_Indice without a userState. When several searches may be running at once
        ''' and must be told apart or cancelled one by one, use the overload that takes userState.
        ''' </summary>
        Public Overloads Sub Buscar_IndiceAsync(ByVal User As String, ByVal Psw As String, ByVal TipoIndexado As String, ByVal Dato01 As String, ByVal Tipo As String)
            Me.Buscar_IndiceAsync(User, Psw, TipoIndexado, Dato01, Tipo, Nothing)
        End Sub

        Public Overloads Sub Buscar_IndiceAsync(ByVal User As String, ByVal Psw As String, ByVal TipoIndexado As String, ByVal Dato01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The Buscar_Indice completion delegate is created lazily and kept in its own field,
            ' so each operation routes its completions to its own handler.
            If (Me.Buscar_IndiceOperationCompleted Is Nothing) Then
                Me.Buscar_IndiceOperationCompleted = AddressOf Me.OnBuscar_IndiceOperationCompleted
            End If
            ' The completion callback and userState work exactly as in Agregar_IndiceAsync.
            Me.InvokeAsync("Buscar_Indice", New Object() {User, Psw, TipoIndexado, Dato01, Tipo}, Me.Buscar_IndiceOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' A Buscar_Indice completion reaches callers only through Buscar_IndiceCompleted. Errors
        ''' are not rethrown here; they travel in the event args.
        ''' </summary>
        Private Sub OnBuscar_IndiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.Buscar_IndiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Buscar_IndiceCompleted(Me, New Buscar_IndiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' All six arguments are strings, including Fecha01. Any date format is whatever text the
        ''' caller passes, because nothing here converts or checks it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OBSOLETO_Agenda_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function OBSOLETO_Agenda_Get(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Tipo01 As String, ByVal Usuario01 As String, ByVal Fecha01 As String) As String
            ' Six strings are sent as the child elements User, Psw, Tipo, Tipo01, Usuario01 and
            ' Fecha01 of the OBSOLETO_Agenda_Get wrapper. Reordering the array sends each value
            ' under another parameter's name.
            Dim results() As Object = Me.Invoke("OBSOLETO_Agenda_Get", New Object() {User, Psw, Tipo, Tipo01, Usuario01, Fecha01})
            ' The reply is one string taken from element 0. Any structure inside that string is
            ' left to the caller to interpret.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards with Nothing as userState. A caller that needs to cancel or identify this call
        ''' should use the overload that takes userState.
        ''' </summary>
        Public Overloads Sub OBSOLETO_Agenda_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Tipo01 As String, ByVal Usuario01 As String, ByVal Fecha01 As String)
            Me.OBSOLETO_Agenda_GetAsync(User, Psw, Tipo, Tipo01, Usuario01, Fecha01, Nothing)
        End Sub

        Public Overloads Sub OBSOLETO_Agenda_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Tipo01 As String, ByVal Usuario01 As String, ByVal Fecha01 As String, ByVal userState As Object)
            If (Me.OBSOLETO_Agenda_GetOperationCompleted Is Nothing) Then
                ' Follows the same create-on-first-use pattern for the completion delegate as
                ' Agregar_IndiceAsync.
                Me.OBSOLETO_Agenda_GetOperationCompleted = AddressOf Me.OnOBSOLETO_Agenda_GetOperationCompleted
            End If
            ' userState is handed back to OBSOLETO_Agenda_GetCompleted as given. The caller can
            ' attach any object it needs to match the reply to its request.
            Me.InvokeAsync("OBSOLETO_Agenda_Get", New Object() {User, Psw, Tipo, Tipo01, Usuario01, Fecha01}, Me.OBSOLETO_Agenda_GetOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Same completion path as the other handlers. It raises the event only when there is a
        ''' subscriber, and copies the four InvokeCompletedEventArgs values into
        ''' OBSOLETO_Agenda_GetCompletedEventArgs.
        ''' </summary>
        Private Sub OnOBSOLETO_Agenda_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.OBSOLETO_Agenda_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OBSOLETO_Agenda_GetCompleted(Me, New OBSOLETO_Agenda_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' All eight arguments are sent as text, in this order. DiaHoraCompleto and PosHora are
        ''' passed through exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OBSOLETO_Agenda_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function OBSOLETO_Agenda_Put(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Tipo01 As String, ByVal Usuario01 As String, ByVal Fecha01 As String, ByVal DiaHoraCompleto As String, ByVal PosHora As String) As String
            ' Invoke blocks the calling thread until the reply or an exception arrives; on a UI
            ' thread the window stops responding for that time. The eight values are matched to
            ' elements by position, so swapping Fecha01 and DiaHoraCompleto would still compile
            ' but would send each value under the other's name.
            Dim results() As Object = Me.Invoke("OBSOLETO_Agenda_Put", New Object() {User, Psw, Tipo, Tipo01, Usuario01, Fecha01, DiaHoraCompleto, PosHora})
            Return CType(results(0), String)
        End Function

        Public Overloads Sub OBSOLETO_Agenda_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Tipo01 As String, ByVal Usuario01 As String, ByVal Fecha01 As String, ByVal DiaHoraCompleto As String, ByVal PosHora As String)
            ' The eight-argument overload fixes userState to Nothing.
            Me.OBSOLETO_Agenda_PutAsync(User, Psw, Tipo, Tipo01, Usuario01, Fecha01, DiaHoraCompleto, PosHora, Nothing)
        End Sub

        Public Overloads Sub OBSOLETO_Agenda_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Tipo01 As String, ByVal Usuario01 As String, ByVal Fecha01 As String, ByVal DiaHoraCompleto As String, ByVal PosHora As String, ByVal userState As Object)
            If (Me.OBSOLETO_Agenda_PutOperationCompleted Is Nothing) Then
                ' Creates the completion delegate for this operation the first time an
                ' asynchronous Put starts on this instance.
                Me.OBSOLETO_Agenda_PutOperationCompleted = AddressOf Me.OnOBSOLETO_Agenda_PutOperationCompleted
            End If
            ' The completion callback and userState work exactly as in Agregar_IndiceAsync.
            Me.InvokeAsync("OBSOLETO_Agenda_Put", New Object() {User, Psw, Tipo, Tipo01, Usuario01, Fecha01, DiaHoraCompleto, PosHora}, Me.OBSOLETO_Agenda_PutOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises OBSOLETO_Agenda_PutCompleted once for each finished Put call. When nobody has
        ''' subscribed, the reply and any exception are discarded.
        ''' </summary>
        Private Sub OnOBSOLETO_Agenda_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.OBSOLETO_Agenda_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OBSOLETO_Agenda_PutCompleted(Me, New OBSOLETO_Agenda_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Shadows hides the base member of the same name, and this version only forwards to it. It
        ''' cancels the pending asynchronous call that was started with this same userState object,
        ''' and that call's completed event then reports Cancelled as True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A URL of Nothing returns False here without building a Uri. Anything that gets past
            ' this check goes to New Uri, which throws UriFormatException for relative or
            ' malformed text instead of returning False.
            If ((url Is Nothing) _
                        OrElse (url Is String.Empty)) Then
                ' A URL of Nothing ends here with False.
                Return False
            End If
            ' When the text names no port, Uri fills in the scheme's default. An http URL gets
            ' port 80 and an https URL gets port 443, and both are below 1024.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold. A port below 1024, including the default 80, never counts
            ' as local, even when the host is localhost.
            If ((wsUri.Port >= 1024) _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Reached only when both the port test and the host test pass.
                Return True
            End If
            ' Any parsed URL that fails the port test or the host test ends here.
            Return False
        End Function
    End Class

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over the accessors. DesignerCategory code makes
    ''' design tools open the class as code, and XmlType puts the type in the same namespace that
    ''' the service methods use. Every member is a String with no validation, so dates, flags and
    ''' numbers travel exactly as the caller sets them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class Estructura_Clientes01

        ''' <summary>
        ''' Serializable also makes these private fields part of binary serialization, keyed by
        ''' field name. Renaming a field therefore affects that format independently of the XML
        ''' element names.
        ''' </summary>
        Private rEFERENCIAField As String

        ''' <summary>
        ''' Each private field backs the public property of the same name, differing only in its
        ''' lower-case first letter and the Field suffix. XmlSerializer ignores these private fields
        ''' and reads and writes through the properties.
        ''' </summary>
        Private rEFERENCIA_PROPIAField As String

        Private nombre_ApellidosField As String

        Private nifField As String

        ''' <summary>
        ''' Dirección, Población and Teléfono keep their accented letters in the identifier and
        ''' therefore in the XML element name. An element spelled without the accent matches no
        ''' property, and XmlSerializer skips it when reading.
        ''' </summary>
        Private direcciónField As String

        Private poblaciónField As String

        Private provinciaField As String

        Private codigo_PostalField As String

        Private teléfonoField As String

        Private faxField As String

        Private movilField As String

        Private e_MailField As String

        Private cuenta_CorrienteField As String

        ''' <summary>
        ''' Borrado is free text like every other member. This class does not check which values the
        ''' other side accepts.
        ''' </summary>
        Private borradoField As String

        Private sITUACION_CLIENTEField As String

        Private presupuesto_DesdeField As String

        Private presupuesto_HastaField As String

        ''' <summary>
        ''' NO_UTILIZADO still has a public property, so it is serialized and deserialized like any
        ''' other member for as long as that property stays.
        ''' </summary>
        Private nO_UTILIZADOField As String

        Private visita_Fecha_Primera_VisitaField As String

        Private visita_Fecha_Ultima_VisitaField As String

        Private avisarField As String

        Private nOTASField As String

        Private tipoInmueble_InteresadoField As String

        Private interesado_EnField As String

        Private cliente_CONFIRMADO_SituacionField As String

        Private expendiente_numeroField As String

        Private referencia_Unica_InmuebleField As String

        Private alquilo_o_ComproField As String

        Private contrato_Alquiler_DesdeField As String

        Private contrato_Alquiler_HastaField As String

        Private fecha_Primer_Vencimiento_AlquilerField As String

        Private fecha_de_CompraField As String

        Private preferencia_ZonaField As String

        Private grupo_ClienteField As String

        Private aviso_SiNoField As String

        Private aviso_FechaField As String

        Private aviso_HoraField As String

        Private aviso_TextoField As String

        ''' <summary>
        ''' Vacio starts as Nothing like every other field here, because the class sets no defaults.
        ''' </summary>
        Private vacioField As String

        ''' <summary>
        ''' XmlSerializer needs both a public Get and a public Set to include a property. A property
        ''' left as Nothing is omitted from the XML rather than sent as an empty element.
        ''' </summary>
        Public Property REFERENCIA() As String
            Get
                Return Me.rEFERENCIAField
            End Get
            Set
                Me.rEFERENCIAField = value
            End Set
        End Property

        ''' <summary>
        ''' REFERENCIA and REFERENCIA_PROPIA are independent strings. Nothing here copies one into
        ''' the other or keeps them distinct.
        ''' </summary>
        Public Property REFERENCIA_PROPIA() As String
            Get
                Return Me.rEFERENCIA_PROPIAField
            End Get
            Set
                Me.rEFERENCIA_PROPIAField = value
            End Set
        End Property

        ''' <summary>
        ''' One string holds the whole name, and the class neither splits nor trims it.
        ''' </summary>
        Public Property Nombre_Apellidos() As String
            Get
                Return Me.nombre_ApellidosField
            End Get
            Set
                Me.nombre_ApellidosField = value
            End Set
        End Property

        ''' <summary>
        ''' Nif is stored and sent exactly as set, with no format check.
        ''' </summary>
        Public Property Nif() As String
            Get
                Return Me.nifField
            End Get
            Set
                Me.nifField = value
            End Set
        End Property

        Public Property Dirección() As String
            Get
                Return Me.direcciónField
            End Get
            Set
                Me.direcciónField = value
            End Set
        End Property

        Public Property Población() As String
            Get
                Return Me.poblaciónField
            End Get
            Set
                Me.poblaciónField = value
            End Set
        End Property

        Public Property Provincia() As String
            Get
                Return Me.provinciaField
            End Get
            Set
                Me.provinciaField = value
            End Set
        End Property

        ''' <summary>
        ''' Because this is a String and not a number, leading zeros survive the round trip. For
        ''' example, 08001 stays 08001, whereas an Integer would turn it into 8001.
        ''' </summary>
        Public Property Codigo_Postal() As String
            Get
                Return Me.codigo_PostalField
            End Get
            Set
                Me.codigo_PostalField = value
            End Set
        End Property

        Public Property Teléfono() As String
            Get
                Return Me.teléfonoField
            End Get
            Set
                Me.teléfonoField = value
            End Set
        End Property

        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property

        Public Property Movil() As String
            Get
                Return Me.movilField
            End Get
            Set
                Me.movilField = value
            End Set
        End Property

        Public Property E_Mail() As String
            Get
                Return Me.e_MailField
            End Get
            Set
                Me.e_MailField = value
            End Set
        End Property

        ''' <summary>
        ''' Held as text, so any spaces or separators the caller includes are sent unchanged.
        ''' </summary>
        Public Property Cuenta_Corriente() As String
            Get
                Return Me.cuenta_CorrienteField
            End Get
            Set
                Me.cuenta_CorrienteField = value
            End Set
        End Property

        Public Property Borrado() As String
            Get
                Return Me.borradoField
            End Get
            Set
                Me.borradoField = value
            End Set
        End Property

        ''' <summary>
        ''' SITUACION_CLIENTE and Cliente_CONFIRMADO_Situacion are separate properties. Setting one
        ''' never changes the other.
        ''' </summary>
        Public Property SITUACION_CLIENTE() As String
            Get
                Return Me.sITUACION_CLIENTEField
            End Get
            Set
                Me.sITUACION_CLIENTEField = value
            End Set
        End Property

        ''' <summary>
        ''' The lower-case first letter of presupuesto_Desde, presupuesto_Hasta and avisar is part
        ''' of the element name. XML names are case-sensitive, so the casing must stay as it is.
        ''' </summary>
        Public Property presupuesto_Desde() As String
            Get
                Return Me.presupuesto_DesdeField
            End Get
            Set
                Me.presupuesto_DesdeField = value
            End Set
        End Property

        ''' <summary>
        ''' presupuesto_Desde and presupuesto_Hasta are text, so comparing them in code compares
        ''' strings. As text, 900 sorts after 1000 because the character 9 comes after 1, so convert
        ''' both values before any range check.
        ''' </summary>
        Public Property presupuesto_Hasta() As String
            Get
                Return Me.presupuesto_HastaField
            End Get
            Set
                Me.presupuesto_HastaField = value
            End Set
        End Property

        Public Property NO_UTILIZADO() As String
            Get
                Return Me.nO_UTILIZADOField
            End Get
            Set
                Me.nO_UTILIZADOField = value
            End Set
        End Property

        ''' <summary>
        ''' Visit dates are plain text. String order matches date order only when the format puts
        ''' the year first; a day-first format compares by day before it compares by year.
        ''' </summary>
        Public Property Visita_Fecha_Primera_Visita() As String
            Get
                Return Me.visita_Fecha_Primera_VisitaField
            End Get
            Set
                Me.visita_Fecha_Primera_VisitaField = value
            End Set
        End Property

        Public Property Visita_Fecha_Ultima_Visita() As String
            Get
                Return Me.visita_Fecha_Ultima_VisitaField
            End Get
            Set
                Me.visita_Fecha_Ultima_VisitaField = value
            End Set
        End Property

        Public Property avisar() As String
            Get
                Return Me.avisarField
            End Get
            Set
                Me.avisarField = value
            End Set
        End Property

        Public Property NOTAS() As String
            Get
                Return Me.nOTASField
            End Get
            Set
                Me.nOTASField = value
            End Set
        End Property

        Public Property TipoInmueble_Interesado() As String
            Get
                Return Me.tipoInmueble_InteresadoField
            End Get
            Set
                Me.tipoInmueble_InteresadoField = value
            End Set
        End Property

        Public Property Interesado_En() As String
            Get
                Return Me.interesado_EnField
            End Get
            Set
                Me.interesado_EnField = value
            End Set
        End Property

        ''' <summary>
        ''' This value is stored separately from SITUACION_CLIENTE, with no link between them.
        ''' </summary>
        Public Property Cliente_CONFIRMADO_Situacion() As String
            Get
                Return Me.cliente_CONFIRMADO_SituacionField
            End Get
            Set
                Me.cliente_CONFIRMADO_SituacionField = value
            End Set
        End Property

        ''' <summary>
        ''' Held as text, so letters or leading zeros in the number are kept exactly as given.
        ''' </summary>
        Public Property Expendiente_numero() As String
            Get
                Return Me.expendiente_numeroField
            End Get
            Set
                Me.expendiente_numeroField = value
            End Set
        End Property

        Public Property Referencia_Unica_Inmueble() As String
            Get
                Return Me.referencia_Unica_InmuebleField
            End Get
            Set
                Me.referencia_Unica_InmuebleField = value
            End Set
        End Property

        ''' <summary>
        ''' Alquilo_o_Compro accepts any text, and nothing here limits it to two choices.
        ''' </summary>
        Public Property Alquilo_o_Compro() As String
            Get
                Return Me.alquilo_o_ComproField
            End Get
            Set
                Me.alquilo_o_ComproField = value
            End Set
        End Property

        ''' <summary>
        ''' The rental start and end dates are independent strings, and no check here keeps Desde
        ''' before Hasta.
        ''' </summary>
        Public Property Contrato_Alquiler_Desde() As String
            Get
                Return Me.contrato_Alquiler_DesdeField
            End Get
            Set
                Me.contrato_Alquiler_DesdeField = value
            End Set
        End Property

        Public Property Contrato_Alquiler_Hasta() As String
            Get
                Return Me.contrato_Alquiler_HastaField
            End Get
            Set
                Me.contrato_Alquiler_HastaField = value
            End Set
        End Property

        ''' <summary>
        ''' This date is not derived from Contrato_Alquiler_Desde or Contrato_Alquiler_Hasta; the
        ''' caller sets it on its own.
        ''' </summary>
        Public Property Fecha_Primer_Vencimiento_Alquiler() As String
            Get
                Return Me.fecha_Primer_Vencimiento_AlquilerField
            End Get
            Set
                Me.fecha_Primer_Vencimiento_AlquilerField = value
            End Set
        End Property

        Public Property Fecha_de_Compra() As String
            Get
                Return Me.fecha_de_CompraField
            End Get
            Set
                Me.fecha_de_CompraField = value
            End Set
        End Property

        Public Property Preferencia_Zona() As String
            Get
                Return Me.preferencia_ZonaField
            End Get
            Set
                Me.preferencia_ZonaField = value
            End Set
        End Property

        Public Property Grupo_Cliente() As String
            Get
                Return Me.grupo_ClienteField
            End Get
            Set
                Me.grupo_ClienteField = value
            End Set
        End Property

        ''' <summary>
        ''' Aviso_SiNo, Aviso_Fecha, Aviso_Hora and Aviso_Texto are four separate strings, apart
        ''' from avisar as well. Clearing the flag leaves the date, time and text as they were.
        ''' </summary>
        Public Property Aviso_SiNo() As String
            Get
                Return Me.aviso_SiNoField
            End Get
            Set
                Me.aviso_SiNoField = value
            End Set
        End Property

        Public Property Aviso_Fecha() As String
            Get
                Return Me.aviso_FechaField
            End Get
            Set
                Me.aviso_FechaField = value
            End Set
        End Property

        Public Property Aviso_Hora() As String
            Get
                Return Me.aviso_HoraField
            End Get
            Set
                Me.aviso_HoraField = value
            End Set
        End Property

        Public Property Aviso_Texto() As String
            Get
                Return Me.aviso_TextoField
            End Get
            Set
                Me.aviso_TextoField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing is omitted from the XML, but an empty string is still written as an empty
        ''' element. For example, setting Vacio to an empty string produces an element with no
        ''' content.
        ''' </summary>
        Public Property Vacio() As String
            Get
                Return Me.vacioField
            End Get
            Set
                Me.vacioField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Contact card record with the same serialization rules as Estructura_Clientes01. Its element
    ''' names differ, for example Direccion, Poblacion, Telefono and C_Postal, so values cannot move
    ''' between the two classes by property name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class Ficha_Agenda_Structura

        ''' <summary>
        ''' Sixteen String fields, each behind the property of matching name. No conversion happens
        ''' on either side of the wire.
        ''' </summary>
        Private nombreField As String

        Private direccionField As String

        Private poblacionField As String

        Private provinciaField As String

        Private nifField As String

        Private c_PostalField As String

        Private e_MailField As String

        Private telefonoField As String

        Private movilField As String

        Private faxField As String

        Private observacionesField As String

        Private fecha_ModificacionField As String

        Private numero_en_SateliteField As String

        Private numero_en_ServidorField As String

        Private bORRADOField As String

        Private otros_VacioField As String

        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property

        ''' <summary>
        ''' Direccion, Poblacion and Telefono are spelled without accents here. Their element names
        ''' therefore differ from the accented ones in Estructura_Clientes01.
        ''' </summary>
        Public Property Direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Return Me.poblacionField
            End Get
            Set
                Me.poblacionField = value
            End Set
        End Property

        Public Property Provincia() As String
            Get
                Return Me.provinciaField
            End Get
            Set
                Me.provinciaField = value
            End Set
        End Property

        Public Property Nif() As String
            Get
                Return Me.nifField
            End Get
            Set
                Me.nifField = value
            End Set
        End Property

        ''' <summary>
        ''' C_Postal is text, so leading zeros are kept as they are in Codigo_Postal.
        ''' </summary>
        Public Property C_Postal() As String
            Get
                Return Me.c_PostalField
            End Get
            Set
                Me.c_PostalField = value
            End Set
        End Property

        Public Property E_Mail() As String
            Get
                Return Me.e_MailField
            End Get
            Set
                Me.e_MailField = value
            End Set
        End Property

        Public Property Telefono() As String
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
            End Set
        End Property

        Public Property Movil() As String
            Get
                Return Me.movilField
            End Get
            Set
                Me.movilField = value
            End Set
        End Property

        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Return Me.observacionesField
            End Get
            Set
                Me.observacionesField = value
            End Set
        End Property

        ''' <summary>
        ''' The setters only store values, so Fecha_Modificacion does not change on its own when
        ''' other properties are set.
        ''' </summary>
        Public Property Fecha_Modificacion() As String
            Get
                Return Me.fecha_ModificacionField
            End Get
            Set
                Me.fecha_ModificacionField = value
            End Set
        End Property

        ''' <summary>
        ''' Numero_en_Satelite and Numero_en_Servidor are separate text fields, and nothing in this
        ''' class keeps them in step.
        ''' </summary>
        Public Property Numero_en_Satelite() As String
            Get
                Return Me.numero_en_SateliteField
            End Get
            Set
                Me.numero_en_SateliteField = value
            End Set
        End Property

        Public Property Numero_en_Servidor() As String
            Get
                Return Me.numero_en_ServidorField
            End Get
            Set
                Me.numero_en_ServidorField = value
            End Set
        End Property

        ''' <summary>
        ''' XML names are case-sensitive, so BORRADO here and Borrado in Estructura_Clientes01 are
        ''' different elements.
        ''' </summary>
        Public Property BORRADO() As String
            Get
                Return Me.bORRADOField
            End Get
            Set
                Me.bORRADOField = value
            End Set
        End Property

        ''' <summary>
        ''' Otros_Vacio is serialized like the other properties whenever it is not Nothing.
        ''' </summary>
        Public Property Otros_Vacio() As String
            Get
                Return Me.otros_VacioField
            End Get
            Set
                Me.otros_VacioField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Zones and client groups travel in one record with parallel fields: a name, a Visible flag
    ''' and a BORRADO flag for each. Nothing here ties the two halves together or checks the text of
    ''' the flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class Estructura_Zonas_GruposClientes

        ''' <summary>
        ''' Seven String fields, one behind each property of matching name, following the same
        ''' serialization rules as the other record classes.
        ''' </summary>
        Private zonasField As String

        Private zonas_VisibleField As String

        Private zonas_BORRADOField As String

        Private grupos_ClientesField As String

        Private grupos_Clientes_VisibleField As String

        Private grupos_Clientes_BORRADOField As String

        Private vacioField As String

        Public Property Zonas() As String
            Get
                Return Me.zonasField
            End Get
            Set
                Me.zonasField = value
            End Set
        End Property

        ''' <summary>
        ''' Zonas_Visible is text, not Boolean. Whatever string one side writes is what the other
        ''' side reads.
        ''' </summary>
        Public Property Zonas_Visible() As String
            Get
                Return Me.zonas_VisibleField
            End Get
            Set
                Me.zonas_VisibleField = value
            End Set
        End Property

        Public Property Zonas_BORRADO() As String
            Get
                Return Me.zonas_BORRADOField
            End Get
            Set
                Me.zonas_BORRADOField = value
            End Set
        End Property

        ''' <summary>
        ''' The Grupos_Clientes set of three fields has the same shape as the Zonas set and is
        ''' filled separately.
        ''' </summary>
        Public Property Grupos_Clientes() As String
            Get
                Return Me.grupos_ClientesField
            End Get
            Set
                Me.grupos_ClientesField = value
            End Set
        End Property

        Public Property Grupos_Clientes_Visible() As String
            Get
                Return Me.grupos_Clientes_VisibleField
            End Get
            Set
                Me.grupos_Clientes_VisibleField = value
            End Set
        End Property

        Public Property Grupos_Clientes_BORRADO() As String
            Get
                Return Me.grupos_Clientes_BORRADOField
            End Get
            Set
                Me.grupos_Clientes_BORRADOField = value
            End Set
        End Property

        ''' <summary>
        ''' Vacio follows the same Nothing-versus-empty rule as in Estructura_Clientes01.
        ''' </summary>
        Public Property Vacio() As String
            Get
                Return Me.vacioField
            End Get
            Set
                Me.vacioField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Visit record. It refers to the property and the client both by REFERENCIA and by NumReg,
    ''' held as separate strings with no check that each pair agrees. The planned and actual date
    ''' and time are four separate text fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class Estructura_Visitas01

        ''' <summary>
        ''' Fourteen String fields, each behind the property of matching name.
        ''' </summary>
        Private rEFERENCIAField As String

        Private fecha_PrevistaField As String

        Private fecha_VisitaField As String

        Private hora_PrevistaField As String

        Private hora_VisitaField As String

        Private rEFERENCIA_InmuebleField As String

        Private rEFERENCIA_ClienteField As String

        Private numReg_InmuebleField As String

        Private numReg_ClienteField As String

        Private interesadoField As String

        Private le_GustoField As String

        Private situación_VisitaField As String

        Private bORRADOField As String

        Private vacioField As String

        Public Property REFERENCIA() As String
            Get
                Return Me.rEFERENCIAField
            End Get
            Set
                Me.rEFERENCIAField = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Prevista and Hora_Prevista are stored apart from Fecha_Visita and Hora_Visita.
        ''' Setting the actual values leaves the planned ones unchanged.
        ''' </summary>
        Public Property Fecha_Prevista() As String
            Get
                Return Me.fecha_PrevistaField
            End Get
            Set
                Me.fecha_PrevistaField = value
            End Set
        End Property

        Public Property Fecha_Visita() As String
            Get
                Return Me.fecha_VisitaField
            End Get
            Set
                Me.fecha_VisitaField = value
            End Set
        End Property

        Public Property Hora_Prevista() As String
            Get
                Return Me.hora_PrevistaField
            End Get
            Set
                Me.hora_PrevistaField = value
            End Set
        End Property

        Public Property Hora_Visita() As String
            Get
                Return Me.hora_VisitaField
            End Get
            Set
                Me.hora_VisitaField = value
            End Set
        End Property

        ''' <summary>
        ''' REFERENCIA_Inmueble and NumReg_Inmueble are two separate identifiers for the property.
        ''' Changing one does not update the other.
        ''' </summary>
        Public Property REFERENCIA_Inmueble() As String
            Get
                Return Me.rEFERENCIA_InmuebleField
            End Get
            Set
                Me.rEFERENCIA_InmuebleField = value
            End Set
        End Property

        Public Property REFERENCIA_Cliente() As String
            Get
                Return Me.rEFERENCIA_ClienteField
            End Get
            Set
                Me.rEFERENCIA_ClienteField = value
            End Set
        End Property

        Public Property NumReg_Inmueble() As String
            Get
                Return Me.numReg_InmuebleField
            End Get
            Set
                Me.numReg_InmuebleField = value
            End Set
        End Property

        ''' <summary>
        ''' NumReg_Cliente is held as text, like every other member, with no numeric check.
        ''' </summary>
        Public Property NumReg_Cliente() As String
            Get
                Return Me.numReg_ClienteField
            End Get
            Set
                Me.numReg_ClienteField = value
            End Set
        End Property

        ''' <summary>
        ''' Interesado and Le_Gusto are independent text values, and neither is derived from the
        ''' other.
        ''' </summary>
        Public Property Interesado() As String
            Get
                Return Me.interesadoField
            End Get
            Set
                Me.interesadoField = value
            End Set
        End Property

        Public Property Le_Gusto() As String
            Get
                Return Me.le_GustoField
            End Get
            Set
                Me.le_GustoField = value
            End Set
        End Property

        ''' <summary>
        ''' The accented letter is part of the element name Situación_Visita, so a writer must use
        ''' the same spelling.
        ''' </summary>
        Public Property Situación_Visita() As String
            Get
                Return Me.situación_VisitaField
            End Get
            Set
                Me.situación_VisitaField = value
            End Set
        End Property

        ''' <summary>
        ''' BORRADO is a plain String here too, so its meaning rests on the values both sides agree
        ''' to write.
        ''' </summary>
        Public Property BORRADO() As String
            Get
                Return Me.bORRADOField
            End Get
            Set
                Me.bORRADOField = value
            End Set
        End Property

        Public Property Vacio() As String
            Get
                Return Me.vacioField
            End Get
            Set
                Me.vacioField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Property type record. DE_SISTEMA, Visible and BORRADO are text rather than Boolean, so the
    ''' values they accept depend only on what each side writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")> _
    Public Class Estructura_Tipos_de_Inmuebles

        ''' <summary>
        ''' Nine String fields, each behind the property of matching name.
        ''' </summary>
        Private dE_SISTEMAField As String

        Private tipo_InmuebleField As String

        Private explicación_Tipo_InmuebleField As String

        Private visibleField As String

        Private fecha_CreacionField As String

        Private usuario_CreaField As String

        Private bORRADOField As String

        Private tipo_Inmueble_AbreviaturaField As String

        Private vacioField As String

        Public Property DE_SISTEMA() As String
            Get
                Return Me.dE_SISTEMAField
            End Get
            Set
                Me.dE_SISTEMAField = value
            End Set
        End Property

        Public Property Tipo_Inmueble() As String
            Get
                Return Me.tipo_InmuebleField
            End Get
            Set
                Me.tipo_InmuebleField = value
            End Set
        End Property

        ''' <summary>
        ''' The accented identifier sets the XML element name, so an unaccented spelling would not
        ''' match when read.
        ''' </summary>
        Public Property Explicación_Tipo_Inmueble() As String
            Get
                Return Me.explicación_Tipo_InmuebleField
            End Get
            Set
                Me.explicación_Tipo_InmuebleField = value
            End Set
        End Property

        Public Property Visible() As String
            Get
                Return Me.visibleField
            End Get
            Set
                Me.visibleField = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Creacion and Usuario_Crea are set only by whoever fills the record; the class does
        ''' not stamp them.
        ''' </summary>
        Public Property Fecha_Creacion() As String
            Get
                Return Me.fecha_CreacionField
            End Get
            Set
                Me.fecha_CreacionField = value
            End Set
        End Property

        Public Property Usuario_Crea() As String
            Get
                Return Me.usuario_CreaField
            End Get
            Set
                Me.usuario_CreaField = value
            End Set
        End Property

        Public Property BORRADO() As String
            Get
                Return Me.bORRADOField
            End Get
            Set
                Me.bORRADOField = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo_Inmueble_Abreviatura is independent of Tipo_Inmueble, and nothing here derives one
        ''' from the other.
        ''' </summary>
        Public Property Tipo_Inmueble_Abreviatura() As String
            Get
                Return Me.tipo_Inmueble_AbreviaturaField
            End Get
            Set
                Me.tipo_Inmueble_AbreviaturaField = value
            End Set
        End Property

        ''' <summary>
        ''' Vacio is serialized under the same rules as in the other record classes.
        ''' </summary>
        Public Property Vacio() As String
            Get
                Return Me.vacioField
            End Get
            Set
                Me.vacioField = value
            End Set
        End Property
    End Class

End Namespace
