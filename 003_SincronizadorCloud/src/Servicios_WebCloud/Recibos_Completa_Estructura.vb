' Bundles the parts of one receipt record so they travel together to and from the web service. It
' holds a reference to each of four structure classes, which XmlSerializer writes as nested
' elements. The properties only store and return references and create nothing. Callers must
' assign each part before filling it; a part left as Nothing is omitted from the XML, and
' accessing a member through it throws NullReferenceException.
Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Recibos_Completa_Estructura
    
    Private recibos01Field As Recibos01_Estructura
    
    Private recibos02Field As Recibos02_Estructura
    
    Private recibos03Field As Recibos03_Estructura
    
    Private recibos04Field As Recibos04_Estructura
    
    ''' <summary>
    ''' The setter keeps the caller's instance, not a copy. Changes made later through the original
    ''' reference show up here, and one part assigned to two records is shared by both.
    ''' </summary>
    Public Property Recibos01() As Recibos01_Estructura
        Get
            Return Me.recibos01Field
        End Get
        Set
            Me.recibos01Field = value
        End Set
    End Property
    
    Public Property Recibos02() As Recibos02_Estructura
        Get
            Return Me.recibos02Field
        End Get
        Set
            Me.recibos02Field = value
        End Set
    End Property
    
    Public Property Recibos03() As Recibos03_Estructura
        Get
            Return Me.recibos03Field
        End Get
        Set
            Me.recibos03Field = value
        End Set
    End Property
    
    Public Property Recibos04() As Recibos04_Estructura
        Get
            Return Me.recibos04Field
        End Get
        Set
            Me.recibos04Field = value
        End Set
    End Property
End Class
End Namespace
