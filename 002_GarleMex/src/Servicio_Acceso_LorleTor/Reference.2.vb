Namespace Servicio_Acceso_LorleTor
    
    ''' <summary>
    ''' Completion callback types for the asynchronous calls of this web service. A handler gets the
    ''' call's outcome through e.Result, which throws if e.Error is set or e.Cancelled is true, so
    ''' check those two first. The event is raised through the synchronization context that was
    ''' current when the matching Async call started, which is the UI thread when the call starts
    ''' from a form. Updating the web reference regenerates this file, so edits made here are lost.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Cambiar_SubAgente_del_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Cambiar_SubAgente_del_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' Each AddHandler adds another subscriber. Attaching a handler before every call makes it run
    ''' once per attachment on each later completion. Two calls in flight on the same proxy need
    ''' distinct userState values, and e.UserState tells their completions apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Capacidad_ServidorCompletedEventHandler(ByVal sender As Object, ByVal e As Capacidad_ServidorCompletedEventArgs)
    
    ''' <summary>
    ''' The sender argument is the proxy instance that raised the event. One method can therefore
    ''' serve several proxies and tell them apart by sender.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Confirma_AccesoCompletedEventHandler(ByVal sender As Object, ByVal e As Confirma_AccesoCompletedEventArgs)
    
    ''' <summary>
    ''' Confirma_Acceso_Web has its own argument type. A method written for the Confirma_Acceso
    ''' completion cannot be attached here as it stands.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Confirma_Acceso_WebCompletedEventHandler(ByVal sender As Object, ByVal e As Confirma_Acceso_WebCompletedEventArgs)
    
    ''' <summary>
    ''' Declaring the proxy field WithEvents and using a Handles clause attaches the handler once
    ''' per proxy instance. That avoids the repeated attachment caused by calling AddHandler before
    ''' each call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Control_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Control_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' e.Result is typed by the matching EventArgs class, so the handler gets the returned value
    ''' without a cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_Lista_Clientes_LorleTorCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_Lista_Clientes_LorleTorCompletedEventArgs)
    
    ''' <summary>
    ''' If no handler is attached when this call completes, the event has no subscribers and nothing
    ''' receives the outcome.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_Numero_Licencias_DisponiblesCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_Numero_Licencias_DisponiblesCompletedEventArgs)
    
    ''' <summary>
    ''' An exception thrown inside this handler does not become e.Error. It propagates on the thread
    ''' running the handler, which is the UI thread for calls started from a form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_SituacionCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_SituacionCompletedEventArgs)
    
    ''' <summary>
    ''' Separate Async calls complete in the order the service answers them, not the order they were
    ''' started. Code must not assume this call finishes before one started after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Dominio_y_Ruta_Servidor_LorleTorCompletedEventHandler(ByVal sender As Object, ByVal e As Dominio_y_Ruta_Servidor_LorleTorCompletedEventArgs)
    
    ''' <summary>
    ''' If the form that attached this handler is closed before the call completes, the handler
    ''' still runs unless RemoveHandler detached it first. Touching the form's disposed controls
    ''' then throws ObjectDisposedException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Entrada_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Entrada_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' Calling CancelAsync on the proxy with the userState given to the Async call ends it with
    ''' e.Cancelled set. The request may already have reached the service by then.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Enviar_Correo_al_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Enviar_Correo_al_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' A proxy kept in a long-lived field holds a reference to every attached handler's object. A
    ''' form subscribed here therefore stays in memory until RemoveHandler is called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Espacio_en_Servidor_LorleTorCompletedEventHandler(ByVal sender As Object, ByVal e As Espacio_en_Servidor_LorleTorCompletedEventArgs)
    
    ''' <summary>
    ''' Get_Lista_Usuarios and Get_Lista_Usuarios_Todos complete on separate events with separate
    ''' argument types, so a screen that uses both needs a handler for each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Lista_UsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Lista_UsuariosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Lista_Usuarios_TodosCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Lista_Usuarios_TodosCompletedEventArgs)
    
    ''' <summary>
    ''' RemoveHandler must get a delegate for the same method and target that AddHandler got.
    ''' AddressOf on the same method yields an equal delegate, so it detaches correctly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Permisos_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Permisos_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' Results of Get_Permisos_Usuario and of this call land in different handlers. If both update
    ''' the same state, whichever completes last wins.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Permisos_Usuarios_el_SupervisorCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Permisos_Usuarios_el_SupervisorCompletedEventArgs)
    
    ''' <summary>
    ''' If the Async call starts on a thread with no synchronization context, such as a thread-pool
    ''' thread, the handler runs on a thread-pool thread. Controls must then be updated through
    ''' Invoke.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_SubDominioCompletedEventHandler(ByVal sender As Object, ByVal e As Get_SubDominioCompletedEventArgs)
    
    ''' <summary>
    ''' To read back a record just saved, start Recupera_RegistroTraspasoAsync from this handler
    ''' after checking e.Error. Starting it right after the save call does not fix the completion
    ''' order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Guarda_RegistroTraspasoCompletedEventHandler(ByVal sender As Object, ByVal e As Guarda_RegistroTraspasoCompletedEventArgs)
    
    ''' <summary>
    ''' An error raised by the service arrives here as e.Error, not as an exception at the Async
    ''' call. Check it before treating the change as done.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Clave_AccesoCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Clave_AccesoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Clave_Acceso_el_SupervisorCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Clave_Acceso_el_SupervisorCompletedEventArgs)
    
    ''' <summary>
    ''' A Recupera_Correo_Usuario call started before this completion arrives may run before the
    ''' change is applied.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Correo_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Correo_UsuarioCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Obligatorio_ClaveCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Obligatorio_ClaveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Pone_ConectadoCompletedEventHandler(ByVal sender As Object, ByVal e As Pone_ConectadoCompletedEventArgs)
    
    ''' <summary>
    ''' If the process ends right after this call starts, the completion never gets to run, and
    ''' nothing learns whether the call succeeded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Pone_DesconectadoCompletedEventHandler(ByVal sender As Object, ByVal e As Pone_DesconectadoCompletedEventArgs)
    
    ''' <summary>
    ''' To know in the handler which values were sent, pass them as userState and read them back
    ''' from e.UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Put_Permisos_Usuarios_el_SupervisorCompletedEventHandler(ByVal sender As Object, ByVal e As Put_Permisos_Usuarios_el_SupervisorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recupera_Correo_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Recupera_Correo_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' e.UserState is Nothing when the overload without userState was used. A handler shared by
    ''' several such calls cannot tell them apart in that case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recupera_Nombre_ClienteCompletedEventHandler(ByVal sender As Object, ByVal e As Recupera_Nombre_ClienteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recupera_RegistroTraspasoCompletedEventHandler(ByVal sender As Object, ByVal e As Recupera_RegistroTraspasoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Revisa_Obligatorio_ClaveCompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_Obligatorio_ClaveCompletedEventArgs)
    
    ''' <summary>
    ''' A handler attached through a lambda can be removed later only if the lambda was kept in a
    ''' variable, because each lambda expression creates a new delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Salida_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Salida_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' The accented ó is part of the identifier, so code that refers to this type must spell it
    ''' that way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Tiene_AceleraciónCompletedEventHandler(ByVal sender As Object, ByVal e As Tiene_AceleraciónCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Tipo_de_Servidor_LorleTorCompletedEventHandler(ByVal sender As Object, ByVal e As Tipo_de_Servidor_LorleTorCompletedEventArgs)
    
End Namespace

Namespace Servicio_LorleTor
    
    ''' <summary>
    ''' These delegate types belong to Servicio_LorleTor, and only that proxy's events use them. The
    ''' same rules on e.Result, e.Error, e.Cancelled and userState apply here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Agregar_IndiceCompletedEventHandler(ByVal sender As Object, ByVal e As Agregar_IndiceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Borra_DirectorioZipCompletedEventHandler(ByVal sender As Object, ByVal e As Borra_DirectorioZipCompletedEventArgs)
    
    ''' <summary>
    ''' If a new search starts while an earlier one is pending, the older result can arrive last.
    ''' Comparing e.UserState with the latest request's state lets the handler drop stale results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Buscar_IndiceCompletedEventHandler(ByVal sender As Object, ByVal e As Buscar_IndiceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Causas_Anulacion_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Causas_Anulacion_GetCompletedEventArgs)
    
    ''' <summary>
    ''' The Async call returns at once, so code placed after it runs before the check result exists.
    ''' Work that needs the result belongs in this handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Chequea_Estado_ServidorCompletedEventHandler(ByVal sender As Object, ByVal e As Chequea_Estado_ServidorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Clientes01_DELCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes01_DELCompletedEventArgs)
    
    ''' <summary>
    ''' Clientes01_Get and Clientes01_Get_CRIP report through different events. A handler attached
    ''' to one is not called when the other completes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Clientes01_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes01_GetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Clientes01_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes01_Get_CRIPCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Clientes01_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes01_PutCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Clientes01_Put_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes01_Put_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' Each Comprime_ call has its own event. After starting several, count completions in the
    ''' handlers and act on the combined outcome only when all have arrived.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Crea_Directorios_Inicial_LorletorCompletedEventHandler(ByVal sender As Object, ByVal e As Crea_Directorios_Inicial_LorletorCompletedEventArgs)
    
    ''' <summary>
    ''' The DEMO variant has its own event. Code that chooses between the two calls must attach a
    ''' handler to the one it actually starts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Crea_Directorios_Inicial_Lorletor_DEMOCompletedEventHandler(ByVal sender As Object, ByVal e As Crea_Directorios_Inicial_Lorletor_DEMOCompletedEventArgs)
    
    ''' <summary>
    ''' When counting Descomprime_ completions, include failed and cancelled ones too. Otherwise a
    ''' counter waiting for all of them never reaches its total.
    ''' </summary>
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
    
    ''' <summary>
    ''' This is a separate delegate type from the one for Devuelve_Lista_Modelos_Documentos, so the
    ''' two cannot share a handler variable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_Lista_Modelos_Documentos_InmobiliariaCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_Lista_Modelos_Documentos_InmobiliariaCompletedEventArgs)
    
    ''' <summary>
    ''' Reading e.Result more than once returns the stored value each time and does not call the
    ''' service again.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_Numero_RegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_Numero_RegistroCompletedEventArgs)
    
End Namespace
