Option Strict Off
Option Explicit On

Namespace Servicio_LorleTor
    
    ''' <summary>
    ''' Every delegate in this file is the callback type for one service call made in the
    ''' background: a handler of this type goes on the proxy's matching Completed event and runs
    ''' when that call finishes. Each one takes the sender plus an argument type named after the
    ''' same operation, so the standard AddHandler and Handles wiring applies. The
    ''' GeneratedCodeAttribute marks the declaration as tool-generated, so edits made here are lost
    ''' when the web reference is regenerated. Option Strict Off and Option Explicit On at the top
    ''' apply to this file only; handler code in other files keeps its own settings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Guarda_LogoImgCompletedEventHandler(ByVal sender As Object, ByVal e As Guarda_LogoImgCompletedEventArgs)
    
    ''' <summary>
    ''' A method bound with AddressOf may declare e As Object instead of
    ''' FicheroAgenda_GetCompletedEventArgs. VB's relaxed delegate conversion accepts the wider
    ''' parameter, but the handler then has to cast e itself before it can read anything from it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub FicheroAgenda_GetCompletedEventHandler(ByVal sender As Object, ByVal e As FicheroAgenda_GetCompletedEventArgs)
    
    ''' <summary>
    ''' This is a separate delegate from FicheroAgenda_GetCompletedEventHandler, with its own
    ''' argument type. Code that wants both results must wire both events, because the two calls
    ''' report through different types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub FicheroAgenda_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As FicheroAgenda_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' The sender parameter is typed Object, so a Revisa_Agenda handler that needs the proxy back
    ''' must cast it. Late-bound member access on sender compiles only where the handler's own file
    ''' allows it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Revisa_AgendaCompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_AgendaCompletedEventArgs)
    
    ''' <summary>
    ''' This is still a live declaration with its own argument type; the prefix in the name has no
    ''' effect on the type. Removing it breaks every handler and every Completed event that refers
    ''' to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub OBSOLETO_Agenda_GetCompletedEventHandler(ByVal sender As Object, ByVal e As OBSOLETO_Agenda_GetCompletedEventArgs)
    
    ''' <summary>
    ''' This type matches OBSOLETO_Agenda_GetCompletedEventHandler by name only. The two are
    ''' unrelated delegate types, so an instance of one is not an instance of the other, even though
    ''' both take a sender and one argument object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub OBSOLETO_Agenda_PutCompletedEventHandler(ByVal sender As Object, ByVal e As OBSOLETO_Agenda_PutCompletedEventArgs)
    
    ''' <summary>
    ''' The delegate is declared at namespace level rather than nested in a class. Any code that can
    ''' see Servicio_LorleTor can therefore name this type directly, for example as the type of a
    ''' handler variable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Tipo_de_Inmueble_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Tipo_de_Inmueble_GetCompletedEventArgs)
    
    ''' <summary>
    ''' The Get and Put delegates for Tipo_de_Inmueble have the same parameter layout, yet an
    ''' instance created as one type cannot be converted to the other. Build each instance from
    ''' AddressOf on the handler method instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Tipo_de_Inmueble_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Tipo_de_Inmueble_PutCompletedEventArgs)
    
    ''' <summary>
    ''' Inmuebles01 has Get, Put and DEL completion types, all distinct. A caller that issues all
    ''' three calls needs either three handlers or one relaxed handler whose e is declared As Object
    ''' and tested by type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Inmuebles01_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Inmuebles01_GetCompletedEventArgs)
    
    ''' <summary>
    ''' The delegate is a Sub, so it returns nothing to whoever invokes it. A handler cannot report
    ''' an outcome through a return value; anything it computes has to be stored somewhere else.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Inmuebles01_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Inmuebles01_PutCompletedEventArgs)
    
    ''' <summary>
    ''' When several handlers are combined into one instance of this delegate, invoking it runs them
    ''' in the order they were added. An exception thrown by one handler stops the handlers after it
    ''' from running.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Inmuebles01_DELCompletedEventHandler(ByVal sender As Object, ByVal e As Inmuebles01_DELCompletedEventArgs)
    
    ''' <summary>
    ''' Nota has Get and Put completion types in this namespace. Inmuebles01, Propietarios01 and
    ''' Visitas also have a DEL type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Nota_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Nota_GetCompletedEventArgs)
    
    ''' <summary>
    ''' Both parameters are ByVal, so a handler that reassigns sender or e changes only its local
    ''' copy of the reference. The code that raised the event still holds the original argument
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Nota_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Nota_PutCompletedEventArgs)
    
    ''' <summary>
    ''' This name writes Modificar_ with an underscore, while ModificarPorcentajeCompresion further
    ''' down has none. A text search for one spelling will not find the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Modificar_Numero_BDCompletedEventHandler(ByVal sender As Object, ByVal e As Modificar_Numero_BDCompletedEventArgs)
    
    ''' <summary>
    ''' Propietarios01_Get has a plain form here and a _CRIP form further down. A handler whose e is
    ''' typed for this delegate's argument class does not match the _CRIP argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Propietarios01_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Propietarios01_GetCompletedEventArgs)
    
    ''' <summary>
    ''' Propietarios01_Put has the same shape as Propietarios01_Get; only the argument type differs.
    ''' That argument type decides which event a method with a strongly typed e can be attached to,
    ''' through either Handles or AddHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Propietarios01_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Propietarios01_PutCompletedEventArgs)
    
    ''' <summary>
    ''' This is one of three DEL completion types here, alongside Inmuebles01_DEL and Visitas_DEL.
    ''' Their only common base type is System.MulticastDelegate, so code that handles them
    ''' generically has to go through Delegate members such as DynamicInvoke.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Propietarios01_DELCompletedEventHandler(ByVal sender As Object, ByVal e As Propietarios01_DELCompletedEventArgs)
    
    ''' <summary>
    ''' The _CRIP variants of the owner calls have delegates distinct from the plain Get and Put
    ''' ones. Handlers must be attached to the event for the exact variant that was called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Propietarios01_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Propietarios01_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' A Sub lambda assigned to this type can leave out As clauses, because the compiler infers ev
    ''' as Propietarios01_Put_CRIPCompletedEventArgs from the delegate's signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Propietarios01_Put_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Propietarios01_Put_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' To unhook a handler, pass RemoveHandler AddressOf the same method that was given to
    ''' AddHandler. Removing a different method, or a new lambda with an identical body, leaves the
    ''' original handler wired.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Visitas_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Visitas_GetCompletedEventArgs)
    
    ''' <summary>
    ''' Adding the same handler twice makes it run twice for each completion, because the invocation
    ''' list keeps duplicates. One RemoveHandler call removes only one of those entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Visitas_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Visitas_PutCompletedEventArgs)
    
    ''' <summary>
    ''' RaiseEvent checks for Nothing before invoking. Code that holds a
    ''' Visitas_DELCompletedEventHandler variable and calls Invoke on it directly must first test
    ''' the variable for Nothing, or an empty variable throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Visitas_DELCompletedEventHandler(ByVal sender As Object, ByVal e As Visitas_DELCompletedEventArgs)
    
    ''' <summary>
    ''' Zonas_GruposClientes_Get and Zonas_GruposClientes_Put are wired separately. A method meant
    ''' to react to both needs parameters that accept both argument types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Zonas_GruposClientes_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Zonas_GruposClientes_GetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Zonas_GruposClientes_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Zonas_GruposClientes_PutCompletedEventArgs)
    
    ''' <summary>
    ''' Espacio_Ocupado is also the prefix of Espacio_Ocupado_Bytes, so a text search for the
    ''' shorter name matches the longer delegate and its argument type as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Espacio_OcupadoCompletedEventHandler(ByVal sender As Object, ByVal e As Espacio_OcupadoCompletedEventArgs)
    
    ''' <summary>
    ''' Espacio_Ocupado and Espacio_Ocupado_Bytes are two separate operations with separate result
    ''' types. A handler written for one does not receive the completion of the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Espacio_Ocupado_BytesCompletedEventHandler(ByVal sender As Object, ByVal e As Espacio_Ocupado_BytesCompletedEventArgs)
    
    ''' <summary>
    ''' VerPorcentajeCompresion and ModificarPorcentajeCompresion share the PorcentajeCompresion
    ''' stem in their names. At the type level they are unrelated delegates with separate argument
    ''' classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub VerPorcentajeCompresionCompletedEventHandler(ByVal sender As Object, ByVal e As VerPorcentajeCompresionCompletedEventArgs)
    
    ''' <summary>
    ''' Under relaxed delegates, a parameterless method such as Sub H() can still be bound here with
    ''' AddressOf. Such a method never sees e, so it cannot tell how the call ended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub ModificarPorcentajeCompresionCompletedEventHandler(ByVal sender As Object, ByVal e As ModificarPorcentajeCompresionCompletedEventArgs)
    
    ''' <summary>
    ''' VB identifiers ignore case, so no further delegate differing from SubDominio_ON or
    ''' SubDominio_OFF only in letter case can be declared beside them in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub SubDominio_ONCompletedEventHandler(ByVal sender As Object, ByVal e As SubDominio_ONCompletedEventArgs)
    
    ''' <summary>
    ''' A method's Handles clause can list several events at once, provided its parameters accept
    ''' every argument type involved. For both SubDominio events, that means e As Object or a type
    ''' common to both argument classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub SubDominio_OFFCompletedEventHandler(ByVal sender As Object, ByVal e As SubDominio_OFFCompletedEventArgs)
    
    ''' <summary>
    ''' Revisa_Registro, Revisa_Agenda and Revisa_Ultimas_Referencias share only a name prefix. The
    ''' three delegates are unrelated types, and each carries its own argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Revisa_RegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_RegistroCompletedEventArgs)
    
    ''' <summary>
    ''' Guarda_Registro_WebSer and Guarda_Registro_TEST are separate delegates with separate
    ''' argument types. Moving a caller from one operation to the other also changes the handler
    ''' signature it needs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Guarda_Registro_WebSerCompletedEventHandler(ByVal sender As Object, ByVal e As Guarda_Registro_WebSerCompletedEventArgs)
    
    ''' <summary>
    ''' Every word in this name is joined by an underscore, so the argument class is
    ''' Revisa_Ultimas_ReferenciasCompletedEventArgs. Referencing code must reproduce those
    ''' underscores exactly; only letter case may differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Revisa_Ultimas_ReferenciasCompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_Ultimas_ReferenciasCompletedEventArgs)
    
    ''' <summary>
    ''' This name begins with Genera, while Leer_Evolucion_Generar_Notas below uses Generar. A
    ''' search on either stem misses the other delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Genera_Ficheros_NotasCompletedEventHandler(ByVal sender As Object, ByVal e As Genera_Ficheros_NotasCompletedEventArgs)
    
    ''' <summary>
    ''' Leer_Evolucion_Generar_Notas and Leer_Evolucion_Descompresión_Notas differ only in their
    ''' middle word. They are still unrelated types, each with its own argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Leer_Evolucion_Generar_NotasCompletedEventHandler(ByVal sender As Object, ByVal e As Leer_Evolucion_Generar_NotasCompletedEventArgs)
    
    ''' <summary>
    ''' The identifier contains an accented letter. Saving the file in an encoding that loses it
    ''' renames both the delegate and its argument type, and breaks every reference to either.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Leer_Evolucion_Descompresión_NotasCompletedEventHandler(ByVal sender As Object, ByVal e As Leer_Evolucion_Descompresión_NotasCompletedEventArgs)
    
    ''' <summary>
    ''' Nothing in the declaration limits this delegate to a particular build or environment. Like
    ''' the rest of the delegates here, it is Public and usable wherever the namespace is visible.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Guarda_Registro_TESTCompletedEventHandler(ByVal sender As Object, ByVal e As Guarda_Registro_TESTCompletedEventArgs)
End Namespace

Namespace Servicio_LorleTor_Fotos
    
    ''' <summary>
    ''' The photo, document and video namespaces declare delegates under the same short names, such
    ''' as Confirma_Funcionamiento_Suministrador_C1CompletedEventHandler. They are still separate
    ''' types, because each resolves its argument type inside its own namespace. A file that imports
    ''' more than one of these namespaces gets an ambiguous-name error on the short names and must
    ''' qualify them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Confirma_Funcionamiento_Suministrador_C1CompletedEventHandler(ByVal sender As Object, ByVal e As Confirma_Funcionamiento_Suministrador_C1CompletedEventArgs)
    
    ''' <summary>
    ''' An Imports alias for this namespace lets a file write
    ''' alias.Borra_Guid_C1CompletedEventHandler. This avoids a clash with the same short name
    ''' declared in the document and video namespaces.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Guid_C1CompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Guid_C1CompletedEventArgs)
    
    ''' <summary>
    ''' Borra_Foto_C1 and Borra_Foto_C2 further down are distinct delegates. The C1 and C2 suffixes
    ''' are part of the identifiers, so a strongly typed handler for one does not fit the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Foto_C1CompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Foto_C1CompletedEventArgs)
    
    ''' <summary>
    ''' Da_Ordenes_Fotos has counterparts named Da_Ordenes_Documentos and Da_Ordenes_Videos in the
    ''' other two namespaces. All three are separate types even though only the last word of the
    ''' name differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Da_Ordenes_FotosCompletedEventHandler(ByVal sender As Object, ByVal e As Da_Ordenes_FotosCompletedEventArgs)
    
    ''' <summary>
    ''' Many delegates in this namespace end in _C2, but Da_Ordenes_Fotos and the Escritura_ and
    ''' Lectura_ ones do not. The suffix has to be copied exactly when naming handler types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Confirma_que_Existe_Registro_Fotos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Confirma_que_Existe_Registro_Fotos_C2CompletedEventArgs)
    
    ''' <summary>
    ''' This name starts with Borra, while Borrar_Registro_Fotos_C2 below starts with Borrar. The
    ''' one-letter difference makes the two easy to confuse in a text search or with name
    ''' completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Evolucion_Registro_Fotos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Evolucion_Registro_Fotos_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Borrar_Registro_Fotos_C2, Generar_Registro_Fotos_C2 and
    ''' Confirma_que_Existe_Registro_Fotos_C2 all end in Registro_Fotos_C2. Each still reports
    ''' through its own delegate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borrar_Registro_Fotos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Borrar_Registro_Fotos_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Escritura_Listado_Fotos and Lectura_Listado_Fotos share the Listado_Fotos ending. Their
    ''' delegates are unrelated, so a handler wired to one does not observe the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Escritura_Listado_FotosCompletedEventHandler(ByVal sender As Object, ByVal e As Escritura_Listado_FotosCompletedEventArgs)
    
    ''' <summary>
    ''' Escritura_Seguimiento_Orden_Fotos matches Lectura_Seguimiento_Orden_Fotos by name. Nothing
    ''' in these declarations orders the two completions, so when order matters the second call has
    ''' to be started from the first call's handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Escritura_Seguimiento_Orden_FotosCompletedEventHandler(ByVal sender As Object, ByVal e As Escritura_Seguimiento_Orden_FotosCompletedEventArgs)
    
    ''' <summary>
    ''' When several handlers share one event, they all receive the same e instance. If the argument
    ''' class has settable members, a change made by one handler is visible to the handlers that run
    ''' after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Generar_Registro_Fotos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Generar_Registro_Fotos_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Lectura_Listado_Fotos_SinRegistro, declared further down, is a separate delegate. The
    ''' SinRegistro suffix selects a different argument type; it is not an option of this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Lectura_Listado_FotosCompletedEventHandler(ByVal sender As Object, ByVal e As Lectura_Listado_FotosCompletedEventArgs)
    
    ''' <summary>
    ''' Listado_Fotos_C2, Listado_Fotos_C2_SinRegistro and Listado_Fotos_C2_SinRegistro_ConFecha
    ''' each have their own argument type. A caller that switches between these listing calls must
    ''' switch the handler it wires as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Listado_Fotos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Listado_Fotos_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Listado_Fotos_C2_SinRegistro is also the prefix of Listado_Fotos_C2_SinRegistro_ConFecha, so
    ''' a search for this name also finds the longer one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Listado_Fotos_C2_SinRegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Listado_Fotos_C2_SinRegistroCompletedEventArgs)
    
    ''' <summary>
    ''' Revisa_Fecha_Creacion_Fotos_C2 sits between two SinRegistro listing delegates in the source.
    ''' Source order has no effect on the delegate types or on which event uses them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Revisa_Fecha_Creacion_Fotos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_Fecha_Creacion_Fotos_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Listado_Fotos_C2_SinRegistro_ConFechaCompletedEventHandler(ByVal sender As Object, ByVal e As Listado_Fotos_C2_SinRegistro_ConFechaCompletedEventArgs)
    
    ''' <summary>
    ''' Borra_Foto_C2_SinRegistro is declared right before Borra_Foto_C2. Despite the shared stem,
    ''' the two are unrelated types with separate argument classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Foto_C2_SinRegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Foto_C2_SinRegistroCompletedEventArgs)
    
    ''' <summary>
    ''' Borra_Foto_C2 pairs by name with Borra_Foto_C1 above. A caller that moves between the C1 and
    ''' C2 calls must move its handler to this delegate as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Foto_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Foto_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Lectura_Seguimiento_Orden_Fotos and Lectura_Orden_Fotos both contain Orden_Fotos. A search
    ''' for Lectura_Orden_Fotos does not match the Seguimiento form, while a search for Orden_Fotos
    ''' matches both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Lectura_Seguimiento_Orden_FotosCompletedEventHandler(ByVal sender As Object, ByVal e As Lectura_Seguimiento_Orden_FotosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Lectura_Orden_FotosCompletedEventHandler(ByVal sender As Object, ByVal e As Lectura_Orden_FotosCompletedEventArgs)
    
    ''' <summary>
    ''' Here _SinRegistro follows Fotos. In the listing, deleting and renaming delegates it follows
    ''' _C2 instead, so the two placements cannot be swapped when typing a name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Lectura_Listado_Fotos_SinRegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Lectura_Listado_Fotos_SinRegistroCompletedEventArgs)
    
    ''' <summary>
    ''' Renaming has a _C2 and a _C2_SinRegistro form, each with its own completion type. The
    ''' handler must match the form that was called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Modifica_Nombre_Foto_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Nombre_Foto_C2CompletedEventArgs)
    
    ''' <summary>
    ''' The renaming names use Modifica, while the first namespace uses Modificar. The two spellings
    ''' do not match across namespaces.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Modifica_Nombre_Foto_C2_SinRegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Nombre_Foto_C2_SinRegistroCompletedEventArgs)
    
    ''' <summary>
    ''' The lowercase al in this name does not matter to the compiler. Because VB ignores case,
    ''' Agrega_Foto_Al_Registro_C2CompletedEventHandler written in referencing code binds to this
    ''' same type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Agrega_Foto_al_Registro_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Agrega_Foto_al_Registro_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Comprime_Foto_DesdeWeb_C2CompletedEventHandler in referencing code also binds here, since
    ''' only the letter case differs. The underscores, however, must match exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Comprime_Foto_desdeWeb_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Comprime_Foto_desdeWeb_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Visualiza_Foto_en_Web_C2 separates Web with underscores, while Comprime_Foto_desdeWeb_C2
    ''' joins it to the word before. The two names follow different patterns around Web.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Visualiza_Foto_en_Web_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Visualiza_Foto_en_Web_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Leer_Evolucion_Registro_Fotos_C2 and Borra_Evolucion_Registro_Fotos_C2 share the ending
    ''' Evolucion_Registro_Fotos_C2 but are unrelated delegate types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Leer_Evolucion_Registro_Fotos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Leer_Evolucion_Registro_Fotos_C2CompletedEventArgs)
End Namespace

Namespace Servicio_LorleTor_Documentos
    
    ''' <summary>
    ''' These delegates share short names with the photo and video namespaces but are separate types
    ''' bound to this namespace's argument classes. Qualify them wherever more than one of these
    ''' namespaces is imported.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Confirma_Funcionamiento_Suministrador_C1CompletedEventHandler(ByVal sender As Object, ByVal e As Confirma_Funcionamiento_Suministrador_C1CompletedEventArgs)
    
    ''' <summary>
    ''' Reflection tells these types apart too. GetType(...).Name is
    ''' Borra_Guid_C1CompletedEventHandler for the photo, document and video versions alike; only
    ''' FullName differs, so type checks keyed on Name cannot distinguish them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Guid_C1CompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Guid_C1CompletedEventArgs)
    
    ''' <summary>
    ''' Borra_Documento_C1 mirrors Borra_Foto_C1 and Borra_Video_C1. Code working over all three can
    ''' share only System.MulticastDelegate members or handlers declared with e As Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Documento_C1CompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Documento_C1CompletedEventArgs)
    
    ''' <summary>
    ''' Da_Ordenes_Documentos carries no _C2 suffix, the same as its photo and video counterparts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Da_Ordenes_DocumentosCompletedEventHandler(ByVal sender As Object, ByVal e As Da_Ordenes_DocumentosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Confirma_que_Existe_Registro_Documentos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Confirma_que_Existe_Registro_Documentos_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Borra_Evolucion_Registro_Documentos_C2 and Borrar_Registro_Documentos_C2 repeat the Borra
    ''' and Borrar split seen in the photo namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Evolucion_Registro_Documentos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Evolucion_Registro_Documentos_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borrar_Registro_Documentos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Borrar_Registro_Documentos_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Escritura_Listado_Documentos and Escritura_Seguimiento_Orden_Documentos have no _C2 suffix,
    ''' which matches the Escritura_ names in the photo and video namespaces.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Escritura_Listado_DocumentosCompletedEventHandler(ByVal sender As Object, ByVal e As Escritura_Listado_DocumentosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Escritura_Seguimiento_Orden_DocumentosCompletedEventHandler(ByVal sender As Object, ByVal e As Escritura_Seguimiento_Orden_DocumentosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Generar_Registro_Documentos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Generar_Registro_Documentos_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Lectura_Listado_DocumentosCompletedEventHandler(ByVal sender As Object, ByVal e As Lectura_Listado_DocumentosCompletedEventArgs)
    
    ''' <summary>
    ''' Listado_Documentos_C2, its _SinRegistro form and its _SinRegistro_ConFecha form are three
    ''' separate delegates here, as in the photo namespace. None of them converts to another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Listado_Documentos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Listado_Documentos_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Listado_Documentos_C2_SinRegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Listado_Documentos_C2_SinRegistroCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Revisa_Fecha_Creacion_Documentos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_Fecha_Creacion_Documentos_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Listado_Documentos_C2_SinRegistro_ConFechaCompletedEventHandler(ByVal sender As Object, ByVal e As Listado_Documentos_C2_SinRegistro_ConFechaCompletedEventArgs)
    
    ''' <summary>
    ''' The SinRegistro form of Borra_Documento_C2 comes first, as in the photo namespace. The
    ''' declaration order has no effect on how either type is used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Documento_C2_SinRegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Documento_C2_SinRegistroCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Documento_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Documento_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Lectura_Seguimiento_Orden_DocumentosCompletedEventHandler(ByVal sender As Object, ByVal e As Lectura_Seguimiento_Orden_DocumentosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Lectura_Orden_DocumentosCompletedEventHandler(ByVal sender As Object, ByVal e As Lectura_Orden_DocumentosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Lectura_Listado_Documentos_SinRegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Lectura_Listado_Documentos_SinRegistroCompletedEventArgs)
    
    ''' <summary>
    ''' This name uses the singular Documento, as do Borra_Documento_C1,
    ''' Agrega_Documento_al_Registro_C2 and Visualiza_Documento_en_Web_C2. The Listado_, Registro_
    ''' and Orden names use Documentos, and the photo and video names split the same way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Modifica_Nombre_Documento_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Nombre_Documento_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Modifica_Nombre_Documento_C2_SinRegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Nombre_Documento_C2_SinRegistroCompletedEventArgs)
    
    ''' <summary>
    ''' Agrega_Documento_al_Registro_C2 also contains a lowercase al. Referencing code may write it
    ''' in any case and still bind to this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Agrega_Documento_al_Registro_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Agrega_Documento_al_Registro_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Comprime_Documento_desdeWeb_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Comprime_Documento_desdeWeb_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Copia_Documentos_C2 exists only in the document namespace; the photo and video namespaces
    ''' declare no copy counterpart. Code that treats photos, documents and videos through one
    ''' shared path cannot rely on a copy operation for all three.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Copia_Documentos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Copia_Documentos_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Copia_Documentos_C2, declared just above, sits between Comprime_Documento_desdeWeb_C2 and
    ''' this delegate. In the photo and video namespaces, the Comprime delegate is followed directly
    ''' by the Visualiza one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Visualiza_Documento_en_Web_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Visualiza_Documento_en_Web_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Leer_Evolucion_Registro_Documentos_C2 is the last delegate in the document namespace,
    ''' matching the position of its photo and video counterparts in their namespaces.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Leer_Evolucion_Registro_Documentos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Leer_Evolucion_Registro_Documentos_C2CompletedEventArgs)
End Namespace

Namespace Servicio_LorleTor_Videos
    
    ''' <summary>
    ''' These delegates share short names with the photo and document namespaces but are separate
    ''' types bound to this namespace's argument classes. Qualify them wherever more than one of
    ''' these namespaces is imported.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Confirma_Funcionamiento_Suministrador_C1CompletedEventHandler(ByVal sender As Object, ByVal e As Confirma_Funcionamiento_Suministrador_C1CompletedEventArgs)
    
    ''' <summary>
    ''' This is the third type in the file with the short name Borra_Guid_C1CompletedEventHandler.
    ''' Only the Servicio_LorleTor_Videos prefix identifies this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Guid_C1CompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Guid_C1CompletedEventArgs)
    
    ''' <summary>
    ''' Borra_Video_C1 and Borra_Video_C2 further down follow the same C1 and C2 split as the photo
    ''' and document namespaces. A handler must name the delegate for the variant actually called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Video_C1CompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Video_C1CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Da_Ordenes_VideosCompletedEventHandler(ByVal sender As Object, ByVal e As Da_Ordenes_VideosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Confirma_que_Existe_Registro_Videos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Confirma_que_Existe_Registro_Videos_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Borra_Evolucion_Registro_Videos_C2 and Borrar_Registro_Videos_C2 show the same Borra and
    ''' Borrar split found in the other two media namespaces.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Evolucion_Registro_Videos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Evolucion_Registro_Videos_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borrar_Registro_Videos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Borrar_Registro_Videos_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Escritura_Listado_VideosCompletedEventHandler(ByVal sender As Object, ByVal e As Escritura_Listado_VideosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Escritura_Seguimiento_Orden_VideosCompletedEventHandler(ByVal sender As Object, ByVal e As Escritura_Seguimiento_Orden_VideosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Generar_Registro_Videos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Generar_Registro_Videos_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Lectura_Listado_VideosCompletedEventHandler(ByVal sender As Object, ByVal e As Lectura_Listado_VideosCompletedEventArgs)
    
    ''' <summary>
    ''' Listado_Videos_C2, Listado_Videos_C2_SinRegistro and Listado_Videos_C2_SinRegistro_ConFecha
    ''' are three unrelated delegates, mirroring the photo and document namespaces one for one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Listado_Videos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Listado_Videos_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Listado_Videos_C2_SinRegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Listado_Videos_C2_SinRegistroCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Revisa_Fecha_Creacion_Videos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_Fecha_Creacion_Videos_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Listado_Videos_C2_SinRegistro_ConFechaCompletedEventHandler(ByVal sender As Object, ByVal e As Listado_Videos_C2_SinRegistro_ConFechaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Video_C2_SinRegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Video_C2_SinRegistroCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Borra_Video_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Borra_Video_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Lectura_Seguimiento_Orden_Videos, Lectura_Orden_Videos and
    ''' Lectura_Listado_Videos_SinRegistro carry no _C2 suffix, matching their photo and document
    ''' equivalents.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Lectura_Seguimiento_Orden_VideosCompletedEventHandler(ByVal sender As Object, ByVal e As Lectura_Seguimiento_Orden_VideosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Lectura_Orden_VideosCompletedEventHandler(ByVal sender As Object, ByVal e As Lectura_Orden_VideosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Lectura_Listado_Videos_SinRegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Lectura_Listado_Videos_SinRegistroCompletedEventArgs)
    
    ''' <summary>
    ''' Modifica_Nombre_Video_C2 uses the singular Video, while the Listado_, Registro_ and Orden
    ''' names here use Videos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Modifica_Nombre_Video_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Nombre_Video_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Modifica_Nombre_Video_C2_SinRegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Nombre_Video_C2_SinRegistroCompletedEventArgs)
    
    ''' <summary>
    ''' Agrega_Video_al_Registro_C2 contains a lowercase al, and referencing code may write it in
    ''' any case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Agrega_Video_al_Registro_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Agrega_Video_al_Registro_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Comprime_Video_desdeWeb_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Comprime_Video_desdeWeb_C2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Visualiza_Video_en_Web_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Visualiza_Video_en_Web_C2CompletedEventArgs)
    
    ''' <summary>
    ''' Leer_Evolucion_Registro_Videos_C2 closes the video namespace. Like every delegate in this
    ''' file, it takes ByVal sender As Object and one ByVal argument object, so the same handler
    ''' pattern applies to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")> _
    Public Delegate Sub Leer_Evolucion_Registro_Videos_C2CompletedEventHandler(ByVal sender As Object, ByVal e As Leer_Evolucion_Registro_Videos_C2CompletedEventArgs)
End Namespace
