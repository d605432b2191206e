Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_Acceso_WebCloud
    
    ''' <summary>
    ''' Client proxy for the cloud access service (binding Service1Soap, tempuri.org namespace), in
    ''' the generated form of Service1_Lorletor, with the operations this program calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Records whether the credential setting is the caller's choice. It is False only after
        ''' the constructor switched default credentials on by itself for a localhost address. The
        ''' Url setter reads it, so it undoes only that automatic choice and never one the caller
        ''' made.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Starts at the address kept in the application settings. A localhost address on port 1024
        ''' or above gets default credentials switched on automatically. Any other address leaves
        ''' them as the base class has them and marks the setting as the caller's.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = Global.Sincronizador_Cloud.My.MySettings.Default.GarleMex_Servicio_Acceso_LorleTor_Service1_Lorletor
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowing property further down, which sets the
                ' flag to True. The next line must come after it to put the flag back to False;
                ' otherwise a later move to a remote address would keep the local credentials.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' With a non-local start address the flag is True from the outset, so the Url
                ' setter never clears credentials on this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This uses Shadows, not Overrides. The credential logic runs only when the proxy is
        ''' reached through a Service1 reference; code that holds it as SoapHttpClientProtocol sets
        ''' the base Url directly and skips the check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current address is local, the credentials
                ' were set automatically, and the new address is not local. For example, moving
                ' from localhost on port 8080 to a remote host clears default credentials. Moving
                ' from localhost port 8080 to localhost port 9090 keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This is written through MyBase, so the flag stays False. The setter only
                    ' ever turns credentials off, so returning to a local address later does not
                    ' switch them back on.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The address is assigned after the test because the test reads the old address
                ' through MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property counts as the caller's choice, so later Url changes
        ''' leave the credentials as they were set.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Every operation in this class follows one pattern: a document/literal wrapped SOAP call
        ''' whose action ends in the operation name. Invoke sends the arguments in array order,
        ''' which must match the service's parameter order, and the first result element is cast to
        ''' String. A SOAP fault or transport failure comes back as an exception from Invoke, not as
        ''' a return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Confirma_Acceso", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Confirma_Acceso(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            Dim results() As Object = Me.Invoke("Confirma_Acceso", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            ' A null response element arrives as Nothing rather than as an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This call takes only the order pair and no user credentials.
        ''' Dominio_y_Ruta_Servidor_Cloud, Espacio_en_Servidor_Cloud,
        ''' Devuelve_Numero_Licencias_Disponibles and Tiene_Aceleración use the same two-argument
        ''' layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tipo_de_Servidor_Cloud", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tipo_de_Servidor_Cloud(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
            Dim results() As Object = Me.Invoke("Tipo_de_Servidor_Cloud", New Object() {Pedido_Lamb, Psw_Lamb})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Startup calls this with the order number and a key derived from that number. It splits
        ''' the returned string on the separator $&amp;$ and takes the trimmed first piece as the
        ''' domain for both the service address and the FTP host.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Dominio_y_Ruta_Servidor_Cloud", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Dominio_y_Ruta_Servidor_Cloud(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
            Dim results() As Object = Me.Invoke("Dominio_y_Ruta_Servidor_Cloud", New Object() {Pedido_Lamb, Psw_Lamb})
            Return CType(results(0),String)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Espacio_en_Servidor_Cloud", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Espacio_en_Servidor_Cloud(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
            Dim results() As Object = Me.Invoke("Espacio_en_Servidor_Cloud", New Object() {Pedido_Lamb, Psw_Lamb})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Sends the order pair, then the user name and password, in that order. Confirma_Acceso,
        ''' Get_Lista_Usuarios, Enviar_Correo_al_Usuario, Revisa_Obligatorio_Clave and
        ''' Salida_Usuario use the same four-argument layout.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Pone_Desconectado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pone_Desconectado(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            Dim results() As Object = Me.Invoke("Pone_Desconectado", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Takes five arguments: the order pair, a second name and password pair (UsrSU, PswSU),
        ''' then the user to look up in UsrBuscado. The Put and Cambiar calls below add one more
        ''' value after these five.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_Permisos_Usuarios_el_Supervisor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Permisos_Usuarios_el_Supervisor(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String) As String
            Dim results() As Object = Me.Invoke("Get_Permisos_Usuarios_el_Supervisor", New Object() {Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, UsrBuscado})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Permisos01 travels as a single String, so the caller must build whatever layout the
        ''' service expects inside it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Put_Permisos_Usuarios_el_Supervisor", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Put_Permisos_Usuarios_el_Supervisor(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String, ByVal Permisos01 As String) As String
            Dim results() As Object = Me.Invoke("Put_Permisos_Usuarios_el_Supervisor", New Object() {Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, UsrBuscado, Permisos01})
            Return CType(results(0),String)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Get_Lista_Usuarios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Lista_Usuarios(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            Dim results() As Object = Me.Invoke("Get_Lista_Usuarios", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Uses the same six-argument layout as Put_Permisos_Usuarios_el_Supervisor, with
        ''' SubAgente01 as the last value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Cambiar_SubAgente_del_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cambiar_SubAgente_del_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String, ByVal SubAgente01 As String) As String
            Dim results() As Object = Me.Invoke("Cambiar_SubAgente_del_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, UsrBuscado, SubAgente01})
            Return CType(results(0),String)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Devuelve_Numero_Licencias_Disponibles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Devuelve_Numero_Licencias_Disponibles(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
            Dim results() As Object = Me.Invoke("Devuelve_Numero_Licencias_Disponibles", New Object() {Pedido_Lamb, Psw_Lamb})
            Return CType(results(0),String)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Enviar_Correo_al_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Enviar_Correo_al_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            Dim results() As Object = Me.Invoke("Enviar_Correo_al_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            Return CType(results(0),String)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Revisa_Obligatorio_Clave", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Revisa_Obligatorio_Clave(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            Dim results() As Object = Me.Invoke("Revisa_Obligatorio_Clave", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            Return CType(results(0),String)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Salida_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Salida_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
            Dim results() As Object = Me.Invoke("Salida_Usuario", New Object() {Pedido_Lamb, Psw_Lamb, Usr, Psw})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The action name, the string passed to Invoke and the method name all contain an accented
        ''' character. Invoke finds the method by that name, and the service matches the action
        ''' text, so renaming any of them to plain ASCII breaks the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Tiene_Aceleración", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tiene_Aceleración(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
            Dim results() As Object = Me.Invoke("Tiene_Aceleración", New Object() {Pedido_Lamb, Psw_Lamb})
            Return CType(results(0),String)
        End Function
        
        Private Function IsLocalFileSystemWebService(ByVal address As String) As Boolean
            ' Nothing, or the String.Empty instance itself, returns False before any Uri is built.
            If ((address Is Nothing)  _
                        OrElse (address Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed address,
            ' so a bad settings value makes the proxy's constructor or Url setter fail.
            Dim wsUri As System.Uri = New System.Uri(address)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
