' Defines the text-only record types and asynchronous-result classes that a SOAP client built on
' System.Web.Services exchanges with its service, with XmlSerializer turning them into XML and
' back. Each record class is a bag of String properties over private fields with no logic, so
' every value, including dates, amounts and flags, travels exactly as set. The
' *_Completa_Estructura classes nest numbered part classes to form one larger message, and each
' part is a separate reference that can be Nothing. XmlSerializer names each element after its
' public property, so property names are the wire contract. The CompletedEventArgs classes hold
' the object array of a finished call and hand out its first element as a String only after
' checking for failure or cancellation. Option Strict Off allows implicit narrowing and late
' binding anywhere in the file, while Option Explicit On still requires declared variables.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicios_WebCloud
    
    ''' <summary>
    ''' Holds one record as String properties only. XmlSerializer writes each public read/write
    ''' property as an element named exactly like the property, so renaming one, or even changing
    ''' its case, changes the XML the service receives. Serializable lets runtime serialization copy
    ''' the private fields, DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") keeps the class out of the visual designer. No setter validates,
    ''' trims or converts, so empty strings and Nothing are stored as given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Estructura_Lesiones
        
        ''' <summary>
        ''' Each backing field is named after its property with the first letter lowered and Field
        ''' appended. XmlSerializer ignores private fields, but binary serialization under the
        ''' Serializable attribute records them by name, so renaming a field breaks reading older
        ''' binary data even when the XML is unchanged.
        ''' </summary>
        Private lESIONES_SUFRIDASField As String
        
        Private nombreField As String
        
        Private direccionField As String
        
        Private poblacionField As String
        
        Private telefonoField As String
        
        ''' <summary>
        ''' Edad is text, not a number: comparing "9" with "10" as strings puts "9" after "10", so
        ''' any numeric check or sort has to parse the value first.
        ''' </summary>
        Private edadField As String
        
        Private hOSPITALField As String
        
        ''' <summary>
        ''' Each of the four CIR..._1_to_20 properties holds a single String, not an array or list.
        ''' Any inner structure in the value must be encoded into that text and parsed back out by
        ''' the code that fills and reads it.
        ''' </summary>
        Private cIRX_1_to_20Field As String
        
        Private cIRY_1_to_20Field As String
        
        Private cIRZ_1_to_20Field As String
        
        Private cIRU_1_to_20Field As String
        
        Private nuevo_Grafico_Ext7Field As String
        
        ''' <summary>
        ''' Fecha_Modificacion is stored as text with no format rule, so two records can only be
        ''' compared reliably after the caller parses both values in the same agreed format.
        ''' </summary>
        Private fecha_ModificacionField As String
        
        ''' <summary>
        ''' The property name contains an accented letter, which becomes part of the XML element
        ''' name. Both sides must use the same Unicode character, and the source file must be saved
        ''' in an encoding that keeps it, or the element name silently changes.
        ''' </summary>
        Private numero_en_SatéliteField As String
        
        Private numero_en_ServidorField As String
        
        ''' <summary>
        ''' Kept as a String rather than System.Guid, so assigning a malformed or empty value raises
        ''' no error; it is written to the XML unchanged.
        ''' </summary>
        Private guid_UnicoField As String
        
        ''' <summary>
        ''' BORRADO is a String, not a Boolean: any text may be stored, and nothing here maps
        ''' particular values to true or false, so every reader and writer must agree on the values
        ''' used.
        ''' </summary>
        Private bORRADOField As String
        
        Private vacioField As String
        
        ''' <summary>
        ''' Every property in these classes is a pass-through: Get returns the field and Set stores
        ''' value with no conversion, copy or change notification, so reading right after writing
        ''' returns the same string reference.
        ''' </summary>
        Public Property LESIONES_SUFRIDAS() As String
            Get
                ' A property left as Nothing is left out when XmlSerializer writes the object, and
                ' a missing element leaves the property Nothing when reading. An empty string
                ' instead yields an empty element, so code reading a deserialized record must
                ' treat Nothing and "" as two separate cases.
                Return Me.lESIONES_SUFRIDASField
            End Get
            Set
                Me.lESIONES_SUFRIDASField = value
            End Set
        End Property
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property Direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        Public Property Poblacion() As String
            Get
                Return Me.poblacionField
            End Get
            Set
                Me.poblacionField = value
            End Set
        End Property
        
        Public Property Telefono() As String
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
            End Set
        End Property
        
        Public Property Edad() As String
            Get
                Return Me.edadField
            End Get
            Set
                Me.edadField = value
            End Set
        End Property
        
        Public Property HOSPITAL() As String
            Get
                Return Me.hOSPITALField
            End Get
            Set
                Me.hOSPITALField = value
            End Set
        End Property
        
        Public Property CIRX_1_to_20() As String
            Get
                Return Me.cIRX_1_to_20Field
            End Get
            Set
                Me.cIRX_1_to_20Field = value
            End Set
        End Property
        
        Public Property CIRY_1_to_20() As String
            Get
                Return Me.cIRY_1_to_20Field
            End Get
            Set
                Me.cIRY_1_to_20Field = value
            End Set
        End Property
        
        Public Property CIRZ_1_to_20() As String
            Get
                Return Me.cIRZ_1_to_20Field
            End Get
            Set
                Me.cIRZ_1_to_20Field = value
            End Set
        End Property
        
        Public Property CIRU_1_to_20() As String
            Get
                Return Me.cIRU_1_to_20Field
            End Get
            Set
                Me.cIRU_1_to_20Field = value
            End Set
        End Property
        
        Public Property Nuevo_Grafico_Ext7() As String
            Get
                Return Me.nuevo_Grafico_Ext7Field
            End Get
            Set
                Me.nuevo_Grafico_Ext7Field = value
            End Set
        End Property
        
        Public Property Fecha_Modificacion() As String
            Get
                Return Me.fecha_ModificacionField
            End Get
            Set
                Me.fecha_ModificacionField = value
            End Set
        End Property
        
        Public Property Numero_en_Satélite() As String
            Get
                Return Me.numero_en_SatéliteField
            End Get
            Set
                Me.numero_en_SatéliteField = value
            End Set
        End Property
        
        Public Property Numero_en_Servidor() As String
            Get
                Return Me.numero_en_ServidorField
            End Get
            Set
                Me.numero_en_ServidorField = value
            End Set
        End Property
        
        Public Property Guid_Unico() As String
            Get
                Return Me.guid_UnicoField
            End Get
            Set
                Me.guid_UnicoField = value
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
        
        Public Property Vacio() As String
            Get
                Return Me.vacioField
            End Get
            Set
                Me.vacioField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Another flat record type. Its Fecha_Modificacion, Numero_en_Satélite, Numero_en_Servidor,
    ''' Guid_Unico, BORRADO and Vacio properties use the same names as in Estructura_Lesiones and
    ''' Estructura_Colectivos, so those elements look the same in all three types. Two
    ''' OTRAS_GARANTIAS properties follow Vacio.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Estructura_Decesos
        
        Private aSEGURADOField As String
        
        Private edadField As String
        
        Private fECHA_DERECHOField As String
        
        Private cATEGORIAField As String
        
        ''' <summary>
        ''' The three VALOR_* amounts are strings, so decimal separators and thousands grouping are
        ''' not normalised here: "1.500" and "1500" are stored and sent as different text, and any
        ''' arithmetic needs an explicit parse with a known culture.
        ''' </summary>
        Private vALOR_NICHOField As String
        
        Private vALOR_LAPIDAField As String
        
        Private vALOR_TANATORIOField As String
        
        ''' <summary>
        ''' Spelled Fecha_nacimiento with a lowercase n here but Fecha_Nacimiento in
        ''' Estructura_Colectivos. XML element names are case-sensitive, so the two types emit
        ''' different elements for this value, and code copying between them must map the names
        ''' explicitly.
        ''' </summary>
        Private fecha_nacimientoField As String
        
        Private fecha_ModificacionField As String
        
        Private numero_en_SatéliteField As String
        
        Private numero_en_ServidorField As String
        
        Private guid_UnicoField As String
        
        Private bORRADOField As String
        
        Private vacioField As String
        
        ''' <summary>
        ''' OTRAS_GARANTIAS_0_3 and OTRAS_GARANTIAS_VALOR_0_3 are single strings despite the suffix.
        ''' Setting one never updates the other, so keeping the text and its value in step is left
        ''' to callers.
        ''' </summary>
        Private oTRAS_GARANTIAS_0_3Field As String
        
        Private oTRAS_GARANTIAS_VALOR_0_3Field As String
        
        Public Property ASEGURADO() As String
            Get
                Return Me.aSEGURADOField
            End Get
            Set
                Me.aSEGURADOField = value
            End Set
        End Property
        
        Public Property Edad() As String
            Get
                Return Me.edadField
            End Get
            Set
                Me.edadField = value
            End Set
        End Property
        
        Public Property FECHA_DERECHO() As String
            Get
                Return Me.fECHA_DERECHOField
            End Get
            Set
                Me.fECHA_DERECHOField = value
            End Set
        End Property
        
        Public Property CATEGORIA() As String
            Get
                Return Me.cATEGORIAField
            End Get
            Set
                Me.cATEGORIAField = value
            End Set
        End Property
        
        Public Property VALOR_NICHO() As String
            Get
                Return Me.vALOR_NICHOField
            End Get
            Set
                Me.vALOR_NICHOField = value
            End Set
        End Property
        
        Public Property VALOR_LAPIDA() As String
            Get
                Return Me.vALOR_LAPIDAField
            End Get
            Set
                Me.vALOR_LAPIDAField = value
            End Set
        End Property
        
        Public Property VALOR_TANATORIO() As String
            Get
                Return Me.vALOR_TANATORIOField
            End Get
            Set
                Me.vALOR_TANATORIOField = value
            End Set
        End Property
        
        Public Property Fecha_nacimiento() As String
            Get
                Return Me.fecha_nacimientoField
            End Get
            Set
                Me.fecha_nacimientoField = value
            End Set
        End Property
        
        Public Property Fecha_Modificacion() As String
            Get
                Return Me.fecha_ModificacionField
            End Get
            Set
                Me.fecha_ModificacionField = value
            End Set
        End Property
        
        Public Property Numero_en_Satélite() As String
            Get
                Return Me.numero_en_SatéliteField
            End Get
            Set
                Me.numero_en_SatéliteField = value
            End Set
        End Property
        
        Public Property Numero_en_Servidor() As String
            Get
                Return Me.numero_en_ServidorField
            End Get
            Set
                Me.numero_en_ServidorField = value
            End Set
        End Property
        
        Public Property Guid_Unico() As String
            Get
                Return Me.guid_UnicoField
            End Get
            Set
                Me.guid_UnicoField = value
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
        
        Public Property Vacio() As String
            Get
                Return Me.vacioField
            End Get
            Set
                Me.vacioField = value
            End Set
        End Property
        
        Public Property OTRAS_GARANTIAS_0_3() As String
            Get
                Return Me.oTRAS_GARANTIAS_0_3Field
            End Get
            Set
                Me.oTRAS_GARANTIAS_0_3Field = value
            End Set
        End Property
        
        Public Property OTRAS_GARANTIAS_VALOR_0_3() As String
            Get
                Return Me.oTRAS_GARANTIAS_VALOR_0_3Field
            End Get
            Set
                Me.oTRAS_GARANTIAS_VALOR_0_3Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds address, identity and contact properties to the set shared with the other two record
    ''' types. Fecha_Nacimiento sits between Guid_Unico and BORRADO rather than next to Edad, and
    ''' its capital N gives it a different element name from the matching property in
    ''' Estructura_Decesos.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Estructura_Colectivos
        
        Private aSEGURADOField As String
        
        Private edadField As String
        
        Private fECHA_DERECHOField As String
        
        Private rEFERENCIAField As String
        
        Private vALORField As String
        
        ''' <summary>
        ''' Spelled with three Cs, unlike the Direccion properties in the other classes, so the XML
        ''' element name differs as well. Renaming it to match the others changes the element the
        ''' service receives for this type.
        ''' </summary>
        Private dIRECCCIONField As String
        
        Private poblacionField As String
        
        Private provinciaField As String
        
        ''' <summary>
        ''' Text keeps leading zeros: as a number, "08001" would become 8001, so this value must not
        ''' be converted to an integer type.
        ''' </summary>
        Private cODIGO_POSTALField As String
        
        ''' <summary>
        ''' Stored exactly as given; no format, length or check-character test happens on set.
        ''' </summary>
        Private nifField As String
        
        Private telefonoField As String
        
        Private fecha_ModificacionField As String
        
        Private numero_en_SatéliteField As String
        
        Private numero_en_ServidorField As String
        
        Private guid_UnicoField As String
        
        Private fecha_NacimientoField As String
        
        Private bORRADOField As String
        
        Private vacioField As String
        
        Public Property ASEGURADO() As String
            Get
                Return Me.aSEGURADOField
            End Get
            Set
                Me.aSEGURADOField = value
            End Set
        End Property
        
        Public Property Edad() As String
            Get
                Return Me.edadField
            End Get
            Set
                Me.edadField = value
            End Set
        End Property
        
        Public Property FECHA_DERECHO() As String
            Get
                Return Me.fECHA_DERECHOField
            End Get
            Set
                Me.fECHA_DERECHOField = value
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
        
        Public Property VALOR() As String
            Get
                Return Me.vALORField
            End Get
            Set
                Me.vALORField = value
            End Set
        End Property
        
        Public Property DIRECCCION() As String
            Get
                Return Me.dIRECCCIONField
            End Get
            Set
                Me.dIRECCCIONField = value
            End Set
        End Property
        
        Public Property Poblacion() As String
            Get
                Return Me.poblacionField
            End Get
            Set
                Me.poblacionField = value
            End Set
        End Property
        
        Public Property Provincia() As String
            Get
                Return Me.provinciaField
            End Get
            Set
                Me.provinciaField = value
            End Set
        End Property
        
        Public Property CODIGO_POSTAL() As String
            Get
                Return Me.cODIGO_POSTALField
            End Get
            Set
                Me.cODIGO_POSTALField = value
            End Set
        End Property
        
        Public Property Nif() As String
            Get
                Return Me.nifField
            End Get
            Set
                Me.nifField = value
            End Set
        End Property
        
        Public Property Telefono() As String
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
            End Set
        End Property
        
        Public Property Fecha_Modificacion() As String
            Get
                Return Me.fecha_ModificacionField
            End Get
            Set
                Me.fecha_ModificacionField = value
            End Set
        End Property
        
        Public Property Numero_en_Satélite() As String
            Get
                Return Me.numero_en_SatéliteField
            End Get
            Set
                Me.numero_en_SatéliteField = value
            End Set
        End Property
        
        Public Property Numero_en_Servidor() As String
            Get
                Return Me.numero_en_ServidorField
            End Get
            Set
                Me.numero_en_ServidorField = value
            End Set
        End Property
        
        Public Property Guid_Unico() As String
            Get
                Return Me.guid_UnicoField
            End Get
            Set
                Me.guid_UnicoField = value
            End Set
        End Property
        
        Public Property Fecha_Nacimiento() As String
            Get
                Return Me.fecha_NacimientoField
            End Get
            Set
                Me.fecha_NacimientoField = value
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
        
        Public Property Vacio() As String
            Get
                Return Me.vacioField
            End Get
            Set
                Me.vacioField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Third part of a sub-agent record, used as the SubAgentes03 property of
    ''' SubAgentes_Completa_Estructura. Unlike the three record types above it has no Guid_Unico,
    ''' Numero_en_* or Fecha_Modificacion properties; it ends with BORRADO and SIN_UTILIZAR instead.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class SubAgentes03_Estructura
        
        ''' <summary>
        ''' FECHA_DE_ALTA and FECHA_DE_BAJA are strings, so an empty FECHA_DE_BAJA and a Nothing one
        ''' serialise differently: "" produces an empty element, while Nothing produces no element
        ''' at all.
        ''' </summary>
        Private fECHA_DE_ALTAField As String
        
        Private fECHA_DE_BAJAField As String
        
        Private fORMACION_RECIBIDAField As String
        
        Private e_MailField As String
        
        Private tipo_de_MediadorField As String
        
        Private entidad_SubAgenteField As String
        
        Private es_SubAgenteField As String
        
        ''' <summary>
        ''' Old_Clave_Autorizacion and Nueva_Clave_Autorizacion are independent strings; assigning
        ''' one never changes the other, so callers must keep them consistent.
        ''' </summary>
        Private old_Clave_AutorizacionField As String
        
        Private colaborador_DeclaradoField As String
        
        Private nueva_Clave_AutorizacionField As String
        
        Private bORRADOField As String
        
        Private sIN_UTILIZARField As String
        
        Public Property FECHA_DE_ALTA() As String
            Get
                Return Me.fECHA_DE_ALTAField
            End Get
            Set
                Me.fECHA_DE_ALTAField = value
            End Set
        End Property
        
        Public Property FECHA_DE_BAJA() As String
            Get
                Return Me.fECHA_DE_BAJAField
            End Get
            Set
                Me.fECHA_DE_BAJAField = value
            End Set
        End Property
        
        Public Property FORMACION_RECIBIDA() As String
            Get
                Return Me.fORMACION_RECIBIDAField
            End Get
            Set
                Me.fORMACION_RECIBIDAField = value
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
        
        Public Property Tipo_de_Mediador() As String
            Get
                Return Me.tipo_de_MediadorField
            End Get
            Set
                Me.tipo_de_MediadorField = value
            End Set
        End Property
        
        Public Property Entidad_SubAgente() As String
            Get
                Return Me.entidad_SubAgenteField
            End Get
            Set
                Me.entidad_SubAgenteField = value
            End Set
        End Property
        
        Public Property Es_SubAgente() As String
            Get
                Return Me.es_SubAgenteField
            End Get
            Set
                Me.es_SubAgenteField = value
            End Set
        End Property
        
        Public Property Old_Clave_Autorizacion() As String
            Get
                Return Me.old_Clave_AutorizacionField
            End Get
            Set
                Me.old_Clave_AutorizacionField = value
            End Set
        End Property
        
        Public Property Colaborador_Declarado() As String
            Get
                Return Me.colaborador_DeclaradoField
            End Get
            Set
                Me.colaborador_DeclaradoField = value
            End Set
        End Property
        
        Public Property Nueva_Clave_Autorizacion() As String
            Get
                Return Me.nueva_Clave_AutorizacionField
            End Get
            Set
                Me.nueva_Clave_AutorizacionField = value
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
        
        Public Property SIN_UTILIZAR() As String
            Get
                Return Me.sIN_UTILIZARField
            End Get
            Set
                Me.sIN_UTILIZARField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One-property part used as SubAgentes02. When the part is assigned but PORCEN_NEW2 is
    ''' Nothing, XmlSerializer still writes the SubAgentes02 element, but empty; only a Nothing part
    ''' removes the element entirely.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class SubAgentes02_Estructura
        
        ''' <summary>
        ''' Separate from PORCEN in SubAgentes01_Estructura; nothing here relates, copies or
        ''' reconciles the two values.
        ''' </summary>
        Private pORCEN_NEW2Field As String
        
        Public Property PORCEN_NEW2() As String
            Get
                Return Me.pORCEN_NEW2Field
            End Get
            Set
                Me.pORCEN_NEW2Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' First part of a sub-agent record, used as SubAgentes01. Numero, IRPF and PORCEN are strings,
    ''' so numeric formats such as decimal separators arrive exactly as they were typed and must be
    ''' parsed with care.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class SubAgentes01_Estructura
        
        Private numeroField As String
        
        Private apellidosField As String
        
        Private nombreField As String
        
        Private direccionField As String
        
        Private poblacionField As String
        
        Private cODIGO_POSTALField As String
        
        Private tELEFONO_SCField As String
        
        Private tELEFONO_OFIField As String
        
        Private movilField As String
        
        Private faxField As String
        
        Private cnField As String
        
        Private nifField As String
        
        Private iRPFField As String
        
        Private provinciaField As String
        
        Private pORCENField As String
        
        Public Property Numero() As String
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
            End Set
        End Property
        
        Public Property Apellidos() As String
            Get
                Return Me.apellidosField
            End Get
            Set
                Me.apellidosField = value
            End Set
        End Property
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property Direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        Public Property Poblacion() As String
            Get
                Return Me.poblacionField
            End Get
            Set
                Me.poblacionField = value
            End Set
        End Property
        
        Public Property CODIGO_POSTAL() As String
            Get
                Return Me.cODIGO_POSTALField
            End Get
            Set
                Me.cODIGO_POSTALField = value
            End Set
        End Property
        
        Public Property TELEFONO_SC() As String
            Get
                Return Me.tELEFONO_SCField
            End Get
            Set
                Me.tELEFONO_SCField = value
            End Set
        End Property
        
        Public Property TELEFONO_OFI() As String
            Get
                Return Me.tELEFONO_OFIField
            End Get
            Set
                Me.tELEFONO_OFIField = value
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
        
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        Public Property CN() As String
            Get
                Return Me.cnField
            End Get
            Set
                Me.cnField = value
            End Set
        End Property
        
        Public Property Nif() As String
            Get
                Return Me.nifField
            End Get
            Set
                Me.nifField = value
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
        
        Public Property Provincia() As String
            Get
                Return Me.provinciaField
            End Get
            Set
                Me.provinciaField = value
            End Set
        End Property
        
        Public Property PORCEN() As String
            Get
                Return Me.pORCENField
            End Get
            Set
                Me.pORCENField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Bundles the three sub-agent parts into one message. Each child starts as Nothing, so a new
    ''' instance serialises with no child elements until every part is assigned. After
    ''' deserialisation, any part missing from the XML stays Nothing and must be checked before its
    ''' properties are read.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class SubAgentes_Completa_Estructura
        
        ''' <summary>
        ''' Assigning a part stores the reference, not a copy, so later changes to the assigned
        ''' SubAgentes01_Estructura object show up through this wrapper too, including in anything
        ''' serialised afterwards.
        ''' </summary>
        Private subAgentes01Field As SubAgentes01_Estructura
        
        Private subAgentes02Field As SubAgentes02_Estructura
        
        Private subAgentes03Field As SubAgentes03_Estructura
        
        Public Property SubAgentes01() As SubAgentes01_Estructura
            Get
                Return Me.subAgentes01Field
            End Get
            Set
                Me.subAgentes01Field = value
            End Set
        End Property
        
        Public Property SubAgentes02() As SubAgentes02_Estructura
            Get
                Return Me.subAgentes02Field
            End Get
            Set
                Me.subAgentes02Field = value
            End Set
        End Property
        
        Public Property SubAgentes03() As SubAgentes03_Estructura
            Get
                Return Me.subAgentes03Field
            End Get
            Set
                Me.subAgentes03Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Second part of a company record, used as Companias02 in Companias_Completa_Estructura. It
    ''' holds contact-person details and ends with a Vacio property, like the record types above.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Companias02_Estructura
        
        Private persona_de_ContactoField As String
        
        Private telefonoField As String
        
        Private extensionField As String
        
        Private movilField As String
        
        Private faxField As String
        
        Private e_MailField As String
        
        Private cargoField As String
        
        Private observacionesField As String
        
        Private departamentoField As String
        
        ''' <summary>
        ''' Another property name with an accented letter (Delegación); that character is part of
        ''' the XML element name and must match on both sides.
        ''' </summary>
        Private delegaciónField As String
        
        ''' <summary>
        ''' The code and the name are two independent strings; setting one does not look up or check
        ''' the other.
        ''' </summary>
        Private codigo_Entidad_DGSFPField As String
        
        Private denominacion_Entidad_DGSFPField As String
        
        Private vacioField As String
        
        Public Property Persona_de_Contacto() As String
            Get
                Return Me.persona_de_ContactoField
            End Get
            Set
                Me.persona_de_ContactoField = value
            End Set
        End Property
        
        Public Property Telefono() As String
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
            End Set
        End Property
        
        Public Property Extension() As String
            Get
                Return Me.extensionField
            End Get
            Set
                Me.extensionField = value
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
        
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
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
        
        Public Property Cargo() As String
            Get
                Return Me.cargoField
            End Get
            Set
                Me.cargoField = value
            End Set
        End Property
        
        Public Property Observaciones() As String
            Get
                Return Me.observacionesField
            End Get
            Set
                Me.observacionesField = value
            End Set
        End Property
        
        Public Property Departamento() As String
            Get
                Return Me.departamentoField
            End Get
            Set
                Me.departamentoField = value
            End Set
        End Property
        
        Public Property Delegación() As String
            Get
                Return Me.delegaciónField
            End Get
            Set
                Me.delegaciónField = value
            End Set
        End Property
        
        Public Property Codigo_Entidad_DGSFP() As String
            Get
                Return Me.codigo_Entidad_DGSFPField
            End Get
            Set
                Me.codigo_Entidad_DGSFPField = value
            End Set
        End Property
        
        Public Property Denominacion_Entidad_DGSFP() As String
            Get
                Return Me.denominacion_Entidad_DGSFPField
            End Get
            Set
                Me.denominacion_Entidad_DGSFPField = value
            End Set
        End Property
        
        Public Property Vacio() As String
            Get
                Return Me.vacioField
            End Get
            Set
                Me.vacioField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' First part of a company record, used as Companias01. Its PERSONA_CONTACTO string is separate
    ''' from Persona_de_Contacto in Companias02_Estructura; the two differ in case and spelling,
    ''' give different elements, and are never linked.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Companias01_Estructura
        
        Private nombreField As String
        
        Private direccionField As String
        
        Private poblacionField As String
        
        Private provinciaField As String
        
        Private cODIGO_POSTALField As String
        
        Private telefonoField As String
        
        Private faxField As String
        
        ''' <summary>
        ''' CIF is stored as given, with no format or check-character test.
        ''' </summary>
        Private cIFField As String
        
        Private pERSONA_CONTACTOField As String
        
        Private observacionesField As String
        
        Private contabilidadField As String
        
        Private e_MailField As String
        
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property Direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        Public Property Poblacion() As String
            Get
                Return Me.poblacionField
            End Get
            Set
                Me.poblacionField = value
            End Set
        End Property
        
        Public Property Provincia() As String
            Get
                Return Me.provinciaField
            End Get
            Set
                Me.provinciaField = value
            End Set
        End Property
        
        Public Property CODIGO_POSTAL() As String
            Get
                Return Me.cODIGO_POSTALField
            End Get
            Set
                Me.cODIGO_POSTALField = value
            End Set
        End Property
        
        Public Property Telefono() As String
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
            End Set
        End Property
        
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        Public Property CIF() As String
            Get
                Return Me.cIFField
            End Get
            Set
                Me.cIFField = value
            End Set
        End Property
        
        Public Property PERSONA_CONTACTO() As String
            Get
                Return Me.pERSONA_CONTACTOField
            End Get
            Set
                Me.pERSONA_CONTACTOField = value
            End Set
        End Property
        
        Public Property Observaciones() As String
            Get
                Return Me.observacionesField
            End Get
            Set
                Me.observacionesField = value
            End Set
        End Property
        
        Public Property Contabilidad() As String
            Get
                Return Me.contabilidadField
            End Get
            Set
                Me.contabilidadField = value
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
    End Class
    
    ''' <summary>
    ''' Wraps the two company parts. Both start as Nothing, so an unassigned part is left out of the
    ''' XML, and a part absent from a reply stays Nothing and needs a check before use.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Companias_Completa_Estructura
        
        Private companias01Field As Companias01_Estructura
        
        Private companias02Field As Companias02_Estructura
        
        Public Property Companias01() As Companias01_Estructura
            Get
                Return Me.companias01Field
            End Get
            Set
                Me.companias01Field = value
            End Set
        End Property
        
        Public Property Companias02() As Companias02_Estructura
            Get
                Return Me.companias02Field
            End Get
            Set
                Me.companias02Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Its four Extornos0N properties are typed as Recibos01_Estructura to Recibos04_Estructura.
    ''' The outer element names come from the Extornos property names, while the inner shape of each
    ''' part follows the Recibos type, so changing a Recibos type also changes this message.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Extornos_Completa_Estructura
        
        Private extornos01Field As Recibos01_Estructura
        
        Private extornos02Field As Recibos02_Estructura
        
        Private extornos03Field As Recibos03_Estructura
        
        Private extornos04Field As Recibos04_Estructura
        
        Public Property Extornos01() As Recibos01_Estructura
            Get
                Return Me.extornos01Field
            End Get
            Set
                Me.extornos01Field = value
            End Set
        End Property
        
        Public Property Extornos02() As Recibos02_Estructura
            Get
                Return Me.extornos02Field
            End Get
            Set
                Me.extornos02Field = value
            End Set
        End Property
        
        Public Property Extornos03() As Recibos03_Estructura
            Get
                Return Me.extornos03Field
            End Get
            Set
                Me.extornos03Field = value
            End Set
        End Property
        
        Public Property Extornos04() As Recibos04_Estructura
            Get
                Return Me.extornos04Field
            End Get
            Set
                Me.extornos04Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same wrapper pattern with eight parts: each Propuestas0N property is typed as the matching
    ''' Polizas0N_Estructura. Element names say Propuestas while their contents follow the Polizas
    ''' types, so any change to a Polizas type reshapes this message too. Every part is Nothing
    ''' until assigned.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
    Public Class Propuestas_Completa_Estructura
        
        Private propuestas01Field As Polizas01_Estructura
        
        Private propuestas02Field As Polizas02_Estructura
        
        Private propuestas03Field As Polizas03_Estructura
        
        Private propuestas04Field As Polizas04_Estructura
        
        Private propuestas05Field As Polizas05_Estructura
        
        Private propuestas06Field As Polizas06_Estructura
        
        Private propuestas07Field As Polizas07_Estructura
        
        Private propuestas08Field As Polizas08_Estructura
        
        Public Property Propuestas01() As Polizas01_Estructura
            Get
                Return Me.propuestas01Field
            End Get
            Set
                Me.propuestas01Field = value
            End Set
        End Property
        
        Public Property Propuestas02() As Polizas02_Estructura
            Get
                Return Me.propuestas02Field
            End Get
            Set
                Me.propuestas02Field = value
            End Set
        End Property
        
        Public Property Propuestas03() As Polizas03_Estructura
            Get
                Return Me.propuestas03Field
            End Get
            Set
                Me.propuestas03Field = value
            End Set
        End Property
        
        Public Property Propuestas04() As Polizas04_Estructura
            Get
                Return Me.propuestas04Field
            End Get
            Set
                Me.propuestas04Field = value
            End Set
        End Property
        
        Public Property Propuestas05() As Polizas05_Estructura
            Get
                Return Me.propuestas05Field
            End Get
            Set
                Me.propuestas05Field = value
            End Set
        End Property
        
        Public Property Propuestas06() As Polizas06_Estructura
            Get
                Return Me.propuestas06Field
            End Get
            Set
                Me.propuestas06Field = value
            End Set
        End Property
        
        Public Property Propuestas07() As Polizas07_Estructura
            Get
                Return Me.propuestas07Field
            End Get
            Set
                Me.propuestas07Field = value
            End Set
        End Property
        
        Public Property Propuestas08() As Polizas08_Estructura
            Get
                Return Me.propuestas08Field
            End Get
            Set
                Me.propuestas08Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of one asynchronous call. The base AsyncCompletedEventArgs keeps the
    ''' error, the cancellation flag and the caller's user state; this class adds the raw result
    ''' array, whose first element is the call's String return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VerPorcentajeCompresionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' An Object array rather than a typed field, so the same constructor shape fits any reply;
        ''' only index 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can create these arguments. The array is
        ''' stored by reference, not copied, so changes to it later would show through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' On a failed call, reading Result throws a TargetInvocationException wrapping Error; on a
        ''' cancelled call it throws an InvalidOperationException. Only a successful call reaches
        ''' the array and yields the string.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' The check must come before the index. If it came after, a failed or cancelled
                ' call would read results before its error was reported, instead of surfacing that
                ' error to the handler.
                Me.RaiseExceptionIfNecessary
                ' CType converts the boxed element to String. A Nothing element yields Nothing,
                ' and an element of another type is converted by Visual Basic's string conversion
                ' rules rather than rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result object for the ModificarPorcentajeCompresion asynchronous call, laid out like
    ''' VerPorcentajeCompresionCompletedEventArgs: a stored result array plus a guarded String
    ''' Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ModificarPorcentajeCompresionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState is passed to the base class unchanged, which lets a completion handler tell
        ''' several overlapping calls of the same operation apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Checking here rather than in the constructor means the arguments can be created
                ' and handed to handlers for failed calls; the exception only appears when someone
                ' asks for the value.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Get_Lista_SubAgentes. The list comes back as one String, so any
    ''' splitting into entries happens in the code that reads Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Get_Lista_SubAgentesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' An empty string and Nothing are both passed on as they are; this property does not
        ''' replace either with a default.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Guarda_Registro_WebSer, whose reply is again a single String taken
    ''' from index 0 of the result array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Guarda_Registro_WebSerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Every access repeats the error check, so reading Result twice on a failed call
                ' throws twice; no outcome is cached.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Chequea_Nuevos_Ficheros_SubAgentesNN2, with the same error-checked
    ''' String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Chequea_Nuevos_Ficheros_SubAgentesNN2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A handler should test Error and Cancelled before reading Result, or wrap the read in a
        ''' Try block, because the getter throws in both of those cases.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Crea_Directorios_Inicial_Cloud; its Result is guarded the same way
    ''' as in the other completion classes here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Crea_Directorios_Inicial_CloudCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' exception and cancelled go straight to the base class, which alone decides what
        ''' RaiseExceptionIfNecessary throws; this class keeps only the result array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for Crea_Directorios_Cloud, the last of these classes; like the others,
    ''' it exposes only the first element of its result array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Crea_Directorios_CloudCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Only index 0 is read; an array with extra elements is accepted and the extra
                ' values are ignored.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
