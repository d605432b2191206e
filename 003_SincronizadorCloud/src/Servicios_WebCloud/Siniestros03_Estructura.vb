' Holds a third block of claim data as String properties that XmlSerializer can read and write: a
' reference, a file value, another claim reference, declaration and settlement dates, claim type
' text, flags, a download timestamp and type, and one more text value. Each property is a plain
' accessor over a private field, with no parsing or checks. Siniestros_Completa_Estructura carries
' an instance as its Siniestros03 part, and each property becomes an element in the
' XmlTypeAttribute namespace.
Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Siniestros03_Estructura
    
    Private rEFERENCIAField As String
    
    Private aRCHIVO_LESIONESField As String
    
    Private nUEVA_REFERENCIA_SINIESTRO_EXT4Field As String
    
    Private fECHA_DECLARACIONField As String
    
    Private fECHA_LIQUIDACIONField As String
    
    Private tIPO_DE_RECLAMACIONField As String
    
    Private bORRADOField As String
    
    Private sateliteField As String
    
    Private aceptado_DenegadoField As String
    
    Private indica_Nota_Creda_en_SateliteField As String
    
    Private fecha_Hora_DescargaField As String
    
    Private tipo_de_DescargaField As String
    
    Private tIPO_DE_RECLAMACION_ContinuacionField As String
    
    Private nO_UTILIZADOField As String
    
    ''' <summary>
    ''' Separate from N_REFERENCIA and S_REF in Siniestros01_Estructura and from
    ''' NUEVA_REFERENCIA_SINIESTRO_EXT4 below. Nothing keeps any of them equal.
    ''' </summary>
    Public Property REFERENCIA() As String
        Get
            Return Me.rEFERENCIAField
        End Get
        Set
            Me.rEFERENCIAField = value
        End Set
    End Property
    
    Public Property ARCHIVO_LESIONES() As String
        Get
            Return Me.aRCHIVO_LESIONESField
        End Get
        Set
            Me.aRCHIVO_LESIONESField = value
        End Set
    End Property
    
    Public Property NUEVA_REFERENCIA_SINIESTRO_EXT4() As String
        Get
            Return Me.nUEVA_REFERENCIA_SINIESTRO_EXT4Field
        End Get
        Set
            Me.nUEVA_REFERENCIA_SINIESTRO_EXT4Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declaration and settlement dates are text in the producer's format. Compare them only after
    ''' parsing, since string order does not follow calendar order.
    ''' </summary>
    Public Property FECHA_DECLARACION() As String
        Get
            Return Me.fECHA_DECLARACIONField
        End Get
        Set
            Me.fECHA_DECLARACIONField = value
        End Set
    End Property
    
    Public Property FECHA_LIQUIDACION() As String
        Get
            Return Me.fECHA_LIQUIDACIONField
        End Get
        Set
            Me.fECHA_LIQUIDACIONField = value
        End Set
    End Property
    
    ''' <summary>
    ''' TIPO_DE_RECLAMACION and TIPO_DE_RECLAMACION_Continuacion are stored separately. Nothing here
    ''' joins, splits or limits their length.
    ''' </summary>
    Public Property TIPO_DE_RECLAMACION() As String
        Get
            Return Me.tIPO_DE_RECLAMACIONField
        End Get
        Set
            Me.tIPO_DE_RECLAMACIONField = value
        End Set
    End Property
    
    ''' <summary>
    ''' BORRADO, Satelite, Aceptado_Denegado and Indica_Nota_Creda_en_Satelite are free strings with
    ''' no enforced value set.
    ''' </summary>
    Public Property BORRADO() As String
        Get
            Return Me.bORRADOField
        End Get
        Set
            Me.bORRADOField = value
        End Set
    End Property
    
    Public Property Satelite() As String
        Get
            Return Me.sateliteField
        End Get
        Set
            Me.sateliteField = value
        End Set
    End Property
    
    Public Property Aceptado_Denegado() As String
        Get
            Return Me.aceptado_DenegadoField
        End Get
        Set
            Me.aceptado_DenegadoField = value
        End Set
    End Property
    
    Public Property Indica_Nota_Creda_en_Satelite() As String
        Get
            Return Me.indica_Nota_Creda_en_SateliteField
        End Get
        Set
            Me.indica_Nota_Creda_en_SateliteField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A date and time held in one string, unlike SINI_FECHA and SINI_HORA in
    ''' Siniestros02_Estructura, which split them. Each needs its own parsing rule.
    ''' </summary>
    Public Property Fecha_Hora_Descarga() As String
        Get
            Return Me.fecha_Hora_DescargaField
        End Get
        Set
            Me.fecha_Hora_DescargaField = value
        End Set
    End Property
    
    Public Property Tipo_de_Descarga() As String
        Get
            Return Me.tipo_de_DescargaField
        End Get
        Set
            Me.tipo_de_DescargaField = value
        End Set
    End Property
    
    Public Property TIPO_DE_RECLAMACION_Continuacion() As String
        Get
            Return Me.tIPO_DE_RECLAMACION_ContinuacionField
        End Get
        Set
            Me.tIPO_DE_RECLAMACION_ContinuacionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized like every other property when set, so removing or renaming it changes the set of
    ''' elements the service exchanges.
    ''' </summary>
    Public Property NO_UTILIZADO() As String
        Get
            Return Me.nO_UTILIZADOField
        End Get
        Set
            Me.nO_UTILIZADOField = value
        End Set
    End Property
End Class
End Namespace
