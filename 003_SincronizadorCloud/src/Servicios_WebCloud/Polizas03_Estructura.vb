Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Polizas03_Estructura
    
    ''' <summary>
    ''' These fields continue the DIV_CONCEPTO and DIV_CAPITAL numbering begun in
    ''' Polizas02_Estructura, starting at 5 and stopping at 11. As there, each is a String with no
    ''' numeric meaning enforced.
    ''' </summary>
    Private dIV_CONCEPTO5Field As String
    
    Private dIV_CONCEPTO6Field As String
    
    Private dIV_CONCEPTO7Field As String
    
    Private dIV_CONCEPTO8Field As String
    
    Private dIV_CONCEPTO9Field As String
    
    Private dIV_CONCEPTO10Field As String
    
    Private dIV_CONCEPTO11Field As String
    
    Private dIV_CAPITAL5Field As String
    
    Private dIV_CAPITAL6Field As String
    
    Private dIV_CAPITAL7Field As String
    
    Private dIV_CAPITAL8Field As String
    
    Private dIV_CAPITAL9Field As String
    
    Private dIV_CAPITAL10Field As String
    
    Private dIV_CAPITAL11Field As String
    
    ''' <summary>
    ''' CAPITAL_POLIZA is stored independently of the numbered capitals and of DIV_TOTAL in
    ''' Polizas02_Estructura, and no code here relates them.
    ''' </summary>
    Private cAPITAL_POLIZAField As String
    
    ''' <summary>
    ''' Held as text rather than DateTime, so no date parsing or culture conversion happens on read
    ''' or write. The format is whatever the sender put in.
    ''' </summary>
    Private vENCIMIENTO_POLIZAField As String
    
    ''' <summary>
    ''' Contact fields are stored verbatim with no phone or address format check, so an invalid
    ''' value is serialized as given.
    ''' </summary>
    Private movilField As String
    
    Private e_MailField As String
    
    ''' <summary>
    ''' The name stays as it stands because it also becomes the XML element name. The property still
    ''' serializes like any other whenever it holds a value.
    ''' </summary>
    Private numero_Cliente_NO_UTILIZADOField As String
    
    ''' <summary>
    ''' The accented Ó is a valid XML name character, so XmlSerializer writes the element name with
    ''' it unchanged. The receiving side must use the identical spelling.
    ''' </summary>
    Private fECHA_ANULACIÓNField As String
    
    Private fRANQUICIAField As String
    
    Private bastidor_AutoField As String
    
    ''' <summary>
    ''' Property bodies only read or write their backing field, with no side effects, events or
    ''' validation, so any value set is exactly what is sent.
    ''' </summary>
    Public Property DIV_CONCEPTO5() As String
        Get
            Return Me.dIV_CONCEPTO5Field
        End Get
        Set
            Me.dIV_CONCEPTO5Field = value
        End Set
    End Property
    
    Public Property DIV_CONCEPTO6() As String
        Get
            Return Me.dIV_CONCEPTO6Field
        End Get
        Set
            Me.dIV_CONCEPTO6Field = value
        End Set
    End Property
    
    Public Property DIV_CONCEPTO7() As String
        Get
            Return Me.dIV_CONCEPTO7Field
        End Get
        Set
            Me.dIV_CONCEPTO7Field = value
        End Set
    End Property
    
    Public Property DIV_CONCEPTO8() As String
        Get
            Return Me.dIV_CONCEPTO8Field
        End Get
        Set
            Me.dIV_CONCEPTO8Field = value
        End Set
    End Property
    
    Public Property DIV_CONCEPTO9() As String
        Get
            Return Me.dIV_CONCEPTO9Field
        End Get
        Set
            Me.dIV_CONCEPTO9Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Elements follow declaration order, not alphabetical order, so DIV_CONCEPTO10 and
    ''' DIV_CONCEPTO11 are written after DIV_CONCEPTO9.
    ''' </summary>
    Public Property DIV_CONCEPTO10() As String
        Get
            Return Me.dIV_CONCEPTO10Field
        End Get
        Set
            Me.dIV_CONCEPTO10Field = value
        End Set
    End Property
    
    Public Property DIV_CONCEPTO11() As String
        Get
            Return Me.dIV_CONCEPTO11Field
        End Get
        Set
            Me.dIV_CONCEPTO11Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' The capital block starts only after all concept properties, so in the XML the seven concepts
    ''' come first and the seven capitals follow as a separate run.
    ''' </summary>
    Public Property DIV_CAPITAL5() As String
        Get
            Return Me.dIV_CAPITAL5Field
        End Get
        Set
            Me.dIV_CAPITAL5Field = value
        End Set
    End Property
    
    Public Property DIV_CAPITAL6() As String
        Get
            Return Me.dIV_CAPITAL6Field
        End Get
        Set
            Me.dIV_CAPITAL6Field = value
        End Set
    End Property
    
    Public Property DIV_CAPITAL7() As String
        Get
            Return Me.dIV_CAPITAL7Field
        End Get
        Set
            Me.dIV_CAPITAL7Field = value
        End Set
    End Property
    
    Public Property DIV_CAPITAL8() As String
        Get
            Return Me.dIV_CAPITAL8Field
        End Get
        Set
            Me.dIV_CAPITAL8Field = value
        End Set
    End Property
    
    Public Property DIV_CAPITAL9() As String
        Get
            Return Me.dIV_CAPITAL9Field
        End Get
        Set
            Me.dIV_CAPITAL9Field = value
        End Set
    End Property
    
    Public Property DIV_CAPITAL10() As String
        Get
            Return Me.dIV_CAPITAL10Field
        End Get
        Set
            Me.dIV_CAPITAL10Field = value
        End Set
    End Property
    
    Public Property DIV_CAPITAL11() As String
        Get
            Return Me.dIV_CAPITAL11Field
        End Get
        Set
            Me.dIV_CAPITAL11Field = value
        End Set
    End Property
    
    Public Property CAPITAL_POLIZA() As String
        Get
            Return Me.cAPITAL_POLIZAField
        End Get
        Set
            Me.cAPITAL_POLIZAField = value
        End Set
    End Property
    
    Public Property VENCIMIENTO_POLIZA() As String
        Get
            Return Me.vENCIMIENTO_POLIZAField
        End Get
        Set
            Me.vENCIMIENTO_POLIZAField = value
        End Set
    End Property
    
    Public Property Movil() As String
        Get
            Return Me.movilField
        End Get
        Set
            Me.movilField = value
        End Set
    End Property
    
    Public Property E_Mail() As String
        Get
            Return Me.e_MailField
        End Get
        Set
            Me.e_MailField = value
        End Set
    End Property
    
    Public Property Numero_Cliente_NO_UTILIZADO() As String
        Get
            Return Me.numero_Cliente_NO_UTILIZADOField
        End Get
        Set
            Me.numero_Cliente_NO_UTILIZADOField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Nothing leaves the element out of the XML entirely. Assigning an empty string
    ''' writes an empty element, which the XML keeps distinct from an absent one.
    ''' </summary>
    Public Property FECHA_ANULACIÓN() As String
        Get
            Return Me.fECHA_ANULACIÓNField
        End Get
        Set
            Me.fECHA_ANULACIÓNField = value
        End Set
    End Property
    
    Public Property FRANQUICIA() As String
        Get
            Return Me.fRANQUICIAField
        End Get
        Set
            Me.fRANQUICIAField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the final property of the type, so its element closes the serialized sequence for
    ''' Polizas03_Estructura.
    ''' </summary>
    Public Property Bastidor_Auto() As String
        Get
            Return Me.bastidor_AutoField
        End Get
        Set
            Me.bastidor_AutoField = value
        End Set
    End Property
End Class
End Namespace
