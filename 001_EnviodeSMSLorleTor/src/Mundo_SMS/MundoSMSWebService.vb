' Wraps a remote SOAP RPC endpoint in a client class. Each remote operation gets a blocking
' method, which calls Invoke and unpacks the returned object array into the status string and the
' ByRef outputs. Each operation also gets two Async overloads, which start InvokeAsync and report
' back through a matching Completed event. The constructor reads the endpoint address from
' application settings. Url and UseDefaultCredentials are shadowed so that a private flag records
' whether credentials were decided on purpose; while they were not, moving from a localhost
' address to another host switches default credentials off. Each async operation creates its
' SendOrPostCallback once and reuses it; the callback turns the base class's
' InvokeCompletedEventArgs into the operation's own event args.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Mundo_SMS
    
    ''' <summary>
    ''' The binding attribute gives every SoapRpcMethod below the same binding name and namespace.
    ''' DebuggerStepThrough makes the debugger step over these members rather than into them, and
    ''' the designer category keeps the class in code view.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MundoSMS WebServiceBinding", [Namespace]:="https://www.mundosms.es/APIv2/server_soap.php")>  _
    Public Class MundoSMSWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds one completion callback per asynchronous operation. Each stays Nothing until the
        ''' first async call of its operation creates it, and every later call of that operation
        ''' reuses the same delegate.
        ''' </summary>
        Private sendsmsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private quotesmsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getreportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private scheduled_sendingsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendsms_certOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendcallOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getreport_callOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Becomes True once a caller, or the constructor for a non-local address, has decided
        ''' UseDefaultCredentials. While it is False, the Url setter may switch default credentials
        ''' off again when the address leaves localhost.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            ' The base protocol must be built first, because the shadowed Url setter below reads
            ' MyBase.Url and may write MyBase.UseDefaultCredentials.
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter, and that setter's reset rule
            ' compares the base's previous address with this one.
            Me.Url = Global.Envio_de_SMS_LorleTor.My.MySettings.Default.Envio_de_SMS_Red_Mundo_SMS_MundoSMS_WebService
            ' An address on localhost with a port such as 8080 counts as local and gets the
            ' current user's default credentials. Any other address, including localhost on port
            ' 80, leaves the base default alone and is marked as decided.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This line must follow the one above. The shadowed UseDefaultCredentials setter
                ' has just set the flag to True, and resetting it to False keeps the choice
                ' automatic, so a later Url change to a remote host can undo it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Because non-local starting addresses are marked as decided, the Url setter never
                ' touches credentials on objects that started remote.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows, not Overrides: code that holds this object through a base-class reference sets
        ''' the base Url directly and skips the credential rule below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are switched off only when all three conditions hold: the
                ' current address is local, nobody set credentials explicitly, and the new address
                ' is not local. Example: moving from localhost port 8080 to a remote host clears
                ' UseDefaultCredentials, while moving to localhost port 9000 keeps it. Thanks to
                ' AndAlso, the new value is parsed only when the first two conditions pass.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly so the explicit-choice flag stays False; going
                    ' through Me.UseDefaultCredentials would record this as a caller decision.
                    MyBase.UseDefaultCredentials = false
                End If
                ' If the new value was parsed above and is not an absolute URI, the Uri
                ' constructor has already thrown, so this assignment is skipped and the old
                ' address stays.
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even of the current value, counts as explicit and turns off the
                ' Url setter's automatic reset for the rest of the object's life.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event is raised from the matching On...OperationCompleted callback when
        ''' its Async call finishes, fails or is cancelled. The event args carry the raw results
        ''' array, the Error, the Cancelled flag and the caller's userState.
        ''' </summary>
        Public Event sendsmsCompleted As sendsmsCompletedEventHandler
        
        Public Event quotesmsCompleted As quotesmsCompletedEventHandler
        
        Public Event getreportCompleted As getreportCompletedEventHandler
        
        Public Event scheduled_sendingsCompleted As scheduled_sendingsCompletedEventHandler
        
        Public Event sendsms_certCompleted As sendsms_certCompletedEventHandler
        
        Public Event sendcallCompleted As sendcallCompletedEventHandler
        
        Public Event getreport_callCompleted As getreport_callCompletedEventHandler
        
        ''' <summary>
        ''' The call is sent as a SOAP RPC request whose action ends in #sendsms. The route
        ''' parameter and the returned status_code are Strings declared as XML Schema integer in the
        ''' message, so they should hold integer text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("https://www.mundosms.es/APIv2/server_soap.php#sendsms", RequestNamespace:="https://www.mundosms.es/APIv2/server_soap.php", ResponseNamespace:="https://www.mundosms.es/APIv2/server_soap.php")>  _
        Public Function sendsms(ByVal username As String, ByVal password As String, ByVal destination As String, ByVal message As String, ByVal sender As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal route As String, ByVal callback As String, ByVal send_date As String, ByVal wap As String, ByVal unicode As Boolean, ByVal concatenado As Boolean, ByRef sms_id As String, ByVal replace_vars As String, ByVal var1 As String, ByVal var2 As String, ByVal var3 As String, ByVal var4 As String, ByVal var5 As String, ByVal var6 As String, ByVal var7 As String, ByVal var8 As String, ByRef description_text As String, ByRef coste As Double, ByRef saldo As Double) As <System.Xml.Serialization.SoapElementAttribute("status_code", DataType:="integer")> String
            ' Invoke matches the 21 request values to parameters by position, so they must stay in
            ' the operation's parameter order. sms_id is sent with whatever the caller passed in
            ' and is then replaced from the reply.
            Dim results() As Object = Me.Invoke("sendsms", New Object() {username, password, destination, message, sender, route, callback, send_date, wap, unicode, concatenado, sms_id, replace_vars, var1, var2, var3, var4, var5, var6, var7, var8})
            ' Invoke returns the return value first and then the ByRef outputs in declaration
            ' order: index 0 is status_code, 1 sms_id, 2 description_text, 3 coste and 4 saldo. On
            ' a SOAP fault Invoke throws SoapException, and none of these outputs is written.
            sms_id = CType(results(1),String)
            description_text = CType(results(2),String)
            ' CType unboxes the deserialized value; an element that is Nothing becomes 0.
            coste = CType(results(3),Double)
            saldo = CType(results(4),Double)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the call with no user state, so its completed event reports Nothing as UserState.
        ''' </summary>
        Public Overloads Sub sendsmsAsync(ByVal username As String, ByVal password As String, ByVal destination As String, ByVal message As String, ByVal sender As String, ByVal route As String, ByVal callback As String, ByVal send_date As String, ByVal wap As String, ByVal unicode As Boolean, ByVal concatenado As Boolean, ByVal sms_id As String, ByVal replace_vars As String, ByVal var1 As String, ByVal var2 As String, ByVal var3 As String, ByVal var4 As String, ByVal var5 As String, ByVal var6 As String, ByVal var7 As String, ByVal var8 As String)
            Me.sendsmsAsync(username, password, destination, message, sender, route, callback, send_date, wap, unicode, concatenado, sms_id, replace_vars, var1, var2, var3, var4, var5, var6, var7, var8, Nothing)
        End Sub
        
        ''' <summary>
        ''' Unlike the blocking sendsms, this passes sms_id ByVal and returns no outputs. The
        ''' reply's sms_id, description_text, coste and saldo reach the caller only through the
        ''' Results array in sendsmsCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub sendsmsAsync(ByVal username As String, ByVal password As String, ByVal destination As String, ByVal message As String, ByVal sender As String, ByVal route As String, ByVal callback As String, ByVal send_date As String, ByVal wap As String, ByVal unicode As Boolean, ByVal concatenado As Boolean, ByVal sms_id As String, ByVal replace_vars As String, ByVal var1 As String, ByVal var2 As String, ByVal var3 As String, ByVal var4 As String, ByVal var5 As String, ByVal var6 As String, ByVal var7 As String, ByVal var8 As String, ByVal userState As Object)
            If (Me.sendsmsOperationCompleted Is Nothing) Then
                Me.sendsmsOperationCompleted = AddressOf Me.OnsendsmsOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class later calls sendsmsOperationCompleted
            ' with an InvokeCompletedEventArgs, posted through the synchronization context
            ' captured when the call started.
            Me.InvokeAsync("sendsms", New Object() {username, password, destination, message, sender, route, callback, send_date, wap, unicode, concatenado, sms_id, replace_vars, var1, var2, var3, var4, var5, var6, var7, var8}, Me.sendsmsOperationCompleted, userState)
        End Sub
        
        Private Sub OnsendsmsOperationCompleted(ByVal arg As Object)
            ' sendsmsCompletedEvent is the hidden backing field VB creates for the
            ' sendsmsCompleted event. When no handler is attached, the results are dropped
            ' silently, including any Error.
            If (Not (Me.sendsmsCompletedEvent) Is Nothing) Then
                ' The argument posted by InvokeAsync is an InvokeCompletedEventArgs; the direct
                ' CType would throw InvalidCastException for anything else.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendsmsCompleted(Me, New sendsmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the same 21 values as sendsms to the quotesms operation. Here sms_id is ByVal, so
        ''' the reply has no sms_id slot.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("https://www.mundosms.es/APIv2/server_soap.php#quotesms", RequestNamespace:="https://www.mundosms.es/APIv2/server_soap.php", ResponseNamespace:="https://www.mundosms.es/APIv2/server_soap.php")>  _
        Public Function quotesms(ByVal username As String, ByVal password As String, ByVal destination As String, ByVal message As String, ByVal sender As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal route As String, ByVal callback As String, ByVal send_date As String, ByVal wap As String, ByVal unicode As Boolean, ByVal concatenado As Boolean, ByVal sms_id As String, ByVal replace_vars As String, ByVal var1 As String, ByVal var2 As String, ByVal var3 As String, ByVal var4 As String, ByVal var5 As String, ByVal var6 As String, ByVal var7 As String, ByVal var8 As String, ByRef description_text As String, ByRef coste As Double, ByRef saldo As Double) As <System.Xml.Serialization.SoapElementAttribute("status_code", DataType:="integer")> String
            Dim results() As Object = Me.Invoke("quotesms", New Object() {username, password, destination, message, sender, route, callback, send_date, wap, unicode, concatenado, sms_id, replace_vars, var1, var2, var3, var4, var5, var6, var7, var8})
            ' Indices shift down by one compared with sendsms: 1 is description_text, 2 coste, 3
            ' saldo. Reusing the sendsms indices would put saldo into coste and then read index 4,
            ' past the end of the four-element reply.
            description_text = CType(results(1),String)
            coste = CType(results(2),Double)
            saldo = CType(results(3),Double)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub quotesmsAsync(ByVal username As String, ByVal password As String, ByVal destination As String, ByVal message As String, ByVal sender As String, ByVal route As String, ByVal callback As String, ByVal send_date As String, ByVal wap As String, ByVal unicode As Boolean, ByVal concatenado As Boolean, ByVal sms_id As String, ByVal replace_vars As String, ByVal var1 As String, ByVal var2 As String, ByVal var3 As String, ByVal var4 As String, ByVal var5 As String, ByVal var6 As String, ByVal var7 As String, ByVal var8 As String)
            Me.quotesmsAsync(username, password, destination, message, sender, route, callback, send_date, wap, unicode, concatenado, sms_id, replace_vars, var1, var2, var3, var4, var5, var6, var7, var8, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as sendsmsAsync: the delegate is created on first use and
        ''' reused after that, and results reach callers only through quotesmsCompleted.
        ''' </summary>
        Public Overloads Sub quotesmsAsync(ByVal username As String, ByVal password As String, ByVal destination As String, ByVal message As String, ByVal sender As String, ByVal route As String, ByVal callback As String, ByVal send_date As String, ByVal wap As String, ByVal unicode As Boolean, ByVal concatenado As Boolean, ByVal sms_id As String, ByVal replace_vars As String, ByVal var1 As String, ByVal var2 As String, ByVal var3 As String, ByVal var4 As String, ByVal var5 As String, ByVal var6 As String, ByVal var7 As String, ByVal var8 As String, ByVal userState As Object)
            If (Me.quotesmsOperationCompleted Is Nothing) Then
                Me.quotesmsOperationCompleted = AddressOf Me.OnquotesmsOperationCompleted
            End If
            Me.InvokeAsync("quotesms", New Object() {username, password, destination, message, sender, route, callback, send_date, wap, unicode, concatenado, sms_id, replace_vars, var1, var2, var3, var4, var5, var6, var7, var8}, Me.quotesmsOperationCompleted, userState)
        End Sub
        
        Private Sub OnquotesmsOperationCompleted(ByVal arg As Object)
            ' As with sendsms, nothing is raised when quotesmsCompleted has no subscriber.
            If (Not (Me.quotesmsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent quotesmsCompleted(Me, New quotesmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sms_id is both sent and returned, while list_ok and list_ko come back only in the reply,
        ''' all three as Strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("https://www.mundosms.es/APIv2/server_soap.php#getreport", RequestNamespace:="https://www.mundosms.es/APIv2/server_soap.php", ResponseNamespace:="https://www.mundosms.es/APIv2/server_soap.php")>  _
        Public Function getreport(ByVal username As String, ByVal password As String, ByRef sms_id As String, ByRef list_ok As String, ByRef list_ko As String) As <System.Xml.Serialization.SoapElementAttribute("status_code", DataType:="integer")> String
            ' Sends only three values; list_ok and list_ko are pure outputs and are left out of
            ' the request.
            Dim results() As Object = Me.Invoke("getreport", New Object() {username, password, sms_id})
            ' The reply layout is 0 status_code, 1 sms_id, 2 list_ok, 3 list_ko.
            sms_id = CType(results(1),String)
            list_ok = CType(results(2),String)
            list_ko = CType(results(3),String)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getreportAsync(ByVal username As String, ByVal password As String, ByVal sms_id As String)
            Me.getreportAsync(username, password, sms_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in getreportCompletedEventArgs, so a caller checking
        ''' several ids at once can pass each id as the state to tell the replies apart.
        ''' </summary>
        Public Overloads Sub getreportAsync(ByVal username As String, ByVal password As String, ByVal sms_id As String, ByVal userState As Object)
            If (Me.getreportOperationCompleted Is Nothing) Then
                Me.getreportOperationCompleted = AddressOf Me.OngetreportOperationCompleted
            End If
            Me.InvokeAsync("getreport", New Object() {username, password, sms_id}, Me.getreportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetreportOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to getreportCompleted, the report lists fetched by the async
            ' call are discarded.
            If (Not (Me.getreportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getreportCompleted(Me, New getreportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' action is declared as XML Schema integer but passed as a String, so it should carry
        ''' integer text. sms_id is sent and then overwritten from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("https://www.mundosms.es/APIv2/server_soap.php#scheduled_sendings", RequestNamespace:="https://www.mundosms.es/APIv2/server_soap.php", ResponseNamespace:="https://www.mundosms.es/APIv2/server_soap.php")>  _
        Public Function scheduled_sendings(ByVal username As String, ByVal password As String, ByRef sms_id As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal action As String, ByRef description_text As String) As <System.Xml.Serialization.SoapElementAttribute("status_code", DataType:="integer")> String
            Dim results() As Object = Me.Invoke("scheduled_sendings", New Object() {username, password, sms_id, action})
            ' The reply layout is 0 status_code, 1 sms_id, 2 description_text.
            sms_id = CType(results(1),String)
            description_text = CType(results(2),String)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub scheduled_sendingsAsync(ByVal username As String, ByVal password As String, ByVal sms_id As String, ByVal action As String)
            Me.scheduled_sendingsAsync(username, password, sms_id, action, Nothing)
        End Sub
        
        ''' <summary>
        ''' The request array must match the four inputs of the blocking scheduled_sendings in the
        ''' same order.
        ''' </summary>
        Public Overloads Sub scheduled_sendingsAsync(ByVal username As String, ByVal password As String, ByVal sms_id As String, ByVal action As String, ByVal userState As Object)
            If (Me.scheduled_sendingsOperationCompleted Is Nothing) Then
                Me.scheduled_sendingsOperationCompleted = AddressOf Me.Onscheduled_sendingsOperationCompleted
            End If
            Me.InvokeAsync("scheduled_sendings", New Object() {username, password, sms_id, action}, Me.scheduled_sendingsOperationCompleted, userState)
        End Sub
        
        Private Sub Onscheduled_sendingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.scheduled_sendingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent scheduled_sendingsCompleted(Me, New scheduled_sendingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same layout as sendsms with the four cert_* values inserted after sender,
        ''' giving 25 request values; route keeps its integer declaration.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("https://www.mundosms.es/APIv2/server_soap.php#sendsms_cert", RequestNamespace:="https://www.mundosms.es/APIv2/server_soap.php", ResponseNamespace:="https://www.mundosms.es/APIv2/server_soap.php")>  _
        Public Function sendsms_cert(ByVal username As String, ByVal password As String, ByVal destination As String, ByVal message As String, ByVal sender As String, ByVal cert_name As String, ByVal cert_cif As String, ByVal cert_lang As String, ByVal cert_tomail As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="integer")> ByVal route As String, ByVal callback As String, ByVal send_date As String, ByVal wap As String, ByVal unicode As Boolean, ByVal concatenado As Boolean, ByRef sms_id As String, ByVal replace_vars As String, ByVal var1 As String, ByVal var2 As String, ByVal var3 As String, ByVal var4 As String, ByVal var5 As String, ByVal var6 As String, ByVal var7 As String, ByVal var8 As String, ByRef description_text As String, ByRef coste As Double, ByRef saldo As Double) As <System.Xml.Serialization.SoapElementAttribute("status_code", DataType:="integer")> String
            ' Invoke matches values to parameters by position, so placing the cert_* values
            ' anywhere else in this array would shift every later value into the wrong SOAP
            ' parameter.
            Dim results() As Object = Me.Invoke("sendsms_cert", New Object() {username, password, destination, message, sender, cert_name, cert_cif, cert_lang, cert_tomail, route, callback, send_date, wap, unicode, concatenado, sms_id, replace_vars, var1, var2, var3, var4, var5, var6, var7, var8})
            ' The reply layout matches sendsms: 0 status_code, 1 sms_id, 2 description_text, 3
            ' coste, 4 saldo.
            sms_id = CType(results(1),String)
            description_text = CType(results(2),String)
            coste = CType(results(3),Double)
            saldo = CType(results(4),Double)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub sendsms_certAsync(ByVal username As String, ByVal password As String, ByVal destination As String, ByVal message As String, ByVal sender As String, ByVal cert_name As String, ByVal cert_cif As String, ByVal cert_lang As String, ByVal cert_tomail As String, ByVal route As String, ByVal callback As String, ByVal send_date As String, ByVal wap As String, ByVal unicode As Boolean, ByVal concatenado As Boolean, ByVal sms_id As String, ByVal replace_vars As String, ByVal var1 As String, ByVal var2 As String, ByVal var3 As String, ByVal var4 As String, ByVal var5 As String, ByVal var6 As String, ByVal var7 As String, ByVal var8 As String)
            Me.sendsms_certAsync(username, password, destination, message, sender, cert_name, cert_cif, cert_lang, cert_tomail, route, callback, send_date, wap, unicode, concatenado, sms_id, replace_vars, var1, var2, var3, var4, var5, var6, var7, var8, Nothing)
        End Sub
        
        Public Overloads Sub sendsms_certAsync(ByVal username As String, ByVal password As String, ByVal destination As String, ByVal message As String, ByVal sender As String, ByVal cert_name As String, ByVal cert_cif As String, ByVal cert_lang As String, ByVal cert_tomail As String, ByVal route As String, ByVal callback As String, ByVal send_date As String, ByVal wap As String, ByVal unicode As Boolean, ByVal concatenado As Boolean, ByVal sms_id As String, ByVal replace_vars As String, ByVal var1 As String, ByVal var2 As String, ByVal var3 As String, ByVal var4 As String, ByVal var5 As String, ByVal var6 As String, ByVal var7 As String, ByVal var8 As String, ByVal userState As Object)
            If (Me.sendsms_certOperationCompleted Is Nothing) Then
                Me.sendsms_certOperationCompleted = AddressOf Me.Onsendsms_certOperationCompleted
            End If
            ' This array has to stay identical in order to the one in sendsms_cert, or the async
            ' and blocking calls would send different parameters.
            Me.InvokeAsync("sendsms_cert", New Object() {username, password, destination, message, sender, cert_name, cert_cif, cert_lang, cert_tomail, route, callback, send_date, wap, unicode, concatenado, sms_id, replace_vars, var1, var2, var3, var4, var5, var6, var7, var8}, Me.sendsms_certOperationCompleted, userState)
        End Sub
        
        Private Sub Onsendsms_certOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendsms_certCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendsms_certCompleted(Me, New sendsms_certCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' All 36 inputs are Strings with no integer declaration, so limits and flags such as
        ''' n_max_concurrent or b_skip_errors travel as plain text. The five ByRef values are
        ''' outputs only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("https://www.mundosms.es/APIv2/server_soap.php#sendcall", RequestNamespace:="https://www.mundosms.es/APIv2/server_soap.php", ResponseNamespace:="https://www.mundosms.es/APIv2/server_soap.php")>  _
        Public Function sendcall(ByVal username As String, ByVal password As String, ByVal destination As String, ByVal xmlplan As String, ByVal sender As String, ByVal name As String, ByVal description As String, ByVal n_max_concurrent As String, ByVal delay_calls As String, ByVal d_start As String, ByVal d_end As String, ByVal h_start As String, ByVal h_end As String, ByVal days_span As String, ByVal delay_nextcall As String, ByVal n_max_donotanswer As String, ByVal n_max_busy As String, ByVal n_max_off As String, ByVal n_max_answeringmachine As String, ByVal n_max_fax As String, ByVal n_max_totalretries As String, ByVal b_skip_errors As String, ByVal b_show_errors As String, ByVal route As String, ByVal callback As String, ByVal date_start As String, ByVal customid As String, ByVal replace_vars As String, ByVal var1 As String, ByVal var2 As String, ByVal var3 As String, ByVal var4 As String, ByVal var5 As String, ByVal var6 As String, ByVal var7 As String, ByVal var8 As String, ByRef description_text As String, ByRef callid As String, ByRef cost As Double, ByRef credit As Double, ByRef other As String) As <System.Xml.Serialization.SoapElementAttribute("status_code", DataType:="integer")> String
            ' Unlike sendsms, no ByRef value is sent here: the request holds the 28 named inputs
            ' plus var1 to var8.
            Dim results() As Object = Me.Invoke("sendcall", New Object() {username, password, destination, xmlplan, sender, name, description, n_max_concurrent, delay_calls, d_start, d_end, h_start, h_end, days_span, delay_nextcall, n_max_donotanswer, n_max_busy, n_max_off, n_max_answeringmachine, n_max_fax, n_max_totalretries, b_skip_errors, b_show_errors, route, callback, date_start, customid, replace_vars, var1, var2, var3, var4, var5, var6, var7, var8})
            ' The reply layout is 0 status_code, 1 description_text, 2 callid, 3 cost, 4 credit, 5
            ' other. The two Double slots become 0 if their element is Nothing.
            description_text = CType(results(1),String)
            callid = CType(results(2),String)
            cost = CType(results(3),Double)
            credit = CType(results(4),Double)
            other = CType(results(5),String)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub sendcallAsync(ByVal username As String, ByVal password As String, ByVal destination As String, ByVal xmlplan As String, ByVal sender As String, ByVal name As String, ByVal description As String, ByVal n_max_concurrent As String, ByVal delay_calls As String, ByVal d_start As String, ByVal d_end As String, ByVal h_start As String, ByVal h_end As String, ByVal days_span As String, ByVal delay_nextcall As String, ByVal n_max_donotanswer As String, ByVal n_max_busy As String, ByVal n_max_off As String, ByVal n_max_answeringmachine As String, ByVal n_max_fax As String, ByVal n_max_totalretries As String, ByVal b_skip_errors As String, ByVal b_show_errors As String, ByVal route As String, ByVal callback As String, ByVal date_start As String, ByVal customid As String, ByVal replace_vars As String, ByVal var1 As String, ByVal var2 As String, ByVal var3 As String, ByVal var4 As String, ByVal var5 As String, ByVal var6 As String, ByVal var7 As String, ByVal var8 As String)
            Me.sendcallAsync(username, password, destination, xmlplan, sender, name, description, n_max_concurrent, delay_calls, d_start, d_end, h_start, h_end, days_span, delay_nextcall, n_max_donotanswer, n_max_busy, n_max_off, n_max_answeringmachine, n_max_fax, n_max_totalretries, b_skip_errors, b_show_errors, route, callback, date_start, customid, replace_vars, var1, var2, var3, var4, var5, var6, var7, var8, Nothing)
        End Sub
        
        Public Overloads Sub sendcallAsync(ByVal username As String, ByVal password As String, ByVal destination As String, ByVal xmlplan As String, ByVal sender As String, ByVal name As String, ByVal description As String, ByVal n_max_concurrent As String, ByVal delay_calls As String, ByVal d_start As String, ByVal d_end As String, ByVal h_start As String, ByVal h_end As String, ByVal days_span As String, ByVal delay_nextcall As String, ByVal n_max_donotanswer As String, ByVal n_max_busy As String, ByVal n_max_off As String, ByVal n_max_answeringmachine As String, ByVal n_max_fax As String, ByVal n_max_totalretries As String, ByVal b_skip_errors As String, ByVal b_show_errors As String, ByVal route As String, ByVal callback As String, ByVal date_start As String, ByVal customid As String, ByVal replace_vars As String, ByVal var1 As String, ByVal var2 As String, ByVal var3 As String, ByVal var4 As String, ByVal var5 As String, ByVal var6 As String, ByVal var7 As String, ByVal var8 As String, ByVal userState As Object)
            If (Me.sendcallOperationCompleted Is Nothing) Then
                Me.sendcallOperationCompleted = AddressOf Me.OnsendcallOperationCompleted
            End If
            ' The callid that later queries need arrives only in the Results array of
            ' sendcallCompletedEventArgs, at index 2.
            Me.InvokeAsync("sendcall", New Object() {username, password, destination, xmlplan, sender, name, description, n_max_concurrent, delay_calls, d_start, d_end, h_start, h_end, days_span, delay_nextcall, n_max_donotanswer, n_max_busy, n_max_off, n_max_answeringmachine, n_max_fax, n_max_totalretries, b_skip_errors, b_show_errors, route, callback, date_start, customid, replace_vars, var1, var2, var3, var4, var5, var6, var7, var8}, Me.sendcallOperationCompleted, userState)
        End Sub
        
        Private Sub OnsendcallOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendcallCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendcallCompleted(Me, New sendcallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here cost is a String, unlike the Double cost returned by sendcall, so callers have to
        ''' parse it themselves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("https://www.mundosms.es/APIv2/server_soap.php#getreport_call", RequestNamespace:="https://www.mundosms.es/APIv2/server_soap.php", ResponseNamespace:="https://www.mundosms.es/APIv2/server_soap.php")>  _
        Public Function getreport_call(ByVal username As String, ByVal password As String, ByVal callid As String, ByVal destination As String, ByRef cost As String, ByRef str_result As String) As <System.Xml.Serialization.SoapElementAttribute("status_code", DataType:="integer")> String
            Dim results() As Object = Me.Invoke("getreport_call", New Object() {username, password, callid, destination})
            ' The reply layout is 0 status_code, 1 cost, 2 str_result; callid and destination are
            ' inputs only.
            cost = CType(results(1),String)
            str_result = CType(results(2),String)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getreport_callAsync(ByVal username As String, ByVal password As String, ByVal callid As String, ByVal destination As String)
            Me.getreport_callAsync(username, password, callid, destination, Nothing)
        End Sub
        
        Public Overloads Sub getreport_callAsync(ByVal username As String, ByVal password As String, ByVal callid As String, ByVal destination As String, ByVal userState As Object)
            If (Me.getreport_callOperationCompleted Is Nothing) Then
                Me.getreport_callOperationCompleted = AddressOf Me.Ongetreport_callOperationCompleted
            End If
            ' Sends callid and destination in the same order as the blocking getreport_call.
            Me.InvokeAsync("getreport_call", New Object() {username, password, callid, destination}, Me.getreport_callOperationCompleted, userState)
        End Sub
        
        Private Sub Ongetreport_callOperationCompleted(ByVal arg As Object)
            If (Not (Me.getreport_callCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getreport_callCompleted(Me, New getreport_callCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The base CancelAsync is protected, and shadowing it as Public lets callers cancel a
        ''' pending Async call. The caller passes the same userState object the call was started
        ''' with, and the Completed event then reports Cancelled as True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Does no file-system check: it returns True only for an absolute URI whose host is
        ''' localhost, compared case-insensitively, on a port of 1024 or above.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or the empty string returns False before any parsing. Any other string that
            ' is not an absolute URI makes New Uri throw UriFormatException, which reaches the
            ' constructor or the Url setter.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
