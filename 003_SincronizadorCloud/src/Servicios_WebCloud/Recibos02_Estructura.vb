' Holds a second block of receipt values as String properties that XmlSerializer can read and
' write: a cancellation date, pending and return flags, several reference strings, a remittance
' value and other text. Each property is a plain accessor over a private field, with no parsing or
' validation. Recibos_Completa_Estructura places an instance in its Recibos02 slot, and each
' property becomes an element named after it in the XmlTypeAttribute namespace.
Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Recibos02_Estructura
    
    Private fECHA_ANULACIONField As String
    
    Private pENDIENTE_GENERARField As String
    
    Private tIENE_EXTORNOField As String
    
    Private rEFERENCIA_RECIBOField As String
    
    Private vacio_Antiguo_NUMERO_EXTORNOField As String
    
    Private remesaField As String
    
    Private rEFERENCIAField As String
    
    Private oTROSField As String
    
    Private sateliteField As String
    
    Private sin_CalculosField As String
    
    Private vacioField As String
    
    ''' <summary>
    ''' The cancellation date is text in whatever format the producer used, and nothing here ties it
    ''' to ANULA_RECIBO in Recibos01_Estructura.
    ''' </summary>
    Public Property FECHA_ANULACION() As String
        Get
            Return Me.fECHA_ANULACIONField
        End Get
        Set
            Me.fECHA_ANULACIONField = value
        End Set
    End Property
    
    ''' <summary>
    ''' PENDIENTE_GENERAR, TIENE_EXTORNO and Sin_Calculos are free strings. No allowed set of values
    ''' and no boolean conversion is enforced, so callers must agree on the values they use.
    ''' </summary>
    Public Property PENDIENTE_GENERAR() As String
        Get
            Return Me.pENDIENTE_GENERARField
        End Get
        Set
            Me.pENDIENTE_GENERARField = value
        End Set
    End Property
    
    Public Property TIENE_EXTORNO() As String
        Get
            Return Me.tIENE_EXTORNOField
        End Get
        Set
            Me.tIENE_EXTORNOField = value
        End Set
    End Property
    
    ''' <summary>
    ''' REFERENCIA_RECIBO and REFERENCIA are separate fields. Neither is derived from the other or
    ''' from the receipt numbers in Recibos01_Estructura.
    ''' </summary>
    Public Property REFERENCIA_RECIBO() As String
        Get
            Return Me.rEFERENCIA_RECIBOField
        End Get
        Set
            Me.rEFERENCIA_RECIBOField = value
        End Set
    End Property
    
    Public Property Vacio_Antiguo_NUMERO_EXTORNO() As String
        Get
            Return Me.vacio_Antiguo_NUMERO_EXTORNOField
        End Get
        Set
            Me.vacio_Antiguo_NUMERO_EXTORNOField = value
        End Set
    End Property
    
    Public Property Remesa() As String
        Get
            Return Me.remesaField
        End Get
        Set
            Me.remesaField = value
        End Set
    End Property
    
    Public Property REFERENCIA() As String
        Get
            Return Me.rEFERENCIAField
        End Get
        Set
            Me.rEFERENCIAField = value
        End Set
    End Property
    
    Public Property OTROS() As String
        Get
            Return Me.oTROSField
        End Get
        Set
            Me.oTROSField = value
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
    
    Public Property Sin_Calculos() As String
        Get
            Return Me.sin_CalculosField
        End Get
        Set
            Me.sin_CalculosField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Left as Nothing, this property, like any other here, is omitted from the XML rather than
    ''' sent empty, so a receiver cannot tell an unset value from an element that was never sent.
    ''' </summary>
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
