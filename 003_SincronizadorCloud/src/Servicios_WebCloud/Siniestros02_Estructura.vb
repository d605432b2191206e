' Holds a second block of claim data as String properties that XmlSerializer can read and write.
' It covers the event date, time, place and explanation, the estimated and described own damage,
' another insurer, policy and party, a group of PERJ_ fields with name, address, estimate, insurer
' and policy, authority involvement and remarks. Each property is a plain accessor over a private
' field, with no validation. Siniestros_Completa_Estructura carries an instance as its
' Siniestros02 part, and each property becomes an element in the XmlTypeAttribute namespace.
Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Siniestros02_Estructura
    
    ''' <summary>
    ''' Backing fields follow the same naming rule as the properties, including the Ñ in some names,
    ''' which binary formatting records as written.
    ''' </summary>
    Private sINI_FECHAField As String
    
    Private sINI_HORAField As String
    
    Private sINI_LUGARField As String
    
    Private sINI_EXPLICACIONField As String
    
    Private pROP_VALOR_ESTIMADO_DE_LOS_DAÑOSField As String
    
    Private pROP_DESCRIPCION_DE_DAÑOS_PROPIOSField As String
    
    Private pROP_OTRA_COMPAÑIAField As String
    
    Private pROP_OTRA_POLIZAField As String
    
    Private pROP_OTRO_RESPONSABLEField As String
    
    Private pERJ_NOMBREField As String
    
    Private pERJ_DOMICILIOField As String
    
    Private pERJ_POBLACIONField As String
    
    Private pERJ_VALOR_ESTIMADOField As String
    
    Private pERJ_DESCRIPCION_DAÑOSField As String
    
    Private pERJ_ASEGURADORAField As String
    
    Private pERJ_POLIZAField As String
    
    Private iNTERVENCION_AUTORIDADField As String
    
    Private observacionesField As String
    
    ''' <summary>
    ''' The date and the time sit in two separate strings. Building a single moment means parsing
    ''' both together, and nothing here checks that one is set when the other is.
    ''' </summary>
    Public Property SINI_FECHA() As String
        Get
            Return Me.sINI_FECHAField
        End Get
        Set
            Me.sINI_FECHAField = value
        End Set
    End Property
    
    Public Property SINI_HORA() As String
        Get
            Return Me.sINI_HORAField
        End Get
        Set
            Me.sINI_HORAField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of LUGAR in Siniestros01_Estructura; the two values are not kept in step.
    ''' </summary>
    Public Property SINI_LUGAR() As String
        Get
            Return Me.sINI_LUGARField
        End Get
        Set
            Me.sINI_LUGARField = value
        End Set
    End Property
    
    Public Property SINI_EXPLICACION() As String
        Get
            Return Me.sINI_EXPLICACIONField
        End Get
        Set
            Me.sINI_EXPLICACIONField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The estimated value is text, so its decimal separator comes from the producer. 1.500,00 read
    ''' with an invariant-culture parse fails, because there the comma is taken as a thousands
    ''' separator in the wrong position and the point as the decimal mark.
    ''' </summary>
    Public Property PROP_VALOR_ESTIMADO_DE_LOS_DAÑOS() As String
        Get
            Return Me.pROP_VALOR_ESTIMADO_DE_LOS_DAÑOSField
        End Get
        Set
            Me.pROP_VALOR_ESTIMADO_DE_LOS_DAÑOSField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Names containing Ñ become XML element names that contain Ñ, so the encoding used for the XML
    ''' must carry that character for the element to be matched.
    ''' </summary>
    Public Property PROP_DESCRIPCION_DE_DAÑOS_PROPIOS() As String
        Get
            Return Me.pROP_DESCRIPCION_DE_DAÑOS_PROPIOSField
        End Get
        Set
            Me.pROP_DESCRIPCION_DE_DAÑOS_PROPIOSField = value
        End Set
    End Property
    
    Public Property PROP_OTRA_COMPAÑIA() As String
        Get
            Return Me.pROP_OTRA_COMPAÑIAField
        End Get
        Set
            Me.pROP_OTRA_COMPAÑIAField = value
        End Set
    End Property
    
    Public Property PROP_OTRA_POLIZA() As String
        Get
            Return Me.pROP_OTRA_POLIZAField
        End Get
        Set
            Me.pROP_OTRA_POLIZAField = value
        End Set
    End Property
    
    Public Property PROP_OTRO_RESPONSABLE() As String
        Get
            Return Me.pROP_OTRO_RESPONSABLEField
        End Get
        Set
            Me.pROP_OTRO_RESPONSABLEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The PERJ_ fields are independent strings. None is required when another is set, and nothing
    ''' ties them to the _2 fields of Siniestros01_Estructura.
    ''' </summary>
    Public Property PERJ_NOMBRE() As String
        Get
            Return Me.pERJ_NOMBREField
        End Get
        Set
            Me.pERJ_NOMBREField = value
        End Set
    End Property
    
    Public Property PERJ_DOMICILIO() As String
        Get
            Return Me.pERJ_DOMICILIOField
        End Get
        Set
            Me.pERJ_DOMICILIOField = value
        End Set
    End Property
    
    Public Property PERJ_POBLACION() As String
        Get
            Return Me.pERJ_POBLACIONField
        End Get
        Set
            Me.pERJ_POBLACIONField = value
        End Set
    End Property
    
    ''' <summary>
    ''' PERJ_VALOR_ESTIMADO and PROP_VALOR_ESTIMADO_DE_LOS_DAÑOS are separate amounts, and no total
    ''' of the two is kept here.
    ''' </summary>
    Public Property PERJ_VALOR_ESTIMADO() As String
        Get
            Return Me.pERJ_VALOR_ESTIMADOField
        End Get
        Set
            Me.pERJ_VALOR_ESTIMADOField = value
        End Set
    End Property
    
    Public Property PERJ_DESCRIPCION_DAÑOS() As String
        Get
            Return Me.pERJ_DESCRIPCION_DAÑOSField
        End Get
        Set
            Me.pERJ_DESCRIPCION_DAÑOSField = value
        End Set
    End Property
    
    Public Property PERJ_ASEGURADORA() As String
        Get
            Return Me.pERJ_ASEGURADORAField
        End Get
        Set
            Me.pERJ_ASEGURADORAField = value
        End Set
    End Property
    
    Public Property PERJ_POLIZA() As String
        Get
            Return Me.pERJ_POLIZAField
        End Get
        Set
            Me.pERJ_POLIZAField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Free text with no fixed set of values enforced.
    ''' </summary>
    Public Property INTERVENCION_AUTORIDAD() As String
        Get
            Return Me.iNTERVENCION_AUTORIDADField
        End Get
        Set
            Me.iNTERVENCION_AUTORIDADField = value
        End Set
    End Property
    
    ''' <summary>
    ''' When writing, XmlSerializer escapes characters such as &lt; and &amp; in remarks. Escaping
    ''' them beforehand would leave doubled entities in the received text.
    ''' </summary>
    Public Property Observaciones() As String
        Get
            Return Me.observacionesField
        End Get
        Set
            Me.observacionesField = value
        End Set
    End Property
End Class
End Namespace
