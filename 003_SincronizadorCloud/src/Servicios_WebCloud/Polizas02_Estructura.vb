Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Polizas02_Estructura
    
    ''' <summary>
    ''' Each private field backs exactly one public property below and is only touched through it.
    ''' All are String, so amounts, codes and place names travel as unparsed text, and any field
    ''' never assigned stays Nothing.
    ''' </summary>
    Private dIV_SITUACIONField As String
    
    Private dIV_POBLACIONField As String
    
    Private dIV_PROVINCIAField As String
    
    Private dIV_CONTINENTEField As String
    
    Private dIV_CONTENIDOField As String
    
    ''' <summary>
    ''' The CONCEPTO and CAPITAL fields here run from 1 to 4. Polizas03_Estructura carries the same
    ''' two families on from 5 to 11, so the full set of eleven is split across both classes.
    ''' </summary>
    Private dIV_CONCEPTO1Field As String
    
    Private dIV_CONCEPTO2Field As String
    
    Private dIV_CONCEPTO3Field As String
    
    Private dIV_CONCEPTO4Field As String
    
    ''' <summary>
    ''' Capitals are strings, not numbers, so a value such as "1500,50" keeps its decimal comma
    ''' exactly as assigned. Any parsing or formatting happens outside this class.
    ''' </summary>
    Private dIV_CAPITAL1Field As String
    
    Private dIV_CAPITAL2Field As String
    
    Private dIV_CAPITAL3Field As String
    
    Private dIV_CAPITAL4Field As String
    
    ''' <summary>
    ''' DIV_TOTAL is stored on its own and is not computed from DIV_CAPITAL1 to DIV_CAPITAL4.
    ''' Whatever the caller assigns is what gets serialized, even if it differs from their sum.
    ''' </summary>
    Private dIV_TOTALField As String
    
    ''' <summary>
    ''' The VIDA_ fields form a second group in the same object. Nothing in the class makes one
    ''' group exclude the other, and each property is serialized whenever its value is not Nothing.
    ''' </summary>
    Private vIDA_ASEGURADOField As String
    
    Private vIDA_CAP_MUERTEField As String
    
    Private vIDA_CAP_INVA_PERMField As String
    
    Private vIDA_CAP_ACCIField As String
    
    Private vIDA_CAP_ACCI_CIRCField As String
    
    Private vIDA_CAP_INCA_TEMPField As String
    
    Private vIDA_OTROS_CONCEPTOField As String
    
    Private vIDA_CAP_OTROSField As String
    
    ''' <summary>
    ''' XmlSerializer maps each public read/write property to an XML element named exactly like the
    ''' property, in declaration order. Renaming or reordering properties therefore changes the
    ''' message the service receives.
    ''' </summary>
    Public Property DIV_SITUACION() As String
        Get
            ' Returns the stored reference as is, with no default, so an unset value reads back as
            ' Nothing.
            Return Me.dIV_SITUACIONField
        End Get
        Set
            ' Accepts any string without trimming, length or format checks. Assigning Nothing
            ' makes XmlSerializer omit the element, while an empty string still writes an empty
            ' element.
            Me.dIV_SITUACIONField = value
        End Set
    End Property
    
    Public Property DIV_POBLACION() As String
        Get
            Return Me.dIV_POBLACIONField
        End Get
        Set
            Me.dIV_POBLACIONField = value
        End Set
    End Property
    
    Public Property DIV_PROVINCIA() As String
        Get
            Return Me.dIV_PROVINCIAField
        End Get
        Set
            Me.dIV_PROVINCIAField = value
        End Set
    End Property
    
    Public Property DIV_CONTINENTE() As String
        Get
            Return Me.dIV_CONTINENTEField
        End Get
        Set
            Me.dIV_CONTINENTEField = value
        End Set
    End Property
    
    Public Property DIV_CONTENIDO() As String
        Get
            Return Me.dIV_CONTENIDOField
        End Get
        Set
            Me.dIV_CONTENIDOField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DIV_CONCEPTO1 and DIV_CAPITAL1 share a number but are independent fields, so setting one
    ''' never changes the other.
    ''' </summary>
    Public Property DIV_CONCEPTO1() As String
        Get
            Return Me.dIV_CONCEPTO1Field
        End Get
        Set
            Me.dIV_CONCEPTO1Field = value
        End Set
    End Property
    
    Public Property DIV_CONCEPTO2() As String
        Get
            Return Me.dIV_CONCEPTO2Field
        End Get
        Set
            Me.dIV_CONCEPTO2Field = value
        End Set
    End Property
    
    Public Property DIV_CONCEPTO3() As String
        Get
            Return Me.dIV_CONCEPTO3Field
        End Get
        Set
            Me.dIV_CONCEPTO3Field = value
        End Set
    End Property
    
    Public Property DIV_CONCEPTO4() As String
        Get
            Return Me.dIV_CONCEPTO4Field
        End Get
        Set
            Me.dIV_CONCEPTO4Field = value
        End Set
    End Property
    
    Public Property DIV_CAPITAL1() As String
        Get
            Return Me.dIV_CAPITAL1Field
        End Get
        Set
            Me.dIV_CAPITAL1Field = value
        End Set
    End Property
    
    Public Property DIV_CAPITAL2() As String
        Get
            Return Me.dIV_CAPITAL2Field
        End Get
        Set
            Me.dIV_CAPITAL2Field = value
        End Set
    End Property
    
    Public Property DIV_CAPITAL3() As String
        Get
            Return Me.dIV_CAPITAL3Field
        End Get
        Set
            Me.dIV_CAPITAL3Field = value
        End Set
    End Property
    
    Public Property DIV_CAPITAL4() As String
        Get
            Return Me.dIV_CAPITAL4Field
        End Get
        Set
            Me.dIV_CAPITAL4Field = value
        End Set
    End Property
    
    Public Property DIV_TOTAL() As String
        Get
            Return Me.dIV_TOTALField
        End Get
        Set
            Me.dIV_TOTALField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like every property here, the getter and setter are plain pass-throughs, so reading right
    ''' after writing returns the same string instance.
    ''' </summary>
    Public Property VIDA_ASEGURADO() As String
        Get
            Return Me.vIDA_ASEGURADOField
        End Get
        Set
            Me.vIDA_ASEGURADOField = value
        End Set
    End Property
    
    Public Property VIDA_CAP_MUERTE() As String
        Get
            Return Me.vIDA_CAP_MUERTEField
        End Get
        Set
            Me.vIDA_CAP_MUERTEField = value
        End Set
    End Property
    
    Public Property VIDA_CAP_INVA_PERM() As String
        Get
            Return Me.vIDA_CAP_INVA_PERMField
        End Get
        Set
            Me.vIDA_CAP_INVA_PERMField = value
        End Set
    End Property
    
    Public Property VIDA_CAP_ACCI() As String
        Get
            Return Me.vIDA_CAP_ACCIField
        End Get
        Set
            Me.vIDA_CAP_ACCIField = value
        End Set
    End Property
    
    Public Property VIDA_CAP_ACCI_CIRC() As String
        Get
            Return Me.vIDA_CAP_ACCI_CIRCField
        End Get
        Set
            Me.vIDA_CAP_ACCI_CIRCField = value
        End Set
    End Property
    
    Public Property VIDA_CAP_INCA_TEMP() As String
        Get
            Return Me.vIDA_CAP_INCA_TEMPField
        End Get
        Set
            Me.vIDA_CAP_INCA_TEMPField = value
        End Set
    End Property
    
    Public Property VIDA_OTROS_CONCEPTO() As String
        Get
            Return Me.vIDA_OTROS_CONCEPTOField
        End Get
        Set
            Me.vIDA_OTROS_CONCEPTOField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last declared property, so its element is written last for this type. A property
    ''' added after it would be appended after VIDA_CAP_OTROS in the XML.
    ''' </summary>
    Public Property VIDA_CAP_OTROS() As String
        Get
            Return Me.vIDA_CAP_OTROSField
        End Get
        Set
            Me.vIDA_CAP_OTROSField = value
        End Set
    End Property
End Class
End Namespace
