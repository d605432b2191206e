Option Strict On
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_WebCloud
    
    ''' <summary>
    ''' Each delegate here only fixes the handler signature for one completion of the remote data
    ''' service. It returns nothing, so results must be read from e. Under Option Strict On nothing
    ''' in this file may be late-bound. The attribute only flags the type for analysis tools and has
    ''' no run-time effect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Causas_Anulacion_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Causas_Anulacion_GetCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for the plain Clientes_Completa_Get completion takes an Object and then a
    ''' Clientes_Completa_GetCompletedEventArgs, in that order. With AddressOf, VB also accepts a
    ''' handler that omits both parameters, but such a handler cannot read e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Clientes_Completa_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes_Completa_GetCompletedEventArgs)
    
    ''' <summary>
    ''' The _CRIP delegate names a different args type from the plain Clientes_Completa_Get one.
    ''' Check which one a handler is declared for before attaching it to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Clientes_Completa_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes_Completa_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' Colectivos_GetCompletedEventArgs is named in this signature, so renaming that type breaks
    ''' this declaration. The _CRIP delegate just below names a different type and is unaffected by
    ''' such a rename.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Colectivos_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Colectivos_GetCompletedEventArgs)
    
    ''' <summary>
    ''' Same plain and _CRIP pairing as the Clientes delegates, each with its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Colectivos_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Colectivos_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' Companias01, Companias02 and Companias_Completa each have their own delegate and args type,
    ''' every one with a _CRIP twin. Extornos01 to 04 and Extornos_Completa follow the same split.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Companias01_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Companias01_GetCompletedEventArgs)
    
    ''' <summary>
    ''' Like every delegate in this file, this one is multicast. Several handlers can be combined,
    ''' and they run in the order they were attached, once per completion of the Companias01 _CRIP
    ''' call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Companias01_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Companias01_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' Attaching the same method twice to a Companias02_Get event makes it run twice per
    ''' completion, because combined delegates keep duplicates. Each RemoveHandler call removes one
    ''' copy.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Companias02_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Companias02_GetCompletedEventArgs)
    
    ''' <summary>
    ''' sender is typed Object. Where Option Strict is On, a handler must convert it with DirectCast
    ''' or CType before calling any member on it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Companias02_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Companias02_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' If one handler in a combined list throws, the handlers attached after it do not run for that
    ''' completion, and the exception reaches the code that invoked the delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Companias_Completa_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Companias_Completa_GetCompletedEventArgs)
    
    ''' <summary>
    ''' e is passed ByVal. A handler that assigns a new object to e changes nothing for the raiser
    ''' or for later handlers, but changes made to the object e refers to are seen by them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Companias_Completa_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Companias_Completa_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' A lambda attached with AddHandler is not detached by RemoveHandler with a second, textually
    ''' identical lambda, because each lambda yields a new delegate. Keep the delegate in a variable
    ''' of this type if it must be removed later.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Extornos01_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Extornos01_GetCompletedEventArgs)
    
    ''' <summary>
    ''' This delegate is Public, so any code referencing this assembly can name it. Changing its
    ''' parameters affects every such user, not just this project.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Extornos01_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Extornos01_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' Extornos_Completa_Get is declared apart from Extornos01 to 04, but it has the same shape: an
    ''' Object sender and its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Extornos_Completa_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Extornos_Completa_GetCompletedEventArgs)
    
    ''' <summary>
    ''' RemoveHandler matches on method and target. AddressOf the same instance method on the same
    ''' object removes the handler, while the same method on a different object does not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Extornos_Completa_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Extornos_Completa_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' Clientes01_Get is declared after the Extornos group but has no type link to it. Only
    ''' Clientes01_GetCompletedEventArgs fixes what its handler receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Clientes01_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes01_GetCompletedEventArgs)
    
    ''' <summary>
    ''' A handler may declare e as a base type of Clientes01_Get_CRIPCompletedEventArgs, because
    ''' passing the args there is a widening conversion. It then sees only the base type's members
    ''' unless it casts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Clientes01_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Clientes01_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' Decesos and Lesiones also come as plain and _CRIP pairs. Their Put delegates appear only
    ''' with the NoOperativo_ prefix further down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Decesos_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Decesos_GetCompletedEventArgs)
    
    ''' <summary>
    ''' The plain Decesos_Get delegate and this _CRIP one cannot be assigned to each other even when
    ''' one method would fit both signatures, since each delegate is its own type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Decesos_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Decesos_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' Invoking a variable of this type that holds Nothing throws NullReferenceException, whereas
    ''' RaiseEvent on an event with no handlers does nothing. Check for Nothing before calling
    ''' Invoke directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Extornos02_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Extornos02_GetCompletedEventArgs)
    
    ''' <summary>
    ''' Extornos02_Get_CRIP directly follows Extornos02_Get. An event of one type never calls a
    ''' handler attached to an event of the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Extornos02_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Extornos02_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' Nothing in these declarations links the numbered Extornos variants to each other. Extornos03
    ''' is an independent type, as are 02 and 04.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Extornos03_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Extornos03_GetCompletedEventArgs)
    
    ''' <summary>
    ''' Changing this _CRIP delegate's parameter list requires every handler attached to it to
    ''' remain convertible to the new signature, and every raise of it to pass the new arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Extornos03_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Extornos03_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' Extornos04 is the last numbered Extornos variant here. Its Get handler receives an
    ''' Extornos04_GetCompletedEventArgs alongside the sender.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Extornos04_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Extornos04_GetCompletedEventArgs)
    
    ''' <summary>
    ''' A handler runs on whichever thread invokes the delegate. The declaration itself does not
    ''' choose a thread, so code touching shared or UI state inside the handler has to account for
    ''' that.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Extornos04_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Extornos04_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' One method can serve several of these delegates only if its e parameter accepts each of
    ''' their args types by widening, for example a common base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Lesiones_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Lesiones_GetCompletedEventArgs)
    
    ''' <summary>
    ''' The run of paired Get delegates ends here. Cobertura_Completo and the compression delegates
    ''' come next.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Lesiones_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As Lesiones_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' This name ends in "Completo", not "Completa" as elsewhere. The delegate, its args type and
    ''' every handler must use the same spelling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Cobertura_Completo_GetCompletedEventHandler(ByVal sender As Object, ByVal e As Cobertura_Completo_GetCompletedEventArgs)
    
    ''' <summary>
    ''' This is the only Put in this namespace without the NoOperativo_ prefix. Its args type
    ''' differs from the Get above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Cobertura_Completo_PutCompletedEventHandler(ByVal sender As Object, ByVal e As Cobertura_Completo_PutCompletedEventArgs)
    
    ''' <summary>
    ''' Compression and decompression completions use separate delegates and args types. A handler
    ''' for one direction does not take the other's args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Comprime_AgendasCompletedEventHandler(ByVal sender As Object, ByVal e As Comprime_AgendasCompletedEventArgs)
    
    ''' <summary>
    ''' Descomprime_Agendas pairs with Comprime_Agendas just above. Code that starts both operations
    ''' needs one handler declared against each args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Descomprime_AgendasCompletedEventHandler(ByVal sender As Object, ByVal e As Descomprime_AgendasCompletedEventArgs)
    
    ''' <summary>
    ''' Comprime_Data follows the same Comprime-then-Descomprime order as Agendas. Handling both
    ''' directions takes two methods, or one whose e is a common base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Comprime_DataCompletedEventHandler(ByVal sender As Object, ByVal e As Comprime_DataCompletedEventArgs)
    
    ''' <summary>
    ''' An event declared with Descomprime_DataCompletedEventHandler cannot hold a handler built for
    ''' Comprime_Data, so waiting on one direction gives no signal for the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Descomprime_DataCompletedEventHandler(ByVal sender As Object, ByVal e As Descomprime_DataCompletedEventArgs)
    
    ''' <summary>
    ''' Descomprime_Notas is declared here, and Comprime_Notas much further down. Both must be
    ''' updated if the Notas handling changes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Descomprime_NotasCompletedEventHandler(ByVal sender As Object, ByVal e As Descomprime_NotasCompletedEventArgs)
    
    ''' <summary>
    ''' Comprime_Otros and Descomprime_Otros, below, repeat the Comprime and Descomprime pairing for
    ''' the Otros set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Comprime_OtrosCompletedEventHandler(ByVal sender As Object, ByVal e As Comprime_OtrosCompletedEventArgs)
    
    ''' <summary>
    ''' An event declared As Descomprime_OtrosCompletedEventHandler gets this exact signature. Each
    ''' RaiseEvent on it must pass an Object and a Descomprime_OtrosCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Descomprime_OtrosCompletedEventHandler(ByVal sender As Object, ByVal e As Descomprime_OtrosCompletedEventArgs)
    
    ''' <summary>
    ''' The Cartas pair comes after Otros. Its two delegates differ only in the args type they name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Comprime_CartasCompletedEventHandler(ByVal sender As Object, ByVal e As Comprime_CartasCompletedEventArgs)
    
    ''' <summary>
    ''' A handler here may be an instance or a Shared method. An instance handler keeps its object
    ''' reachable for as long as it stays attached, so detach it when that object is done.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Descomprime_CartasCompletedEventHandler(ByVal sender As Object, ByVal e As Descomprime_CartasCompletedEventArgs)
    
    ''' <summary>
    ''' No Comprime_ counterpart is declared for this one in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Descomprime_SiniestrosAutosCompletedEventHandler(ByVal sender As Object, ByVal e As Descomprime_SiniestrosAutosCompletedEventArgs)
    
    ''' <summary>
    ''' FicheroAgenda repeats the plain and _CRIP pairing with two distinct args types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub FicheroAgenda_GetCompletedEventHandler(ByVal sender As Object, ByVal e As FicheroAgenda_GetCompletedEventArgs)
    
    ''' <summary>
    ''' Delegate.Combine of this type with a plain FicheroAgenda_Get delegate throws
    ''' ArgumentException, because every delegate in a combination must be of one type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub FicheroAgenda_Get_CRIPCompletedEventHandler(ByVal sender As Object, ByVal e As FicheroAgenda_Get_CRIPCompletedEventArgs)
    
    ''' <summary>
    ''' Get_Lista_SubAgentes has a single delegate, with no _CRIP twin declared in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Lista_SubAgentesCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Lista_SubAgentesCompletedEventArgs)
    
    ''' <summary>
    ''' Thirteen NoOperativo_..._Put delegates follow, each tied to its own args type, and none has
    ''' a _CRIP variant here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Decesos_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Decesos_PutCompletedEventArgs)
    
    ''' <summary>
    ''' This delegate matches Lesiones_Get and Lesiones_Get_CRIP in name only. Its args type,
    ''' NoOperativo_Lesiones_PutCompletedEventArgs, is distinct from both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Lesiones_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Lesiones_PutCompletedEventArgs)
    
    ''' <summary>
    ''' The Companias02 Put comes before the Companias_Completa and Companias01 Puts. Declaration
    ''' order has no effect on how these types are used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Companias02_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Companias02_PutCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for this Put receives a NoOperativo_Companias_Completa_PutCompletedEventArgs. A
    ''' Companias_Completa_Get handler cannot be attached to it unless its e parameter is a common
    ''' base type of both args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Companias_Completa_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Companias_Completa_PutCompletedEventArgs)
    
    ''' <summary>
    ''' The names sender and e only label the parameters. Handlers may name their own parameters
    ''' differently, because delegate conversion matches on types and order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Clientes01_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Clientes01_PutCompletedEventArgs)
    
    ''' <summary>
    ''' Clientes_Completa_Get has a _CRIP twin, but this Put has none, so a _CRIP flow has no
    ''' matching Put completion here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Clientes_Completa_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Clientes_Completa_PutCompletedEventArgs)
    
    ''' <summary>
    ''' Changing the args type in this signature forces matching changes in every handler and every
    ''' raise of it, since both are checked against this declaration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Colectivos_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Colectivos_PutCompletedEventArgs)
    
    ''' <summary>
    ''' The Extornos Puts are interleaved with the others rather than grouped: 01 and 02 here,
    ''' Completa next, then 03 and 04 after Companias01.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Extornos01_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Extornos01_PutCompletedEventArgs)
    
    ''' <summary>
    ''' Like each NoOperativo_ delegate, this type can back an event or a plain variable. A variable
    ''' holder invokes it directly and must handle Nothing itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Extornos02_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Extornos02_PutCompletedEventArgs)
    
    ''' <summary>
    ''' An Async Sub handler fits this Sub signature. Exceptions it raises after its first Await do
    ''' not reach the code that invoked the delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Extornos_Completa_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Extornos_Completa_PutCompletedEventArgs)
    
    ''' <summary>
    ''' Companias01_Put appears after Extornos_Completa, although Companias01_Get comes first among
    ''' the Companias delegates. Match Get and Put handlers by name, not by position.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Companias01_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Companias01_PutCompletedEventArgs)
    
    ''' <summary>
    ''' Extornos03_Put mirrors Extornos03_Get and Extornos03_Get_CRIP in name only. Each of the
    ''' three names its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Extornos03_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Extornos03_PutCompletedEventArgs)
    
    ''' <summary>
    ''' This is the last of the thirteen NoOperativo_ Put delegates. The Guarda_Registro and Notas
    ''' delegates follow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub NoOperativo_Extornos04_PutCompletedEventHandler(ByVal sender As Object, ByVal e As NoOperativo_Extornos04_PutCompletedEventArgs)
    
    ''' <summary>
    ''' Guarda_Registro_WebSer and Guarda_Registro_TEST, below, are unrelated types. A handler for
    ''' one cannot be assumed to fit the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Guarda_Registro_WebSerCompletedEventHandler(ByVal sender As Object, ByVal e As Guarda_Registro_WebSerCompletedEventArgs)
    
    ''' <summary>
    ''' The Notas completions are spread across this namespace: Descomprime_Notas earlier,
    ''' Genera_Ficheros_Notas and Comprime_Notas here, and two Leer_Evolucion delegates further
    ''' down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Genera_Ficheros_NotasCompletedEventHandler(ByVal sender As Object, ByVal e As Genera_Ficheros_NotasCompletedEventArgs)
    
    ''' <summary>
    ''' Nothing in these declarations makes the Comprime_Notas completion wait for
    ''' Genera_Ficheros_Notas. Any ordering between them must come from the code that starts the
    ''' calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Comprime_NotasCompletedEventHandler(ByVal sender As Object, ByVal e As Comprime_NotasCompletedEventArgs)
    
    ''' <summary>
    ''' The TEST suffix is part of the type name. Code must use
    ''' Guarda_Registro_TESTCompletedEventHandler by that full name, though VB ignores letter case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Guarda_Registro_TESTCompletedEventHandler(ByVal sender As Object, ByVal e As Guarda_Registro_TESTCompletedEventArgs)
    
    ''' <summary>
    ''' Crea_Directorios_Cloud is distinct from both Crea_Directorios_Inicial_Cloud delegates
    ''' further down, each of which names its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Crea_Directorios_CloudCompletedEventHandler(ByVal sender As Object, ByVal e As Crea_Directorios_CloudCompletedEventArgs)
    
    ''' <summary>
    ''' The next delegate shares the Leer_Evolucion_ prefix but not this args type, so each needs
    ''' its own handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Leer_Evolucion_Generar_NotasCompletedEventHandler(ByVal sender As Object, ByVal e As Leer_Evolucion_Generar_NotasCompletedEventArgs)
    
    ''' <summary>
    ''' The identifier contains "ó". Keep the file in an encoding that preserves it, and keep the
    ''' args type name matching character for character.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Leer_Evolucion_Descompresión_NotasCompletedEventHandler(ByVal sender As Object, ByVal e As Leer_Evolucion_Descompresión_NotasCompletedEventArgs)
    
    ''' <summary>
    ''' Espacio_Ocupado and Espacio_Ocupado_Bytes, below, have separate args types. Declare each
    ''' handler against the one actually raised.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Espacio_OcupadoCompletedEventHandler(ByVal sender As Object, ByVal e As Espacio_OcupadoCompletedEventArgs)
    
    ''' <summary>
    ''' Espacio_en_Servidor_Cloud in Servicios_Acceso_WebCloud is yet another separate delegate. The
    ''' namespace and the name together decide which type a handler must match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Espacio_Ocupado_BytesCompletedEventHandler(ByVal sender As Object, ByVal e As Espacio_Ocupado_BytesCompletedEventArgs)
    
    ''' <summary>
    ''' The NN2 suffix is part of the identifier and appears the same way in its args type. This
    ''' delegate has no type relation to Get_Lista_SubAgentes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Chequea_Nuevos_Ficheros_SubAgentesNN2CompletedEventHandler(ByVal sender As Object, ByVal e As Chequea_Nuevos_Ficheros_SubAgentesNN2CompletedEventArgs)
    
    ''' <summary>
    ''' "Direcorio" is spelled this way in both the delegate and its args type. Renaming one without
    ''' the other breaks the build.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Borra_DirecorioZipCompletedEventHandler(ByVal sender As Object, ByVal e As Borra_DirecorioZipCompletedEventArgs)
    
    ''' <summary>
    ''' The DEMO and non-DEMO Crea_Directorios_Inicial_Cloud delegates are separate types with
    ''' separate args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Crea_Directorios_Inicial_Cloud_DEMOCompletedEventHandler(ByVal sender As Object, ByVal e As Crea_Directorios_Inicial_Cloud_DEMOCompletedEventArgs)
    
    ''' <summary>
    ''' Guarda_LogoImg sits between the two Crea_Directorios_Inicial_Cloud delegates only by order.
    ''' It shares no args type with them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Guarda_LogoImgCompletedEventHandler(ByVal sender As Object, ByVal e As Guarda_LogoImgCompletedEventArgs)
    
    ''' <summary>
    ''' An event of this type accepts only handlers convertible to this signature.
    ''' Devuelve_Numero_Registro, below, needs its own handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modificar_Numero_BDCompletedEventHandler(ByVal sender As Object, ByVal e As Modificar_Numero_BDCompletedEventArgs)
    
    ''' <summary>
    ''' This is the non-DEMO variant, declared two entries after the DEMO one. Code that may start
    ''' either operation must attach a handler to each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Crea_Directorios_Inicial_CloudCompletedEventHandler(ByVal sender As Object, ByVal e As Crea_Directorios_Inicial_CloudCompletedEventArgs)
    
    ''' <summary>
    ''' A handler here receives a Devuelve_Numero_RegistroCompletedEventArgs. Because the delegate
    ''' is a Sub, whatever the handler reads from e must be stored where the waiting code can find
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_Numero_RegistroCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_Numero_RegistroCompletedEventArgs)
    
    ''' <summary>
    ''' ModificarPorcentajeCompresion is the only name in this namespace with no underscore between
    ''' its words, and its args type uses the same form. It closes the Servicios_WebCloud namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub ModificarPorcentajeCompresionCompletedEventHandler(ByVal sender As Object, ByVal e As ModificarPorcentajeCompresionCompletedEventArgs)
    
End Namespace

Namespace Servicios_Acceso_WebCloud
    
    ''' <summary>
    ''' These delegates belong to the access service namespace, separate from the data service
    ''' above. Callers pick one by qualifying the name or through their Imports.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Permisos_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Permisos_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' The supervisor permissions Get and Put, below, carry different args types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Permisos_Usuarios_el_SupervisorCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Permisos_Usuarios_el_SupervisorCompletedEventArgs)
    
    ''' <summary>
    ''' The supervisor Put follows the supervisor Get. An event of one type cannot carry a handler
    ''' built for the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Put_Permisos_Usuarios_el_SupervisorCompletedEventHandler(ByVal sender As Object, ByVal e As Put_Permisos_Usuarios_el_SupervisorCompletedEventArgs)
    
    ''' <summary>
    ''' Modifica_Correo_Usuario and Recupera_Correo_Usuario, next, are separate delegate types, so
    ''' each needs its own handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Correo_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Correo_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' Same shape as the access delegates around it: an Object sender, then a
    ''' Recupera_Correo_UsuarioCompletedEventArgs passed ByVal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recupera_Correo_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Recupera_Correo_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' Where Option Strict is On, a Get_SubDominio handler must cast sender before using it,
    ''' exactly as with the data service delegates.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_SubDominioCompletedEventHandler(ByVal sender As Object, ByVal e As Get_SubDominioCompletedEventArgs)
    
    ''' <summary>
    ''' Get_Lista_Usuarios and Get_Lista_Usuarios_Todos, further down, are distinct types. A handler
    ''' attached to one never runs for the other's completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Lista_UsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Lista_UsuariosCompletedEventArgs)
    
    ''' <summary>
    ''' Control_Usuario, Salida_Usuario and Entrada_Usuario are three separate delegates, each
    ''' naming its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Control_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Control_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' A handler attached twice to a Salida_Usuario event runs twice per completion. Pair each
    ''' AddHandler with exactly one RemoveHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Salida_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Salida_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for Entrada_Usuario that throws stops any handlers attached after it from running
    ''' for that completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Entrada_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Entrada_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' This is the _Todos variant of Get_Lista_Usuarios, with its own args type,
    ''' Get_Lista_Usuarios_TodosCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Lista_Usuarios_TodosCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Lista_Usuarios_TodosCompletedEventArgs)
    
    ''' <summary>
    ''' Recupera_Nombre_Cliente lives in the access namespace. The Clientes delegates in
    ''' Servicios_WebCloud share no type with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recupera_Nombre_ClienteCompletedEventHandler(ByVal sender As Object, ByVal e As Recupera_Nombre_ClienteCompletedEventArgs)
    
    ''' <summary>
    ''' A Devuelve_Situacion handler may omit both parameters when attached with AddressOf, but it
    ''' then has no access to e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_SituacionCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_SituacionCompletedEventArgs)
    
    ''' <summary>
    ''' The supervisor and plain Modifica_Clave_Acceso completions are separate types. A handler has
    ''' to be declared for the exact one it handles.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Clave_Acceso_el_SupervisorCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Clave_Acceso_el_SupervisorCompletedEventArgs)
    
    ''' <summary>
    ''' This is the plain Modifica_Clave_Acceso delegate, declared after the supervisor one. Each
    ''' names its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Clave_AccesoCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Clave_AccesoCompletedEventArgs)
    
    ''' <summary>
    ''' Revisa_Obligatorio_Clave and Modifica_Obligatorio_Clave, next, are separate types despite
    ''' the shared suffix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Revisa_Obligatorio_ClaveCompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_Obligatorio_ClaveCompletedEventArgs)
    
    ''' <summary>
    ''' Any change to Modifica_Obligatorio_ClaveCompletedEventArgs's name must also be made in this
    ''' signature, or this declaration stops compiling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Obligatorio_ClaveCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Obligatorio_ClaveCompletedEventArgs)
    
    ''' <summary>
    ''' Pone_Conectado and Pone_Desconectado each have their own delegate and args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Pone_ConectadoCompletedEventHandler(ByVal sender As Object, ByVal e As Pone_ConectadoCompletedEventArgs)
    
    ''' <summary>
    ''' Pone_Desconectado is declared right after Pone_Conectado. Code that handles both transitions
    ''' needs a handler for each delegate type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Pone_DesconectadoCompletedEventHandler(ByVal sender As Object, ByVal e As Pone_DesconectadoCompletedEventArgs)
    
    ''' <summary>
    ''' As a Sub delegate, Enviar_Correo_al_Usuario returns nothing to the raiser. Any outcome a
    ''' handler decides has to be stored by the handler itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Enviar_Correo_al_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Enviar_Correo_al_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' Tipo_de_Servidor_Cloud, Capacidad_Servidor and Espacio_en_Servidor_Cloud are declared close
    ''' together, but each is its own type with its own args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Tipo_de_Servidor_CloudCompletedEventHandler(ByVal sender As Object, ByVal e As Tipo_de_Servidor_CloudCompletedEventArgs)
    
    ''' <summary>
    ''' The identifier contains "ó". File encoding and the args type name must keep it exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Tiene_AceleraciónCompletedEventHandler(ByVal sender As Object, ByVal e As Tiene_AceleraciónCompletedEventArgs)
    
    ''' <summary>
    ''' A Capacidad_Servidor handler runs on whichever thread invokes the delegate, so code inside
    ''' it that touches UI or shared state must account for that thread.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Capacidad_ServidorCompletedEventHandler(ByVal sender As Object, ByVal e As Capacidad_ServidorCompletedEventArgs)
    
    ''' <summary>
    ''' This access-namespace delegate is unrelated by type to Espacio_Ocupado and
    ''' Espacio_Ocupado_Bytes in Servicios_WebCloud.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Espacio_en_Servidor_CloudCompletedEventHandler(ByVal sender As Object, ByVal e As Espacio_en_Servidor_CloudCompletedEventArgs)
    
    ''' <summary>
    ''' Devuelve_Lista_Clientes_Cloud names its own args type. A handler for Get_Lista_Usuarios
    ''' cannot be reused here unless its e parameter is a common base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_Lista_Clientes_CloudCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_Lista_Clientes_CloudCompletedEventArgs)
    
    ''' <summary>
    ''' Confirma_Acceso and Confirma_Acceso_Web are distinct delegates with distinct args types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Confirma_AccesoCompletedEventHandler(ByVal sender As Object, ByVal e As Confirma_AccesoCompletedEventArgs)
    
    ''' <summary>
    ''' Confirma_Acceso_Web follows Confirma_Acceso. Combining a delegate of one type with one of
    ''' the other through Delegate.Combine throws ArgumentException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Confirma_Acceso_WebCompletedEventHandler(ByVal sender As Object, ByVal e As Confirma_Acceso_WebCompletedEventArgs)
    
    ''' <summary>
    ''' Dominio_y_Ruta_Servidor_Cloud takes an Object and a
    ''' Dominio_y_Ruta_Servidor_CloudCompletedEventArgs. Nothing here ties it to Get_SubDominio.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Dominio_y_Ruta_Servidor_CloudCompletedEventHandler(ByVal sender As Object, ByVal e As Dominio_y_Ruta_Servidor_CloudCompletedEventArgs)
    
    ''' <summary>
    ''' Invoking a Nothing variable of this type throws NullReferenceException. Check for Nothing
    ''' before a direct Invoke.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_Numero_Licencias_DisponiblesCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_Numero_Licencias_DisponiblesCompletedEventArgs)
    
    ''' <summary>
    ''' Cambiar_SubAgente_del_Usuario has its own args type, separate from Get_Lista_SubAgentes in
    ''' the data namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Cambiar_SubAgente_del_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Cambiar_SubAgente_del_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' Guarda_RegistroTraspaso and Recupera_RegistroTraspaso complete through separate delegates
    ''' and args types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Guarda_RegistroTraspasoCompletedEventHandler(ByVal sender As Object, ByVal e As Guarda_RegistroTraspasoCompletedEventArgs)
    
    ''' <summary>
    ''' Recupera_RegistroTraspaso is the last delegate in the access namespace. Its handlers receive
    ''' a Recupera_RegistroTraspasoCompletedEventArgs, distinct from the Guarda_RegistroTraspaso
    ''' args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recupera_RegistroTraspasoCompletedEventHandler(ByVal sender As Object, ByVal e As Recupera_RegistroTraspasoCompletedEventArgs)
    
End Namespace
