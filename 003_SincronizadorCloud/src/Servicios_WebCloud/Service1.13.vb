' Client-side proxy methods for a SOAP web service. Each remote operation has a blocking call that
' sends string arguments and casts the first value of the response, and a pair of Async overloads
' that start the same request without waiting and report back through a Completed event. The
' blocking path goes through Invoke, which serializes the argument array by parameter position and
' returns the deserialized response parts. The asynchronous path creates one callback delegate per
' operation on first use, stores it in a field of the instance, and passes it to InvokeAsync along
' with the caller's userState. That callback then wraps the library's InvokeCompletedEventArgs in
' an operation-specific argument and raises the event. The operations come in three shapes: Get
' calls that return structures, Comprime and Borra calls that take five strings and return a
' string, and Descomprime calls that take three strings and return a string.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_WebCloud
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Decesos_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Decesos_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String) As Estructura_Decesos
            ' Invoke looks up the metadata of the method whose name is passed, so this string must
            ' stay equal to the method's own name. The array must list the arguments in parameter
            ' order, with index 0 holding User and index 4 holding Tipo, because they are written
            ' by position into the wrapped request element. A SOAP fault or transport failure
            ' surfaces here as an exception and nothing is returned.
            Dim results() As Object = Me.Invoke("Decesos_Get_CRIP", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo})
            ' With wrapped literal style and no ByRef parameters, the response yields a
            ' one-element array, so index 0 is the return value. CType on this reference type
            ' passes Nothing through when the response carries no value, and throws
            ' InvalidCastException if the deserialized object is of another type.
            Return CType(results(0),Estructura_Decesos)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Decesos_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String)
            ' Delegates to the full overload with Nothing as userState, so the Completed event
            ' reports Nothing as UserState for calls started here.
            Me.Decesos_Get_CRIPAsync(User, Psw, NumPosFch_3, NomFichero, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Decesos_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in the field, so later calls on
            ' the same proxy instance reuse it rather than allocating a new one.
            If (Me.Decesos_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Decesos_Get_CRIPOperationCompleted = AddressOf Me.OnDecesos_Get_CRIPOperationCompleted
            End If
            ' InvokeAsync returns at once. The library later calls the stored delegate with an
            ' InvokeCompletedEventArgs holding the results, any error, the cancelled flag and this
            ' userState. The name must match the synchronous method, because that method's
            ' attribute supplies the SOAP action and namespaces for the asynchronous request too.
            Me.InvokeAsync("Decesos_Get_CRIP", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo}, Me.Decesos_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call ends, whether it succeeded, failed or was cancelled. The
        ''' argument is typed Object because the callback has the SendOrPostCallback signature.
        ''' </summary>
        Private Sub OnDecesos_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Decesos_Get_CRIPCompletedEvent is the backing delegate field that Visual Basic
            ' generates for the event. When nothing has subscribed, the finished call's results
            ' and any error are dropped without a trace.
            If (Not (Me.Decesos_Get_CRIPCompletedEvent) Is Nothing) Then
                ' The cast assumes arg is the InvokeCompletedEventArgs built by InvokeAsync; any
                ' other object would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the raw Results array together with Error, Cancelled and
                ' UserState. Results carries no usable value when Error is set or Cancelled is
                ' True, so handlers should check those two first.
                RaiseEvent Decesos_Get_CRIPCompleted(Me, New Decesos_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lesiones_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lesiones_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String) As Estructura_Lesiones
            ' Same five-string request as Decesos_Get_CRIP, in the same order. Only the operation
            ' name, its SOAP action and the result type differ, so the name string alone selects
            ' which remote operation runs.
            Dim results() As Object = Me.Invoke("Lesiones_Get_CRIP", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo})
            ' Casts to Estructura_Lesiones. A response deserialized into another type would throw
            ' here instead of returning.
            Return CType(results(0),Estructura_Lesiones)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Lesiones_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String)
            ' Short overload: forwards with Nothing as userState.
            Me.Lesiones_Get_CRIPAsync(User, Psw, NumPosFch_3, NomFichero, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Lesiones_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazily binds the Lesiones callback once per proxy instance. This must happen before
            ' InvokeAsync below, since the field's current value is what gets passed as the
            ' completion callback.
            If (Me.Lesiones_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Lesiones_Get_CRIPOperationCompleted = AddressOf Me.OnLesiones_Get_CRIPOperationCompleted
            End If
            ' The argument array repeats the order of the blocking method's parameters, because
            ' InvokeAsync serializes by the parameter list of the method it finds under this name.
            Me.InvokeAsync("Lesiones_Get_CRIP", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo}, Me.Lesiones_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnLesiones_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Without subscribers to Lesiones_Get_CRIPCompleted, the completion is ignored,
            ' including a failed or cancelled call.
            If (Not (Me.Lesiones_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the library arguments in Lesiones_Get_CRIPCompletedEventArgs so handlers
                ' of this event get a type tied to this operation rather than the generic base.
                RaiseEvent Lesiones_Get_CRIPCompleted(Me, New Lesiones_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Salud_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Salud_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String) As Estructura_Salud
            ' Third structure-returning Get call with the same five-string layout. For example,
            ' Tipo travels at index 4 here just as in the Decesos and Lesiones calls, so a change
            ' to that layout must be made in all of them and in the matching Async overload.
            Dim results() As Object = Me.Invoke("Salud_Get_CRIP", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo})
            ' Index 0 of the result array becomes the Estructura_Salud instance, or Nothing if the
            ' response element was empty.
            Return CType(results(0),Estructura_Salud)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Salud_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String)
            ' Forwards with Nothing as userState, matching the other short Async overloads.
            Me.Salud_Get_CRIPAsync(User, Psw, NumPosFch_3, NomFichero, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Salud_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String, ByVal userState As Object)
            ' First-use creation of the Salud callback; later calls reuse the same delegate
            ' instance.
            If (Me.Salud_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Salud_Get_CRIPOperationCompleted = AddressOf Me.OnSalud_Get_CRIPOperationCompleted
            End If
            ' The request starts here and this method returns before any response arrives, so the
            ' caller learns the outcome only through Salud_Get_CRIPCompleted.
            Me.InvokeAsync("Salud_Get_CRIP", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo}, Me.Salud_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnSalud_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Raises the event only when at least one handler is attached to the generated backing
            ' field.
            If (Not (Me.Salud_Get_CRIPCompletedEvent) Is Nothing) Then
                ' Unpacks the library's completion data so its four parts can be copied into the
                ' operation's own argument type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Salud_Get_CRIPCompleted(Me, New Salud_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FicheroAgenda_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FicheroAgenda_Get(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String) As Ficha_Agenda_Structura
            ' FicheroAgenda_Get and FicheroAgenda_Get_CRIP take identical arguments and both
            ' return Ficha_Agenda_Structura. Only the operation name and SOAP action separate
            ' them, so choosing the wrong method still compiles and runs against the other remote
            ' operation.
            Dim results() As Object = Me.Invoke("FicheroAgenda_Get", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo})
            ' The cast target is shared with FicheroAgenda_Get_CRIP, so both responses must
            ' deserialize into the same structure type.
            Return CType(results(0),Ficha_Agenda_Structura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FicheroAgenda_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String)
            ' Forwards with Nothing as userState.
            Me.FicheroAgenda_GetAsync(User, Psw, NumPosFch_3, NomFichero, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FicheroAgenda_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String, ByVal userState As Object)
            ' Each operation keeps its own callback field, so FicheroAgenda_Get completions never
            ' go through the FicheroAgenda_Get_CRIP handler, even though the result type is the
            ' same.
            If (Me.FicheroAgenda_GetOperationCompleted Is Nothing) Then
                Me.FicheroAgenda_GetOperationCompleted = AddressOf Me.OnFicheroAgenda_GetOperationCompleted
            End If
            ' Operation name and array order must match the blocking FicheroAgenda_Get method for
            ' the request to serialize correctly.
            Me.InvokeAsync("FicheroAgenda_Get", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo}, Me.FicheroAgenda_GetOperationCompleted, userState)
        End Sub
        
        Private Sub OnFicheroAgenda_GetOperationCompleted(ByVal arg As Object)
            ' No subscriber to FicheroAgenda_GetCompleted means the response is discarded.
            If (Not (Me.FicheroAgenda_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises FicheroAgenda_GetCompleted with its own argument type, separate from the
                ' CRIP variant's event.
                RaiseEvent FicheroAgenda_GetCompleted(Me, New FicheroAgenda_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FicheroAgenda_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FicheroAgenda_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String) As Ficha_Agenda_Structura
            ' The CRIP variant of the agenda fetch: same five strings in the same order, sent
            ' under a different operation name.
            Dim results() As Object = Me.Invoke("FicheroAgenda_Get_CRIP", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo})
            ' Same cast as FicheroAgenda_Get, to Ficha_Agenda_Structura.
            Return CType(results(0),Ficha_Agenda_Structura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FicheroAgenda_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String)
            ' Forwards with Nothing as userState.
            Me.FicheroAgenda_Get_CRIPAsync(User, Psw, NumPosFch_3, NomFichero, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FicheroAgenda_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazily creates the callback for the CRIP agenda fetch; it is separate from the
            ' FicheroAgenda_Get callback field.
            If (Me.FicheroAgenda_Get_CRIPOperationCompleted Is Nothing) Then
                Me.FicheroAgenda_Get_CRIPOperationCompleted = AddressOf Me.OnFicheroAgenda_Get_CRIPOperationCompleted
            End If
            ' Request goes out under the FicheroAgenda_Get_CRIP name, so the attribute on that
            ' blocking method drives the SOAP action.
            Me.InvokeAsync("FicheroAgenda_Get_CRIP", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo}, Me.FicheroAgenda_Get_CRIPOperationCompleted, userState)
        End Sub
        
        Private Sub OnFicheroAgenda_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Event raised only when FicheroAgenda_Get_CRIPCompleted has subscribers.
            If (Not (Me.FicheroAgenda_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion is reported through its own event, so code awaiting both agenda
                ' fetches must subscribe to both events.
                RaiseEvent FicheroAgenda_Get_CRIPCompleted(Me, New FicheroAgenda_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Comprime_Data", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Comprime_Data(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
            ' Unlike the Get calls, Tipo sits at index 2 here, followed by Usuario01 at index 3
            ' and Alea01 at index 4. Reusing a Get call's argument order would put values under
            ' the wrong element names in the request.
            Dim results() As Object = Me.Invoke("Comprime_Data", New Object() {User, Psw, Tipo, Usuario01, Alea01})
            ' The reply is a single string taken from index 0. A missing value comes back as
            ' Nothing, so callers must check for Nothing before using string members.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Comprime_DataAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String)
            ' Forwards with Nothing as userState.
            Me.Comprime_DataAsync(User, Psw, Tipo, Usuario01, Alea01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Comprime_DataAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String, ByVal userState As Object)
            ' Creates the Comprime_Data completion delegate once per proxy instance.
            If (Me.Comprime_DataOperationCompleted Is Nothing) Then
                Me.Comprime_DataOperationCompleted = AddressOf Me.OnComprime_DataOperationCompleted
            End If
            ' The five strings keep the blocking method's order of User, Psw, Tipo, Usuario01,
            ' Alea01.
            Me.InvokeAsync("Comprime_Data", New Object() {User, Psw, Tipo, Usuario01, Alea01}, Me.Comprime_DataOperationCompleted, userState)
        End Sub
        
        Private Sub OnComprime_DataOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached, so the string result of an unobserved
            ' call is lost.
            If (Not (Me.Comprime_DataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the completion data into Comprime_DataCompletedEventArgs for subscribers.
                RaiseEvent Comprime_DataCompleted(Me, New Comprime_DataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Comprime_Otros", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Comprime_Otros(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
            ' Same five-string layout and string result as Comprime_Data; only the operation name
            ' differs.
            Dim results() As Object = Me.Invoke("Comprime_Otros", New Object() {User, Psw, Tipo, Usuario01, Alea01})
            ' The string result comes from index 0, as in every wrapped call in this class.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Comprime_OtrosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String)
            ' Forwards with Nothing as userState.
            Me.Comprime_OtrosAsync(User, Psw, Tipo, Usuario01, Alea01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Comprime_OtrosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String, ByVal userState As Object)
            ' Separate lazily created callback for Comprime_Otros.
            If (Me.Comprime_OtrosOperationCompleted Is Nothing) Then
                Me.Comprime_OtrosOperationCompleted = AddressOf Me.OnComprime_OtrosOperationCompleted
            End If
            ' Started under the Comprime_Otros name, so it completes through
            ' OnComprime_OtrosOperationCompleted and not the Comprime_Data callback.
            Me.InvokeAsync("Comprime_Otros", New Object() {User, Psw, Tipo, Usuario01, Alea01}, Me.Comprime_OtrosOperationCompleted, userState)
        End Sub
        
        Private Sub OnComprime_OtrosOperationCompleted(ByVal arg As Object)
            ' Raised only when Comprime_OtrosCompleted has subscribers.
            If (Not (Me.Comprime_OtrosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Comprime_OtrosCompleted(Me, New Comprime_OtrosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Comprime_Cartas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Comprime_Cartas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
            ' Same argument order as the other Comprime calls, with Tipo third.
            Dim results() As Object = Me.Invoke("Comprime_Cartas", New Object() {User, Psw, Tipo, Usuario01, Alea01})
            ' Returns index 0 as a string, or Nothing if the response carried no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Comprime_CartasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String)
            ' Forwards with Nothing as userState.
            Me.Comprime_CartasAsync(User, Psw, Tipo, Usuario01, Alea01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Comprime_CartasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String, ByVal userState As Object)
            ' Lazily binds the Comprime_Cartas callback.
            If (Me.Comprime_CartasOperationCompleted Is Nothing) Then
                Me.Comprime_CartasOperationCompleted = AddressOf Me.OnComprime_CartasOperationCompleted
            End If
            ' The name string must match the blocking Comprime_Cartas method for serialization to
            ' find its metadata.
            Me.InvokeAsync("Comprime_Cartas", New Object() {User, Psw, Tipo, Usuario01, Alea01}, Me.Comprime_CartasOperationCompleted, userState)
        End Sub
        
        Private Sub OnComprime_CartasOperationCompleted(ByVal arg As Object)
            If (Not (Me.Comprime_CartasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Comprime_CartasCompleted with that operation's own argument type.
                RaiseEvent Comprime_CartasCompleted(Me, New Comprime_CartasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Comprime_Notas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Comprime_Notas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
            ' Five strings in the Comprime order, sent under Comprime_Notas.
            Dim results() As Object = Me.Invoke("Comprime_Notas", New Object() {User, Psw, Tipo, Usuario01, Alea01})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Comprime_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String)
            ' Forwards with Nothing as userState.
            Me.Comprime_NotasAsync(User, Psw, Tipo, Usuario01, Alea01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Comprime_NotasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String, ByVal userState As Object)
            ' First-use creation of the Comprime_Notas callback.
            If (Me.Comprime_NotasOperationCompleted Is Nothing) Then
                Me.Comprime_NotasOperationCompleted = AddressOf Me.OnComprime_NotasOperationCompleted
            End If
            ' Returns immediately; the outcome arrives only through Comprime_NotasCompleted.
            Me.InvokeAsync("Comprime_Notas", New Object() {User, Psw, Tipo, Usuario01, Alea01}, Me.Comprime_NotasOperationCompleted, userState)
        End Sub
        
        Private Sub OnComprime_NotasOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the completion of this call is ignored.
            If (Not (Me.Comprime_NotasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Comprime_NotasCompleted(Me, New Comprime_NotasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Comprime_Agendas", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Comprime_Agendas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
            ' Last of the Comprime operations, using the same five-string layout.
            Dim results() As Object = Me.Invoke("Comprime_Agendas", New Object() {User, Psw, Tipo, Usuario01, Alea01})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Comprime_AgendasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String)
            ' Forwards with Nothing as userState.
            Me.Comprime_AgendasAsync(User, Psw, Tipo, Usuario01, Alea01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Comprime_AgendasAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String, ByVal userState As Object)
            ' Lazily creates the Comprime_Agendas callback.
            If (Me.Comprime_AgendasOperationCompleted Is Nothing) Then
                Me.Comprime_AgendasOperationCompleted = AddressOf Me.OnComprime_AgendasOperationCompleted
            End If
            ' Array order must mirror the blocking Comprime_Agendas parameters.
            Me.InvokeAsync("Comprime_Agendas", New Object() {User, Psw, Tipo, Usuario01, Alea01}, Me.Comprime_AgendasOperationCompleted, userState)
        End Sub
        
        Private Sub OnComprime_AgendasOperationCompleted(ByVal arg As Object)
            ' Raised only when Comprime_AgendasCompleted has handlers attached.
            If (Not (Me.Comprime_AgendasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Comprime_AgendasCompleted(Me, New Comprime_AgendasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Borra_DirecorioZip", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Borra_DirecorioZip(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
            ' The attribute sets no RequestElementName, so the method name as spelled becomes the
            ' wrapped request element. Renaming the method would change the XML sent, even though
            ' the SOAP action string in the attribute would stay the same.
            Dim results() As Object = Me.Invoke("Borra_DirecorioZip", New Object() {User, Psw, Tipo, Usuario01, Alea01})
            ' Result is the single string at index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Borra_DirecorioZipAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String)
            ' Forwards with Nothing as userState.
            Me.Borra_DirecorioZipAsync(User, Psw, Tipo, Usuario01, Alea01, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Borra_DirecorioZipAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String, ByVal userState As Object)
            ' Lazily binds the Borra_DirecorioZip callback.
            If (Me.Borra_DirecorioZipOperationCompleted Is Nothing) Then
                Me.Borra_DirecorioZipOperationCompleted = AddressOf Me.OnBorra_DirecorioZipOperationCompleted
            End If
            ' Uses the same exact spelling, since InvokeAsync finds the metadata by this name.
            Me.InvokeAsync("Borra_DirecorioZip", New Object() {User, Psw, Tipo, Usuario01, Alea01}, Me.Borra_DirecorioZipOperationCompleted, userState)
        End Sub
        
        Private Sub OnBorra_DirecorioZipOperationCompleted(ByVal arg As Object)
            ' Raised only when Borra_DirecorioZipCompleted has subscribers.
            If (Not (Me.Borra_DirecorioZipCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the returned string, error and cancel state through
                ' Borra_DirecorioZipCompletedEventArgs.
                RaiseEvent Borra_DirecorioZipCompleted(Me, New Borra_DirecorioZipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Descomprime_Data", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Descomprime_Data(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Only three arguments, so the array has indexes 0 to 2, with Tipo last at index 2.
            ' The element count must equal the parameter count of this method.
            Dim results() As Object = Me.Invoke("Descomprime_Data", New Object() {User, Psw, Tipo})
            ' The string at index 0 is the whole reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Descomprime_DataAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards with Nothing as userState; the array built in the full overload likewise
            ' has three elements.
            Me.Descomprime_DataAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Descomprime_DataAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' Lazily creates the Descomprime_Data callback.
            If (Me.Descomprime_DataOperationCompleted Is Nothing) Then
                Me.Descomprime_DataOperationCompleted = AddressOf Me.OnDescomprime_DataOperationCompleted
            End If
            ' Three-element array in the order User, Psw, Tipo, matching the blocking method.
            Me.InvokeAsync("Descomprime_Data", New Object() {User, Psw, Tipo}, Me.Descomprime_DataOperationCompleted, userState)
        End Sub
        
        Private Sub OnDescomprime_DataOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the result of the decompress call is dropped.
            If (Not (Me.Descomprime_DataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion in Descomprime_DataCompletedEventArgs for handlers.
                RaiseEvent Descomprime_DataCompleted(Me, New Descomprime_DataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Descomprime_Otros", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Descomprime_Otros(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Same three-string layout as Descomprime_Data, sent under the Descomprime_Otros name.
            Dim results() As Object = Me.Invoke("Descomprime_Otros", New Object() {User, Psw, Tipo})
            ' Returns the string at index 0, or Nothing when none was sent back.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Descomprime_OtrosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards with Nothing as userState.
            Me.Descomprime_OtrosAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Descomprime_OtrosAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' First-use creation of the Descomprime_Otros callback, kept for later calls on this
            ' instance.
            If (Me.Descomprime_OtrosOperationCompleted Is Nothing) Then
                Me.Descomprime_OtrosOperationCompleted = AddressOf Me.OnDescomprime_OtrosOperationCompleted
            End If
            ' The request begins here; its outcome is reported only through
            ' Descomprime_OtrosCompleted.
            Me.InvokeAsync("Descomprime_Otros", New Object() {User, Psw, Tipo}, Me.Descomprime_OtrosOperationCompleted, userState)
        End Sub
        
        Private Sub OnDescomprime_OtrosOperationCompleted(ByVal arg As Object)
            ' Raises only when a handler is attached to the generated backing field of
            ' Descomprime_OtrosCompleted.
            If (Not (Me.Descomprime_OtrosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState on unchanged in the operation's
                ' own argument type.
                RaiseEvent Descomprime_OtrosCompleted(Me, New Descomprime_OtrosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
