' Acts as a SOAP client proxy for a web service that reads and writes numbered proposal
' structures. Each remote operation has a blocking function, two asynchronous Sub overloads and a
' private completion handler. The blocking form packs its arguments into an object array, sends
' them through the base class Invoke and casts the first returned element. The asynchronous forms
' create one completion delegate per operation the first time they are used, pass the same
' argument array to InvokeAsync, and the handler later raises an operation-specific event built
' from the base completion arguments. Each Get takes User, Psw, Num01 and Tipo and returns a
' numbered structure; each NoOperativo Put sends one structure back with those values and receives
' a string.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Propuestas_Completa_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Propuestas_Completa_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Propuestas_Completa_Estructura, ByVal Tipo As String) As String
            ' The base class finds the SOAP action and the wrapped literal binding through the
            ' attribute on the method whose name matches this string, so the string and the method
            ' name must stay equal. The array is mapped to message elements by position, so its
            ' order must follow the parameter list exactly.
            Dim results() As Object = Me.Invoke("NoOperativo_Propuestas_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' Element zero of the results holds the return value of the wrapped response. A server
            ' fault is thrown by Invoke and never reaches this cast. If no return value comes
            ' back, CType passes Nothing through.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Propuestas_Completa_Estructura, ByVal Tipo As String)
            ' Forwards with a Nothing userState, so the completed event's UserState is Nothing and
            ' cannot tell apart overlapping calls of this operation.
            Me.NoOperativo_Propuestas_Completa_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas_Completa_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Propuestas_Completa_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate is built once per proxy instance on the first asynchronous call and
            ' reused for every later call of this operation.
            If (Me.NoOperativo_Propuestas_Completa_PutOperationCompleted Is Nothing) Then
                ' Binds the callback to the private handler below, which turns the untyped base
                ' completion object into this operation's event.
                Me.NoOperativo_Propuestas_Completa_PutOperationCompleted = AddressOf Me.OnNoOperativo_Propuestas_Completa_PutOperationCompleted
            End If
            ' InvokeAsync returns at once, and the callback runs when the response arrives, fails
            ' or is cancelled. The message metadata still comes from the attributed synchronous
            ' method with the same name, so the two must stay in step. userState is handed back
            ' unchanged in the event.
            Me.InvokeAsync("NoOperativo_Propuestas_Completa_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Propuestas_Completa_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' For calls started by the overload above, the base class passes an
        ''' InvokeCompletedEventArgs here as a plain Object.
        ''' </summary>
        Private Sub OnNoOperativo_Propuestas_Completa_PutOperationCompleted(ByVal arg As Object)
            ' The backing field of the event is Nothing while no handler is attached. In that case
            ' the completion, including any error it carries, is dropped without notice.
            If (Not (Me.NoOperativo_Propuestas_Completa_PutCompletedEvent) Is Nothing) Then
                ' The cast matches the type the base class passes to InvokeAsync callbacks.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded rather than thrown, so subscribers must check
                ' them before they read the result from Results.
                RaiseEvent NoOperativo_Propuestas_Completa_PutCompleted(Me, New NoOperativo_Propuestas_Completa_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas01_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas01_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas01_Estructura
            ' A Get sends no structure, only the User, Psw, Num01 and Tipo values. These are the
            ' same values that NoOperativo_Propuestas01_Put sends together with its structure.
            Dim results() As Object = Me.Invoke("Propuestas01_Get", New Object() {User, Psw, Num01, Tipo})
            ' The serializer built from this method's return type has already produced a
            ' Polizas01_Estructura or Nothing, so the cast only narrows the Object. The operation
            ' is named Propuestas01 but returns the Polizas01 type, which is also the type its Put
            ' accepts.
            Return CType(results(0),Polizas01_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Same forwarding as the other short overloads: the userState is Nothing, so
            ' overlapping Propuestas01_Get calls cannot be matched to their events.
            Me.Propuestas01_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas01_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' This check keeps one shared callback delegate for all Propuestas01_Get calls on this
            ' instance.
            If (Me.Propuestas01_GetOperationCompleted Is Nothing) Then
                ' The handler bound here is the only code that turns this operation's base
                ' completion into Propuestas01_GetCompleted.
                Me.Propuestas01_GetOperationCompleted = AddressOf Me.OnPropuestas01_GetOperationCompleted
            End If
            ' The argument array has four elements, with no structure, in the same order as the
            ' synchronous Propuestas01_Get uses.
            Me.InvokeAsync("Propuestas01_Get", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas01_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when Propuestas01_Get finishes. The result, error, cancel flag and state all arrive
        ''' inside arg.
        ''' </summary>
        Private Sub OnPropuestas01_GetOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed to Propuestas01_GetCompleted, nothing is raised and the
            ' returned Polizas01_Estructura is discarded.
            If (Not (Me.Propuestas01_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded as the whole array. Its first element is the same
                ' Polizas01_Estructura that the synchronous call would return.
                RaiseEvent Propuestas01_GetCompleted(Me, New Propuestas01_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Propuestas01_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Propuestas01_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas01_Estructura, ByVal Tipo As String) As String
            ' The structure goes fourth, between Num01 and Tipo, following the parameter order.
            ' Nothing here checks whether Estructura is Nothing before the call is sent.
            Dim results() As Object = Me.Invoke("NoOperativo_Propuestas01_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The reply is a plain string. It is returned without being interpreted here, so any
            ' meaning of its content is left to the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas01_Estructura, ByVal Tipo As String)
            ' Short overload for NoOperativo_Propuestas01_Put, with a Nothing userState.
            Me.NoOperativo_Propuestas01_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas01_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas01_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Creates the shared Put callback once. Later calls reuse it without building a new
            ' delegate.
            If (Me.NoOperativo_Propuestas01_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Propuestas01_PutOperationCompleted = AddressOf Me.OnNoOperativo_Propuestas01_PutOperationCompleted
            End If
            ' The same five-element array as the synchronous Put, so both paths send an identical
            ' message for the same inputs.
            Me.InvokeAsync("NoOperativo_Propuestas01_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Propuestas01_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for NoOperativo_Propuestas01_Put. It follows the same pattern as the
        ''' Get handler but wraps a string result.
        ''' </summary>
        Private Sub OnNoOperativo_Propuestas01_PutOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failed Put finishes without any report, because the error
            ' exists only inside arg.
            If (Not (Me.NoOperativo_Propuestas01_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled reports a call cancelled through the base class, and Error holds a
                ' transport or SOAP fault. Subscribers need to tell these apart from a successful
                ' string reply.
                RaiseEvent NoOperativo_Propuestas01_PutCompleted(Me, New NoOperativo_Propuestas01_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas02_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas02_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas02_Estructura
            ' Same four-value request as Propuestas01_Get, but under the Propuestas02_Get action,
            ' so the server selects a different structure.
            Dim results() As Object = Me.Invoke("Propuestas02_Get", New Object() {User, Psw, Num01, Tipo})
            ' Narrows to Polizas02_Estructura. A response deserialized for another operation
            ' cannot reach here, because each method has its own serializer.
            Return CType(results(0),Polizas02_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas02_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards with a Nothing userState.
            Me.Propuestas02_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas02_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' One delegate per operation: Propuestas02_Get keeps its own field and does not share
            ' Propuestas01_Get's callback.
            If (Me.Propuestas02_GetOperationCompleted Is Nothing) Then
                ' Binds to OnPropuestas02_GetOperationCompleted. Binding another operation's
                ' handler here would raise the wrong event with the wrong EventArgs type.
                Me.Propuestas02_GetOperationCompleted = AddressOf Me.OnPropuestas02_GetOperationCompleted
            End If
            ' The action name and argument order must match the attributed Propuestas02_Get above.
            Me.InvokeAsync("Propuestas02_Get", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas02_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on completion of Propuestas02_Get and converts the base arguments into
        ''' Propuestas02_GetCompletedEventArgs.
        ''' </summary>
        Private Sub OnPropuestas02_GetOperationCompleted(ByVal arg As Object)
            ' Skips the work when no handler listens.
            If (Not (Me.Propuestas02_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values from the base completion are copied into the typed EventArgs
                ' without change.
                RaiseEvent Propuestas02_GetCompleted(Me, New Propuestas02_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Propuestas02_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Propuestas02_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas02_Estructura, ByVal Tipo As String) As String
            ' Sends a Polizas02_Estructura that would usually come from Propuestas02_Get, together
            ' with the same User, Psw, Num01 and Tipo.
            Dim results() As Object = Me.Invoke("NoOperativo_Propuestas02_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' The string reply is returned unchanged to the caller.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas02_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas02_Estructura, ByVal Tipo As String)
            ' Forwards with a Nothing userState.
            Me.NoOperativo_Propuestas02_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas02_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas02_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' The callback field for NoOperativo_Propuestas02_Put is set on the first asynchronous
            ' call only.
            If (Me.NoOperativo_Propuestas02_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Propuestas02_PutOperationCompleted = AddressOf Me.OnNoOperativo_Propuestas02_PutOperationCompleted
            End If
            ' The argument order is User, Psw, Num01, Estructura, Tipo, as in the synchronous
            ' form.
            Me.InvokeAsync("NoOperativo_Propuestas02_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Propuestas02_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion of NoOperativo_Propuestas02_Put.
        ''' </summary>
        Private Sub OnNoOperativo_Propuestas02_PutOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply string and any error are both ignored.
            If (Not (Me.NoOperativo_Propuestas02_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the reply in NoOperativo_Propuestas02_PutCompletedEventArgs for
                ' subscribers.
                RaiseEvent NoOperativo_Propuestas02_PutCompleted(Me, New NoOperativo_Propuestas02_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas03_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas03_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas03_Estructura
            ' Propuestas03_Get follows the same request shape as the other Get operations; only
            ' the action and the return type differ.
            Dim results() As Object = Me.Invoke("Propuestas03_Get", New Object() {User, Psw, Num01, Tipo})
            ' The result is a Polizas03_Estructura, or Nothing if the response carries no return
            ' value.
            Return CType(results(0),Polizas03_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas03_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards with a Nothing userState.
            Me.Propuestas03_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas03_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The delegate is created lazily and kept for the lifetime of this proxy instance.
            If (Me.Propuestas03_GetOperationCompleted Is Nothing) Then
                Me.Propuestas03_GetOperationCompleted = AddressOf Me.OnPropuestas03_GetOperationCompleted
            End If
            ' Starts the call without blocking; the outcome arrives through
            ' Propuestas03_GetCompleted.
            Me.InvokeAsync("Propuestas03_Get", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas03_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Propuestas03_Get.
        ''' </summary>
        Private Sub OnPropuestas03_GetOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the completion is discarded.
            If (Not (Me.Propuestas03_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed through so the subscriber can judge
                ' the outcome itself.
                RaiseEvent Propuestas03_GetCompleted(Me, New Propuestas03_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Propuestas03_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Propuestas03_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas03_Estructura, ByVal Tipo As String) As String
            ' The Polizas03_Estructura is serialized as the fourth wrapped element.
            Dim results() As Object = Me.Invoke("NoOperativo_Propuestas03_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' Returns the server's string reply as is.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas03_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas03_Estructura, ByVal Tipo As String)
            ' Forwards with a Nothing userState.
            Me.NoOperativo_Propuestas03_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas03_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas03_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Creates the NoOperativo_Propuestas03_Put callback only once.
            If (Me.NoOperativo_Propuestas03_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Propuestas03_PutOperationCompleted = AddressOf Me.OnNoOperativo_Propuestas03_PutOperationCompleted
            End If
            ' Non-blocking form of the synchronous Put above, with the same action name and
            ' argument order.
            Me.InvokeAsync("NoOperativo_Propuestas03_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Propuestas03_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises NoOperativo_Propuestas03_PutCompleted when the Put finishes.
        ''' </summary>
        Private Sub OnNoOperativo_Propuestas03_PutOperationCompleted(ByVal arg As Object)
            ' No subscribers means no notification, even on failure.
            If (Not (Me.NoOperativo_Propuestas03_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the base completion data into the operation's own EventArgs type.
                RaiseEvent NoOperativo_Propuestas03_PutCompleted(Me, New NoOperativo_Propuestas03_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas04_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas04_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas04_Estructura
            ' Four-value request under the Propuestas04_Get action.
            Dim results() As Object = Me.Invoke("Propuestas04_Get", New Object() {User, Psw, Num01, Tipo})
            ' Narrows the deserialized Object to Polizas04_Estructura.
            Return CType(results(0),Polizas04_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas04_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards with a Nothing userState.
            Me.Propuestas04_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas04_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' Keeps one callback for every asynchronous Propuestas04_Get on this instance.
            If (Me.Propuestas04_GetOperationCompleted Is Nothing) Then
                Me.Propuestas04_GetOperationCompleted = AddressOf Me.OnPropuestas04_GetOperationCompleted
            End If
            ' Same argument array as the synchronous Get; the result comes back through
            ' Propuestas04_GetCompleted.
            Me.InvokeAsync("Propuestas04_Get", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas04_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Propuestas04_Get.
        ''' </summary>
        Private Sub OnPropuestas04_GetOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is subscribed.
            If (Not (Me.Propuestas04_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the Polizas04_Estructura at index zero unless Error or Cancelled
                ' is set.
                RaiseEvent Propuestas04_GetCompleted(Me, New Propuestas04_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Propuestas04_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Propuestas04_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas04_Estructura, ByVal Tipo As String) As String
            ' Sends the Polizas04_Estructura in fourth position, matching the signature.
            Dim results() As Object = Me.Invoke("NoOperativo_Propuestas04_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' String reply, returned unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas04_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas04_Estructura, ByVal Tipo As String)
            ' Forwards with a Nothing userState.
            Me.NoOperativo_Propuestas04_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas04_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas04_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Builds the Put callback on first use only.
            If (Me.NoOperativo_Propuestas04_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Propuestas04_PutOperationCompleted = AddressOf Me.OnNoOperativo_Propuestas04_PutOperationCompleted
            End If
            ' Must use the same action string as the attributed synchronous
            ' NoOperativo_Propuestas04_Put.
            Me.InvokeAsync("NoOperativo_Propuestas04_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Propuestas04_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base completion into NoOperativo_Propuestas04_PutCompleted.
        ''' </summary>
        Private Sub OnNoOperativo_Propuestas04_PutOperationCompleted(ByVal arg As Object)
            ' No subscriber means the result is dropped.
            If (Not (Me.NoOperativo_Propuestas04_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards result, error, cancel flag and state unchanged.
                RaiseEvent NoOperativo_Propuestas04_PutCompleted(Me, New NoOperativo_Propuestas04_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas05_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas05_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas05_Estructura
            ' Propuestas05_Get sends the four key values and expects a Polizas05_Estructura.
            Dim results() As Object = Me.Invoke("Propuestas05_Get", New Object() {User, Psw, Num01, Tipo})
            ' Narrowing cast of the first result element.
            Return CType(results(0),Polizas05_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas05_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards with a Nothing userState.
            Me.Propuestas05_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas05_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' The shared callback is created once per instance.
            If (Me.Propuestas05_GetOperationCompleted Is Nothing) Then
                Me.Propuestas05_GetOperationCompleted = AddressOf Me.OnPropuestas05_GetOperationCompleted
            End If
            ' Asynchronous counterpart of Propuestas05_Get with the same four-element array.
            Me.InvokeAsync("Propuestas05_Get", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas05_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Propuestas05_Get.
        ''' </summary>
        Private Sub OnPropuestas05_GetOperationCompleted(ByVal arg As Object)
            ' Skipped when Propuestas05_GetCompleted has no handlers.
            If (Not (Me.Propuestas05_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds Propuestas05_GetCompletedEventArgs from the base completion values.
                RaiseEvent Propuestas05_GetCompleted(Me, New Propuestas05_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Propuestas05_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Propuestas05_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas05_Estructura, ByVal Tipo As String) As String
            ' Sends the Polizas05_Estructura between Num01 and Tipo.
            Dim results() As Object = Me.Invoke("NoOperativo_Propuestas05_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' Returns the reply string from the first result element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas05_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas05_Estructura, ByVal Tipo As String)
            ' Forwards with a Nothing userState.
            Me.NoOperativo_Propuestas05_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas05_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas05_Estructura, ByVal Tipo As String, ByVal userState As Object)
            ' Creates the NoOperativo_Propuestas05_Put callback on the first asynchronous call.
            If (Me.NoOperativo_Propuestas05_PutOperationCompleted Is Nothing) Then
                Me.NoOperativo_Propuestas05_PutOperationCompleted = AddressOf Me.OnNoOperativo_Propuestas05_PutOperationCompleted
            End If
            ' Identical action and argument order to the synchronous Put, so both paths send the
            ' same message.
            Me.InvokeAsync("NoOperativo_Propuestas05_Put", New Object() {User, Psw, Num01, Estructura, Tipo}, Me.NoOperativo_Propuestas05_PutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for NoOperativo_Propuestas05_Put.
        ''' </summary>
        Private Sub OnNoOperativo_Propuestas05_PutOperationCompleted(ByVal arg As Object)
            ' No handler means no event and no report of errors.
            If (Not (Me.NoOperativo_Propuestas05_PutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base completion in the Put's typed EventArgs.
                RaiseEvent NoOperativo_Propuestas05_PutCompleted(Me, New NoOperativo_Propuestas05_PutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Propuestas06_Get", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Propuestas06_Get(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String) As Polizas06_Estructura
            ' Propuestas06_Get uses the same four-value request as the other Get operations.
            Dim results() As Object = Me.Invoke("Propuestas06_Get", New Object() {User, Psw, Num01, Tipo})
            ' Returns the deserialized Polizas06_Estructura, or Nothing when the response has no
            ' return value.
            Return CType(results(0),Polizas06_Estructura)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Propuestas06_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String)
            ' Forwards with a Nothing userState.
            Me.Propuestas06_GetAsync(User, Psw, Num01, Tipo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Propuestas06_GetAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Tipo As String, ByVal userState As Object)
            ' One callback delegate is kept per instance for Propuestas06_Get.
            If (Me.Propuestas06_GetOperationCompleted Is Nothing) Then
                Me.Propuestas06_GetOperationCompleted = AddressOf Me.OnPropuestas06_GetOperationCompleted
            End If
            ' Non-blocking call; the result is delivered through Propuestas06_GetCompleted.
            Me.InvokeAsync("Propuestas06_Get", New Object() {User, Psw, Num01, Tipo}, Me.Propuestas06_GetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for Propuestas06_Get.
        ''' </summary>
        Private Sub OnPropuestas06_GetOperationCompleted(ByVal arg As Object)
            ' Raises nothing if there are no subscribers.
            If (Not (Me.Propuestas06_GetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the result array, error, cancel flag and state on to subscribers.
                RaiseEvent Propuestas06_GetCompleted(Me, New Propuestas06_GetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NoOperativo_Propuestas06_Put", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoOperativo_Propuestas06_Put(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas06_Estructura, ByVal Tipo As String) As String
            ' Sends the Polizas06_Estructura as the fourth element, under the
            ' NoOperativo_Propuestas06_Put action.
            Dim results() As Object = Me.Invoke("NoOperativo_Propuestas06_Put", New Object() {User, Psw, Num01, Estructura, Tipo})
            ' Returns the string reply unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub NoOperativo_Propuestas06_PutAsync(ByVal User As String, ByVal Psw As String, ByVal Num01 As String, ByVal Estructura As Polizas06_Estructura, ByVal Tipo As String)
            ' Forwards to the six-parameter overload with a Nothing userState, so the completion
            ' event cannot identify which call it belongs to.
            Me.NoOperativo_Propuestas06_PutAsync(User, Psw, Num01, Estructura, Tipo, Nothing)
        End Sub
        
    End Class
    
End Namespace
