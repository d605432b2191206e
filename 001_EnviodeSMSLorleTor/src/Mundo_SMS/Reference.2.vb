' Declares one completion-callback delegate for each asynchronous Mundo_SMS web-service operation.
' Each delegate takes the sending object and an args object whose type is named after the
' operation, so a handler receives the outcome typed for that single operation.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Mundo_SMS

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub getreportCompletedEventHandler(ByVal sender As Object, ByVal e As getreportCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub getreport_callCompletedEventHandler(ByVal sender As Object, ByVal e As getreport_callCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub quotesmsCompletedEventHandler(ByVal sender As Object, ByVal e As quotesmsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub scheduled_sendingsCompletedEventHandler(ByVal sender As Object, ByVal e As scheduled_sendingsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub sendcallCompletedEventHandler(ByVal sender As Object, ByVal e As sendcallCompletedEventArgs)

    ''' <summary>
    ''' sendsms and sendsms_cert get separate delegate and args types, so code listening for both
    ''' completions works with two distinct args types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub sendsmsCompletedEventHandler(ByVal sender As Object, ByVal e As sendsmsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483")>  _
    Public Delegate Sub sendsms_certCompletedEventHandler(ByVal sender As Object, ByVal e As sendsms_certCompletedEventArgs)

End Namespace
