Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Polizas04_Estructura
    
    ''' <summary>
    ''' Every field is a String, including those named as percentages or amounts, so a value like
    ''' "12,5" keeps its comma and is never parsed or range-checked here.
    ''' </summary>
    Private cAPITAL_SITUACION_DE_RIESGOField As String
    
    Private cAPITAL_RESPONSABILIAD_CIVILField As String
    
    ''' <summary>
    ''' ImporteBonificacion and PorcentajeBonificacion are separate fields, and setting one does not
    ''' derive the other. Both must be assigned explicitly if both are to be sent.
    ''' </summary>
    Private importeBonificacionField As String
    
    Private porcentajeBonificacionField As String
    
    Private cOMISION_AGENTE_ACTIVA_TOTAL_RECIBOField As String
    
    Private cOMISION_AGENTE_ACTIVA_PRIMA_NETAField As String
    
    ''' <summary>
    ''' The AÑO in this name, and in its subagent counterpart, uses Ñ, a valid XML name character,
    ''' so the element name carries it unchanged.
    ''' </summary>
    Private porcentaje_AGENTE_AÑO_0_to_4Field As String
    
    Private cOMISION_SUBAGENTE_ACTIVA_TOTAL_RECIBOField As String
    
    Private cOMISION_SUBAGENTE_ACTIVA_PRIMA_NETAField As String
    
    Private cOMISION_SUBAGENTE_ACTIVA_COMISION_AGENTEField As String
    
    Private porcentaje_SUBAGENTE_AÑO_0_to_4Field As String
    
    ''' <summary>
    ''' Despite its name this holds text, not a Boolean, so any string, not just true or false, can
    ''' be stored and sent.
    ''' </summary>
    Private tiene_Cliente_RealField As String
    
    Private rEFERENCIA_CLIENTEField As String
    
    ''' <summary>
    ''' This is an ordinary String field. It serializes like the others whenever it is not Nothing,
    ''' and an empty string still produces an element.
    ''' </summary>
    Private vacio_por_pasar_de_8_a_6Field As String
    
    Private rIESGO_GENERALField As String
    
    ''' <summary>
    ''' Each property is a direct get/set over its field, so these classes can be filled one
    ''' property at a time, in any order, before serialization.
    ''' </summary>
    Public Property CAPITAL_SITUACION_DE_RIESGO() As String
        Get
            Return Me.cAPITAL_SITUACION_DE_RIESGOField
        End Get
        Set
            Me.cAPITAL_SITUACION_DE_RIESGOField = value
        End Set
    End Property
    
    Public Property CAPITAL_RESPONSABILIAD_CIVIL() As String
        Get
            Return Me.cAPITAL_RESPONSABILIAD_CIVILField
        End Get
        Set
            Me.cAPITAL_RESPONSABILIAD_CIVILField = value
        End Set
    End Property
    
    Public Property ImporteBonificacion() As String
        Get
            Return Me.importeBonificacionField
        End Get
        Set
            Me.importeBonificacionField = value
        End Set
    End Property
    
    Public Property PorcentajeBonificacion() As String
        Get
            Return Me.porcentajeBonificacionField
        End Get
        Set
            Me.porcentajeBonificacionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The agent and subagent commission properties mirror each other in name but share no storage.
    ''' Changing an agent value leaves every subagent value as it was.
    ''' </summary>
    Public Property COMISION_AGENTE_ACTIVA_TOTAL_RECIBO() As String
        Get
            Return Me.cOMISION_AGENTE_ACTIVA_TOTAL_RECIBOField
        End Get
        Set
            Me.cOMISION_AGENTE_ACTIVA_TOTAL_RECIBOField = value
        End Set
    End Property
    
    Public Property COMISION_AGENTE_ACTIVA_PRIMA_NETA() As String
        Get
            Return Me.cOMISION_AGENTE_ACTIVA_PRIMA_NETAField
        End Get
        Set
            Me.cOMISION_AGENTE_ACTIVA_PRIMA_NETAField = value
        End Set
    End Property
    
    Public Property Porcentaje_AGENTE_AÑO_0_to_4() As String
        Get
            Return Me.porcentaje_AGENTE_AÑO_0_to_4Field
        End Get
        Set
            Me.porcentaje_AGENTE_AÑO_0_to_4Field = value
        End Set
    End Property
    
    Public Property COMISION_SUBAGENTE_ACTIVA_TOTAL_RECIBO() As String
        Get
            Return Me.cOMISION_SUBAGENTE_ACTIVA_TOTAL_RECIBOField
        End Get
        Set
            Me.cOMISION_SUBAGENTE_ACTIVA_TOTAL_RECIBOField = value
        End Set
    End Property
    
    Public Property COMISION_SUBAGENTE_ACTIVA_PRIMA_NETA() As String
        Get
            Return Me.cOMISION_SUBAGENTE_ACTIVA_PRIMA_NETAField
        End Get
        Set
            Me.cOMISION_SUBAGENTE_ACTIVA_PRIMA_NETAField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as given; nothing here computes it from the agent commission properties above.
    ''' </summary>
    Public Property COMISION_SUBAGENTE_ACTIVA_COMISION_AGENTE() As String
        Get
            Return Me.cOMISION_SUBAGENTE_ACTIVA_COMISION_AGENTEField
        End Get
        Set
            Me.cOMISION_SUBAGENTE_ACTIVA_COMISION_AGENTEField = value
        End Set
    End Property
    
    Public Property Porcentaje_SUBAGENTE_AÑO_0_to_4() As String
        Get
            Return Me.porcentaje_SUBAGENTE_AÑO_0_to_4Field
        End Get
        Set
            Me.porcentaje_SUBAGENTE_AÑO_0_to_4Field = value
        End Set
    End Property
    
    Public Property Tiene_Cliente_Real() As String
        Get
            Return Me.tiene_Cliente_RealField
        End Get
        Set
            Me.tiene_Cliente_RealField = value
        End Set
    End Property
    
    Public Property REFERENCIA_CLIENTE() As String
        Get
            Return Me.rEFERENCIA_CLIENTEField
        End Get
        Set
            Me.rEFERENCIA_CLIENTEField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Renaming this property to something clearer would rename its XML element too, and change the
    ''' XML the other side receives.
    ''' </summary>
    Public Property vacio_por_pasar_de_8_a_6() As String
        Get
            Return Me.vacio_por_pasar_de_8_a_6Field
        End Get
        Set
            Me.vacio_por_pasar_de_8_a_6Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last declared property, so RIESGO_GENERAL is the final element written for this
    ''' type.
    ''' </summary>
    Public Property RIESGO_GENERAL() As String
        Get
            Return Me.rIESGO_GENERALField
        End Get
        Set
            Me.rIESGO_GENERALField = value
        End Set
    End Property
End Class
End Namespace
