' Carries one block of an insurance receipt's dates, amounts, flags and references between this
' program and a SOAP web service, as an object that XmlSerializer can read and write. Each public
' property is a plain get/set over a private String field. Every date, amount and flag therefore
' travels as text, and nothing here converts, validates or checks one field against another.
' XmlSerializer writes each read/write property as an element named after it, in the namespace
' given by XmlTypeAttribute. Recibos_Completa_Estructura holds an instance of this class as its
' Recibos01 part. Every field starts as Nothing, and XmlSerializer leaves a string member that is
' Nothing out of the XML instead of writing an empty element.
Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Recibos01_Estructura
    
    ''' <summary>
    ''' Each backing field is reached only through its matching property. The Serializable attribute
    ''' lets formatters that work on fields copy these by field name, while the XML form follows the
    ''' property names, so renaming either changes a different serialized shape.
    ''' </summary>
    Private fECHA_EFECTOField As String
    
    Private fECHA_PAGADO_CIAField As String
    
    Private fORMA_DE_PAGOField As String
    
    Private nUMERO_SUB_AGENTEField As String
    
    Private eNTREGA_1Field As String
    
    Private eNTREGA_2Field As String
    
    Private eNTREGA_3Field As String
    
    Private tOTAL_123Field As String
    
    Private fECHA_ENTREGA_1Field As String
    
    Private fECHA_ENTREGA_2Field As String
    
    Private fECHA_ENTREGA_3Field As String
    
    Private pRIMA_NETAField As String
    
    Private cOMISIONField As String
    
    Private tOTAL_RECIBOField As String
    
    Private iRPFField As String
    
    Private lIQUIDOField As String
    
    Private aNULA_RECIBOField As String
    
    Private xXXX_NUMERO_RECIBOField As String
    
    Private nOTASField As String
    
    Private indica_Nota_Creda_en_SateliteField As String
    
    Private pAGO_CIA_SI_NOField As String
    
    Private sIN_UTILIZARField As String
    
    Private fECHA_PAGO_SUBAGENTEField As String
    
    Private pAGO_SUB_AGENTE_SI_NOField As String
    
    Private rEDONDEOField As String
    
    Private hACIENDAField As String
    
    Private cOMISION_SUBAGENTEField As String
    
    Private iRPF_SUBAGENTEField As String
    
    Private lIQUIDO_SUBAGENTEField As String
    
    Private iRPF01Field As String
    
    Private bORRADOField As String
    
    Private rEFERENCIA_POLIZAField As String
    
    Private nUMERO_RECIBOField As String
    
    Private importe_Gestion_GeneralField As String
    
    Private importe_Gestion_CorreduriaField As String
    
    Private importe_Gestion_SubAgenteField As String
    
    Private tOTAL_COMISIONField As String
    
    Private tOTAL_COMISION_SUBField As String
    
    Private vacio_CloudField As String
    
    ''' <summary>
    ''' Dates are kept exactly as the producer wrote them, so their format is set outside this
    ''' class. Comparing two of them as strings does not follow calendar order: a day-first value
    ''' starting with 05 sorts before one starting with 12, whatever their months. Parse with the
    ''' agreed format before comparing or sorting.
    ''' </summary>
    Public Property FECHA_EFECTO() As String
        Get
            Return Me.fECHA_EFECTOField
        End Get
        Set
            Me.fECHA_EFECTOField = value
        End Set
    End Property
    
    Public Property FECHA_PAGADO_CIA() As String
        Get
            Return Me.fECHA_PAGADO_CIAField
        End Get
        Set
            Me.fECHA_PAGADO_CIAField = value
        End Set
    End Property
    
    Public Property FORMA_DE_PAGO() As String
        Get
            Return Me.fORMA_DE_PAGOField
        End Get
        Set
            Me.fORMA_DE_PAGOField = value
        End Set
    End Property
    
    Public Property NUMERO_SUB_AGENTE() As String
        Get
            Return Me.nUMERO_SUB_AGENTEField
        End Get
        Set
            Me.nUMERO_SUB_AGENTEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' ENTREGA_1 to ENTREGA_3, their FECHA_ENTREGA dates and TOTAL_123 are independent strings.
    ''' Nothing in this class recomputes TOTAL_123 when an amount changes, so code that edits one
    ''' amount must update the total itself if the two are meant to agree.
    ''' </summary>
    Public Property ENTREGA_1() As String
        Get
            Return Me.eNTREGA_1Field
        End Get
        Set
            Me.eNTREGA_1Field = value
        End Set
    End Property
    
    Public Property ENTREGA_2() As String
        Get
            Return Me.eNTREGA_2Field
        End Get
        Set
            Me.eNTREGA_2Field = value
        End Set
    End Property
    
    Public Property ENTREGA_3() As String
        Get
            Return Me.eNTREGA_3Field
        End Get
        Set
            Me.eNTREGA_3Field = value
        End Set
    End Property
    
    Public Property TOTAL_123() As String
        Get
            Return Me.tOTAL_123Field
        End Get
        Set
            Me.tOTAL_123Field = value
        End Set
    End Property
    
    Public Property FECHA_ENTREGA_1() As String
        Get
            Return Me.fECHA_ENTREGA_1Field
        End Get
        Set
            Me.fECHA_ENTREGA_1Field = value
        End Set
    End Property
    
    Public Property FECHA_ENTREGA_2() As String
        Get
            Return Me.fECHA_ENTREGA_2Field
        End Get
        Set
            Me.fECHA_ENTREGA_2Field = value
        End Set
    End Property
    
    Public Property FECHA_ENTREGA_3() As String
        Get
            Return Me.fECHA_ENTREGA_3Field
        End Get
        Set
            Me.fECHA_ENTREGA_3Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Amounts such as PRIMA_NETA, COMISION, IRPF and LIQUIDO are text, so their decimal separator
    ''' depends on who produced them. A comma-decimal value such as 12,50 read with an
    ''' invariant-culture Decimal.Parse gives 1250, because the comma is taken as a thousands
    ''' separator. Parse with the culture the data was written in.
    ''' </summary>
    Public Property PRIMA_NETA() As String
        Get
            Return Me.pRIMA_NETAField
        End Get
        Set
            Me.pRIMA_NETAField = value
        End Set
    End Property
    
    Public Property COMISION() As String
        Get
            Return Me.cOMISIONField
        End Get
        Set
            Me.cOMISIONField = value
        End Set
    End Property
    
    ''' <summary>
    ''' TOTAL_RECIBO is not derived from PRIMA_NETA or the other amounts. It returns exactly the
    ''' string last assigned, or Nothing if none was.
    ''' </summary>
    Public Property TOTAL_RECIBO() As String
        Get
            Return Me.tOTAL_RECIBOField
        End Get
        Set
            Me.tOTAL_RECIBOField = value
        End Set
    End Property
    
    Public Property IRPF() As String
        Get
            Return Me.iRPFField
        End Get
        Set
            Me.iRPFField = value
        End Set
    End Property
    
    Public Property LIQUIDO() As String
        Get
            Return Me.lIQUIDOField
        End Get
        Set
            Me.lIQUIDOField = value
        End Set
    End Property
    
    ''' <summary>
    ''' ANULA_RECIBO, PAGO_CIA_SI_NO, PAGO_SUB_AGENTE_SI_NO and BORRADO are free strings with no
    ''' allowed set and no boolean form imposed here. Any text, an empty string or Nothing is
    ''' accepted, and only the reading code decides what each value means.
    ''' </summary>
    Public Property ANULA_RECIBO() As String
        Get
            Return Me.aNULA_RECIBOField
        End Get
        Set
            Me.aNULA_RECIBOField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored separately from NUMERO_RECIBO; setting one never changes the other.
    ''' </summary>
    Public Property XXXX_NUMERO_RECIBO() As String
        Get
            Return Me.xXXX_NUMERO_RECIBOField
        End Get
        Set
            Me.xXXX_NUMERO_RECIBOField = value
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
    
    Public Property Indica_Nota_Creda_en_Satelite() As String
        Get
            Return Me.indica_Nota_Creda_en_SateliteField
        End Get
        Set
            Me.indica_Nota_Creda_en_SateliteField = value
        End Set
    End Property
    
    Public Property PAGO_CIA_SI_NO() As String
        Get
            Return Me.pAGO_CIA_SI_NOField
        End Get
        Set
            Me.pAGO_CIA_SI_NOField = value
        End Set
    End Property
    
    Public Property SIN_UTILIZAR() As String
        Get
            Return Me.sIN_UTILIZARField
        End Get
        Set
            Me.sIN_UTILIZARField = value
        End Set
    End Property
    
    Public Property FECHA_PAGO_SUBAGENTE() As String
        Get
            Return Me.fECHA_PAGO_SUBAGENTEField
        End Get
        Set
            Me.fECHA_PAGO_SUBAGENTEField = value
        End Set
    End Property
    
    Public Property PAGO_SUB_AGENTE_SI_NO() As String
        Get
            Return Me.pAGO_SUB_AGENTE_SI_NOField
        End Get
        Set
            Me.pAGO_SUB_AGENTE_SI_NOField = value
        End Set
    End Property
    
    Public Property REDONDEO() As String
        Get
            Return Me.rEDONDEOField
        End Get
        Set
            Me.rEDONDEOField = value
        End Set
    End Property
    
    Public Property HACIENDA() As String
        Get
            Return Me.hACIENDAField
        End Get
        Set
            Me.hACIENDAField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The sub-agent commission, IRPF and net amounts share no storage with COMISION, IRPF and
    ''' LIQUIDO. Each pair stays consistent only if whoever fills the object keeps it so.
    ''' </summary>
    Public Property COMISION_SUBAGENTE() As String
        Get
            Return Me.cOMISION_SUBAGENTEField
        End Get
        Set
            Me.cOMISION_SUBAGENTEField = value
        End Set
    End Property
    
    Public Property IRPF_SUBAGENTE() As String
        Get
            Return Me.iRPF_SUBAGENTEField
        End Get
        Set
            Me.iRPF_SUBAGENTEField = value
        End Set
    End Property
    
    Public Property LIQUIDO_SUBAGENTE() As String
        Get
            Return Me.lIQUIDO_SUBAGENTEField
        End Get
        Set
            Me.lIQUIDO_SUBAGENTEField = value
        End Set
    End Property
    
    Public Property IRPF01() As String
        Get
            Return Me.iRPF01Field
        End Get
        Set
            Me.iRPF01Field = value
        End Set
    End Property
    
    Public Property BORRADO() As String
        Get
            Return Me.bORRADOField
        End Get
        Set
            Me.bORRADOField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holding references as text keeps leading zeros and letters that a numeric type would lose,
    ''' so 00123 stays 00123 on the round trip through XML.
    ''' </summary>
    Public Property REFERENCIA_POLIZA() As String
        Get
            Return Me.rEFERENCIA_POLIZAField
        End Get
        Set
            Me.rEFERENCIA_POLIZAField = value
        End Set
    End Property
    
    Public Property NUMERO_RECIBO() As String
        Get
            Return Me.nUMERO_RECIBOField
        End Get
        Set
            Me.nUMERO_RECIBOField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The three Importe_Gestion amounts are independent of each other and of the commission
    ''' totals. No sum or split between them is worked out here.
    ''' </summary>
    Public Property Importe_Gestion_General() As String
        Get
            Return Me.importe_Gestion_GeneralField
        End Get
        Set
            Me.importe_Gestion_GeneralField = value
        End Set
    End Property
    
    Public Property Importe_Gestion_Correduria() As String
        Get
            Return Me.importe_Gestion_CorreduriaField
        End Get
        Set
            Me.importe_Gestion_CorreduriaField = value
        End Set
    End Property
    
    Public Property Importe_Gestion_SubAgente() As String
        Get
            Return Me.importe_Gestion_SubAgenteField
        End Get
        Set
            Me.importe_Gestion_SubAgenteField = value
        End Set
    End Property
    
    ''' <summary>
    ''' TOTAL_COMISION and TOTAL_COMISION_SUB are stored values, not computed from COMISION,
    ''' COMISION_SUBAGENTE or the Importe_Gestion amounts.
    ''' </summary>
    Public Property TOTAL_COMISION() As String
        Get
            Return Me.tOTAL_COMISIONField
        End Get
        Set
            Me.tOTAL_COMISIONField = value
        End Set
    End Property
    
    Public Property TOTAL_COMISION_SUB() As String
        Get
            Return Me.tOTAL_COMISION_SUBField
        End Get
        Set
            Me.tOTAL_COMISION_SUBField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No property carries an XmlElementAttribute, so each element name is the property name
    ''' itself. Renaming or re-casing any property here changes the XML the service receives, and
    ''' the exchange breaks unless the other side changes to match.
    ''' </summary>
    Public Property Vacio_Cloud() As String
        Get
            Return Me.vacio_CloudField
        End Get
        Set
            Me.vacio_CloudField = value
        End Set
    End Property
End Class
End Namespace
