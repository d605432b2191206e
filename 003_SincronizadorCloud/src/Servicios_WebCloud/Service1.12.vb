' Client proxy that calls one SOAP web service over HTTP, exposing for each remote operation a
' blocking call and a pair of asynchronous overloads. Blocking calls pack their arguments into an
' object array, send them with Invoke and cast element 0 of the reply. Asynchronous calls send the
' same array through InvokeAsync with a per-operation callback delegate that is created on first
' use and then kept in a field. When the reply arrives, that callback turns the base class's
' InvokeCompletedEventArgs into a typed event-args object and raises the matching Completed event.
' All operations share the base class's connection settings, such as the service URL.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_WebCloud
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The first attribute argument is sent as the SOAPAction header. Wrapped style puts the
        ''' parameters inside an element named after the operation in the tempuri.org namespace.
        ''' Each parameter's name becomes its XML element name, so renaming User, Psw, Num01 or Tipo
        ''' changes the request the server sees.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubAgentes01_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubAgentes01_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As SubAgentes01_Estructura
            ' Invoke finds this operation's serialization metadata by the string name, so the
            ' string must match the method name exactly. It serializes the array in parameter
            ' order, posts it, and blocks until the reply arrives. A SOAP fault or transport
            ' failure is thrown here as an exception rather than returned.
            Dim results() As Object = Me.Invoke("SubAgentes01_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' The return value is always at index 0 of the results array. Any out parameters would
            ' follow it, and this operation has none.
            Return CType(results(0),SubAgentes01_Estructura)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so a call started here cannot be told apart from others in
        ''' the Completed handler or cancelled individually.
        ''' </summary>
        Public Overloads Sub SubAgentes01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.SubAgentes01_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once, and the outcome only reaches callers through the
        ''' SubAgentes01_Get_CRIPCompleted event. A non-null userState comes back in the event args
        ''' and can be passed to CancelAsync on the base class to cancel this call.
        ''' </summary>
        Public Overloads Sub SubAgentes01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Creates the callback delegate lazily and only once, then reuses it for every later
            ' asynchronous call of this operation.
            If (Me.SubAgentes01_Get_CRIPOperationCompleted Is Nothing) Then
                Me.SubAgentes01_Get_CRIPOperationCompleted = AddressOf Me.OnSubAgentes01_Get_CRIPOperationCompleted
            End If
            ' The array must keep the same order and count (four items) as the synchronous call,
            ' because the same serialization metadata reads it by position.
            Me.InvokeAsync("SubAgentes01_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.SubAgentes01_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call finishes, through the base class's
        ''' asynchronous-operation machinery, whether the call succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnSubAgentes01_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Reads the event's hidden backing field. With no subscribers, the result and any
            ' error are dropped silently.
            If (Not (Me.SubAgentes01_Get_CRIPCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here, so the cast does
                ' not fail in practice.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error and Cancelled are forwarded unchanged. A server fault therefore
                ' arrives in Error rather than being thrown, and handlers should check it before
                ' using the results.
                RaiseEvent SubAgentes01_Get_CRIPCompleted(Me, New SubAgentes01_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding as the other operations, but with a fifth parameter,
        ''' Letra01, sent as its own element after Tipo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubAgentes02_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubAgentes02_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal Letra01 As String) As SubAgentes02_Estructura
            ' Five items in the array: User at index 0, Psw at 1, Num01 at 2, Tipo at 3 and
            ' Letra01 at 4, matching the parameter order the serializer expects.
            Dim results() As Object = Me.Invoke("SubAgentes02_Get_CRIP", New Object() {User, Psw, Num01, Tipo, Letra01})
            Return CType(results(0),SubAgentes02_Estructura)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub SubAgentes02_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal Letra01 As String)
            Me.SubAgentes02_Get_CRIPAsync(User, Psw, Num01, Tipo, Letra01, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other operations, but using this operation's own
        ''' delegate field and callback.
        ''' </summary>
        Public Overloads Sub SubAgentes02_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal Letra01 As String, ByVal userState As Object)
            If (Me.SubAgentes02_Get_CRIPOperationCompleted Is Nothing) Then
                Me.SubAgentes02_Get_CRIPOperationCompleted = AddressOf Me.OnSubAgentes02_Get_CRIPOperationCompleted
            End If
            ' This array must stay in step with the synchronous version; adding or reordering an
            ' item here alone would send a different request.
            Me.InvokeAsync("SubAgentes02_Get_CRIP", New Object() {User, Psw, Num01, Tipo, Letra01}, Me.SubAgentes02_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached only through the delegate stored in SubAgentes02_Get_CRIPOperationCompleted; it
        ''' wraps the raw completion data in SubAgentes02_Get_CRIPCompletedEventArgs.
        ''' </summary>
        Private Sub OnSubAgentes02_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.SubAgentes02_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SubAgentes02_Get_CRIPCompleted(Me, New SubAgentes02_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter list matches SubAgentes01_Get_CRIP, but the SOAPAction and wrapper element
        ''' differ, so the server treats it as a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SubAgentes03_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SubAgentes03_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As SubAgentes03_Estructura
            ' Four arguments, in the same positions as for SubAgentes01_Get_CRIP.
            Dim results() As Object = Me.Invoke("SubAgentes03_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),SubAgentes03_Estructura)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing userState, which rules out per-call cancellation.
        ''' </summary>
        Public Overloads Sub SubAgentes03_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.SubAgentes03_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request without blocking; its result and any error arrive through
        ''' SubAgentes03_Get_CRIPCompleted.
        ''' </summary>
        Public Overloads Sub SubAgentes03_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.SubAgentes03_Get_CRIPOperationCompleted Is Nothing) Then
                Me.SubAgentes03_Get_CRIPOperationCompleted = AddressOf Me.OnSubAgentes03_Get_CRIPOperationCompleted
            End If
            Me.InvokeAsync("SubAgentes03_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.SubAgentes03_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Ignores the completion entirely when SubAgentes03_Get_CRIPCompleted has no handlers.
        ''' </summary>
        Private Sub OnSubAgentes03_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.SubAgentes03_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SubAgentes03_Get_CRIPCompleted(Me, New SubAgentes03_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The third parameter is named NumPosFch_3, and that name is the element sent on the wire,
        ''' unlike the Put operations, which send NumPosFch.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Colectivos_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Colectivos_Get(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String) As Estructura_Colectivos
            ' Five items in the array: User, Psw, NumPosFch_3, NomFichero and Tipo, at indices 0
            ' to 4.
            Dim results() As Object = Me.Invoke("Colectivos_Get", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo})
            Return CType(results(0),Estructura_Colectivos)
        End Function
        
        ''' <summary>
        ''' Short form of the asynchronous call with no userState.
        ''' </summary>
        Public Overloads Sub Colectivos_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String)
            Me.Colectivos_GetAsync(User, Psw, NumPosFch_3, NomFichero, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds OnColectivos_GetOperationCompleted the first time, then starts the
        ''' non-blocking call.
        ''' </summary>
        Public Overloads Sub Colectivos_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Colectivos_GetOperationCompleted Is Nothing) Then
                Me.Colectivos_GetOperationCompleted = AddressOf Me.OnColectivos_GetOperationCompleted
            End If
            Me.InvokeAsync("Colectivos_Get", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo}, Me.Colectivos_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion into Colectivos_GetCompletedEventArgs, whose Results array holds
        ''' the Estructura_Colectivos reply at index 0.
        ''' </summary>
        Private Sub OnColectivos_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Colectivos_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Colectivos_GetCompleted(Me, New Colectivos_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole Estructura_Colectivos object, which the XML serializer turns into a nested
        ''' element named Estructura, along with the other five string arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Colectivos_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Colectivos_Put(ByVal User As String, ByVal Psw As String, ByVal NumPosFch As String, ByVal NomFichero As String, ByVal Estructura As Estructura_Colectivos, ByVal Tipo As String) As String
            ' Six items in the array: the structure sits at index 4, between NomFichero and Tipo,
            ' because that is its position among the parameters.
            Dim results() As Object = Me.Invoke("NoOperativo_Colectivos_Put", New Object() {User, Psw, NumPosFch, NomFichero, Estructura, Tipo})
            ' The reply is a single string. If the server returns no value, CType of Nothing gives
            ' Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub NoOperativo_Colectivos_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch As String, ByVal NomFichero As String, ByVal Estructura As Estructura_Colectivos, ByVal Tipo As String)
            Me.NoOperativo_Colectivos_PutAsync(User, Psw, NumPosFch, NomFichero, Estructura, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passes the same six-item array as the synchronous version; the structure is serialized
        ''' when the request is sent, not when this method is called.
        ''' </summary>
        Public Overloads Sub NoOperativo_Colectivos_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch As String, ByVal NomFichero As String, ByVal Estructura As Estructura_Colectivos, ByVal Tipo As String, ByVal userState As Object)
            If (Me.NoOperativo_Colectivos_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Colectivos_PutOperationCompleted = AddressOf Me.OnNoOperativo_Colectivos_PutOperationCompleted
            End If
            Me.InvokeAsync("NoOperativo_Colectivos_Put", New Object() {User, Psw, NumPosFch, NomFichero, Estructura, Tipo}, Me.NoOperativo_Colectivos_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises NoOperativo_Colectivos_PutCompleted only when handlers are attached; otherwise
        ''' the reply string and any error are lost.
        ''' </summary>
        Private Sub OnNoOperativo_Colectivos_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.NoOperativo_Colectivos_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Colectivos_PutCompleted(Me, New NoOperativo_Colectivos_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameters have the same shape as Colectivos_Get, but the reply is deserialized as
        ''' Estructura_Decesos, and the SOAPAction is Decesos_Get.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Decesos_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Decesos_Get(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String) As Estructura_Decesos
            ' Index order in the array: User 0, Psw 1, NumPosFch_3 2, NomFichero 3, Tipo 4.
            Dim results() As Object = Me.Invoke("Decesos_Get", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo})
            Return CType(results(0),Estructura_Decesos)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Decesos_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String)
            Me.Decesos_GetAsync(User, Psw, NumPosFch_3, NomFichero, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses the cached Decesos_GetOperationCompleted delegate after the first call.
        ''' </summary>
        Public Overloads Sub Decesos_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Decesos_GetOperationCompleted Is Nothing) Then
                Me.Decesos_GetOperationCompleted = AddressOf Me.OnDecesos_GetOperationCompleted
            End If
            Me.InvokeAsync("Decesos_Get", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo}, Me.Decesos_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data in Decesos_GetCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnDecesos_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Decesos_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Decesos_GetCompleted(Me, New Decesos_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an Estructura_Decesos in the Estructura position and returns a string, following
        ''' the same pattern as the other Put operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Decesos_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Decesos_Put(ByVal User As String, ByVal Psw As String, ByVal NumPosFch As String, ByVal NomFichero As String, ByVal Estructura As Estructura_Decesos, ByVal Tipo As String) As String
            ' The structure travels as element 4 of the six-item array. Swapping it with Tipo
            ' would break deserialization on the server.
            Dim results() As Object = Me.Invoke("NoOperativo_Decesos_Put", New Object() {User, Psw, NumPosFch, NomFichero, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub NoOperativo_Decesos_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch As String, ByVal NomFichero As String, ByVal Estructura As Estructura_Decesos, ByVal Tipo As String)
            Me.NoOperativo_Decesos_PutAsync(User, Psw, NumPosFch, NomFichero, Estructura, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The non-blocking counterpart of NoOperativo_Decesos_Put, sharing its argument order.
        ''' </summary>
        Public Overloads Sub NoOperativo_Decesos_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch As String, ByVal NomFichero As String, ByVal Estructura As Estructura_Decesos, ByVal Tipo As String, ByVal userState As Object)
            If (Me.NoOperativo_Decesos_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Decesos_PutOperationCompleted = AddressOf Me.OnNoOperativo_Decesos_PutOperationCompleted
            End If
            Me.InvokeAsync("NoOperativo_Decesos_Put", New Object() {User, Psw, NumPosFch, NomFichero, Estructura, Tipo}, Me.NoOperativo_Decesos_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Does nothing when no one handles NoOperativo_Decesos_PutCompleted.
        ''' </summary>
        Private Sub OnNoOperativo_Decesos_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.NoOperativo_Decesos_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Decesos_PutCompleted(Me, New NoOperativo_Decesos_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the other Get operations, this one uses SOAPAction Lesiones_Get and deserializes
        ''' the reply as Estructura_Lesiones.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Lesiones_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lesiones_Get(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String) As Estructura_Lesiones
            ' Packs the five string arguments in declared order; the reply's first element is the
            ' Estructura_Lesiones result.
            Dim results() As Object = Me.Invoke("Lesiones_Get", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo})
            Return CType(results(0),Estructura_Lesiones)
        End Function
        
        ''' <summary>
        ''' Short form that passes no userState.
        ''' </summary>
        Public Overloads Sub Lesiones_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String)
            Me.Lesiones_GetAsync(User, Psw, NumPosFch_3, NomFichero, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the Lesiones_Get callback delegate only when it is still Nothing.
        ''' </summary>
        Public Overloads Sub Lesiones_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Lesiones_GetOperationCompleted Is Nothing) Then
                Me.Lesiones_GetOperationCompleted = AddressOf Me.OnLesiones_GetOperationCompleted
            End If
            Me.InvokeAsync("Lesiones_Get", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo}, Me.Lesiones_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion into Lesiones_GetCompletedEventArgs.
        ''' </summary>
        Private Sub OnLesiones_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Lesiones_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Lesiones_GetCompleted(Me, New Lesiones_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends an Estructura_Lesiones in the Estructura element and gets a string back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Lesiones_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Lesiones_Put(ByVal User As String, ByVal Psw As String, ByVal NumPosFch As String, ByVal NomFichero As String, ByVal Estructura As Estructura_Lesiones, ByVal Tipo As String) As String
            ' Six items in the array, with the structure at index 4; the server's reply string
            ' comes back at results(0).
            Dim results() As Object = Me.Invoke("NoOperativo_Lesiones_Put", New Object() {User, Psw, NumPosFch, NomFichero, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub NoOperativo_Lesiones_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch As String, ByVal NomFichero As String, ByVal Estructura As Estructura_Lesiones, ByVal Tipo As String)
            Me.NoOperativo_Lesiones_PutAsync(User, Psw, NumPosFch, NomFichero, Estructura, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily sets up the callback, then queues the non-blocking request.
        ''' </summary>
        Public Overloads Sub NoOperativo_Lesiones_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch As String, ByVal NomFichero As String, ByVal Estructura As Estructura_Lesiones, ByVal Tipo As String, ByVal userState As Object)
            If (Me.NoOperativo_Lesiones_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Lesiones_PutOperationCompleted = AddressOf Me.OnNoOperativo_Lesiones_PutOperationCompleted
            End If
            Me.InvokeAsync("NoOperativo_Lesiones_Put", New Object() {User, Psw, NumPosFch, NomFichero, Estructura, Tipo}, Me.NoOperativo_Lesiones_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Errors from the call reach subscribers only through the Error property of the raised
        ''' event args.
        ''' </summary>
        Private Sub OnNoOperativo_Lesiones_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.NoOperativo_Lesiones_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Lesiones_PutCompleted(Me, New NoOperativo_Lesiones_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same Get pattern, with SOAPAction Salud_Get and an Estructura_Salud reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Salud_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Salud_Get(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String) As Estructura_Salud
            ' Argument positions: User 0, Psw 1, NumPosFch_3 2, NomFichero 3, Tipo 4.
            Dim results() As Object = Me.Invoke("Salud_Get", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo})
            Return CType(results(0),Estructura_Salud)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Salud_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String)
            Me.Salud_GetAsync(User, Psw, NumPosFch_3, NomFichero, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds OnSalud_GetOperationCompleted once, then starts the call.
        ''' </summary>
        Public Overloads Sub Salud_GetAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Salud_GetOperationCompleted Is Nothing) Then
                Me.Salud_GetOperationCompleted = AddressOf Me.OnSalud_GetOperationCompleted
            End If
            Me.InvokeAsync("Salud_Get", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo}, Me.Salud_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Salud_GetCompleted with the results, error, cancellation flag and userState of
        ''' the finished call.
        ''' </summary>
        Private Sub OnSalud_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Salud_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Salud_GetCompleted(Me, New Salud_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Serializes an Estructura_Salud as the Estructura element and returns the reply string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Salud_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Salud_Put(ByVal User As String, ByVal Psw As String, ByVal NumPosFch As String, ByVal NomFichero As String, ByVal Estructura As Estructura_Salud, ByVal Tipo As String) As String
            ' The structure again sits at index 4 of the six-item array, matching its parameter
            ' position.
            Dim results() As Object = Me.Invoke("NoOperativo_Salud_Put", New Object() {User, Psw, NumPosFch, NomFichero, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub NoOperativo_Salud_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch As String, ByVal NomFichero As String, ByVal Estructura As Estructura_Salud, ByVal Tipo As String)
            Me.NoOperativo_Salud_PutAsync(User, Psw, NumPosFch, NomFichero, Estructura, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the cached NoOperativo_Salud_PutOperationCompleted delegate after the first call.
        ''' </summary>
        Public Overloads Sub NoOperativo_Salud_PutAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch As String, ByVal NomFichero As String, ByVal Estructura As Estructura_Salud, ByVal Tipo As String, ByVal userState As Object)
            If (Me.NoOperativo_Salud_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Salud_PutOperationCompleted = AddressOf Me.OnNoOperativo_Salud_PutOperationCompleted
            End If
            Me.InvokeAsync("NoOperativo_Salud_Put", New Object() {User, Psw, NumPosFch, NomFichero, Estructura, Tipo}, Me.NoOperativo_Salud_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Drops the completion when NoOperativo_Salud_PutCompleted has no handlers attached.
        ''' </summary>
        Private Sub OnNoOperativo_Salud_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.NoOperativo_Salud_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Salud_PutCompleted(Me, New NoOperativo_Salud_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same parameters and reply type as Colectivos_Get, but uses its own SOAPAction
        ''' and wrapper element, so the two cannot be swapped by changing only the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Colectivos_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Colectivos_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String) As Estructura_Colectivos
            ' Invoke receives the name Colectivos_Get_CRIP, which selects this method's metadata
            ' rather than that of Colectivos_Get.
            Dim results() As Object = Me.Invoke("Colectivos_Get_CRIP", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo})
            Return CType(results(0),Estructura_Colectivos)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Colectivos_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String)
            Me.Colectivos_Get_CRIPAsync(User, Psw, NumPosFch_3, NomFichero, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds its own callback; it does not share the delegate used by Colectivos_Get.
        ''' </summary>
        Public Overloads Sub Colectivos_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal NumPosFch_3 As String, ByVal NomFichero As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Colectivos_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Colectivos_Get_CRIPOperationCompleted = AddressOf Me.OnColectivos_Get_CRIPOperationCompleted
            End If
            Me.InvokeAsync("Colectivos_Get_CRIP", New Object() {User, Psw, NumPosFch_3, NomFichero, Tipo}, Me.Colectivos_Get_CRIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion in Colectivos_Get_CRIPCompletedEventArgs, kept separate from
        ''' Colectivos_Get's event so that handlers for the two operations do not mix.
        ''' </summary>
        Private Sub OnColectivos_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Colectivos_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Colectivos_Get_CRIPCompleted(Me, New Colectivos_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
