Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Polizas_Completa_Estructura
    
    ''' <summary>
    ''' Each field starts as Nothing, and the shown code changes it only through its matching
    ''' property below, so a freshly created instance holds no sections until they are assigned.
    ''' </summary>
    Private polizas01Field As Polizas01_Estructura
    
    Private polizas02Field As Polizas02_Estructura
    
    Private polizas03Field As Polizas03_Estructura
    
    Private polizas04Field As Polizas04_Estructura
    
    Private polizas05Field As Polizas05_Estructura
    
    Private polizas06Field As Polizas06_Estructura
    
    Private polizas07Field As Polizas07_Estructura
    
    Private polizas08Field As Polizas08_Estructura
    
    ''' <summary>
    ''' XmlSerializer reads and writes these public properties, not the private fields, so each
    ''' section becomes an element named after its property. A section left as Nothing is omitted
    ''' from the XML. After deserialization, a missing element leaves the property Nothing, so
    ''' callers must test it before reading its members.
    ''' </summary>
    Public Property Polizas01() As Polizas01_Estructura
        Get
            Return Me.polizas01Field
        End Get
        Set
            ' The setter stores the value as passed, with no check, so assigning Nothing is
            ' accepted and simply clears the section.
            Me.polizas01Field = value
        End Set
    End Property
    
    Public Property Polizas02() As Polizas02_Estructura
        Get
            Return Me.polizas02Field
        End Get
        Set
            Me.polizas02Field = value
        End Set
    End Property
    
    Public Property Polizas03() As Polizas03_Estructura
        Get
            Return Me.polizas03Field
        End Get
        Set
            Me.polizas03Field = value
        End Set
    End Property
    
    Public Property Polizas04() As Polizas04_Estructura
        Get
            Return Me.polizas04Field
        End Get
        Set
            Me.polizas04Field = value
        End Set
    End Property
    
    Public Property Polizas05() As Polizas05_Estructura
        Get
            Return Me.polizas05Field
        End Get
        Set
            Me.polizas05Field = value
        End Set
    End Property
    
    Public Property Polizas06() As Polizas06_Estructura
        Get
            Return Me.polizas06Field
        End Get
        Set
            Me.polizas06Field = value
        End Set
    End Property
    
    Public Property Polizas07() As Polizas07_Estructura
        Get
            Return Me.polizas07Field
        End Get
        Set
            Me.polizas07Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Polizas08 follows the same pattern as the other seven. Adding a section needs both a field
    ''' and a read-write property like these, because the serializer works through the public
    ''' properties.
    ''' </summary>
    Public Property Polizas08() As Polizas08_Estructura
        Get
            Return Me.polizas08Field
        End Get
        Set
            Me.polizas08Field = value
        End Set
    End Property
End Class
End Namespace
