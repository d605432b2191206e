' Holds the first and largest block of an insurance claim record as String properties that
' XmlSerializer can read and write. The block covers the claim reference, date and place, repair
' details and estimate, a set of fields suffixed _2, status flags, and two six-field sets suffixed
' _3 and _4. Each property is a plain accessor over a private field, so nothing is parsed,
' validated or cross-checked. Siniestros_Completa_Estructura carries an instance as its
' Siniestros01 part, and each property becomes an element named after it in the XmlTypeAttribute
' namespace.
Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Siniestros01_Estructura
    
    ''' <summary>
    ''' Each field name is its property name with a lowered first letter and a Field suffix.
    ''' Formatters enabled by the Serializable attribute record fields under these names.
    ''' </summary>
    Private n_REFERENCIAField As String
    
    Private fECHA_STROField As String
    
    Private lUGARField As String
    
    Private fECHA_PERITAField As String
    
    Private tALLERField As String
    
    Private iMP_PRESUPField As String
    
    Private lESIONADOSField As String
    
    Private oTROS_VEHIField As String
    
    Private s_REFField As String
    
    Private aPELLIDOS_2Field As String
    
    Private nOMBRE_2Field As String
    
    Private tELEF_SC_2Field As String
    
    Private tELEF_OF_2Field As String
    
    Private cOMPAÑIA_2Field As String
    
    Private pOLIZA_2Field As String
    
    Private mARCA_2Field As String
    
    Private mODELO_2Field As String
    
    Private mATRICUL_2Field As String
    
    Private nIF_2Field As String
    
    Private dIRECCION_2Field As String
    
    Private pOBLACION_2Field As String
    
    Private cOD_POSTAL_2Field As String
    
    Private cIDEField As String
    
    Private rECI_CULPAField As String
    
    Private cLASE_VEHI_2Field As String
    
    Private eFECTOField As String
    
    Private nOTASField As String
    
    Private cERRADOField As String
    
    Private fINIQUITOField As String
    
    Private fINI_PAGADOField As String
    
    Private fINI_LIQUIDADOField As String
    
    Private rECLAMAField As String
    
    Private cONVENIOField As String
    
    Private pROVINCIA_2Field As String
    
    Private rEFERENCIA_POLIZAField As String
    
    Private nOMBRE_3Field As String
    
    Private aPELLIDO_3Field As String
    
    Private dIRECCION_3Field As String
    
    Private pERMISO_3Field As String
    
    Private fECHA_PERMISO_3Field As String
    
    Private cATEGORIA_3Field As String
    
    Private nOMBRE_4Field As String
    
    Private aPELLIDO_4Field As String
    
    Private dIRECCION_4Field As String
    
    Private pERMISO_4Field As String
    
    Private fECHA_PERMISO_4Field As String
    
    Private cATEGORIA_4Field As String
    
    ''' <summary>
    ''' N_REFERENCIA, S_REF and REFERENCIA_POLIZA are separate strings, and none is derived from the
    ''' others. Text storage keeps leading zeros, so 0042 comes back as 0042.
    ''' </summary>
    Public Property N_REFERENCIA() As String
        Get
            Return Me.n_REFERENCIAField
        End Get
        Set
            Me.n_REFERENCIAField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Dates are kept as received, so comparing them as strings does not give calendar order. Parse
    ''' them with the agreed format first.
    ''' </summary>
    Public Property FECHA_STRO() As String
        Get
            Return Me.fECHA_STROField
        End Get
        Set
            Me.fECHA_STROField = value
        End Set
    End Property
    
    Public Property LUGAR() As String
        Get
            Return Me.lUGARField
        End Get
        Set
            Me.lUGARField = value
        End Set
    End Property
    
    Public Property FECHA_PERITA() As String
        Get
            Return Me.fECHA_PERITAField
        End Get
        Set
            Me.fECHA_PERITAField = value
        End Set
    End Property
    
    Public Property TALLER() As String
        Get
            Return Me.tALLERField
        End Get
        Set
            Me.tALLERField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IMP_PRESUP is an amount held as text. Its decimal separator comes from the producer: 12,50
    ''' read with an invariant-culture parse becomes 1250.
    ''' </summary>
    Public Property IMP_PRESUP() As String
        Get
            Return Me.iMP_PRESUPField
        End Get
        Set
            Me.iMP_PRESUPField = value
        End Set
    End Property
    
    Public Property LESIONADOS() As String
        Get
            Return Me.lESIONADOSField
        End Get
        Set
            Me.lESIONADOSField = value
        End Set
    End Property
    
    Public Property OTROS_VEHI() As String
        Get
            Return Me.oTROS_VEHIField
        End Get
        Set
            Me.oTROS_VEHIField = value
        End Set
    End Property
    
    Public Property S_REF() As String
        Get
            Return Me.s_REFField
        End Get
        Set
            Me.s_REFField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The _2 properties are filled and read independently. The class does not require that they be
    ''' set together, so any of them may be Nothing while others hold values.
    ''' </summary>
    Public Property APELLIDOS_2() As String
        Get
            Return Me.aPELLIDOS_2Field
        End Get
        Set
            Me.aPELLIDOS_2Field = value
        End Set
    End Property
    
    Public Property NOMBRE_2() As String
        Get
            Return Me.nOMBRE_2Field
        End Get
        Set
            Me.nOMBRE_2Field = value
        End Set
    End Property
    
    Public Property TELEF_SC_2() As String
        Get
            Return Me.tELEF_SC_2Field
        End Get
        Set
            Me.tELEF_SC_2Field = value
        End Set
    End Property
    
    Public Property TELEF_OF_2() As String
        Get
            Return Me.tELEF_OF_2Field
        End Get
        Set
            Me.tELEF_OF_2Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Ñ in COMPAÑIA_2 is part of the XML element name, so the XML must travel in an encoding
    ''' that carries it. A property renamed to plain ASCII would no longer match the element the
    ''' service sends.
    ''' </summary>
    Public Property COMPAÑIA_2() As String
        Get
            Return Me.cOMPAÑIA_2Field
        End Get
        Set
            Me.cOMPAÑIA_2Field = value
        End Set
    End Property
    
    Public Property POLIZA_2() As String
        Get
            Return Me.pOLIZA_2Field
        End Get
        Set
            Me.pOLIZA_2Field = value
        End Set
    End Property
    
    Public Property MARCA_2() As String
        Get
            Return Me.mARCA_2Field
        End Get
        Set
            Me.mARCA_2Field = value
        End Set
    End Property
    
    Public Property MODELO_2() As String
        Get
            Return Me.mODELO_2Field
        End Get
        Set
            Me.mODELO_2Field = value
        End Set
    End Property
    
    Public Property MATRICUL_2() As String
        Get
            Return Me.mATRICUL_2Field
        End Get
        Set
            Me.mATRICUL_2Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Identifiers, phone numbers and postal codes are text, which keeps letters and leading zeros.
    ''' A code starting with 0 would lose that digit in a numeric type.
    ''' </summary>
    Public Property NIF_2() As String
        Get
            Return Me.nIF_2Field
        End Get
        Set
            Me.nIF_2Field = value
        End Set
    End Property
    
    Public Property DIRECCION_2() As String
        Get
            Return Me.dIRECCION_2Field
        End Get
        Set
            Me.dIRECCION_2Field = value
        End Set
    End Property
    
    Public Property POBLACION_2() As String
        Get
            Return Me.pOBLACION_2Field
        End Get
        Set
            Me.pOBLACION_2Field = value
        End Set
    End Property
    
    Public Property COD_POSTAL_2() As String
        Get
            Return Me.cOD_POSTAL_2Field
        End Get
        Set
            Me.cOD_POSTAL_2Field = value
        End Set
    End Property
    
    Public Property CIDE() As String
        Get
            Return Me.cIDEField
        End Get
        Set
            Me.cIDEField = value
        End Set
    End Property
    
    Public Property RECI_CULPA() As String
        Get
            Return Me.rECI_CULPAField
        End Get
        Set
            Me.rECI_CULPAField = value
        End Set
    End Property
    
    Public Property CLASE_VEHI_2() As String
        Get
            Return Me.cLASE_VEHI_2Field
        End Get
        Set
            Me.cLASE_VEHI_2Field = value
        End Set
    End Property
    
    Public Property EFECTO() As String
        Get
            Return Me.eFECTOField
        End Get
        Set
            Me.eFECTOField = value
        End Set
    End Property
    
    Public Property NOTAS() As String
        Get
            Return Me.nOTASField
        End Get
        Set
            Me.nOTASField = value
        End Set
    End Property
    
    ''' <summary>
    ''' CERRADO, FINIQUITO, FINI_PAGADO, FINI_LIQUIDADO, RECLAMA and CONVENIO are free strings. No
    ''' allowed set of values and no ordering between them is enforced here.
    ''' </summary>
    Public Property CERRADO() As String
        Get
            Return Me.cERRADOField
        End Get
        Set
            Me.cERRADOField = value
        End Set
    End Property
    
    Public Property FINIQUITO() As String
        Get
            Return Me.fINIQUITOField
        End Get
        Set
            Me.fINIQUITOField = value
        End Set
    End Property
    
    Public Property FINI_PAGADO() As String
        Get
            Return Me.fINI_PAGADOField
        End Get
        Set
            Me.fINI_PAGADOField = value
        End Set
    End Property
    
    Public Property FINI_LIQUIDADO() As String
        Get
            Return Me.fINI_LIQUIDADOField
        End Get
        Set
            Me.fINI_LIQUIDADOField = value
        End Set
    End Property
    
    Public Property RECLAMA() As String
        Get
            Return Me.rECLAMAField
        End Get
        Set
            Me.rECLAMAField = value
        End Set
    End Property
    
    Public Property CONVENIO() As String
        Get
            Return Me.cONVENIOField
        End Get
        Set
            Me.cONVENIOField = value
        End Set
    End Property
    
    Public Property PROVINCIA_2() As String
        Get
            Return Me.pROVINCIA_2Field
        End Get
        Set
            Me.pROVINCIA_2Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Kept separately from the REFERENCIA_POLIZA in Recibos01_Estructura. Nothing links the two
    ''' objects, so a caller that wants them equal must copy the value itself.
    ''' </summary>
    Public Property REFERENCIA_POLIZA() As String
        Get
            Return Me.rEFERENCIA_POLIZAField
        End Get
        Set
            Me.rEFERENCIA_POLIZAField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The _3 and _4 sets have the same six-field shape but share nothing. Copying one set into the
    ''' other takes six separate assignments. These use the singular APELLIDO while the _2 set uses
    ''' APELLIDOS_2, and the element names follow each spelling exactly.
    ''' </summary>
    Public Property NOMBRE_3() As String
        Get
            Return Me.nOMBRE_3Field
        End Get
        Set
            Me.nOMBRE_3Field = value
        End Set
    End Property
    
    Public Property APELLIDO_3() As String
        Get
            Return Me.aPELLIDO_3Field
        End Get
        Set
            Me.aPELLIDO_3Field = value
        End Set
    End Property
    
    Public Property DIRECCION_3() As String
        Get
            Return Me.dIRECCION_3Field
        End Get
        Set
            Me.dIRECCION_3Field = value
        End Set
    End Property
    
    Public Property PERMISO_3() As String
        Get
            Return Me.pERMISO_3Field
        End Get
        Set
            Me.pERMISO_3Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Permit dates are text, like every other date in this class, with no format enforced.
    ''' </summary>
    Public Property FECHA_PERMISO_3() As String
        Get
            Return Me.fECHA_PERMISO_3Field
        End Get
        Set
            Me.fECHA_PERMISO_3Field = value
        End Set
    End Property
    
    Public Property CATEGORIA_3() As String
        Get
            Return Me.cATEGORIA_3Field
        End Get
        Set
            Me.cATEGORIA_3Field = value
        End Set
    End Property
    
    Public Property NOMBRE_4() As String
        Get
            Return Me.nOMBRE_4Field
        End Get
        Set
            Me.nOMBRE_4Field = value
        End Set
    End Property
    
    Public Property APELLIDO_4() As String
        Get
            Return Me.aPELLIDO_4Field
        End Get
        Set
            Me.aPELLIDO_4Field = value
        End Set
    End Property
    
    Public Property DIRECCION_4() As String
        Get
            Return Me.dIRECCION_4Field
        End Get
        Set
            Me.dIRECCION_4Field = value
        End Set
    End Property
    
    Public Property PERMISO_4() As String
        Get
            Return Me.pERMISO_4Field
        End Get
        Set
            Me.pERMISO_4Field = value
        End Set
    End Property
    
    Public Property FECHA_PERMISO_4() As String
        Get
            Return Me.fECHA_PERMISO_4Field
        End Get
        Set
            Me.fECHA_PERMISO_4Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' CATEGORIA_4 is the last property; like every other, it is written only when not Nothing.
    ''' </summary>
    Public Property CATEGORIA_4() As String
        Get
            Return Me.cATEGORIA_4Field
        End Get
        Set
            Me.cATEGORIA_4Field = value
        End Set
    End Property
End Class
End Namespace
