' Wraps a set of remote SOAP operations as typed client calls on a partial class derived from
' SoapHttpClientProtocol. Every operation here sends only strings: a credential pair (User, Psw),
' a Tipo value and any operation-specific arguments go out, and a single string comes back. Most
' operations have three routes: a blocking function that calls Invoke and unpacks results(0), a
' short Async overload that forwards with no state, and a full Async overload that creates a
' completion delegate on first use and calls InvokeAsync. When an async call ends, a private
' handler turns the library's InvokeCompletedEventArgs into an operation-specific argument object
' and raises the matching Completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicio_LorleTor
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub FicheroAgenda_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String)
            ' Passing Nothing as userState means the caller gets no token back in the Completed
            ' event, so it cannot tell overlapping FicheroAgenda_Get_CRIP calls apart. Callers
            ' that may start several calls, or that want to cancel one through CancelAsync, should
            ' use the overload that takes a state.
            Me.FicheroAgenda_Get_CRIPAsync(User, Psw, NumPosFch_3, NomFichero, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FicheroAgenda_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate is created on the first async call and kept in the field, so later
            ' calls reuse the same callback. Because the field is tested for Nothing first, the
            ' AddressOf on the next line runs at most once per client instance unless something
            ' clears the field.
            If (Me.FicheroAgenda_Get_CRIPOperationCompleted Is Nothing) Then
                Me.FicheroAgenda_Get_CRIPOperationCompleted = AddressOf Me.OnFicheroAgenda_Get_CRIPOperationCompleted
            End If
            ' The string names the operation, and the library looks it up among this class's
            ' methods to find the SOAP metadata. The array is matched to the request elements by
            ' position, so {User, Psw, NumPosFch_3, NomFichero, Tipo} must keep this order. The
            ' call returns at once, and the delegate runs when the response, a fault or a
            ' cancellation arrives.
            Me.InvokeAsync("FicheroAgenda_Get_CRIP", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo}, Me.FicheroAgenda_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The parameter is typed Object because the library hands the completion over through a
        ''' SendOrPostCallback. In practice it is the InvokeCompletedEventArgs built for this
        ''' operation.
        ''' </summary>
        Private Sub OnFicheroAgenda_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' VB keeps a hidden backing field for each event, named after the event plus "Event".
            ' Testing it here skips building the argument object when no handler is attached.
            ' RaiseEvent with no handlers would do nothing anyway, so this check saves an
            ' allocation and does not change behaviour.
            If (Not (Me.FicheroAgenda_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the deserialized return values, while Error and Cancelled report
                ' a fault, a transport failure or a cancelled call. UserState echoes the token
                ' given to the async overload, or Nothing when the short overload was used.
                RaiseEvent FicheroAgenda_Get_CRIPCompleted(Me, New FicheroAgenda_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerPorcentajeCompresion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VerPorcentajeCompresion(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Invoke blocks until the response arrives. It finds the SOAP attribute by the name
            ' string, so renaming this function without changing the literal breaks the call. A
            ' SOAP fault or network failure comes back as an exception rather than a return value.
            Dim results() As Object = Me.Invoke("VerPorcentajeCompresion", New Object() {User, Psw, Tipo})
            ' With one String return value, results holds one element, and index 0 is that value.
            ' If the response element is absent or nil, results(0) is Nothing, and CType passes
            ' Nothing through to the caller as a Nothing string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VerPorcentajeCompresionAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards with no user state, so the Completed event reports Nothing in UserState.
            Me.VerPorcentajeCompresionAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VerPorcentajeCompresionAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Same create-once pattern as the other operations. The field is shared by every
            ' VerPorcentajeCompresion async call made on this instance.
            If (Me.VerPorcentajeCompresionOperationCompleted Is Nothing) Then
                Me.VerPorcentajeCompresionOperationCompleted = AddressOf Me.OnVerPorcentajeCompresionOperationCompleted
            End If
            ' Three values are sent, matching the blocking function. Both routes must keep the
            ' same argument order so the server reads User, Psw and Tipo the same way.
            Me.InvokeAsync("VerPorcentajeCompresion", New Object() {User, Psw, Tipo}, Me.VerPorcentajeCompresionOperationCompleted, userState)
        End Sub
        
        Private Sub OnVerPorcentajeCompresionOperationCompleted(ByVal arg As Object)
            ' Skipping the conversion when nobody listens avoids an allocation per response.
            If (Not (Me.VerPorcentajeCompresionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VerPorcentajeCompresionCompleted(Me, New VerPorcentajeCompresionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificarPorcentajeCompresion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ModificarPorcentajeCompresion(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Value01 As String) As String
            ' Value01 is passed as text and is not checked or converted on this side. Whatever
            ' format the server expects for the new value, the caller must produce it before
            ' calling.
            Dim results() As Object = Me.Invoke("ModificarPorcentajeCompresion", New Object() {User, Psw, Tipo, Value01})
            ' The server's reply string is passed back unchanged. Any success or failure meaning
            ' encoded in it has to be interpreted by the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ModificarPorcentajeCompresionAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Value01 As String)
            ' Forwards with Nothing as state. Use the five-argument overload when the result must
            ' be matched to a particular request.
            Me.ModificarPorcentajeCompresionAsync(User, Psw, Tipo, Value01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ModificarPorcentajeCompresionAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Value01 As String, ByVal userState As Object)
            ' Delegate created on first use and then reused for later
            ' ModificarPorcentajeCompresion async calls.
            If (Me.ModificarPorcentajeCompresionOperationCompleted Is Nothing) Then
                Me.ModificarPorcentajeCompresionOperationCompleted = AddressOf Me.OnModificarPorcentajeCompresionOperationCompleted
            End If
            ' Argument order {User, Psw, Tipo, Value01} matches the blocking function. Swapping
            ' Tipo and Value01 would still compile, because both are strings.
            Me.InvokeAsync("ModificarPorcentajeCompresion", New Object() {User, Psw, Tipo, Value01}, Me.ModificarPorcentajeCompresionOperationCompleted, userState)
        End Sub
        
        Private Sub OnModificarPorcentajeCompresionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ModificarPorcentajeCompresionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event argument wraps the raw results array. The string result is read from
                ' it later by the event's handler.
                RaiseEvent ModificarPorcentajeCompresionCompleted(Me, New ModificarPorcentajeCompresionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Guarda_Registro_WebSer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Guarda_Registro_WebSer(ByVal User As String, ByVal Psw As String, ByVal Tipo_Fichero As String, ByVal Numero_Fichero As String, ByVal NumFicha As String, ByVal NommbreFichero As String) As String
            ' Six strings are sent in this order: User, Psw, Tipo_Fichero, Numero_Fichero,
            ' NumFicha, NommbreFichero. All are plain String, so the compiler cannot catch values
            ' passed in the wrong order.
            Dim results() As Object = Me.Invoke("Guarda_Registro_WebSer", New Object() {User, Psw, Tipo_Fichero, Numero_Fichero, NumFicha, NommbreFichero})
            ' Index 0 holds the operation's only return value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Guarda_Registro_WebSerAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo_Fichero As String, ByVal Numero_Fichero As String, ByVal NumFicha As String, ByVal NommbreFichero As String)
            ' Same six arguments plus Nothing for the user state.
            Me.Guarda_Registro_WebSerAsync(User, Psw, Tipo_Fichero, Numero_Fichero, NumFicha, NommbreFichero, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Guarda_Registro_WebSerAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo_Fichero As String, ByVal Numero_Fichero As String, ByVal NumFicha As String, ByVal NommbreFichero As String, ByVal userState As Object)
            ' Delegate is created on first use; later Guarda_Registro_WebSer async calls on this
            ' instance share it.
            If (Me.Guarda_Registro_WebSerOperationCompleted Is Nothing) Then
                Me.Guarda_Registro_WebSerOperationCompleted = AddressOf Me.OnGuarda_Registro_WebSerOperationCompleted
            End If
            ' The array must list the six values in the same order as the synchronous call, or the
            ' server will see them under the wrong element names.
            Me.InvokeAsync("Guarda_Registro_WebSer", New Object() {User, Psw, Tipo_Fichero, Numero_Fichero, NumFicha, NommbreFichero}, Me.Guarda_Registro_WebSerOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuarda_Registro_WebSerOperationCompleted(ByVal arg As Object)
            If (Not (Me.Guarda_Registro_WebSerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised through the context the library captured when InvokeAsync started. Under
                ' a UI synchronization context, handlers run on that UI thread.
                RaiseEvent Guarda_Registro_WebSerCompleted(Me, New Guarda_Registro_WebSerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Crea_Directorios_Inicial_Lorletor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Crea_Directorios_Inicial_Lorletor(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Sends only the credentials and Tipo. Any effect of the operation happens on the
            ' server and is reported through the returned string.
            Dim results() As Object = Me.Invoke("Crea_Directorios_Inicial_Lorletor", New Object() {User, Psw, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Crea_Directorios_Inicial_LorletorAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards to the state-taking overload with Nothing.
            Me.Crea_Directorios_Inicial_LorletorAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Crea_Directorios_Inicial_LorletorAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Delegate is built once and reused, as for the other operations.
            If (Me.Crea_Directorios_Inicial_LorletorOperationCompleted Is Nothing) Then
                Me.Crea_Directorios_Inicial_LorletorOperationCompleted = AddressOf Me.OnCrea_Directorios_Inicial_LorletorOperationCompleted
            End If
            ' The operation-name string is what selects this operation over the DEMO variant
            ' further down. The argument arrays of the two are identical.
            Me.InvokeAsync("Crea_Directorios_Inicial_Lorletor", New Object() {User, Psw, Tipo}, Me.Crea_Directorios_Inicial_LorletorOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrea_Directorios_Inicial_LorletorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Crea_Directorios_Inicial_LorletorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the operation-specific argument object from the library's results, error,
                ' cancellation flag and state.
                RaiseEvent Crea_Directorios_Inicial_LorletorCompleted(Me, New Crea_Directorios_Inicial_LorletorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Crea_Directorios_Inicial_Lorletor_DEMO", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Crea_Directorios_Inicial_Lorletor_DEMO(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' This is the demo counterpart of Crea_Directorios_Inicial_Lorletor. Its request
            ' carries the same three values, so a mix-up between the two is not caught by the
            ' compiler.
            Dim results() As Object = Me.Invoke("Crea_Directorios_Inicial_Lorletor_DEMO", New Object() {User, Psw, Tipo})
            ' Index 0 is the only return value of the DEMO operation.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Crea_Directorios_Inicial_Lorletor_DEMOAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Short overload; the Completed event will carry Nothing as UserState.
            Me.Crea_Directorios_Inicial_Lorletor_DEMOAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Crea_Directorios_Inicial_Lorletor_DEMOAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' This field is separate from the one for the non-DEMO operation, so each has its own
            ' completion callback.
            If (Me.Crea_Directorios_Inicial_Lorletor_DEMOOperationCompleted Is Nothing) Then
                Me.Crea_Directorios_Inicial_Lorletor_DEMOOperationCompleted = AddressOf Me.OnCrea_Directorios_Inicial_Lorletor_DEMOOperationCompleted
            End If
            ' The literal must say "_DEMO"; dropping the suffix would silently call the other
            ' operation with the same three values.
            Me.InvokeAsync("Crea_Directorios_Inicial_Lorletor_DEMO", New Object() {User, Psw, Tipo}, Me.Crea_Directorios_Inicial_Lorletor_DEMOOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrea_Directorios_Inicial_Lorletor_DEMOOperationCompleted(ByVal arg As Object)
            If (Not (Me.Crea_Directorios_Inicial_Lorletor_DEMOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the DEMO-specific event, not the event of the non-DEMO operation, so
                ' handlers must subscribe to this one separately.
                RaiseEvent Crea_Directorios_Inicial_Lorletor_DEMOCompleted(Me, New Crea_Directorios_Inicial_Lorletor_DEMOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modificar_Numero_BD", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modificar_Numero_BD(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Modifica01 As String) As String
            ' Modifica01 is sent as text after Tipo. The server decides how to parse it, so
            ' numeric values must be turned into strings by the caller.
            Dim results() As Object = Me.Invoke("Modificar_Numero_BD", New Object() {User, Psw, Tipo, Modifica01})
            ' The reply string is returned without any checks. A failed update shows up either as
            ' an exception from Invoke or as whatever the server writes into this string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Modificar_Numero_BDAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Modifica01 As String)
            ' Forwards with Nothing as the user state.
            Me.Modificar_Numero_BDAsync(User, Psw, Tipo, Modifica01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Modificar_Numero_BDAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Modifica01 As String, ByVal userState As Object)
            ' Delegate is created only on the first async call.
            If (Me.Modificar_Numero_BDOperationCompleted Is Nothing) Then
                Me.Modificar_Numero_BDOperationCompleted = AddressOf Me.OnModificar_Numero_BDOperationCompleted
            End If
            ' Order {User, Psw, Tipo, Modifica01} mirrors the blocking function.
            Me.InvokeAsync("Modificar_Numero_BD", New Object() {User, Psw, Tipo, Modifica01}, Me.Modificar_Numero_BDOperationCompleted, userState)
        End Sub
        
        Private Sub OnModificar_Numero_BDOperationCompleted(ByVal arg As Object)
            If (Not (Me.Modificar_Numero_BDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the sender as this client instance. That lets one handler serve
                ' several clients.
                RaiseEvent Modificar_Numero_BDCompleted(Me, New Modificar_Numero_BDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Causas_Anulacion_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Causas_Anulacion_Get(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Num01 As String) As String
            ' Num01 travels as a string after Tipo. With the wrapped parameter style, each value
            ' becomes a child element named after its parameter inside the request element.
            Dim results() As Object = Me.Invoke("Causas_Anulacion_Get", New Object() {User, Psw, Tipo, Num01})
            ' Index 0 holds the single string result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Causas_Anulacion_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Num01 As String)
            ' Short overload without state.
            Me.Causas_Anulacion_GetAsync(User, Psw, Tipo, Num01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Causas_Anulacion_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Num01 As String, ByVal userState As Object)
            ' The callback field is set once and then reused.
            If (Me.Causas_Anulacion_GetOperationCompleted Is Nothing) Then
                Me.Causas_Anulacion_GetOperationCompleted = AddressOf Me.OnCausas_Anulacion_GetOperationCompleted
            End If
            ' Same four values in the same order as the synchronous call.
            Me.InvokeAsync("Causas_Anulacion_Get", New Object() {User, Psw, Tipo, Num01}, Me.Causas_Anulacion_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnCausas_Anulacion_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Causas_Anulacion_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the call failed, and Cancelled when CancelAsync stopped it.
                ' Handlers should check both before reading the result.
                RaiseEvent Causas_Anulacion_GetCompleted(Me, New Causas_Anulacion_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Revisa_Agenda", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Revisa_Agenda(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal FechaAviso01 As String, ByVal HoraAviso01 As String) As String
            ' FechaAviso01 and HoraAviso01 are strings, so no date or time formatting happens
            ' here. The caller must format them the way the server parses them. For example, a
            ' date written day-first is sent exactly as written.
            Dim results() As Object = Me.Invoke("Revisa_Agenda", New Object() {User, Psw, Tipo, Usuario01, FechaAviso01, HoraAviso01})
            ' The server's reply comes back as one string in results(0).
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Revisa_AgendaAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal FechaAviso01 As String, ByVal HoraAviso01 As String)
            ' Forwards the six values with Nothing as state.
            Me.Revisa_AgendaAsync(User, Psw, Tipo, Usuario01, FechaAviso01, HoraAviso01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Revisa_AgendaAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal FechaAviso01 As String, ByVal HoraAviso01 As String, ByVal userState As Object)
            ' Callback is created on first use and kept for later Revisa_Agenda async calls.
            If (Me.Revisa_AgendaOperationCompleted Is Nothing) Then
                Me.Revisa_AgendaOperationCompleted = AddressOf Me.OnRevisa_AgendaOperationCompleted
            End If
            ' The argument order matches the blocking function. The two date and time strings must
            ' stay in positions five and six.
            Me.InvokeAsync("Revisa_Agenda", New Object() {User, Psw, Tipo, Usuario01, FechaAviso01, HoraAviso01}, Me.Revisa_AgendaOperationCompleted, userState)
        End Sub
        
        Private Sub OnRevisa_AgendaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Revisa_AgendaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event argument object carries the raw results, error, cancellation flag and
                ' state.
                RaiseEvent Revisa_AgendaCompleted(Me, New Revisa_AgendaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Chequea_Estado_Servidor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Chequea_Estado_Servidor(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Unlike the operations that take extra arguments, this call sends only the
            ' credentials and Tipo. If the server cannot be reached, Invoke throws rather than
            ' returning a status string.
            Dim results() As Object = Me.Invoke("Chequea_Estado_Servidor", New Object() {User, Psw, Tipo})
            ' Index 0 is the status string the server returns.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Chequea_Estado_ServidorAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards with Nothing as state.
            Me.Chequea_Estado_ServidorAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Chequea_Estado_ServidorAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Delegate is created once per instance.
            If (Me.Chequea_Estado_ServidorOperationCompleted Is Nothing) Then
                Me.Chequea_Estado_ServidorOperationCompleted = AddressOf Me.OnChequea_Estado_ServidorOperationCompleted
            End If
            ' On failure, the async route reports the error through the Completed event's Error
            ' property instead of throwing from this call.
            Me.InvokeAsync("Chequea_Estado_Servidor", New Object() {User, Psw, Tipo}, Me.Chequea_Estado_ServidorOperationCompleted, userState)
        End Sub
        
        Private Sub OnChequea_Estado_ServidorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Chequea_Estado_ServidorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the error or cancellation through the argument object built
                ' here.
                RaiseEvent Chequea_Estado_ServidorCompleted(Me, New Chequea_Estado_ServidorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Devuelve_Lista_Modelos_Documentos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Devuelve_Lista_Modelos_Documentos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' The list comes back packed into one string. Splitting it into entries is up to the
            ' caller.
            Dim results() As Object = Me.Invoke("Devuelve_Lista_Modelos_Documentos", New Object() {User, Psw, Tipo})
            ' Returns results(0) unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Devuelve_Lista_Modelos_DocumentosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Short overload with Nothing as state.
            Me.Devuelve_Lista_Modelos_DocumentosAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Devuelve_Lista_Modelos_DocumentosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' The callback field is filled only when it is still Nothing.
            If (Me.Devuelve_Lista_Modelos_DocumentosOperationCompleted Is Nothing) Then
                Me.Devuelve_Lista_Modelos_DocumentosOperationCompleted = AddressOf Me.OnDevuelve_Lista_Modelos_DocumentosOperationCompleted
            End If
            ' Same three values as the synchronous call, in the same order.
            Me.InvokeAsync("Devuelve_Lista_Modelos_Documentos", New Object() {User, Psw, Tipo}, Me.Devuelve_Lista_Modelos_DocumentosOperationCompleted, userState)
        End Sub
        
        Private Sub OnDevuelve_Lista_Modelos_DocumentosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Devuelve_Lista_Modelos_DocumentosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event for the general list. The Inmobiliaria list below has a
                ' separate event.
                RaiseEvent Devuelve_Lista_Modelos_DocumentosCompleted(Me, New Devuelve_Lista_Modelos_DocumentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Devuelve_Lista_Modelos_Documentos_Inmobiliaria", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Devuelve_Lista_Modelos_Documentos_Inmobiliaria(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' The request carries the same three values as Devuelve_Lista_Modelos_Documentos. Only
            ' the operation name tells the server which list to return.
            Dim results() As Object = Me.Invoke("Devuelve_Lista_Modelos_Documentos_Inmobiliaria", New Object() {User, Psw, Tipo})
            ' The reply string sits at index 0 of the results array.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Devuelve_Lista_Modelos_Documentos_InmobiliariaAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards with Nothing as the user state.
            Me.Devuelve_Lista_Modelos_Documentos_InmobiliariaAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Devuelve_Lista_Modelos_Documentos_InmobiliariaAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Delegate is created on first use and reused afterwards.
            If (Me.Devuelve_Lista_Modelos_Documentos_InmobiliariaOperationCompleted Is Nothing) Then
                Me.Devuelve_Lista_Modelos_Documentos_InmobiliariaOperationCompleted = AddressOf Me.OnDevuelve_Lista_Modelos_Documentos_InmobiliariaOperationCompleted
            End If
            ' The long name in the literal must match this class's function exactly, or the
            ' library cannot find the SOAP metadata.
            Me.InvokeAsync("Devuelve_Lista_Modelos_Documentos_Inmobiliaria", New Object() {User, Psw, Tipo}, Me.Devuelve_Lista_Modelos_Documentos_InmobiliariaOperationCompleted, userState)
        End Sub
        
        Private Sub OnDevuelve_Lista_Modelos_Documentos_InmobiliariaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Devuelve_Lista_Modelos_Documentos_InmobiliariaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results in the Inmobiliaria-specific argument type for subscribers.
                RaiseEvent Devuelve_Lista_Modelos_Documentos_InmobiliariaCompleted(Me, New Devuelve_Lista_Modelos_Documentos_InmobiliariaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Copia_Default_en_NuevoCliente", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Copia_Default_en_NuevoCliente(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Sends the credentials and Tipo. What the server copies, and where, is not visible to
            ' this client beyond the returned string.
            Dim results() As Object = Me.Invoke("Copia_Default_en_NuevoCliente", New Object() {User, Psw, Tipo})
            ' Index 0 is the single string result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Copia_Default_en_NuevoClienteAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards with Nothing, so the Completed event's UserState will be Nothing.
            Me.Copia_Default_en_NuevoClienteAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Copia_Default_en_NuevoClienteAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' The callback is created on the first async call. The same field is then reused for
            ' later calls on this instance.
            If (Me.Copia_Default_en_NuevoClienteOperationCompleted Is Nothing) Then
                Me.Copia_Default_en_NuevoClienteOperationCompleted = AddressOf Me.OnCopia_Default_en_NuevoClienteOperationCompleted
            End If
            ' Same three values as the blocking function. The call returns immediately, and the
            ' outcome arrives through the completion callback set up just above.
            Me.InvokeAsync("Copia_Default_en_NuevoCliente", New Object() {User, Psw, Tipo}, Me.Copia_Default_en_NuevoClienteOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
