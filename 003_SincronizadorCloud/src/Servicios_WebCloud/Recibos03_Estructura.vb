Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Recibos03_Estructura
    
    ''' <summary>
    ''' All four values are held as String, so whatever text the XML carries is kept unparsed and
    ''' unchecked. An absent element leaves its field Nothing.
    ''' </summary>
    Private aSIENTO_GENERAField As String
    
    Private aSIENTO_COBRAField As String
    
    Private aSIENTO_PAGA_CIAField As String
    
    Private aSIENTO_PAGA_SUBAField As String
    
    ''' <summary>
    ''' The property name becomes the XML element name, since no attribute overrides it. Renaming a
    ''' property therefore changes the serialized form and stops it matching the other side of the
    ''' exchange.
    ''' </summary>
    Public Property ASIENTO_GENERA() As String
        Get
            Return Me.aSIENTO_GENERAField
        End Get
        Set
            Me.aSIENTO_GENERAField = value
        End Set
    End Property
    
    Public Property ASIENTO_COBRA() As String
        Get
            Return Me.aSIENTO_COBRAField
        End Get
        Set
            Me.aSIENTO_COBRAField = value
        End Set
    End Property
    
    Public Property ASIENTO_PAGA_CIA() As String
        Get
            Return Me.aSIENTO_PAGA_CIAField
        End Get
        Set
            Me.aSIENTO_PAGA_CIAField = value
        End Set
    End Property
    
    Public Property ASIENTO_PAGA_SUBA() As String
        Get
            Return Me.aSIENTO_PAGA_SUBAField
        End Get
        Set
            Me.aSIENTO_PAGA_SUBAField = value
        End Set
    End Property
End Class
End Namespace
