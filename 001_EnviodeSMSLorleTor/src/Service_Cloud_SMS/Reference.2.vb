' Declares the completion-callback delegates for the Service_Cloud_SMS operations that save, list,
' fetch and delete SMS models. Each pairs the sender with an args type named after its operation.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Service_Cloud_SMS

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Guarda_Modelo_SMSCompletedEventHandler(ByVal sender As Object, ByVal e As Guarda_Modelo_SMSCompletedEventArgs)

    ''' <summary>
    ''' Only this name uses the plural Modelos, so its args type is
    ''' Lista_Modelos_SMSCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Lista_Modelos_SMSCompletedEventHandler(ByVal sender As Object, ByVal e As Lista_Modelos_SMSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Recupera_Modelo_SMSCompletedEventHandler(ByVal sender As Object, ByVal e As Recupera_Modelo_SMSCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub Borrar_Modelo_SMSCompletedEventHandler(ByVal sender As Object, ByVal e As Borrar_Modelo_SMSCompletedEventArgs)
End Namespace
