' Holds the fourth claim block as String properties that XmlSerializer can read and write: a
' handler's name, phone and e-mail plus one more text value. Each property is a plain accessor
' with no format check. Siniestros_Completa_Estructura carries an instance as its Siniestros04
' part.
Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Siniestros04_Estructura
    
    Private tramitador_NombreField As String
    
    Private tramitador_TelefonoField As String
    
    Private tramitador_eMailField As String
    
    Private vacioField As String
    
    Public Property Tramitador_Nombre() As String
        Get
            Return Me.tramitador_NombreField
        End Get
        Set
            Me.tramitador_NombreField = value
        End Set
    End Property
    
    Public Property Tramitador_Telefono() As String
        Get
            Return Me.tramitador_TelefonoField
        End Get
        Set
            Me.tramitador_TelefonoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No e-mail format check is made. XML element names are case-sensitive, so the lower-case e in
    ''' eMail must stay for the element to match.
    ''' </summary>
    Public Property Tramitador_eMail() As String
        Get
            Return Me.tramitador_eMailField
        End Get
        Set
            Me.tramitador_eMailField = value
        End Set
    End Property
    
    Public Property Vacio() As String
        Get
            Return Me.vacioField
        End Get
        Set
            Me.vacioField = value
        End Set
    End Property
End Class
End Namespace
