' Calls a remote SOAP service over HTTP and exposes each remote operation in four pieces: a
' blocking function, two asynchronous overloads and a private completion callback. The blocking
' function packs its arguments into an object array, hands it to the inherited Invoke along with
' the operation's name, and casts the first returned element to the declared type. The
' asynchronous path creates a callback delegate in a per-operation field the first time it is
' needed, then starts the call with InvokeAsync. When the call finishes, that callback turns the
' completion data into a typed event raised on this instance. Every operation here sends a user
' and password string with each request, and most also send Num01 and Tipo.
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
        
        '''<remarks/>
        Private Sub OnExtornos01_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Runs when the base class finishes an Extornos01_Get_CRIP call that was started
            ' asynchronously. The test reads the hidden delegate field that VB keeps for the
            ' event. If nothing has subscribed, the outcome is discarded without a trace, and that
            ' includes any error.
            If (Not (Me.Extornos01_Get_CRIPCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs as the callback's argument, so
                ' this conversion matches. Any other object would throw InvalidCastException on
                ' the completing thread.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are carried over unchanged. A failed
                ' call does not throw here; the failure arrives in Error, so handlers need to
                ' check Error and Cancelled before reading any result.
                RaiseEvent Extornos01_Get_CRIPCompleted(Me, New Extornos01_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Extornos02_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Extornos02_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos02_Estructura
            ' Invoke finds this method by the name given and reads its SoapDocumentMethodAttribute
            ' for the SOAPAction and wrapper namespace. It then maps the array entries to the
            ' parameters by position. So the string must match the function's name, and the array
            ' order must match the signature. The call blocks until the reply arrives. A SOAP
            ' fault surfaces as SoapException and a transport failure as WebException.
            Dim results() As Object = Me.Invoke("Extornos02_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            ' Index 0 holds the deserialized return value taken from the wrapped response. If the
            ' reply carries no value, that element is Nothing, and Nothing is returned rather than
            ' an error being raised.
            Return CType(results(0),Recibos02_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Extornos02_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards Nothing as userState. CancelAsync identifies a pending call by its
            ' userState, so a call started through this overload has no distinct handle for
            ' cancelling it or for telling overlapping calls apart in the completed handler.
            Me.Extornos02_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Extornos02_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and kept in this
            ' field. Every later call reuses the same instance, so completions always land in
            ' OnExtornos02_Get_CRIPOperationCompleted.
            If (Me.Extornos02_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Extornos02_Get_CRIPOperationCompleted = AddressOf Me.OnExtornos02_Get_CRIPOperationCompleted
            End If
            ' Returns as soon as the request is queued. The completion callback is posted through
            ' the synchronization context captured at this point, so for a Windows Forms caller
            ' the Completed event fires on the UI thread.
            Me.InvokeAsync("Extornos02_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Extornos02_Get_CRIPOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnExtornos02_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Same routing as the Extornos01 callback. Here index 0 of the forwarded Results holds
            ' the Recibos02_Estructura read from the Extornos02_Get_CRIP reply.
            If (Not (Me.Extornos02_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The UserState forwarded here is the object given to the five-argument overload.
                ' This lets one shared handler match each reply to the call that started it.
                RaiseEvent Extornos02_Get_CRIPCompleted(Me, New Extornos02_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Extornos03_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Extornos03_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos03_Estructura
            ' Same request shape as Extornos02_Get_CRIP: four strings in User, Psw, Num01, Tipo
            ' order. The reply is read as Recibos03_Estructura because the base class takes the
            ' result type from this function's declared return type.
            Dim results() As Object = Me.Invoke("Extornos03_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Recibos03_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Extornos03_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Convenience overload. A caller that needs to cancel this call or tell it apart from
            ' others should use the five-argument form with its own userState object.
            Me.Extornos03_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Extornos03_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The field stays Nothing until the first asynchronous Extornos03 call. Checking it
            ' first avoids allocating a new delegate on every call.
            If (Me.Extornos03_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Extornos03_Get_CRIPOperationCompleted = AddressOf Me.OnExtornos03_Get_CRIPOperationCompleted
            End If
            ' None of the string arguments are checked before sending. An empty Num01 or Tipo goes
            ' to the service as it is, and only the service decides what that means.
            Me.InvokeAsync("Extornos03_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Extornos03_Get_CRIPOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnExtornos03_Get_CRIPOperationCompleted(ByVal arg As Object)
            ' Runs on the thread chosen by the captured synchronization context. With no context,
            ' as in a console or service host, that is a thread-pool thread, so handlers that
            ' touch shared state need their own locking.
            If (Not (Me.Extornos03_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Extornos03_Get_CRIPCompleted(Me, New Extornos03_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Extornos04_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Extornos04_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Recibos04_Estructura
            ' Last of the Extornos series here, each of which has its own result type. The server
            ' routes the request by the SOAPAction in the attribute above, so that action must
            ' stay in step with the operation name passed to Invoke.
            Dim results() As Object = Me.Invoke("Extornos04_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Recibos04_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Extornos04_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Appends Nothing as userState and otherwise passes the four strings through in the
            ' same order.
            Me.Extornos04_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Extornos04_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Extornos04_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Extornos04_Get_CRIPOperationCompleted = AddressOf Me.OnExtornos04_Get_CRIPOperationCompleted
            End If
            ' Several asynchronous calls can be outstanding at once on one instance. They all
            ' share the single delegate stored above and are told apart only by their userState.
            Me.InvokeAsync("Extornos04_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Extornos04_Get_CRIPOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnExtornos04_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Extornos04_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled reports whether CancelAsync was called with this call's userState.
                ' When it is True or Error is set, handlers should not read a result.
                RaiseEvent Extornos04_Get_CRIPCompleted(Me, New Extornos04_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Companias_Completa_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Companias_Completa_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Companias_Completa_Estructura
            ' Returns a Companias_Completa_Estructura. The same type is the Estructura argument of
            ' NoOperativo_Companias_Completa_Put, so a value read here can be edited and passed
            ' back.
            Dim results() As Object = Me.Invoke("Companias_Completa_Get", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Companias_Completa_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Companias_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Companias_Completa_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Companias_Completa_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The check and assignment are not synchronized. Two threads making the first call
            ' together may each create a delegate, but both delegates route to the same method.
            If (Me.Companias_Completa_GetOperationCompleted Is Nothing) Then
                Me.Companias_Completa_GetOperationCompleted = AddressOf Me.OnCompanias_Completa_GetOperationCompleted
            End If
            Me.InvokeAsync("Companias_Completa_Get", New Object() {User, Psw, Num01, Tipo}, Me.Companias_Completa_GetOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnCompanias_Completa_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Companias_Completa_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Index 0 of the forwarded Results holds the Companias_Completa_Estructura from
                ' the reply, the same type the blocking function returns.
                RaiseEvent Companias_Completa_GetCompleted(Me, New Companias_Completa_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Companias_Completa_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Companias_Completa_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Companias_Completa_Estructura, ByVal Tipo As String) As String
            ' A write operation. XmlSerializer serializes the Estructura object from its public
            ' fields and properties and places it fourth in the request, before Tipo, whereas the
            ' read operations put Tipo right after Num01. The array order must follow this
            ' signature.
            Dim results() As Object = Me.Invoke("NoOperativo_Companias_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The service answers with a plain string rather than a structure. Its content is
            ' whatever the server reports, and it is not examined here.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Companias_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Companias_Completa_Estructura, ByVal Tipo As String)
            ' Keeps the same argument order as the blocking function, including Estructura before
            ' Tipo, and appends Nothing as userState.
            Me.NoOperativo_Companias_Completa_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Companias_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Companias_Completa_Estructura, ByVal Tipo As String, ByVal userState As Object)
            If (Me.NoOperativo_Companias_Completa_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Companias_Completa_PutOperationCompleted = AddressOf Me.OnNoOperativo_Companias_Completa_PutOperationCompleted
            End If
            ' The five-element array mirrors the blocking call exactly. Reordering Estructura and
            ' Tipo here without doing the same in the signature would send the values to the wrong
            ' parameters.
            Me.InvokeAsync("NoOperativo_Companias_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Companias_Completa_PutOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnNoOperativo_Companias_Completa_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.NoOperativo_Companias_Completa_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion args carry the reply string at index 0 of Results, or the failure
                ' in Error.
                RaiseEvent NoOperativo_Companias_Completa_PutCompleted(Me, New NoOperativo_Companias_Completa_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Companias01_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Companias01_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Companias01_Estructura
            ' Companias01_Get and Companias02_Get use the same four-string request. Only the
            ' operation name and the structure type the reply is read into differ.
            Dim results() As Object = Me.Invoke("Companias01_Get", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Companias01_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Companias01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards to the five-argument overload with Nothing as userState.
            Me.Companias01_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Companias01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Companias01_GetOperationCompleted Is Nothing) Then
                Me.Companias01_GetOperationCompleted = AddressOf Me.OnCompanias01_GetOperationCompleted
            End If
            ' Shares nothing with the Companias_Completa calls apart from the base class. Each
            ' operation has its own delegate field and its own Completed event.
            Me.InvokeAsync("Companias01_Get", New Object() {User, Psw, Num01, Tipo}, Me.Companias01_GetOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnCompanias01_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Companias01_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached to Companias01_GetCompleted. Handlers
                ' attached to other operations' events never see this reply.
                RaiseEvent Companias01_GetCompleted(Me, New Companias01_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Companias01_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Companias01_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Companias01_Estructura, ByVal Tipo As String) As String
            ' Takes a Companias01_Estructura, so values from Companias01_Get or
            ' Companias01_Get_CRIP, which return that type, can be passed straight in.
            Dim results() As Object = Me.Invoke("NoOperativo_Companias01_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Companias01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Companias01_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Companias01_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Companias01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Companias01_Estructura, ByVal Tipo As String, ByVal userState As Object)
            If (Me.NoOperativo_Companias01_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Companias01_PutOperationCompleted = AddressOf Me.OnNoOperativo_Companias01_PutOperationCompleted
            End If
            ' The userState given here is what the NoOperativo_Companias01_PutCompleted handler
            ' receives back.
            Me.InvokeAsync("NoOperativo_Companias01_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Companias01_PutOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnNoOperativo_Companias01_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.NoOperativo_Companias01_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Companias01_PutCompleted(Me, New NoOperativo_Companias01_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Companias02_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Companias02_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Companias02_Estructura
            ' Reads a Companias02_Estructura with the same credentials and Num01 and Tipo strings
            ' as the other reads.
            Dim results() As Object = Me.Invoke("Companias02_Get", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Companias02_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Companias02_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Companias02_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Companias02_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Companias02_GetOperationCompleted Is Nothing) Then
                Me.Companias02_GetOperationCompleted = AddressOf Me.OnCompanias02_GetOperationCompleted
            End If
            ' Returns before the reply arrives. The Companias02_Get result is available only
            ' through the Companias02_GetCompleted event.
            Me.InvokeAsync("Companias02_Get", New Object() {User, Psw, Num01, Tipo}, Me.Companias02_GetOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnCompanias02_GetOperationCompleted(ByVal arg As Object)
            If (Not (Me.Companias02_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Companias02_GetCompleted(Me, New Companias02_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Companias02_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Companias02_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Companias02_Estructura, ByVal Tipo As String) As String
            ' Mirrors NoOperativo_Companias01_Put for Companias02_Estructura. A
            ' Companias01_Estructura cannot be passed here because the parameter type differs.
            Dim results() As Object = Me.Invoke("NoOperativo_Companias02_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Companias02_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Companias02_Estructura, ByVal Tipo As String)
            Me.NoOperativo_Companias02_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Companias02_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Companias02_Estructura, ByVal Tipo As String, ByVal userState As Object)
            If (Me.NoOperativo_Companias02_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Companias02_PutOperationCompleted = AddressOf Me.OnNoOperativo_Companias02_PutOperationCompleted
            End If
            ' Estructura travels in the argument array and is serialized by the base class as part
            ' of the asynchronous request.
            Me.InvokeAsync("NoOperativo_Companias02_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Companias02_PutOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnNoOperativo_Companias02_PutOperationCompleted(ByVal arg As Object)
            If (Not (Me.NoOperativo_Companias02_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NoOperativo_Companias02_PutCompleted(Me, New NoOperativo_Companias02_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Companias_Completa_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Companias_Completa_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Companias_Completa_Estructura
            ' Returns the same type as Companias_Completa_Get but is a separate SOAP operation
            ' with its own SOAPAction. The caller can tell the two replies apart only by which
            ' function was called, not by type.
            Dim results() As Object = Me.Invoke("Companias_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Companias_Completa_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Companias_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Companias_Completa_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Companias_Completa_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Companias_Completa_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Companias_Completa_Get_CRIPOperationCompleted = AddressOf Me.OnCompanias_Completa_Get_CRIPOperationCompleted
            End If
            ' Uses its own delegate field, separate from Companias_Completa_Get's, so each
            ' operation's completions go to their own event.
            Me.InvokeAsync("Companias_Completa_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Companias_Completa_Get_CRIPOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnCompanias_Completa_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Companias_Completa_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Companias_Completa_Get_CRIPCompleted(Me, New Companias_Completa_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Companias01_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Companias01_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Companias01_Estructura
            ' Returns Companias01_Estructura, the same type as Companias01_Get, through the
            ' Companias01_Get_CRIP operation.
            Dim results() As Object = Me.Invoke("Companias01_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Companias01_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Companias01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Companias01_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Companias01_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Companias01_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Companias01_Get_CRIPOperationCompleted = AddressOf Me.OnCompanias01_Get_CRIPOperationCompleted
            End If
            ' Starts Companias01_Get_CRIP without blocking. The reply comes back through
            ' OnCompanias01_Get_CRIPOperationCompleted.
            Me.InvokeAsync("Companias01_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Companias01_Get_CRIPOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnCompanias01_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Companias01_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Companias01_Get_CRIPCompleted(Me, New Companias01_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Companias02_Get_CRIP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Companias02_Get_CRIP(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Companias02_Estructura
            ' Same pattern for Companias02_Estructura. The reply type matches Companias02_Get and
            ' the NoOperativo_Companias02_Put parameter.
            Dim results() As Object = Me.Invoke("Companias02_Get_CRIP", New Object() {User, Psw, Num01, Tipo})
            Return CType(results(0),Companias02_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Companias02_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            Me.Companias02_Get_CRIPAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Companias02_Get_CRIPAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.Companias02_Get_CRIPOperationCompleted Is Nothing) Then
                Me.Companias02_Get_CRIPOperationCompleted = AddressOf Me.OnCompanias02_Get_CRIPOperationCompleted
            End If
            ' A cancelled or failed call still reaches the callback, with Cancelled or Error set
            ' instead of a usable result.
            Me.InvokeAsync("Companias02_Get_CRIP", New Object() {User, Psw, Num01, Tipo}, Me.Companias02_Get_CRIPOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnCompanias02_Get_CRIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Companias02_Get_CRIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Companias02_Get_CRIPCompleted(Me, New Companias02_Get_CRIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Ramos_Completo_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Ramos_Completo_Get(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
            ' Takes only three strings, with no Num01, and the reply is a plain String instead of
            ' a structure. Index 0 still holds it.
            Dim results() As Object = Me.Invoke("Ramos_Completo_Get", New Object() {User, Psw, Tipo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Ramos_Completo_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String)
            ' Forwards the three strings with Nothing as userState.
            Me.Ramos_Completo_GetAsync(User, Psw, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Ramos_Completo_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal userState As Object)
            ' The first asynchronous call stores a delegate pointing at
            ' OnRamos_Completo_GetOperationCompleted, and later calls reuse it.
            If (Me.Ramos_Completo_GetOperationCompleted Is Nothing) Then
                Me.Ramos_Completo_GetOperationCompleted = AddressOf Me.OnRamos_Completo_GetOperationCompleted
            End If
            ' The array has three entries matching User, Psw and Tipo. Adding a fourth here
            ' without changing the signature would make the request disagree with the method that
            ' Invoke looks up.
            Me.InvokeAsync("Ramos_Completo_Get", New Object() {User, Psw, Tipo}, Me.Ramos_Completo_GetOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
