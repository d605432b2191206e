' Declares the completion-callback delegates for the asynchronous operations of the
' Servicio_Acceso_LorleTor web service. Callers qualify these types with that namespace spelling,
' not the folder's Service_Acceso_LorleTor. The operations cover licences, server domain, space,
' type and capacity, client lists, passwords, user lists and permissions, user entry and exit,
' connection state, e-mail and transfer records. Each delegate pairs the sender with an args type
' named after its operation, so renaming an operation means renaming the delegate and its args
' type together.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicio_Acceso_LorleTor

    ''' <summary>
    ''' Each delegate takes sender As Object first and the operation's args second. A method
    ''' attached with AddressOf receives the object that raised the completion and the outcome of
    ''' that one call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_Numero_Licencias_DisponiblesCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_Numero_Licencias_DisponiblesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Dominio_y_Ruta_Servidor_LorleTorCompletedEventHandler(ByVal sender As Object, ByVal e As Dominio_y_Ruta_Servidor_LorleTorCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Espacio_en_Servidor_LorleTorCompletedEventHandler(ByVal sender As Object, ByVal e As Espacio_en_Servidor_LorleTorCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_Lista_Clientes_LorleTorCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_Lista_Clientes_LorleTorCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Obligatorio_ClaveCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Obligatorio_ClaveCompletedEventArgs)

    ''' <summary>
    ''' The identifier Tiene_Aceleración contains an accented letter, which Visual Basic accepts.
    ''' The file must be saved in an encoding that keeps it, or this name no longer matches the
    ''' declaration of its args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Tiene_AceleraciónCompletedEventHandler(ByVal sender As Object, ByVal e As Tiene_AceleraciónCompletedEventArgs)

    ''' <summary>
    ''' Revisa_Obligatorio_Clave and Modifica_Obligatorio_Clave above are separate operations with
    ''' separate callback types, so a completion of one never arrives through the other's delegate
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Revisa_Obligatorio_ClaveCompletedEventHandler(ByVal sender As Object, ByVal e As Revisa_Obligatorio_ClaveCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Lista_UsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Lista_UsuariosCompletedEventArgs)

    ''' <summary>
    ''' Get_Lista_Usuarios_Todos has its own args type, distinct from Get_Lista_Usuarios above, even
    ''' though the two names differ only by a suffix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Lista_Usuarios_TodosCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Lista_Usuarios_TodosCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_SubDominioCompletedEventHandler(ByVal sender As Object, ByVal e As Get_SubDominioCompletedEventArgs)

    ''' <summary>
    ''' Recupera_RegistroTraspaso and Guarda_RegistroTraspaso below form a read and write pair, and
    ''' each completes through its own delegate. Nothing here links them, so the order of a save and
    ''' a later read is up to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recupera_RegistroTraspasoCompletedEventHandler(ByVal sender As Object, ByVal e As Recupera_RegistroTraspasoCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Guarda_RegistroTraspasoCompletedEventHandler(ByVal sender As Object, ByVal e As Guarda_RegistroTraspasoCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Confirma_AccesoCompletedEventHandler(ByVal sender As Object, ByVal e As Confirma_AccesoCompletedEventArgs)

    ''' <summary>
    ''' Confirma_Acceso_Web has a separate callback type from Confirma_Acceso above, so the two
    ''' checks report completion independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Confirma_Acceso_WebCompletedEventHandler(ByVal sender As Object, ByVal e As Confirma_Acceso_WebCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Clave_AccesoCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Clave_AccesoCompletedEventArgs)

    ''' <summary>
    ''' The supervisor variants each have their own types: Put and Get of permissions here, and
    ''' Modifica_Clave_Acceso_el_Supervisor below. They are separate from the user-level
    ''' Get_Permisos_Usuario and Modifica_Clave_Acceso.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Put_Permisos_Usuarios_el_SupervisorCompletedEventHandler(ByVal sender As Object, ByVal e As Put_Permisos_Usuarios_el_SupervisorCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Permisos_Usuarios_el_SupervisorCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Permisos_Usuarios_el_SupervisorCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Clave_Acceso_el_SupervisorCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Clave_Acceso_el_SupervisorCompletedEventArgs)

    ''' <summary>
    ''' Entrada_Usuario and Salida_Usuario below complete through separate delegates, as do
    ''' Pone_Conectado and Pone_Desconectado further down, so each start and end call is reported on
    ''' its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Entrada_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Entrada_UsuarioCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Salida_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Salida_UsuarioCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Control_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Control_UsuarioCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Enviar_Correo_al_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Enviar_Correo_al_UsuarioCompletedEventArgs)

    ''' <summary>
    ''' Modifica_Correo_Usuario and Recupera_Correo_Usuario are a write and read pair with separate
    ''' callbacks, like Enviar_Correo_al_Usuario above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Modifica_Correo_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Modifica_Correo_UsuarioCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recupera_Correo_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Recupera_Correo_UsuarioCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recupera_Nombre_ClienteCompletedEventHandler(ByVal sender As Object, ByVal e As Recupera_Nombre_ClienteCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Tipo_de_Servidor_LorleTorCompletedEventHandler(ByVal sender As Object, ByVal e As Tipo_de_Servidor_LorleTorCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Get_Permisos_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Permisos_UsuarioCompletedEventArgs)

    ''' <summary>
    ''' The names sender and e are only labels; a handler method may name its parameters differently
    ''' as long as the parameter types line up.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Cambiar_SubAgente_del_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Cambiar_SubAgente_del_UsuarioCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Pone_ConectadoCompletedEventHandler(ByVal sender As Object, ByVal e As Pone_ConectadoCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Pone_DesconectadoCompletedEventHandler(ByVal sender As Object, ByVal e As Pone_DesconectadoCompletedEventArgs)

    ''' <summary>
    ''' Capacidad_Servidor is separate from Espacio_en_Servidor_LorleTor and
    ''' Tipo_de_Servidor_LorleTor above, and each server query completes through its own type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Capacidad_ServidorCompletedEventHandler(ByVal sender As Object, ByVal e As Capacidad_ServidorCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Devuelve_SituacionCompletedEventHandler(ByVal sender As Object, ByVal e As Devuelve_SituacionCompletedEventArgs)
End Namespace
