' Client-side proxy methods that call operations of a SOAP web service over HTTP, each operation
' offered as a blocking call and as an event-based asynchronous call. Each blocking function packs
' its arguments into an object array in declaration order, hands that array and the operation name
' to the inherited Invoke, and returns the first result element as a String. Each asynchronous
' operation has a short overload that forwards to a fuller one; the fuller one lazily creates a
' callback delegate kept in a per-operation field and passes it to InvokeAsync with the caller's
' userState. When the call ends, a private handler turns the base class's completion data into the
' operation's typed event arguments and raises its Completed event, but only if a handler is
' attached. Option Strict Off permits implicit narrowing in this file, though every result here is
' converted with an explicit CType.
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
        Public Overloads Sub Borra_DirectorioZipAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String, ByVal userState As Object)
            ' The callback delegate is created only on the first asynchronous call and then kept
            ' in the field, so later calls reuse the same delegate instead of allocating a new one
            ' each time.
            If (Me.Borra_DirectorioZipOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance's private completion handler, so
                ' the event is raised from this proxy object rather than from a shared one.
                Me.Borra_DirectorioZipOperationCompleted = AddressOf Me.OnBorra_DirectorioZipOperationCompleted
            End If
            ' The five values go into the array in the same order as the method's parameters,
            ' because the base class serializes them by position into the SOAP request; userState
            ' comes back unchanged in the completion arguments so callers can tell concurrent
            ' calls apart, and a non-Nothing userState is what CancelAsync uses to find a pending
            ' call.
            Me.InvokeAsync("Borra_DirectorioZip", New Object() {User, Psw, Tipo, Usuario01, Alea01}, Me.Borra_DirectorioZipOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled; arg
        ''' is typed Object only because the callback delegate's signature requires it.
        ''' </summary>
        Private Sub OnBorra_DirectorioZipOperationCompleted(ByVal arg As Object)
            ' Borra_DirectorioZipCompletedEvent is the hidden backing delegate that Visual Basic
            ' creates for the event; it is Nothing when no handler is subscribed, and then the
            ' result, including any error, is simply not passed on.
            If (Not (Me.Borra_DirectorioZipCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs here, so the cast cannot
                ' fail for calls started through InvokeAsync in this class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across one-to-one into the
                ' operation-specific event arguments; Results holds the decoded response values
                ' when the call succeeded.
                RaiseEvent Borra_DirectorioZipCompleted(Me, New Borra_DirectorioZipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Descomprime_Data", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Descomprime_Data(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Invoke blocks until the response arrives; it finds the proxy method by this exact
            ' name and reads its SOAP attribute, so renaming the method without changing the
            ' string breaks the call, and a server-side fault surfaces as an exception from here.
            Dim results() As Object = Me.Invoke("Descomprime_Data", New Object() {User, Psw, Tipo})
            ' The result array holds the return value first, followed by any ByRef values; with
            ' none declared, element 0 is the only one. For Descomprime_Data("u", "p", "t") the
            ' request carries those three strings and the reply's single string is returned.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Descomprime_DataAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Passing Nothing as userState means the call cannot be told apart from others in the
            ' completion handler, and it is not one that CancelAsync can target by state.
            Me.Descomprime_DataAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Descomprime_DataAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Same lazy setup as the other operations: the field stays Nothing until the first
            ' asynchronous Descomprime_Data call, then holds one delegate for the life of the
            ' proxy.
            If (Me.Descomprime_DataOperationCompleted Is Nothing) Then
                Me.Descomprime_DataOperationCompleted = AddressOf Me.OnDescomprime_DataOperationCompleted
            End If
            ' The array must match the three-parameter order User, Psw, Tipo of the synchronous
            ' method, because the request is built by matching array positions to that method's
            ' parameters.
            Me.InvokeAsync("Descomprime_Data", New Object() {User, Psw, Tipo}, Me.Descomprime_DataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Descomprime_Data; the base class posts it back through the
        ''' synchronization context captured when InvokeAsync was called.
        ''' </summary>
        Private Sub OnDescomprime_DataOperationCompleted(ByVal arg As Object)
            ' With no subscriber the cast and the event-args allocation are skipped entirely.
            If (Not (Me.Descomprime_DataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is True only when the pending call was stopped through CancelAsync; in
                ' that case Results should not be read.
                RaiseEvent Descomprime_DataCompleted(Me, New Descomprime_DataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Descomprime_Agendas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Descomprime_Agendas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Same blocking path as Descomprime_Data; only the operation name differs, and that
            ' name also selects which SOAP action header and wrapper element are sent.
            Dim results() As Object = Me.Invoke("Descomprime_Agendas", New Object() {User, Psw, Tipo})
            ' CType on a Nothing element yields Nothing, so an empty response reaches the caller
            ' as Nothing rather than as an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Descomprime_AgendasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards to the four-argument overload so both entry points share one code path for
            ' delegate setup and invocation.
            Me.Descomprime_AgendasAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Descomprime_AgendasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate field for Descomprime_Agendas is independent of every other operation's
            ' field, so each operation routes its completion to its own handler.
            If (Me.Descomprime_AgendasOperationCompleted Is Nothing) Then
                Me.Descomprime_AgendasOperationCompleted = AddressOf Me.OnDescomprime_AgendasOperationCompleted
            End If
            ' Operation name, argument array, callback and state are handed to the base class,
            ' which sends the request on a background thread and returns immediately.
            Me.InvokeAsync("Descomprime_Agendas", New Object() {User, Psw, Tipo}, Me.Descomprime_AgendasOperationCompleted, userState)
        End Sub
        
        Private Sub OnDescomprime_AgendasOperationCompleted(ByVal arg As Object)
            ' Subscribing to the event after the call has started still works, because the
            ' subscription is checked only when the response arrives.
            If (Not (Me.Descomprime_AgendasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments wrap the same four values the base class reported, giving
                ' subscribers a per-operation event argument type.
                RaiseEvent Descomprime_AgendasCompleted(Me, New Descomprime_AgendasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Descomprime_Notas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Descomprime_Notas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Blocking call for Descomprime_Notas with the same three string arguments; it does
            ' not return until the server replies or the request times out.
            Dim results() As Object = Me.Invoke("Descomprime_Notas", New Object() {User, Psw, Tipo})
            ' Only index 0 is read because no ByRef parameters are declared for this operation.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Descomprime_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Shorthand overload that supplies Nothing as the state object.
            Me.Descomprime_NotasAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Descomprime_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Checking the field first keeps one delegate per proxy even when
            ' Descomprime_NotasAsync is called many times.
            If (Me.Descomprime_NotasOperationCompleted Is Nothing) Then
                Me.Descomprime_NotasOperationCompleted = AddressOf Me.OnDescomprime_NotasOperationCompleted
            End If
            ' Arguments are sent in User, Psw, Tipo order; reordering them here would send values
            ' into the wrong request elements.
            Me.InvokeAsync("Descomprime_Notas", New Object() {User, Psw, Tipo}, Me.Descomprime_NotasOperationCompleted, userState)
        End Sub
        
        Private Sub OnDescomprime_NotasOperationCompleted(ByVal arg As Object)
            ' Raising only when subscribed avoids building event arguments nobody will receive.
            If (Not (Me.Descomprime_NotasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is non-Nothing when the call failed; subscribers should check it before
                ' reading the results.
                RaiseEvent Descomprime_NotasCompleted(Me, New Descomprime_NotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Leer_Evolucion_Descompresión_Notas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Leer_Evolucion_Descompresión_Notas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' The operation name contains an accented character; the string passed to Invoke must
            ' match the method identifier exactly, character for character, for the base class to
            ' find its SOAP attribute.
            Dim results() As Object = Me.Invoke("Leer_Evolucion_Descompresión_Notas", New Object() {User, Psw, Tipo})
            ' The returned element is cast with CType; with Option Strict Off an implicit
            ' conversion would also compile, but the explicit cast keeps the intent visible.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Leer_Evolucion_Descompresión_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' The name forwarded to here keeps the same accented identifier, so both overloads
            ' must change together if the operation is renamed.
            Me.Leer_Evolucion_Descompresión_NotasAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Leer_Evolucion_Descompresión_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazy creation of the completion delegate for this operation, following the same
            ' pattern as the other operations.
            If (Me.Leer_Evolucion_Descompresión_NotasOperationCompleted Is Nothing) Then
                Me.Leer_Evolucion_Descompresión_NotasOperationCompleted = AddressOf Me.OnLeer_Evolucion_Descompresión_NotasOperationCompleted
            End If
            ' The string name given to InvokeAsync is also used to locate the method's SOAP
            ' attribute, so it has to match the synchronous method's identifier.
            Me.InvokeAsync("Leer_Evolucion_Descompresión_Notas", New Object() {User, Psw, Tipo}, Me.Leer_Evolucion_Descompresión_NotasOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeer_Evolucion_Descompresión_NotasOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing delegate of Leer_Evolucion_Descompresión_NotasCompleted;
            ' Nothing means no listener.
            If (Not (Me.Leer_Evolucion_Descompresión_NotasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed event arguments carry the same results, error, cancellation flag and state
                ' the base class delivered.
                RaiseEvent Leer_Evolucion_Descompresión_NotasCompleted(Me, New Leer_Evolucion_Descompresión_NotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Genera_Ficheros_Notas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Genera_Ficheros_Notas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Blocking call for Genera_Ficheros_Notas; the three strings become child elements of
            ' the wrapped request in parameter order.
            Dim results() As Object = Me.Invoke("Genera_Ficheros_Notas", New Object() {User, Psw, Tipo})
            ' The reply's single value is returned as a String, or Nothing if the element was
            ' empty.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Genera_Ficheros_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Two-argument-plus-type shorthand that starts the asynchronous call without a state
            ' object.
            Me.Genera_Ficheros_NotasAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Genera_Ficheros_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' The field persists across calls, so only the first Genera_Ficheros_NotasAsync call
            ' pays for creating the delegate.
            If (Me.Genera_Ficheros_NotasOperationCompleted Is Nothing) Then
                Me.Genera_Ficheros_NotasOperationCompleted = AddressOf Me.OnGenera_Ficheros_NotasOperationCompleted
            End If
            ' Returns at once; the outcome arrives later through
            ' OnGenera_Ficheros_NotasOperationCompleted.
            Me.InvokeAsync("Genera_Ficheros_Notas", New Object() {User, Psw, Tipo}, Me.Genera_Ficheros_NotasOperationCompleted, userState)
        End Sub
        
        Private Sub OnGenera_Ficheros_NotasOperationCompleted(ByVal arg As Object)
            ' When nobody listens, the completed call's result is dropped here.
            If (Not (Me.Genera_Ficheros_NotasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the proxy itself as sender and the typed arguments built
                ' from the base class's values.
                RaiseEvent Genera_Ficheros_NotasCompleted(Me, New Genera_Ficheros_NotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Leer_Evolucion_Generar_Notas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Leer_Evolucion_Generar_Notas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Same request shape as the other three-argument operations, differing only in the
            ' operation name sent.
            Dim results() As Object = Me.Invoke("Leer_Evolucion_Generar_Notas", New Object() {User, Psw, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Leer_Evolucion_Generar_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards with Nothing as state, so this call cannot be cancelled individually by
            ' state.
            Me.Leer_Evolucion_Generar_NotasAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Leer_Evolucion_Generar_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' One delegate per operation, created on first use and reused for every later call.
            If (Me.Leer_Evolucion_Generar_NotasOperationCompleted Is Nothing) Then
                Me.Leer_Evolucion_Generar_NotasOperationCompleted = AddressOf Me.OnLeer_Evolucion_Generar_NotasOperationCompleted
            End If
            ' The order User, Psw, Tipo must match the synchronous method's parameter list for
            ' correct serialization.
            Me.InvokeAsync("Leer_Evolucion_Generar_Notas", New Object() {User, Psw, Tipo}, Me.Leer_Evolucion_Generar_NotasOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeer_Evolucion_Generar_NotasOperationCompleted(ByVal arg As Object)
            ' Skips event construction when there is no subscriber.
            If (Not (Me.Leer_Evolucion_Generar_NotasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the completion values into the operation's own event argument type and
                ' raises the event.
                RaiseEvent Leer_Evolucion_Generar_NotasCompleted(Me, New Leer_Evolucion_Generar_NotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Descomprime_Cartas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Descomprime_Cartas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Blocking Descomprime_Cartas call; a SOAP fault from the server is thrown from here
            ' rather than returned as a string.
            Dim results() As Object = Me.Invoke("Descomprime_Cartas", New Object() {User, Psw, Tipo})
            ' Element 0 is the operation's return value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Descomprime_CartasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Delegates to the overload that accepts a userState.
            Me.Descomprime_CartasAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Descomprime_CartasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazily binds the completion callback for Descomprime_Cartas.
            If (Me.Descomprime_CartasOperationCompleted Is Nothing) Then
                Me.Descomprime_CartasOperationCompleted = AddressOf Me.OnDescomprime_CartasOperationCompleted
            End If
            ' Starts the request without blocking; the third argument is the callback that runs
            ' when it ends.
            Me.InvokeAsync("Descomprime_Cartas", New Object() {User, Psw, Tipo}, Me.Descomprime_CartasOperationCompleted, userState)
        End Sub
        
        Private Sub OnDescomprime_CartasOperationCompleted(ByVal arg As Object)
            ' Nothing here means no handler is attached to Descomprime_CartasCompleted.
            If (Not (Me.Descomprime_CartasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed completion event with the base class's results, error,
                ' cancellation flag and state.
                RaiseEvent Descomprime_CartasCompleted(Me, New Descomprime_CartasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Revisa_Registro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Revisa_Registro(ByVal User As String, ByVal Psw As String, ByVal RegistroPuesto As String) As String
            ' Unlike the preceding operations, the third argument is RegistroPuesto rather than
            ' Tipo; the request element name comes from the parameter name, so renaming the
            ' parameter changes what is sent.
            Dim results() As Object = Me.Invoke("Revisa_Registro", New Object() {User, Psw, RegistroPuesto})
            ' The single return value is converted to String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Revisa_RegistroAsync(ByVal User As String, ByVal Psw As String, ByVal RegistroPuesto As String)
            ' Shorthand overload with no state object.
            Me.Revisa_RegistroAsync(User, Psw, RegistroPuesto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Revisa_RegistroAsync(ByVal User As String, ByVal Psw As String, ByVal RegistroPuesto As String, ByVal userState As Object)
            ' First asynchronous Revisa_Registro call creates the delegate; later calls reuse it.
            If (Me.Revisa_RegistroOperationCompleted Is Nothing) Then
                Me.Revisa_RegistroOperationCompleted = AddressOf Me.OnRevisa_RegistroOperationCompleted
            End If
            ' RegistroPuesto stays in third position to line up with the synchronous method's
            ' parameters.
            Me.InvokeAsync("Revisa_Registro", New Object() {User, Psw, RegistroPuesto}, Me.Revisa_RegistroOperationCompleted, userState)
        End Sub
        
        Private Sub OnRevisa_RegistroOperationCompleted(ByVal arg As Object)
            ' Backing delegate of the Revisa_RegistroCompleted event; Nothing means no
            ' subscribers.
            If (Not (Me.Revisa_RegistroCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion values into the typed event arguments.
                RaiseEvent Revisa_RegistroCompleted(Me, New Revisa_RegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Devuelve_Numero_Registro", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Devuelve_Numero_Registro(ByVal User As String, ByVal Psw As String) As String
            ' Takes only two arguments, so the array has two elements; adding a parameter means
            ' updating the method signature and this array together.
            Dim results() As Object = Me.Invoke("Devuelve_Numero_Registro", New Object() {User, Psw})
            ' Returns the first result element as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Devuelve_Numero_RegistroAsync(ByVal User As String, ByVal Psw As String)
            ' Forwards the two arguments plus Nothing as state.
            Me.Devuelve_Numero_RegistroAsync(User, Psw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Devuelve_Numero_RegistroAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            ' Lazy delegate setup for Devuelve_Numero_Registro.
            If (Me.Devuelve_Numero_RegistroOperationCompleted Is Nothing) Then
                Me.Devuelve_Numero_RegistroOperationCompleted = AddressOf Me.OnDevuelve_Numero_RegistroOperationCompleted
            End If
            ' The two-element array mirrors the synchronous method's two parameters.
            Me.InvokeAsync("Devuelve_Numero_Registro", New Object() {User, Psw}, Me.Devuelve_Numero_RegistroOperationCompleted, userState)
        End Sub
        
        Private Sub OnDevuelve_Numero_RegistroOperationCompleted(ByVal arg As Object)
            ' Skips event raising when no handler is attached.
            If (Not (Me.Devuelve_Numero_RegistroCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the result through Devuelve_Numero_RegistroCompleted with typed
                ' arguments.
                RaiseEvent Devuelve_Numero_RegistroCompleted(Me, New Devuelve_Numero_RegistroCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Guarda_Registro_TEST", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Guarda_Registro_TEST(ByVal User As String, ByVal Psw As String, ByVal Registro_a_Guardar As String) As String
            ' Sends User, Psw and Registro_a_Guardar; the third element's name in the request
            ' follows that parameter name.
            Dim results() As Object = Me.Invoke("Guarda_Registro_TEST", New Object() {User, Psw, Registro_a_Guardar})
            ' Returns the first result element, or Nothing when the response value is empty.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Guarda_Registro_TESTAsync(ByVal User As String, ByVal Psw As String, ByVal Registro_a_Guardar As String)
            ' Shorthand that supplies Nothing as userState.
            Me.Guarda_Registro_TESTAsync(User, Psw, Registro_a_Guardar, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Guarda_Registro_TESTAsync(ByVal User As String, ByVal Psw As String, ByVal Registro_a_Guardar As String, ByVal userState As Object)
            ' Creates the Guarda_Registro_TEST callback delegate only once.
            If (Me.Guarda_Registro_TESTOperationCompleted Is Nothing) Then
                Me.Guarda_Registro_TESTOperationCompleted = AddressOf Me.OnGuarda_Registro_TESTOperationCompleted
            End If
            ' Argument order must stay User, Psw, Registro_a_Guardar.
            Me.InvokeAsync("Guarda_Registro_TEST", New Object() {User, Psw, Registro_a_Guardar}, Me.Guarda_Registro_TESTOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuarda_Registro_TESTOperationCompleted(ByVal arg As Object)
            ' A call that finishes with no subscriber has its outcome discarded.
            If (Not (Me.Guarda_Registro_TESTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Guarda_Registro_TESTCompleted with the wrapped completion values.
                RaiseEvent Guarda_Registro_TESTCompleted(Me, New Guarda_Registro_TESTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Revisa_Ultimas_Referencias", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Revisa_Ultimas_Referencias(ByVal User As String, ByVal Psw As String, ByVal RegistroPuesto As String) As String
            ' Takes the same argument names as Revisa_Registro but invokes a different operation,
            ' so the name string alone decides which one runs.
            Dim results() As Object = Me.Invoke("Revisa_Ultimas_Referencias", New Object() {User, Psw, RegistroPuesto})
            ' Single String result taken from index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Revisa_Ultimas_ReferenciasAsync(ByVal User As String, ByVal Psw As String, ByVal RegistroPuesto As String)
            ' Forwards to the state-taking overload with Nothing.
            Me.Revisa_Ultimas_ReferenciasAsync(User, Psw, RegistroPuesto, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Revisa_Ultimas_ReferenciasAsync(ByVal User As String, ByVal Psw As String, ByVal RegistroPuesto As String, ByVal userState As Object)
            ' Lazy setup of the Revisa_Ultimas_Referencias completion delegate.
            If (Me.Revisa_Ultimas_ReferenciasOperationCompleted Is Nothing) Then
                Me.Revisa_Ultimas_ReferenciasOperationCompleted = AddressOf Me.OnRevisa_Ultimas_ReferenciasOperationCompleted
            End If
            ' Non-blocking start; completion is reported through the delegate stored above.
            Me.InvokeAsync("Revisa_Ultimas_Referencias", New Object() {User, Psw, RegistroPuesto}, Me.Revisa_Ultimas_ReferenciasOperationCompleted, userState)
        End Sub
        
        Private Sub OnRevisa_Ultimas_ReferenciasOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before doing any work.
            If (Not (Me.Revisa_Ultimas_ReferenciasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with the base class's completion values.
                RaiseEvent Revisa_Ultimas_ReferenciasCompleted(Me, New Revisa_Ultimas_ReferenciasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Guarda_LogoImg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Guarda_LogoImg(ByVal User As String, ByVal Psw As String) As String
            ' Two-argument operation; only the credentials-style pair User and Psw are sent.
            Dim results() As Object = Me.Invoke("Guarda_LogoImg", New Object() {User, Psw})
            ' Returns the first result element as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Guarda_LogoImgAsync(ByVal User As String, ByVal Psw As String)
            ' Shorthand overload passing Nothing as state.
            Me.Guarda_LogoImgAsync(User, Psw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Guarda_LogoImgAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            ' Delegate for Guarda_LogoImg is created on first asynchronous use.
            If (Me.Guarda_LogoImgOperationCompleted Is Nothing) Then
                Me.Guarda_LogoImgOperationCompleted = AddressOf Me.OnGuarda_LogoImgOperationCompleted
            End If
            ' Two-element argument array matching the synchronous method's parameters.
            Me.InvokeAsync("Guarda_LogoImg", New Object() {User, Psw}, Me.Guarda_LogoImgOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuarda_LogoImgOperationCompleted(ByVal arg As Object)
            ' No subscriber means the result is not delivered anywhere.
            If (Not (Me.Guarda_LogoImgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion values in Guarda_LogoImgCompletedEventArgs and raises the
                ' event.
                RaiseEvent Guarda_LogoImgCompleted(Me, New Guarda_LogoImgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Espacio_Ocupado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Espacio_Ocupado(ByVal User As String, ByVal Psw As String) As String
            ' Last operation in the class; same two-argument request shape as Guarda_LogoImg under
            ' a different operation name.
            Dim results() As Object = Me.Invoke("Espacio_Ocupado", New Object() {User, Psw})
            ' Returns element 0 of the results as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Espacio_OcupadoAsync(ByVal User As String, ByVal Psw As String)
            ' Forwards with no state object.
            Me.Espacio_OcupadoAsync(User, Psw, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Espacio_OcupadoAsync(ByVal User As String, ByVal Psw As String, ByVal userState As Object)
            ' Lazily creates and caches the Espacio_Ocupado completion delegate.
            If (Me.Espacio_OcupadoOperationCompleted Is Nothing) Then
                Me.Espacio_OcupadoOperationCompleted = AddressOf Me.OnEspacio_OcupadoOperationCompleted
            End If
            ' Starts the call and returns; the outcome arrives through
            ' OnEspacio_OcupadoOperationCompleted.
            Me.InvokeAsync("Espacio_Ocupado", New Object() {User, Psw}, Me.Espacio_OcupadoOperationCompleted, userState)
        End Sub
        
        Private Sub OnEspacio_OcupadoOperationCompleted(ByVal arg As Object)
            ' Skips the cast and event when Espacio_OcupadoCompleted has no handlers.
            If (Not (Me.Espacio_OcupadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed completion event with results, error, cancellation flag and
                ' state.
                RaiseEvent Espacio_OcupadoCompleted(Me, New Espacio_OcupadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
