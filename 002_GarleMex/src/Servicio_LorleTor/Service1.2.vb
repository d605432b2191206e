' Client-side SOAP proxy that calls remote operations over HTTP, offering each operation both as a
' blocking function and as an asynchronous call that later raises an event. The blocking form
' passes its arguments to the base class Invoke, which sends them as a wrapped literal document
' request and returns the response elements as an object array whose first item is the string
' result. The asynchronous form stores a per-operation completion callback the first time it runs
' and hands it to InvokeAsync along with a caller token. When the reply arrives, that callback
' raises the matching Completed event with the results, any error, the cancel flag and the token.
' Every operation shown here sends the same five string arguments in the same order.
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
        Public Event Propietarios01_Get_CRIPCompleted As Propietarios01_Get_CRIPCompletedEventHandler
        
        '''<remarks/>
        Public Event Propietarios01_Put_CRIPCompleted As Propietarios01_Put_CRIPCompletedEventHandler
        
        '''<remarks/>
        Public Event Inmuebles01_GetCompleted As Inmuebles01_GetCompletedEventHandler
        
        '''<remarks/>
        Public Event Inmuebles01_PutCompleted As Inmuebles01_PutCompletedEventHandler
        
        '''<remarks/>
        Public Event Inmuebles01_DELCompleted As Inmuebles01_DELCompletedEventHandler
        
        '''<remarks/>
        Public Event Tipo_de_Inmueble_GetCompleted As Tipo_de_Inmueble_GetCompletedEventHandler
        
        '''<remarks/>
        Public Event Tipo_de_Inmueble_PutCompleted As Tipo_de_Inmueble_PutCompletedEventHandler
        
        '''<remarks/>
        Public Event Visitas_GetCompleted As Visitas_GetCompletedEventHandler
        
        '''<remarks/>
        Public Event Visitas_PutCompleted As Visitas_PutCompletedEventHandler
        
        '''<remarks/>
        Public Event Visitas_DELCompleted As Visitas_DELCompletedEventHandler
        
        '''<remarks/>
        Public Event Zonas_GruposClientes_GetCompleted As Zonas_GruposClientes_GetCompletedEventHandler
        
        '''<remarks/>
        Public Event Zonas_GruposClientes_PutCompleted As Zonas_GruposClientes_PutCompletedEventHandler
        
        '''<remarks/>
        Public Event Nota_GetCompleted As Nota_GetCompletedEventHandler
        
        '''<remarks/>
        Public Event Nota_PutCompleted As Nota_PutCompletedEventHandler
        
        '''<remarks/>
        Public Event FicheroAgenda_GetCompleted As FicheroAgenda_GetCompletedEventHandler
        
        '''<remarks/>
        Public Event FicheroAgenda_Get_CRIPCompleted As FicheroAgenda_Get_CRIPCompletedEventHandler
        
        '''<remarks/>
        Public Event VerPorcentajeCompresionCompleted As VerPorcentajeCompresionCompletedEventHandler
        
        '''<remarks/>
        Public Event ModificarPorcentajeCompresionCompleted As ModificarPorcentajeCompresionCompletedEventHandler
        
        '''<remarks/>
        Public Event Guarda_Registro_WebSerCompleted As Guarda_Registro_WebSerCompletedEventHandler
        
        '''<remarks/>
        Public Event Crea_Directorios_Inicial_LorletorCompleted As Crea_Directorios_Inicial_LorletorCompletedEventHandler
        
        '''<remarks/>
        Public Event Crea_Directorios_Inicial_Lorletor_DEMOCompleted As Crea_Directorios_Inicial_Lorletor_DEMOCompletedEventHandler
        
        '''<remarks/>
        Public Event Modificar_Numero_BDCompleted As Modificar_Numero_BDCompletedEventHandler
        
        '''<remarks/>
        Public Event Causas_Anulacion_GetCompleted As Causas_Anulacion_GetCompletedEventHandler
        
        '''<remarks/>
        Public Event Revisa_AgendaCompleted As Revisa_AgendaCompletedEventHandler
        
        '''<remarks/>
        Public Event Chequea_Estado_ServidorCompleted As Chequea_Estado_ServidorCompletedEventHandler
        
        '''<remarks/>
        Public Event Devuelve_Lista_Modelos_DocumentosCompleted As Devuelve_Lista_Modelos_DocumentosCompletedEventHandler
        
        '''<remarks/>
        Public Event Devuelve_Lista_Modelos_Documentos_InmobiliariaCompleted As Devuelve_Lista_Modelos_Documentos_InmobiliariaCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Comprime_Data", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Comprime_Data(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
            ' The array order must match the parameter order of the remote operation, because
            ' Invoke maps positions to request elements by this method's parameters. The name
            ' string must equal this method's own name so the base class can find the SOAP
            ' attribute above.
            Dim results() As Object = Me.Invoke("Comprime_Data", New Object() {User, Psw, Tipo, Usuario01, Alea01})
            ' Only the first response element is read. A SOAP fault from the server surfaces as an
            ' exception from Invoke instead, so this line runs only when the call succeeded.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Comprime_DataAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String)
            ' Passing Nothing as the token leaves a Completed handler no way to tell overlapping
            ' calls apart, so use the six-argument overload when several requests may be in
            ' flight.
            Me.Comprime_DataAsync(User, Psw, Tipo, Usuario01, Alea01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Comprime_DataAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String, ByVal userState As Object)
            ' The callback delegate is built once and kept in the field, so repeated calls reuse
            ' one instance. It must be assigned before InvokeAsync runs, or there is nothing to
            ' call when the reply arrives.
            If (Me.Comprime_DataOperationCompleted Is Nothing) Then
                Me.Comprime_DataOperationCompleted = AddressOf Me.OnComprime_DataOperationCompleted
            End If
            ' Returns at once without waiting for the server. The argument order rule from the
            ' synchronous call applies here too, and userState comes back untouched in the event
            ' arguments so a handler can match replies to requests.
            Me.InvokeAsync("Comprime_Data", New Object() {User, Psw, Tipo, Usuario01, Alea01}, Me.Comprime_DataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call finishes, whether by success, fault or cancellation. The
        ''' base class posts it through the synchronization context captured when the call started,
        ''' so in a UI application it runs on the thread that made the call.
        ''' </summary>
        Private Sub OnComprime_DataOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is attached. In that case,
            ' building event arguments is skipped and the reply is simply dropped.
            If (Not (Me.Comprime_DataCompletedEvent) Is Nothing) Then
                ' The argument arrives typed as Object because the callback has the
                ' SendOrPostCallback shape. It is cast back to reach Results, Error, Cancelled and
                ' UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Me is the sender, so one handler attached to several proxy instances can tell
                ' which one replied. Handlers should check Error and Cancelled before reading the
                ' result, since Results carries no usable value on failure.
                RaiseEvent Comprime_DataCompleted(Me, New Comprime_DataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Comprime_Cartas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Comprime_Cartas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
            ' Same request shape as Comprime_Data, with only the operation name changed. If the
            ' remote operation is renamed, this string, the method name and the SOAP action in the
            ' attribute must change together.
            Dim results() As Object = Me.Invoke("Comprime_Cartas", New Object() {User, Psw, Tipo, Usuario01, Alea01})
            ' A server fault never reaches this cast, because Invoke throws first.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Comprime_CartasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String)
            Me.Comprime_CartasAsync(User, Psw, Tipo, Usuario01, Alea01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Comprime_CartasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String, ByVal userState As Object)
            ' Each operation keeps its own callback field, so completions of one operation never
            ' reach another operation's event.
            If (Me.Comprime_CartasOperationCompleted Is Nothing) Then
                Me.Comprime_CartasOperationCompleted = AddressOf Me.OnComprime_CartasOperationCompleted
            End If
            ' The token passed here is what the Comprime_CartasCompleted handler receives back as
            ' UserState.
            Me.InvokeAsync("Comprime_Cartas", New Object() {User, Psw, Tipo, Usuario01, Alea01}, Me.Comprime_CartasOperationCompleted, userState)
        End Sub
        
        Private Sub OnComprime_CartasOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the finished call is discarded silently.
            If (Not (Me.Comprime_CartasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Comprime_CartasCompleted(Me, New Comprime_CartasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Comprime_Notas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Comprime_Notas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
            ' Positional arguments again: swapping two of the string parameters compiles fine but
            ' sends the values under the wrong request elements.
            Dim results() As Object = Me.Invoke("Comprime_Notas", New Object() {User, Psw, Tipo, Usuario01, Alea01})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Comprime_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String)
            Me.Comprime_NotasAsync(User, Psw, Tipo, Usuario01, Alea01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Comprime_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String, ByVal userState As Object)
            ' Lazy assignment means the first asynchronous call on this proxy creates the
            ' delegate, and later calls reuse it.
            If (Me.Comprime_NotasOperationCompleted Is Nothing) Then
                Me.Comprime_NotasOperationCompleted = AddressOf Me.OnComprime_NotasOperationCompleted
            End If
            Me.InvokeAsync("Comprime_Notas", New Object() {User, Psw, Tipo, Usuario01, Alea01}, Me.Comprime_NotasOperationCompleted, userState)
        End Sub
        
        Private Sub OnComprime_NotasOperationCompleted(ByVal arg As Object)
            ' As in the other completion routines, an unsubscribed event means the result is
            ' dropped.
            If (Not (Me.Comprime_NotasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments are created fresh for each completion, so a handler may keep
                ' them after returning.
                RaiseEvent Comprime_NotasCompleted(Me, New Comprime_NotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Comprime_Agendas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Comprime_Agendas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
            ' The result comes back as a single string; any structure inside it is left to the
            ' caller to interpret.
            Dim results() As Object = Me.Invoke("Comprime_Agendas", New Object() {User, Psw, Tipo, Usuario01, Alea01})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Comprime_AgendasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String)
            Me.Comprime_AgendasAsync(User, Psw, Tipo, Usuario01, Alea01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Comprime_AgendasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String, ByVal userState As Object)
            ' This field is independent of the other operations' callback fields, so setting one
            ' does not set another.
            If (Me.Comprime_AgendasOperationCompleted Is Nothing) Then
                Me.Comprime_AgendasOperationCompleted = AddressOf Me.OnComprime_AgendasOperationCompleted
            End If
            Me.InvokeAsync("Comprime_Agendas", New Object() {User, Psw, Tipo, Usuario01, Alea01}, Me.Comprime_AgendasOperationCompleted, userState)
        End Sub
        
        Private Sub OnComprime_AgendasOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when no handler is attached, so a caller that needs the result must
            ' subscribe before calling Comprime_AgendasAsync.
            If (Not (Me.Comprime_AgendasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results, error, cancel flag and token are copied straight from the base
                ' class arguments into the typed arguments for this operation.
                RaiseEvent Comprime_AgendasCompleted(Me, New Comprime_AgendasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_DirectorioZip", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_DirectorioZip(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
            ' Shares the five-string signature and positional order with the compression calls
            ' above. A fault raises an exception from Invoke rather than returning a value.
            Dim results() As Object = Me.Invoke("Borra_DirectorioZip", New Object() {User, Psw, Tipo, Usuario01, Alea01})
            ' Converts the first response element to String, as the other blocking calls do.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Borra_DirectorioZipAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String)
            ' Forwards Nothing as the token to the six-argument overload of the same name, so
            ' replies to concurrent calls cannot be told apart in a handler.
            Me.Borra_DirectorioZipAsync(User, Psw, Tipo, Usuario01, Alea01, Nothing)
        End Sub
        
    End Class
    
End Namespace
