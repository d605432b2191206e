' Declares the callback signatures for completion notifications of asynchronous web-service calls,
' one delegate per remote operation, split across two namespaces. Each delegate takes the raising
' object as Object plus an arguments object whose type is specific to that delegate, and the names
' follow one pattern: Stem + CompletedEventHandler paired with Stem + CompletedEventArgs. The
' delegates hold no state and impose no call order. They only fix the shape a handler must have
' before it can be attached, so renaming a stem means renaming its handler type and its args type
' together.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicio_Acceso_LorleTor
    
    ''' <summary>
    ''' The attribute is metadata only: its two arguments record the generating tool and its
    ''' version, and it changes nothing about how the delegate is invoked. Tools and analyzers read
    ''' it to treat the member as generated, and hand edits here are lost if the file is
    ''' regenerated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_Lista_Clientes_LorleTorCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_Lista_Clientes_LorleTorCompletedEventArgs)
    
    ''' <summary>
    ''' Delegates in Visual Basic are multicast, so one event of this type can have several
    ''' handlers. A single Invoke runs them one after another in the order they were attached. If
    ''' one throws, the remaining handlers are skipped and the exception reaches the code that
    ''' raised the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_Numero_Licencias_DisponiblesCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_Numero_Licencias_DisponiblesCompletedEventArgs)
    
    ''' <summary>
    ''' Relaxed delegate conversion lets AddressOf bind a Sub with no parameters to this delegate.
    ''' That is convenient when the handler only needs to know that the call finished, but such a
    ''' handler cannot then read e or tell which call completed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_SituacionCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_SituacionCompletedEventArgs)
    
    ''' <summary>
    ''' Calling AddHandler twice with the same method adds it twice, so it runs twice per
    ''' completion. RemoveHandler takes off one occurrence per call, and removing a handler that was
    ''' never attached does nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Dominio_y_Ruta_Servidor_LorleTorCompletedEventHandler(ByVal sender As Object, ByVal e As Dominio_y_Ruta_Servidor_LorleTorCompletedEventArgs)
    
    ''' <summary>
    ''' RaiseEvent checks for an empty invocation list, so an event of this type with no handlers is
    ''' silently skipped. Invoking a delegate variable of this type directly while it is Nothing
    ''' throws NullReferenceException instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Entrada_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Entrada_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' A lambda attached as a handler creates a new delegate instance each time it is written.
    ''' RemoveHandler with a second, identical-looking lambda therefore detaches nothing; keep the
    ''' first delegate in a variable if it must be removed later.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Enviar_Correo_al_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Enviar_Correo_al_UsuarioCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Espacio_en_Servidor_LorleTorCompletedEventHandler(ByVal sender As Object, ByVal e As Espacio_en_Servidor_LorleTorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Genera_Clave_DemoCompletedEventHandler(ByVal sender As Object, ByVal e As Genera_Clave_DemoCompletedEventArgs)
    
    ''' <summary>
    ''' Get_Lista_Usuarios and Get_Lista_Usuarios_Todos below share a prefix but are distinct
    ''' delegate types with distinct args types. A handler written against one args type does not
    ''' bind to the other's event unless relaxed conversion finds a widening from one args type to
    ''' the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Lista_UsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Lista_UsuariosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Lista_Usuarios_TodosCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Lista_Usuarios_TodosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Permisos_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Permisos_UsuarioCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Permisos_Usuarios_el_SupervisorCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Permisos_Usuarios_el_SupervisorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_SubDominioCompletedEventHandler(ByVal sender As Object, ByVal e As Get_SubDominioCompletedEventArgs)
    
    ''' <summary>
    ''' Guarda_RegistroTraspaso here and Recupera_RegistroTraspaso further down are independent
    ''' types. Nothing in these declarations ties the two completions together or orders them, so
    ''' any sequencing between them must be done by the code that attaches the handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Guarda_RegistroTraspasoCompletedEventHandler(ByVal sender As Object, ByVal e As Guarda_RegistroTraspasoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Clave_AccesoCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Clave_AccesoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Clave_Acceso_el_SupervisorCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Clave_Acceso_el_SupervisorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Correo_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Correo_UsuarioCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Obligatorio_ClaveCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Obligatorio_ClaveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Pasa_Demo_a_ProductoCompletedEventHandler(ByVal sender As Object, ByVal e As Pasa_Demo_a_ProductoCompletedEventArgs)
    
    ''' <summary>
    ''' Pone_Conectado and Pone_Desconectado below each have their own handler type. A handler
    ''' attached for one of these events is not called when the other completes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Pone_ConectadoCompletedEventHandler(ByVal sender As Object, ByVal e As Pone_ConectadoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Pone_DesconectadoCompletedEventHandler(ByVal sender As Object, ByVal e As Pone_DesconectadoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Put_Permisos_Usuarios_el_SupervisorCompletedEventHandler(ByVal sender As Object, ByVal e As Put_Permisos_Usuarios_el_SupervisorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recupera_Correo_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Recupera_Correo_UsuarioCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recupera_Nombre_ClienteCompletedEventHandler(ByVal sender As Object, ByVal e As Recupera_Nombre_ClienteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recupera_RegistroTraspasoCompletedEventHandler(ByVal sender As Object, ByVal e As Recupera_RegistroTraspasoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Revisa_Obligatorio_ClaveCompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_Obligatorio_ClaveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Salida_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Salida_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' The identifier contains an accented letter, which Visual Basic accepts as part of a name.
    ''' Matching ignores case but not accents, so Tiene_Aceleracion written without the accent is a
    ''' different, undeclared name. The file must also be saved in an encoding that keeps the
    ''' character.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Tiene_AceleraciónCompletedEventHandler(ByVal sender As Object, ByVal e As Tiene_AceleraciónCompletedEventArgs)
    
    ''' <summary>
    ''' Tipo_de_Servidor_LorleTor closes the first namespace. Each stem in this block appears once,
    ''' so each remote operation grouped here has exactly one completion signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Tipo_de_Servidor_LorleTorCompletedEventHandler(ByVal sender As Object, ByVal e As Tipo_de_Servidor_LorleTorCompletedEventArgs)
    
End Namespace

Namespace Servicio_LorleTor
    
    ''' <summary>
    ''' A Namespace statement in Visual Basic is nested under the project's root namespace unless
    ''' Global is used. The full name of these types is therefore the root namespace followed by
    ''' Servicio_LorleTor. Because the two namespaces are separate, the same stem could be declared
    ''' in both without a name clash.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Agregar_IndiceCompletedEventHandler(ByVal sender As Object, ByVal e As Agregar_IndiceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Borra_DirectorioZipCompletedEventHandler(ByVal sender As Object, ByVal e As Borra_DirectorioZipCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Buscar_IndiceCompletedEventHandler(ByVal sender As Object, ByVal e As Buscar_IndiceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Causas_Anulacion_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Causas_Anulacion_GetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Chequea_Estado_ServidorCompletedEventHandler(ByVal sender As Object, ByVal e As Chequea_Estado_ServidorCompletedEventArgs)
    
    ''' <summary>
    ''' Clientes01 has DEL, Get, Get_CRIP, Put and Put_CRIP delegates, each its own type. Renaming
    ''' the shared stem needs every one of them, and its matching args type, renamed in step.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Clientes01_DELCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes01_DELCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Clientes01_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes01_GetCompletedEventArgs)
    
    ''' <summary>
    ''' The _CRIP variants of Get and Put are separate from the plain ones. A handler attached to
    ''' the plain Get event receives nothing when the _CRIP completion is raised, and the reverse
    ''' also holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Clientes01_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes01_Get_CRIPCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Clientes01_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes01_PutCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Clientes01_Put_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes01_Put_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' Comprime_Agendas, Comprime_Cartas, Comprime_Data and Comprime_Notas each pair with a
    ''' Descomprime delegate of the same suffix below. Each direction has its own type, so compress
    ''' and decompress completions are handled separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Comprime_AgendasCompletedEventHandler(ByVal sender As Object, ByVal e As Comprime_AgendasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Comprime_CartasCompletedEventHandler(ByVal sender As Object, ByVal e As Comprime_CartasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Comprime_DataCompletedEventHandler(ByVal sender As Object, ByVal e As Comprime_DataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Comprime_NotasCompletedEventHandler(ByVal sender As Object, ByVal e As Comprime_NotasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Copia_Default_en_NuevoClienteCompletedEventHandler(ByVal sender As Object, ByVal e As Copia_Default_en_NuevoClienteCompletedEventArgs)
    
    ''' <summary>
    ''' Crea_Directorios_Inicial_Lorletor and the _DEMO variant below each have their own handler and
    ''' args types. A completion of one is never delivered to handlers of the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Crea_Directorios_Inicial_LorletorCompletedEventHandler(ByVal sender As Object, ByVal e As Crea_Directorios_Inicial_LorletorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Crea_Directorios_Inicial_Lorletor_DEMOCompletedEventHandler(ByVal sender As Object, ByVal e As Crea_Directorios_Inicial_Lorletor_DEMOCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Descomprime_AgendasCompletedEventHandler(ByVal sender As Object, ByVal e As Descomprime_AgendasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Descomprime_CartasCompletedEventHandler(ByVal sender As Object, ByVal e As Descomprime_CartasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Descomprime_DataCompletedEventHandler(ByVal sender As Object, ByVal e As Descomprime_DataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Descomprime_NotasCompletedEventHandler(ByVal sender As Object, ByVal e As Descomprime_NotasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_Lista_Modelos_DocumentosCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_Lista_Modelos_DocumentosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_Lista_Modelos_Documentos_InmobiliariaCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_Lista_Modelos_Documentos_InmobiliariaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_Numero_RegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_Numero_RegistroCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Espacio_OcupadoCompletedEventHandler(ByVal sender As Object, ByVal e As Espacio_OcupadoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Espacio_Ocupado_BytesCompletedEventHandler(ByVal sender As Object, ByVal e As Espacio_Ocupado_BytesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub FicheroAgenda_GetCompletedEventHandler(ByVal sender As Object, ByVal e As FicheroAgenda_GetCompletedEventArgs)
    
    ''' <summary>
    ''' FicheroAgenda_Get_CRIP follows the same split as the Clientes01 and Propietarios01 variants:
    ''' a distinct type beside the plain Get delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub FicheroAgenda_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As FicheroAgenda_Get_CRIPCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Genera_Ficheros_NotasCompletedEventHandler(ByVal sender As Object, ByVal e As Genera_Ficheros_NotasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Guarda_LogoImgCompletedEventHandler(ByVal sender As Object, ByVal e As Guarda_LogoImgCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Guarda_Registro_TESTCompletedEventHandler(ByVal sender As Object, ByVal e As Guarda_Registro_TESTCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Guarda_Registro_WebSerCompletedEventHandler(ByVal sender As Object, ByVal e As Guarda_Registro_WebSerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Inmuebles01_DELCompletedEventHandler(ByVal sender As Object, ByVal e As Inmuebles01_DELCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Inmuebles01_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Inmuebles01_GetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Inmuebles01_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Inmuebles01_PutCompletedEventArgs)
    
    ''' <summary>
    ''' This stem mixes an unaccented Evolucion with an accented Descompresión, and references must
    ''' reproduce that exact spelling. Leer_Evolucion_Generar_Notas below has no accented letters at
    ''' all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Leer_Evolucion_Descompresión_NotasCompletedEventHandler(ByVal sender As Object, ByVal e As Leer_Evolucion_Descompresión_NotasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Leer_Evolucion_Generar_NotasCompletedEventHandler(ByVal sender As Object, ByVal e As Leer_Evolucion_Generar_NotasCompletedEventArgs)
    
    ''' <summary>
    ''' The declarations are in ordinal character order, not culture order.
    ''' ModificarPorcentajeCompresion comes before Modificar_Numero_BD because at the first
    ''' difference 'P' is 0x50 and '_' is 0x5F. Likewise SubDominio_OFF precedes SubDominio_ON since
    ''' 'F' sorts before 'N'. The order has no effect at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub ModificarPorcentajeCompresionCompletedEventHandler(ByVal sender As Object, ByVal e As ModificarPorcentajeCompresionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modificar_Numero_BDCompletedEventHandler(ByVal sender As Object, ByVal e As Modificar_Numero_BDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Nota_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Nota_GetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Nota_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Nota_PutCompletedEventArgs)
    
    ''' <summary>
    ''' The OBSOLETO_ prefix is part of the name only. No ObsoleteAttribute is applied to this
    ''' delegate or to OBSOLETO_Agenda_Put below, so the compiler raises no warning where they are
    ''' used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub OBSOLETO_Agenda_GetCompletedEventHandler(ByVal sender As Object, ByVal e As OBSOLETO_Agenda_GetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub OBSOLETO_Agenda_PutCompletedEventHandler(ByVal sender As Object, ByVal e As OBSOLETO_Agenda_PutCompletedEventArgs)
    
    ''' <summary>
    ''' Propietarios01 repeats the Clientes01 set of DEL, Get, Get_CRIP, Put and Put_CRIP, with one
    ''' delegate type for each of the five.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propietarios01_DELCompletedEventHandler(ByVal sender As Object, ByVal e As Propietarios01_DELCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propietarios01_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Propietarios01_GetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propietarios01_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Propietarios01_Get_CRIPCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propietarios01_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Propietarios01_PutCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Propietarios01_Put_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Propietarios01_Put_CRIPCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Revisa_AgendaCompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_AgendaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Revisa_RegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_RegistroCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Revisa_Ultimas_ReferenciasCompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_Ultimas_ReferenciasCompletedEventArgs)
    
    ''' <summary>
    ''' SubDominio_OFF and SubDominio_ON are separate types. A handler that must react to both has
    ''' to be attached to each event on its own, and its e parameter has to suit each delegate's
    ''' args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SubDominio_OFFCompletedEventHandler(ByVal sender As Object, ByVal e As SubDominio_OFFCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub SubDominio_ONCompletedEventHandler(ByVal sender As Object, ByVal e As SubDominio_ONCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Tipo_de_Inmueble_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Tipo_de_Inmueble_GetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Tipo_de_Inmueble_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Tipo_de_Inmueble_PutCompletedEventArgs)
    
    ''' <summary>
    ''' VerPorcentajeCompresion, like ModificarPorcentajeCompresion, uses no underscores between
    ''' words, unlike most of its neighbours. Code referring to either must use these exact names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub VerPorcentajeCompresionCompletedEventHandler(ByVal sender As Object, ByVal e As VerPorcentajeCompresionCompletedEventArgs)
    
    ''' <summary>
    ''' Visitas has DEL, Get and Put delegates with no _CRIP variants. Together with Inmuebles01, it
    ''' is one of the sets here that stops at these three.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Visitas_DELCompletedEventHandler(ByVal sender As Object, ByVal e As Visitas_DELCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Visitas_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Visitas_GetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Visitas_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Visitas_PutCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Zonas_GruposClientes_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Zonas_GruposClientes_GetCompletedEventArgs)
    
    ''' <summary>
    ''' Zonas_GruposClientes_Put is the last declaration. Like every other delegate in this file it
    ''' carries the generated-code attribute and takes sender As Object with its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Zonas_GruposClientes_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Zonas_GruposClientes_PutCompletedEventArgs)
    
End Namespace
