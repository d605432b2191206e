Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Polizas06_Estructura
    
    ''' <summary>
    ''' Like the other Polizas structures, each member is a String backing field that only its own
    ''' property reads and writes, and every one starts as Nothing.
    ''' </summary>
    Private referencia_PropiaField As String
    
    Private fecha_Compañia_DescargadaField As String
    
    Private potencia_FiscalField As String
    
    ''' <summary>
    ''' A year kept as text is compared as text: " 1998" and "1998" are different values, so trim
    ''' before parsing or comparing.
    ''' </summary>
    Private año_ConstruccionField As String
    
    Private metros_CuadradosField As String
    
    Private cAUSA_DEL_AVISOField As String
    
    Private pMAField As String
    
    ''' <summary>
    ''' Dates arrive as strings in whatever format the sender used, and nothing in this class checks
    ''' that the value is a date at all.
    ''' </summary>
    Private fecha_MatriculacionField As String
    
    Private servicio_Particular_o_PublicoField As String
    
    Private conductor_Ocasional_2Field As String
    
    Private nif_OCASIONAL_2Field As String
    
    Private fecha_Nacimiento_Ocasional_2Field As String
    
    Private fecha_Carnet_Ocasional_2Field As String
    
    Private tipo_de_VehiculoField As String
    
    Private ocasional1_ESTADO_CIVILField As String
    
    Private ocasional1_PROFESIONField As String
    
    Private uso_del_VehiculoField As String
    
    Private aparca_el_vehiculoField As String
    
    Private sexo_PropietarioField As String
    
    Private sexo_ConductorField As String
    
    Private sexo_Conductor_ocasional_1Field As String
    
    Private sexo_Conductor_ocasional_2Field As String
    
    Private lugar_Expedicion_PropietarioField As String
    
    Private lugar_Expedicion_ConductorField As String
    
    Private lugar_Expedicion_Ocasional_1Field As String
    
    Private lugar_Expedicion_Ocasional_2Field As String
    
    ''' <summary>
    ''' Parsing a distance held as text depends on culture. Decimal.Parse("120.000") gives 120000
    ''' under a Spanish culture, where the dot groups thousands, but 120 under the invariant
    ''' culture.
    ''' </summary>
    Private kilometrosField As String
    
    Private ampliado_Conductor_Ocasional_1Field As String
    
    Private ampliado_Conductor_Ocasional_2Field As String
    
    Private ocasional2_ESTADO_CIVILField As String
    
    Private ocasional2_PROFESIONField As String
    
    Private sIN_UTILIZARField As String
    
    ''' <summary>
    ''' The class is Partial, so other declarations of Polizas06_Estructura in the same assembly and
    ''' namespace can add members without touching these accessors.
    ''' </summary>
    Public Property Referencia_Propia() As String
        Get
            ' Because the class carries DebuggerStepThrough, stepping into this getter from
            ' calling code passes over it instead of stopping inside.
            Return Me.referencia_PropiaField
        End Get
        Set
            Me.referencia_PropiaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The ñ in Fecha_Compañia_Descargada carries into the XML element name, so both ends of the
    ''' exchange must use that exact character.
    ''' </summary>
    Public Property Fecha_Compañia_Descargada() As String
        Get
            Return Me.fecha_Compañia_DescargadaField
        End Get
        Set
            Me.fecha_Compañia_DescargadaField = value
        End Set
    End Property
    
    Public Property Potencia_Fiscal() As String
        Get
            Return Me.potencia_FiscalField
        End Get
        Set
            Me.potencia_FiscalField = value
        End Set
    End Property
    
    Public Property Año_Construccion() As String
        Get
            Return Me.año_ConstruccionField
        End Get
        Set
            Me.año_ConstruccionField = value
        End Set
    End Property
    
    Public Property Metros_Cuadrados() As String
        Get
            Return Me.metros_CuadradosField
        End Get
        Set
            Me.metros_CuadradosField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer names the element after the public property, CAUSA_DEL_AVISO, not after the
    ''' field cAUSA_DEL_AVISOField. Serializable-based runtime serialization works on the private
    ''' field names instead.
    ''' </summary>
    Public Property CAUSA_DEL_AVISO() As String
        Get
            Return Me.cAUSA_DEL_AVISOField
        End Get
        Set
            Me.cAUSA_DEL_AVISOField = value
        End Set
    End Property
    
    ''' <summary>
    ''' PMA is a plain pass-through: no conversion or range check happens between the setter and the
    ''' getter.
    ''' </summary>
    Public Property PMA() As String
        Get
            Return Me.pMAField
        End Get
        Set
            Me.pMAField = value
        End Set
    End Property
    
    Public Property Fecha_Matriculacion() As String
        Get
            Return Me.fecha_MatriculacionField
        End Get
        Set
            Me.fecha_MatriculacionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No enumeration restricts this value. Any text is accepted and stored, including values the
    ''' receiving side may not recognise.
    ''' </summary>
    Public Property Servicio_Particular_o_Publico() As String
        Get
            Return Me.servicio_Particular_o_PublicoField
        End Get
        Set
            Me.servicio_Particular_o_PublicoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The second occasional driver's name, NIF and dates live in this type, while the first one's
    ''' sit in Polizas05_Estructura. Assembling both drivers' data means reading both objects.
    ''' </summary>
    Public Property Conductor_Ocasional_2() As String
        Get
            Return Me.conductor_Ocasional_2Field
        End Get
        Set
            Me.conductor_Ocasional_2Field = value
        End Set
    End Property
    
    Public Property Nif_OCASIONAL_2() As String
        Get
            Return Me.nif_OCASIONAL_2Field
        End Get
        Set
            Me.nif_OCASIONAL_2Field = value
        End Set
    End Property
    
    Public Property Fecha_Nacimiento_Ocasional_2() As String
        Get
            Return Me.fecha_Nacimiento_Ocasional_2Field
        End Get
        Set
            Me.fecha_Nacimiento_Ocasional_2Field = value
        End Set
    End Property
    
    Public Property Fecha_Carnet_Ocasional_2() As String
        Get
            Return Me.fecha_Carnet_Ocasional_2Field
        End Get
        Set
            Me.fecha_Carnet_Ocasional_2Field = value
        End Set
    End Property
    
    Public Property Tipo_de_Vehiculo() As String
        Get
            Return Me.tipo_de_VehiculoField
        End Get
        Set
            Me.tipo_de_VehiculoField = value
        End Set
    End Property
    
    Public Property Ocasional1_ESTADO_CIVIL() As String
        Get
            Return Me.ocasional1_ESTADO_CIVILField
        End Get
        Set
            Me.ocasional1_ESTADO_CIVILField = value
        End Set
    End Property
    
    Public Property Ocasional1_PROFESION() As String
        Get
            Return Me.ocasional1_PROFESIONField
        End Get
        Set
            Me.ocasional1_PROFESIONField = value
        End Set
    End Property
    
    Public Property Uso_del_Vehiculo() As String
        Get
            Return Me.uso_del_VehiculoField
        End Get
        Set
            Me.uso_del_VehiculoField = value
        End Set
    End Property
    
    Public Property Aparca_el_vehiculo() As String
        Get
            Return Me.aparca_el_vehiculoField
        End Get
        Set
            Me.aparca_el_vehiculoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The four Sexo_ properties are independent fields: setting Sexo_Propietario leaves
    ''' Sexo_Conductor and the two occasional-driver values untouched.
    ''' </summary>
    Public Property Sexo_Propietario() As String
        Get
            Return Me.sexo_PropietarioField
        End Get
        Set
            Me.sexo_PropietarioField = value
        End Set
    End Property
    
    Public Property Sexo_Conductor() As String
        Get
            Return Me.sexo_ConductorField
        End Get
        Set
            Me.sexo_ConductorField = value
        End Set
    End Property
    
    Public Property Sexo_Conductor_ocasional_1() As String
        Get
            Return Me.sexo_Conductor_ocasional_1Field
        End Get
        Set
            Me.sexo_Conductor_ocasional_1Field = value
        End Set
    End Property
    
    Public Property Sexo_Conductor_ocasional_2() As String
        Get
            Return Me.sexo_Conductor_ocasional_2Field
        End Get
        Set
            Me.sexo_Conductor_ocasional_2Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The four Lugar_Expedicion_ members are stored separately, so each can be filled or left as
    ''' Nothing regardless of the others.
    ''' </summary>
    Public Property Lugar_Expedicion_Propietario() As String
        Get
            Return Me.lugar_Expedicion_PropietarioField
        End Get
        Set
            Me.lugar_Expedicion_PropietarioField = value
        End Set
    End Property
    
    Public Property Lugar_Expedicion_Conductor() As String
        Get
            Return Me.lugar_Expedicion_ConductorField
        End Get
        Set
            Me.lugar_Expedicion_ConductorField = value
        End Set
    End Property
    
    Public Property Lugar_Expedicion_Ocasional_1() As String
        Get
            Return Me.lugar_Expedicion_Ocasional_1Field
        End Get
        Set
            Me.lugar_Expedicion_Ocasional_1Field = value
        End Set
    End Property
    
    Public Property Lugar_Expedicion_Ocasional_2() As String
        Get
            Return Me.lugar_Expedicion_Ocasional_2Field
        End Get
        Set
            Me.lugar_Expedicion_Ocasional_2Field = value
        End Set
    End Property
    
    Public Property Kilometros() As String
        Get
            Return Me.kilometrosField
        End Get
        Set
            Me.kilometrosField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ampliado_Conductor_Ocasional_1 and _2 are separate strings that this class does not link to
    ''' the matching Conductor_Ocasional_ properties, so keeping them consistent is up to the
    ''' caller.
    ''' </summary>
    Public Property Ampliado_Conductor_Ocasional_1() As String
        Get
            Return Me.ampliado_Conductor_Ocasional_1Field
        End Get
        Set
            Me.ampliado_Conductor_Ocasional_1Field = value
        End Set
    End Property
    
    Public Property Ampliado_Conductor_Ocasional_2() As String
        Get
            Return Me.ampliado_Conductor_Ocasional_2Field
        End Get
        Set
            Me.ampliado_Conductor_Ocasional_2Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ocasional2_ESTADO_CIVIL and Ocasional2_PROFESION parallel the Ocasional1_ pair declared
    ''' earlier in this type, but they are stored separately and are never copied from it.
    ''' </summary>
    Public Property Ocasional2_ESTADO_CIVIL() As String
        Get
            Return Me.ocasional2_ESTADO_CIVILField
        End Get
        Set
            Me.ocasional2_ESTADO_CIVILField = value
        End Set
    End Property
    
    Public Property Ocasional2_PROFESION() As String
        Get
            Return Me.ocasional2_PROFESIONField
        End Get
        Set
            Me.ocasional2_PROFESIONField = value
        End Set
    End Property
    
    ''' <summary>
    ''' SIN_UTILIZAR also exists on Polizas05_Estructura, but the two are unrelated fields on
    ''' distinct types, so setting one does not change the other.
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
