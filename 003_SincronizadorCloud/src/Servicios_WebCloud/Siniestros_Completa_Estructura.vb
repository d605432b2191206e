' Bundles the four claim blocks so one claim travels to and from the web service as a single
' nested XML element. Each property only stores and returns a reference to its block. Callers must
' create and assign every block they intend to fill. A block left as Nothing is omitted from the
' XML, and reading a member through it throws NullReferenceException.
Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Siniestros_Completa_Estructura
    
    Private siniestros01Field As Siniestros01_Estructura
    
    Private siniestros02Field As Siniestros02_Estructura
    
    Private siniestros03Field As Siniestros03_Estructura
    
    Private siniestros04Field As Siniestros04_Estructura
    
    ''' <summary>
    ''' The setter stores the caller's reference, not a copy. Later edits through that reference
    ''' appear here, and a block assigned to two claims is shared by both.
    ''' </summary>
    Public Property Siniestros01() As Siniestros01_Estructura
        Get
            Return Me.siniestros01Field
        End Get
        Set
            Me.siniestros01Field = value
        End Set
    End Property
    
    Public Property Siniestros02() As Siniestros02_Estructura
        Get
            Return Me.siniestros02Field
        End Get
        Set
            Me.siniestros02Field = value
        End Set
    End Property
    
    Public Property Siniestros03() As Siniestros03_Estructura
        Get
            Return Me.siniestros03Field
        End Get
        Set
            Me.siniestros03Field = value
        End Set
    End Property
    
    Public Property Siniestros04() As Siniestros04_Estructura
        Get
            Return Me.siniestros04Field
        End Get
        Set
            Me.siniestros04Field = value
        End Set
    End Property
End Class
End Namespace
