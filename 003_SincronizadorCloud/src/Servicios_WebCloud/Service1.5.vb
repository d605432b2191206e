' A SOAP client proxy that calls web methods on a remote service. Each operation comes as a pair.
' The synchronous function blocks on Invoke and casts the first result to String. The asynchronous
' sub starts InvokeAsync and later raises a typed Completed event. Each async path shares a lazily
' created callback field with its private completion handler. That handler turns the generic
' InvokeCompletedEventArgs into the operation-specific event arguments.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_WebCloud
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<comentarios/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerPorcentajeCompresion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function VerPorcentajeCompresion(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Invoke serializes the array in this exact order into the wrapped request elements,
            ' so reordering the array breaks the call. A SOAP fault from the server comes back as
            ' an exception rather than a return value.
            Dim results() As Object = Me.Invoke("VerPorcentajeCompresion", New Object() {User, Psw, Tipo})
            ' The single return value is the first element of the results. With Option Strict Off,
            ' CType of a missing or null element yields Nothing instead of throwing.
            Return CType(results(0),String)
        End Function
        
        '''<comentarios/>
        Public Overloads Sub VerPorcentajeCompresionAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Passing Nothing as user state means handlers cannot tell overlapping calls of this
            ' operation apart by their state.
            Me.VerPorcentajeCompresionAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<comentarios/>
        Public Overloads Sub VerPorcentajeCompresionAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused for every later async
            ' call of this operation.
            If (Me.VerPorcentajeCompresionOperationCompleted Is Nothing) Then
                Me.VerPorcentajeCompresionOperationCompleted = AddressOf Me.OnVerPorcentajeCompresionOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback runs when the response, an error or a
            ' cancellation arrives, and userState travels with it unchanged.
            Me.InvokeAsync("VerPorcentajeCompresion", New Object() {User, Psw, Tipo}, Me.VerPorcentajeCompresionOperationCompleted, userState)
        End Sub
        
        Private Sub OnVerPorcentajeCompresionOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing when no handler is attached, so no event
            ' arguments are built in that case.
            If (Not (Me.VerPorcentajeCompresionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as received, so handlers must
                ' check Error and Cancelled before using the result.
                RaiseEvent VerPorcentajeCompresionCompleted(Me, New VerPorcentajeCompresionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<comentarios/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificarPorcentajeCompresion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ModificarPorcentajeCompresion(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Value01 As String) As String
            ' Value01 is sent as a string alongside the credentials and Tipo, matching the four
            ' wrapped request elements in this order.
            Dim results() As Object = Me.Invoke("ModificarPorcentajeCompresion", New Object() {User, Psw, Tipo, Value01})
            Return CType(results(0),String)
        End Function
        
        '''<comentarios/>
        Public Overloads Sub ModificarPorcentajeCompresionAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Value01 As String)
            ' This forwards with a null user state, like the other short async overloads.
            Me.ModificarPorcentajeCompresionAsync(User, Psw, Tipo, Value01, Nothing)
        End Sub
        
        '''<comentarios/>
        Public Overloads Sub ModificarPorcentajeCompresionAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Value01 As String, ByVal userState As Object)
            ' The callback is created lazily, with the same reuse pattern as the other operations.
            If (Me.ModificarPorcentajeCompresionOperationCompleted Is Nothing) Then
                Me.ModificarPorcentajeCompresionOperationCompleted = AddressOf Me.OnModificarPorcentajeCompresionOperationCompleted
            End If
            ' Argument order here must stay the same as in the synchronous call, because both
            ' serialize the same request.
            Me.InvokeAsync("ModificarPorcentajeCompresion", New Object() {User, Psw, Tipo, Value01}, Me.ModificarPorcentajeCompresionOperationCompleted, userState)
        End Sub
        
        Private Sub OnModificarPorcentajeCompresionOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no subscriber is attached, and the completion is then
            ' silently dropped.
            If (Not (Me.ModificarPorcentajeCompresionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ModificarPorcentajeCompresionCompleted(Me, New ModificarPorcentajeCompresionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<comentarios/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_Lista_SubAgentes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Get_Lista_SubAgentes(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' The result is returned as a single string, so any list structure in it must be
            ' parsed by the caller.
            Dim results() As Object = Me.Invoke("Get_Lista_SubAgentes", New Object() {User, Psw, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<comentarios/>
        Public Overloads Sub Get_Lista_SubAgentesAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            Me.Get_Lista_SubAgentesAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<comentarios/>
        Public Overloads Sub Get_Lista_SubAgentesAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Get_Lista_SubAgentesOperationCompleted Is Nothing) Then
                Me.Get_Lista_SubAgentesOperationCompleted = AddressOf Me.OnGet_Lista_SubAgentesOperationCompleted
            End If
            ' Concurrent calls share one callback delegate and are told apart only through
            ' userState.
            Me.InvokeAsync("Get_Lista_SubAgentes", New Object() {User, Psw, Tipo}, Me.Get_Lista_SubAgentesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Lista_SubAgentesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_Lista_SubAgentesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised from the completion callback, not from inside
                ' Get_Lista_SubAgentesAsync.
                RaiseEvent Get_Lista_SubAgentesCompleted(Me, New Get_Lista_SubAgentesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<comentarios/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Guarda_Registro_WebSer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Guarda_Registro_WebSer(ByVal User As String, ByVal Psw As String, ByVal Tipo_Fichero As String, ByVal Numero_Fichero As String, ByVal NumFicha As String, ByVal NommbreFichero As String) As String
            ' The six string arguments map to the wrapped request elements in this order.
            ' NommbreFichero keeps its spelling because only its position reaches the request.
            Dim results() As Object = Me.Invoke("Guarda_Registro_WebSer", New Object() {User, Psw, Tipo_Fichero, Numero_Fichero, NumFicha, NommbreFichero})
            Return CType(results(0),String)
        End Function
        
        '''<comentarios/>
        Public Overloads Sub Guarda_Registro_WebSerAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo_Fichero As String, ByVal Numero_Fichero As String, ByVal NumFicha As String, ByVal NommbreFichero As String)
            ' The short overload supplies Nothing as user state and forwards to the overload that
            ' also takes a state.
            Me.Guarda_Registro_WebSerAsync(User, Psw, Tipo_Fichero, Numero_Fichero, NumFicha, NommbreFichero, Nothing)
        End Sub
        
    End Class
    
End Namespace
