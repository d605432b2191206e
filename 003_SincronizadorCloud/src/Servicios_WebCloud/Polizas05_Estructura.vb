Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Polizas05_Estructura
    
    Private numero_SuplementoField As String
    
    Private fecha_SuplementoField As String
    
    Private capital_Asegurado_del_SuplementoField As String
    
    Private prima_del_SuplementoField As String
    
    Private ramo_del_SuplementoField As String
    
    Private prima_de_la_PólizaField As String
    
    Private conductor_Ocasional_1Field As String
    
    Private numero_de_HijosField As String
    
    Private estado_civilField As String
    
    Private color_VehiculoField As String
    
    Private apellidos_Nombre_TomadorField As String
    
    Private nif_TomadorField As String
    
    Private nif_OCASIONAL_1Field As String
    
    Private fecha_Nacimiento_Ocasional_1Field As String
    
    Private fecha_Carnet_Ocasional_1Field As String
    
    Private version_de_VehiculoField As String
    
    Private ocasional1_CODIGO_POSTALField As String
    
    Private ocasional2_CODIGO_POSTALField As String
    
    Private sIN_UTILIZARField As String
    
    Public Property Numero_Suplemento() As String
        Get
            Return Me.numero_SuplementoField
        End Get
        Set
            ' Stores the value without validation. A Nothing value makes XmlSerializer leave the
            ' element out of its output, whereas "" writes an empty element.
            Me.numero_SuplementoField = value
        End Set
    End Property
    
    Public Property Fecha_Suplemento() As String
        Get
            Return Me.fecha_SuplementoField
        End Get
        Set
            Me.fecha_SuplementoField = value
        End Set
    End Property
    
    Public Property Capital_Asegurado_del_Suplemento() As String
        Get
            Return Me.capital_Asegurado_del_SuplementoField
        End Get
        Set
            Me.capital_Asegurado_del_SuplementoField = value
        End Set
    End Property
    
    Public Property Prima_del_Suplemento() As String
        Get
            Return Me.prima_del_SuplementoField
        End Get
        Set
            Me.prima_del_SuplementoField = value
        End Set
    End Property
    
    Public Property Ramo_del_Suplemento() As String
        Get
            Return Me.ramo_del_SuplementoField
        End Get
        Set
            Me.ramo_del_SuplementoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The accented property name gives an XML element containing ó. That is a legal XML name, but
    ''' code that matches element names as text must use that exact character.
    ''' </summary>
    Public Property Prima_de_la_Póliza() As String
        Get
            Return Me.prima_de_la_PólizaField
        End Get
        Set
            Me.prima_de_la_PólizaField = value
        End Set
    End Property
    
    Public Property Conductor_Ocasional_1() As String
        Get
            Return Me.conductor_Ocasional_1Field
        End Get
        Set
            Me.conductor_Ocasional_1Field = value
        End Set
    End Property
    
    Public Property Numero_de_Hijos() As String
        Get
            Return Me.numero_de_HijosField
        End Get
        Set
            Me.numero_de_HijosField = value
        End Set
    End Property
    
    Public Property Estado_civil() As String
        Get
            Return Me.estado_civilField
        End Get
        Set
            Me.estado_civilField = value
        End Set
    End Property
    
    Public Property Color_Vehiculo() As String
        Get
            Return Me.color_VehiculoField
        End Get
        Set
            Me.color_VehiculoField = value
        End Set
    End Property
    
    Public Property Apellidos_Nombre_Tomador() As String
        Get
            Return Me.apellidos_Nombre_TomadorField
        End Get
        Set
            Me.apellidos_Nombre_TomadorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The identifier is stored verbatim, so any format or check-character validation has to happen
    ''' before it is set or after it is read.
    ''' </summary>
    Public Property Nif_Tomador() As String
        Get
            Return Me.nif_TomadorField
        End Get
        Set
            Me.nif_TomadorField = value
        End Set
    End Property
    
    Public Property Nif_OCASIONAL_1() As String
        Get
            Return Me.nif_OCASIONAL_1Field
        End Get
        Set
            Me.nif_OCASIONAL_1Field = value
        End Set
    End Property
    
    Public Property Fecha_Nacimiento_Ocasional_1() As String
        Get
            Return Me.fecha_Nacimiento_Ocasional_1Field
        End Get
        Set
            Me.fecha_Nacimiento_Ocasional_1Field = value
        End Set
    End Property
    
    Public Property Fecha_Carnet_Ocasional_1() As String
        Get
            Return Me.fecha_Carnet_Ocasional_1Field
        End Get
        Set
            Me.fecha_Carnet_Ocasional_1Field = value
        End Set
    End Property
    
    Public Property Version_de_Vehiculo() As String
        Get
            Return Me.version_de_VehiculoField
        End Get
        Set
            Me.version_de_VehiculoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Keeping postal codes as String preserves leading zeros: "08001" round-trips intact, whereas
    ''' changing the type to Integer would turn it into 8001.
    ''' </summary>
    Public Property Ocasional1_CODIGO_POSTAL() As String
        Get
            Return Me.ocasional1_CODIGO_POSTALField
        End Get
        Set
            Me.ocasional1_CODIGO_POSTALField = value
        End Set
    End Property
    
    Public Property Ocasional2_CODIGO_POSTAL() As String
        Get
            Return Me.ocasional2_CODIGO_POSTALField
        End Get
        Set
            Me.ocasional2_CODIGO_POSTALField = value
        End Set
    End Property
    
    ''' <summary>
    ''' SIN_UTILIZAR is serialized like any other public read/write property, so it still belongs to
    ''' the element set, and removing it changes what this type reads and writes.
    ''' </summary>
    Public Property SIN_UTILIZAR() As String
        Get
            Return Me.sIN_UTILIZARField
        End Get
        Set
            Me.sIN_UTILIZARField = value
        End Set
    End Property
End Class
End Namespace
