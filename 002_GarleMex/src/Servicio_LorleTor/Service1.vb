' Defines a SOAP client proxy for a remote web service, built on SoapHttpClientProtocol, which
' sends each call as a SOAP message over HTTP to the address held in Url. Each operation of the
' service has its own SendOrPostCallback field, paired by name with a public Completed event,
' which supports the event-based asynchronous style of calling. The constructor reads the endpoint
' address from application settings. The shadowing Url and UseDefaultCredentials properties share
' one private flag. Together they ensure that default credentials switched on automatically for a
' local endpoint are switched off again when Url later moves to a non-local address, unless the
' caller has set them explicitly.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicio_LorleTor
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each SendOrPostCallback field below matches, by name, one Completed event declared
        ''' further down. SendOrPostCallback is the delegate shape that SynchronizationContext.Post
        ''' and AsyncOperation.PostOperationCompleted accept, so these fields fit the pattern where
        ''' a finished call is handed back to the caller's context before its event is raised.
        ''' </summary>
        Private Comprime_DataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Comprime_CartasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Comprime_NotasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Comprime_AgendasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Borra_DirectorioZipOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Descomprime_DataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Descomprime_AgendasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Descomprime_NotasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Leer_Evolucion_Descompresión_NotasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Genera_Ficheros_NotasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Leer_Evolucion_Generar_NotasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Descomprime_CartasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Revisa_RegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Devuelve_Numero_RegistroOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Guarda_Registro_TESTOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Revisa_Ultimas_ReferenciasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Guarda_LogoImgOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Espacio_OcupadoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Espacio_Ocupado_BytesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SubDominio_ONOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SubDominio_OFFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Clientes01 and Propietarios01 groups each have separate callbacks for Get, Put and
        ''' DEL, plus _CRIP variants of Get and Put. Inmuebles01 and Visitas have Get, Put and DEL
        ''' without _CRIP variants.
        ''' </summary>
        Private Clientes01_GetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Clientes01_PutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Clientes01_DELOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Clientes01_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Clientes01_Put_CRIPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Propietarios01_GetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Propietarios01_PutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Propietarios01_DELOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Propietarios01_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Propietarios01_Put_CRIPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Inmuebles01_GetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Inmuebles01_PutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Inmuebles01_DELOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tipo_de_Inmueble_GetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Tipo_de_Inmueble_PutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Visitas_GetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Visitas_PutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Visitas_DELOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Zonas_GruposClientes_GetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Zonas_GruposClientes_PutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Nota_GetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Nota_PutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FicheroAgenda_GetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FicheroAgenda_Get_CRIPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VerPorcentajeCompresionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ModificarPorcentajeCompresionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Guarda_Registro_WebSerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Crea_Directorios_Inicial_LorletorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Crea_Directorios_Inicial_Lorletor_DEMOOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Modificar_Numero_BDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Causas_Anulacion_GetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Revisa_AgendaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Chequea_Estado_ServidorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Devuelve_Lista_Modelos_DocumentosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Devuelve_Lista_Modelos_Documentos_InmobiliariaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Copia_Default_en_NuevoClienteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Agregar_IndiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Buscar_IndiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OBSOLETO_Agenda_GetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the per-operation callback fields. Adding an operation to this proxy means
        ''' adding a field of this kind together with its matching Completed event and handler type.
        ''' </summary>
        Private OBSOLETO_Agenda_PutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shared by the Url and UseDefaultCredentials properties. True means the credentials
        ''' choice is treated as deliberate and must be left alone; False means the constructor
        ''' turned default credentials on by itself for a local endpoint.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' VB requires the base constructor call to come first. The Url assignment below
            ' depends on the base class being fully initialised.
            MyBase.New
            ' The endpoint comes from the application settings property, so it can be changed in
            ' configuration. Because the assignment uses Me.Url, it passes through the shadowing
            ' setter below rather than straight to the base property.
            Me.Url = My.MySettings.Default.GarleMex_Servicio_LorleTor_Service1
            ' For a local endpoint, default credentials are enabled, but the flag is left False.
            ' This marks the choice as automatic, so a later switch to a remote Url can undo it.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowing setter, which sets the flag to True.
                ' The next line must therefore come after it to put the flag back to False.
                ' Swapping the two lines would make the automatic choice look explicit.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint, credentials stay at the base class setting. Setting
                ' the flag to True here means the Url setter will not clear them later.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url instead of overriding it, so the credential logic below runs
        ''' only when the proxy is used through a variable of this class. Code holding a
        ''' SoapHttpClientProtocol reference reaches the base Url directly and skips it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current address is local, default
                ' credentials were enabled automatically, and the new address is not local. For
                ' example, construct with a local URL (credentials True, flag False) and then set
                ' a remote URL: credentials become False. Moving from one local URL to another
                ' leaves them on. After any explicit UseDefaultCredentials assignment, nothing is
                ' changed.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes to MyBase rather than Me. Going through the shadowing setter would
                    ' set the flag to True and wrongly mark this automatic reset as the caller's
                    ' choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the check, because the condition above has
                ' to read the old MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that any assignment made through this class is recorded as deliberate, which
        ''' protects it from the automatic reset in the Url setter.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value is stored on the base class first. This setter does not consult the
                ' current Url, so an explicit True is kept even for a remote endpoint.
                MyBase.UseDefaultCredentials = value
                ' From here on the flag stays True, since only the constructor sets it back to
                ' False. Any later Url change therefore leaves credentials exactly as the caller
                ' set them.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event Comprime_DataCompleted As Comprime_DataCompletedEventHandler
        
        '''<remarks/>
        Public Event Comprime_CartasCompleted As Comprime_CartasCompletedEventHandler
        
        '''<remarks/>
        Public Event Comprime_NotasCompleted As Comprime_NotasCompletedEventHandler
        
        '''<remarks/>
        Public Event Comprime_AgendasCompleted As Comprime_AgendasCompletedEventHandler
        
        '''<remarks/>
        Public Event Borra_DirectorioZipCompleted As Borra_DirectorioZipCompletedEventHandler
        
        '''<remarks/>
        Public Event Descomprime_DataCompleted As Descomprime_DataCompletedEventHandler
        
        '''<remarks/>
        Public Event Descomprime_AgendasCompleted As Descomprime_AgendasCompletedEventHandler
        
        '''<remarks/>
        Public Event Descomprime_NotasCompleted As Descomprime_NotasCompletedEventHandler
        
        '''<remarks/>
        Public Event Leer_Evolucion_Descompresión_NotasCompleted As Leer_Evolucion_Descompresión_NotasCompletedEventHandler
        
        '''<remarks/>
        Public Event Genera_Ficheros_NotasCompleted As Genera_Ficheros_NotasCompletedEventHandler
        
        '''<remarks/>
        Public Event Leer_Evolucion_Generar_NotasCompleted As Leer_Evolucion_Generar_NotasCompletedEventHandler
        
        '''<remarks/>
        Public Event Descomprime_CartasCompleted As Descomprime_CartasCompletedEventHandler
        
        '''<remarks/>
        Public Event Revisa_RegistroCompleted As Revisa_RegistroCompletedEventHandler
        
        '''<remarks/>
        Public Event Devuelve_Numero_RegistroCompleted As Devuelve_Numero_RegistroCompletedEventHandler
        
        '''<remarks/>
        Public Event Guarda_Registro_TESTCompleted As Guarda_Registro_TESTCompletedEventHandler
        
        '''<remarks/>
        Public Event Revisa_Ultimas_ReferenciasCompleted As Revisa_Ultimas_ReferenciasCompletedEventHandler
        
        '''<remarks/>
        Public Event Guarda_LogoImgCompleted As Guarda_LogoImgCompletedEventHandler
        
        '''<remarks/>
        Public Event Espacio_OcupadoCompleted As Espacio_OcupadoCompletedEventHandler
        
        '''<remarks/>
        Public Event Espacio_Ocupado_BytesCompleted As Espacio_Ocupado_BytesCompletedEventHandler
        
        '''<remarks/>
        Public Event SubDominio_ONCompleted As SubDominio_ONCompletedEventHandler
        
        '''<remarks/>
        Public Event SubDominio_OFFCompleted As SubDominio_OFFCompletedEventHandler
        
        '''<remarks/>
        Public Event Clientes01_GetCompleted As Clientes01_GetCompletedEventHandler
        
        '''<remarks/>
        Public Event Clientes01_PutCompleted As Clientes01_PutCompletedEventHandler
        
        '''<remarks/>
        Public Event Clientes01_DELCompleted As Clientes01_DELCompletedEventHandler
        
        '''<remarks/>
        Public Event Clientes01_Get_CRIPCompleted As Clientes01_Get_CRIPCompletedEventHandler
        
        '''<remarks/>
        Public Event Clientes01_Put_CRIPCompleted As Clientes01_Put_CRIPCompletedEventHandler
        
        '''<remarks/>
        Public Event Propietarios01_GetCompleted As Propietarios01_GetCompletedEventHandler
        
        '''<remarks/>
        Public Event Propietarios01_PutCompleted As Propietarios01_PutCompletedEventHandler
        
        '''<remarks/>
        Public Event Propietarios01_DELCompleted As Propietarios01_DELCompletedEventHandler
    End Class
    
End Namespace
