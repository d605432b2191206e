Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Recibos04_Estructura
    
    ''' <summary>
    ''' Every field here is String, including the percentage and date-time ones. No numeric or date
    ''' parsing happens in this class, so values travel to and from the XML as raw text, and any
    ''' conversion or range check is left to the code that reads them.
    ''' </summary>
    Private iPSField As String
    
    Private cONSORCIOField As String
    
    Private bONIFICACIONField As String
    
    Private honorarios_Servicio_Adicional_CorreduriaField As String
    
    Private retenciones_HonorariosField As String
    
    Private liquido_Agente_PrincipalField As String
    
    Private porcentaje_IRPF_AgenteField As String
    
    Private porcentaje_IRPF_SubAgenteField As String
    
    Private porcentaje_Comision_AgenteField As String
    
    Private porcentaje_Comision_SubAgenteField As String
    
    Private fecha_Hora_DescargaField As String
    
    Private tipo_de_DescargaField As String
    
    Private vACIOSField As String
    
    ''' <summary>
    ''' Properties only pass values through to their fields, with no validation. An empty string,
    ''' Nothing or a malformed number all round-trip unchanged.
    ''' </summary>
    Public Property IPS() As String
        Get
            Return Me.iPSField
        End Get
        Set
            Me.iPSField = value
        End Set
    End Property
    
    Public Property CONSORCIO() As String
        Get
            Return Me.cONSORCIOField
        End Get
        Set
            Me.cONSORCIOField = value
        End Set
    End Property
    
    Public Property BONIFICACION() As String
        Get
            Return Me.bONIFICACIONField
        End Get
        Set
            Me.bONIFICACIONField = value
        End Set
    End Property
    
    Public Property Honorarios_Servicio_Adicional_Correduria() As String
        Get
            Return Me.honorarios_Servicio_Adicional_CorreduriaField
        End Get
        Set
            Me.honorarios_Servicio_Adicional_CorreduriaField = value
        End Set
    End Property
    
    Public Property Retenciones_Honorarios() As String
        Get
            Return Me.retenciones_HonorariosField
        End Get
        Set
            Me.retenciones_HonorariosField = value
        End Set
    End Property
    
    Public Property Liquido_Agente_Principal() As String
        Get
            Return Me.liquido_Agente_PrincipalField
        End Get
        Set
            Me.liquido_Agente_PrincipalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because the percentages are text, a caller converting them must choose a culture. If a value
    ''' arrives as "21,5", a culture with a decimal comma parses it as 21.5, while Double.Parse
    ''' under the invariant culture treats the comma as a group separator and returns 215.
    ''' </summary>
    Public Property Porcentaje_IRPF_Agente() As String
        Get
            Return Me.porcentaje_IRPF_AgenteField
        End Get
        Set
            Me.porcentaje_IRPF_AgenteField = value
        End Set
    End Property
    
    Public Property Porcentaje_IRPF_SubAgente() As String
        Get
            Return Me.porcentaje_IRPF_SubAgenteField
        End Get
        Set
            Me.porcentaje_IRPF_SubAgenteField = value
        End Set
    End Property
    
    Public Property Porcentaje_Comision_Agente() As String
        Get
            Return Me.porcentaje_Comision_AgenteField
        End Get
        Set
            Me.porcentaje_Comision_AgenteField = value
        End Set
    End Property
    
    Public Property Porcentaje_Comision_SubAgente() As String
        Get
            Return Me.porcentaje_Comision_SubAgenteField
        End Get
        Set
            Me.porcentaje_Comision_SubAgenteField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Fecha_Hora_Descarga is also plain text, so its layout is whatever the sender wrote. Parse it
    ''' with an explicit format rather than the current culture.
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
    
    ''' <summary>
    ''' VACIOS is an ordinary serialized text field like the rest. It is neither filled nor trimmed
    ''' here, and setting it to Nothing leaves its element out when serialized.
    ''' </summary>
    Public Property VACIOS() As String
        Get
            Return Me.vACIOSField
        End Get
        Set
            Me.vACIOSField = value
        End Set
    End Property
End Class
End Namespace
