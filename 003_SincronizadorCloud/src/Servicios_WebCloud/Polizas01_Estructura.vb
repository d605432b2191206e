Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Polizas01_Estructura
    
    ''' <summary>
    ''' Each private field backs exactly one public property and holds a String that starts as
    ''' Nothing. Because the type is marked Serializable, formatters that copy fields store them
    ''' under these field names. Renaming a field therefore breaks data saved that way, even if the
    ''' property keeps its name.
    ''' </summary>
    Private nombreField As String
    
    ''' <summary>
    ''' XML serialization reads and writes the public properties, not these private fields, so the
    ''' property names are what the service sees. The fields only hold the values.
    ''' </summary>
    Private apellidosField As String
    
    Private direccionField As String
    
    Private poblacionField As String
    
    ''' <summary>
    ''' Codes like this postal code are kept as text. A value such as 08001 keeps its leading zero,
    ''' which a numeric type would reduce to 8001.
    ''' </summary>
    Private cODIGO_POSTALField As String
    
    ''' <summary>
    ''' Phone values are plain text, so spaces, a leading plus sign or extension text pass through
    ''' unchanged. Nothing here checks length or digits.
    ''' </summary>
    Private tELEFONO_CASAField As String
    
    Private tELEFONO_OFICINAField As String
    
    Private faxField As String
    
    ''' <summary>
    ''' No check digit or format is verified here. Whatever text is set is what the service
    ''' receives.
    ''' </summary>
    Private nifField As String
    
    Private pROFESIONField As String
    
    ''' <summary>
    ''' Date fields like this one are plain strings. Nothing in the class parses them or checks
    ''' their format, so the text must already be in the form the service accepts.
    ''' </summary>
    Private fECHA_NACIMIENTOField As String
    
    Private fECHA_CARNETField As String
    
    ''' <summary>
    ''' The Ñ is part of both the field and the property name. XML names allow it and the serialized
    ''' element keeps it, so it must match the service's spelling exactly.
    ''' </summary>
    Private cOMPAÑIAField As String
    
    Private rAMOField As String
    
    Private pOLIZA_NUMEROField As String
    
    Private fECHA_POLIZAField As String
    
    Private cLASEField As String
    
    Private mARCAField As String
    
    Private modeloField As String
    
    Private mATRICULAField As String
    
    Private cOBERTURAField As String
    
    ''' <summary>
    ''' Unlike its neighbours, this name starts in lower case.
    ''' </summary>
    Private propietarioField As String
    
    Private pROPI_FNField As String
    
    Private pROPI_FCField As String
    
    Private pROPI_NIFField As String
    
    Private cONDUCTORField As String
    
    Private cONDUC_FNField As String
    
    Private cONDUC_FCField As String
    
    Private cONDUC_NIFField As String
    
    ''' <summary>
    ''' No field is tied to another. Setting this or any bank field changes nothing else in the
    ''' object.
    ''' </summary>
    Private dOMICILIAField As String
    
    Private bANCOField As String
    
    Private dIRECCION_BANCOField As String
    
    Private pOBLACION_BANCOField As String
    
    Private cODIGO_POSTAL_BANCOField As String
    
    ''' <summary>
    ''' This is kept separate from IBAN_Bancario. Writing one neither fills in nor clears the other,
    ''' so a caller that needs both must set both.
    ''' </summary>
    Private nUMERO_DE_CUENTAField As String
    
    Private fORMA_DE_PAGOField As String
    
    Private sITUACION_POLIZAField As String
    
    Private sUB_AGENTEField As String
    
    Private nOTASField As String
    
    ''' <summary>
    ''' This is serialized like every other property. Removing it would drop its element from what
    ''' the service receives.
    ''' </summary>
    Private vACIO_OLDField As String
    
    Private indica_Nota_Creda_en_SateliteField As String
    
    Private provinciaField As String
    
    Private nUMERO_NOTAField As String
    
    ''' <summary>
    ''' The ñ appears in año_carteraField and Año_cartera, and the same exact-spelling rule as for
    ''' COMPAÑIA applies.
    ''' </summary>
    Private año_carteraField As String
    
    ''' <summary>
    ''' This is a String rather than a Boolean, so any marker text passes through as given, with no
    ''' conversion.
    ''' </summary>
    Private bORRADOField As String
    
    Private nUMERO_DIVERSOSField As String
    
    Private nUMERO_VIDAField As String
    
    Private rEFERENCIAField As String
    
    Private fECHA_AVISOField As String
    
    Private codigo_Cliente_ZURICHField As String
    
    Private codigo_Tomador_ZURICHField As String
    
    Private pROPI_ESTADO_CIVILField As String
    
    Private pROPI_PROFESIONField As String
    
    ''' <summary>
    ''' This is independent of CODIGO_POSTAL and of the other postal-code fields. The class never
    ''' copies or reconciles them.
    ''' </summary>
    Private pROPI_CODIGO_POSTALField As String
    
    Private cONDUC_ESTADO_CIVILField As String
    
    Private cONDUC_PROFESIONField As String
    
    Private cONDUC_CODIGO_POSTALField As String
    
    Private ampliacion_Nombre_PROPIETARIOField As String
    
    Private ampliacion_Nombre_CONDUCTORField As String
    
    Private fecha_Adquisicion_VehiculoField As String
    
    Private lugar_de_Expedicion_TomadorField As String
    
    Private sexo_TomadorField As String
    
    Private estado_Civil_TomadorField As String
    
    Private profesion_TomadorField As String
    
    Private iBAN_BancarioField As String
    
    ''' <summary>
    ''' Each property is a plain pass-through with no validation and no side effects, so the order
    ''' in which a caller sets them does not matter. XmlSerializer leaves out a property whose value
    ''' is Nothing, while an empty string produces an empty element, so the two reach the service
    ''' differently.
    ''' </summary>
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An instance reused for a second record keeps every value that is not overwritten. A property
    ''' left unset therefore carries its value over from the previous record.
    ''' </summary>
    Public Property Apellidos() As String
        Get
            Return Me.apellidosField
        End Get
        Set
            Me.apellidosField = value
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
    
    Public Property TELEFONO_CASA() As String
        Get
            Return Me.tELEFONO_CASAField
        End Get
        Set
            Me.tELEFONO_CASAField = value
        End Set
    End Property
    
    Public Property TELEFONO_OFICINA() As String
        Get
            Return Me.tELEFONO_OFICINAField
        End Get
        Set
            Me.tELEFONO_OFICINAField = value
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
    
    Public Property Nif() As String
        Get
            Return Me.nifField
        End Get
        Set
            Me.nifField = value
        End Set
    End Property
    
    Public Property PROFESION() As String
        Get
            Return Me.pROFESIONField
        End Get
        Set
            Me.pROFESIONField = value
        End Set
    End Property
    
    Public Property FECHA_NACIMIENTO() As String
        Get
            Return Me.fECHA_NACIMIENTOField
        End Get
        Set
            Me.fECHA_NACIMIENTOField = value
        End Set
    End Property
    
    Public Property FECHA_CARNET() As String
        Get
            Return Me.fECHA_CARNETField
        End Get
        Set
            Me.fECHA_CARNETField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter and setter store and return the value exactly as given, including Nothing. The
    ''' property name carries the Ñ into the XML element.
    ''' </summary>
    Public Property COMPAÑIA() As String
        Get
            Return Me.cOMPAÑIAField
        End Get
        Set
            Me.cOMPAÑIAField = value
        End Set
    End Property
    
    Public Property RAMO() As String
        Get
            Return Me.rAMOField
        End Get
        Set
            Me.rAMOField = value
        End Set
    End Property
    
    Public Property POLIZA_NUMERO() As String
        Get
            Return Me.pOLIZA_NUMEROField
        End Get
        Set
            Me.pOLIZA_NUMEROField = value
        End Set
    End Property
    
    Public Property FECHA_POLIZA() As String
        Get
            Return Me.fECHA_POLIZAField
        End Get
        Set
            Me.fECHA_POLIZAField = value
        End Set
    End Property
    
    Public Property CLASE() As String
        Get
            Return Me.cLASEField
        End Get
        Set
            Me.cLASEField = value
        End Set
    End Property
    
    Public Property MARCA() As String
        Get
            Return Me.mARCAField
        End Get
        Set
            Me.mARCAField = value
        End Set
    End Property
    
    Public Property Modelo() As String
        Get
            Return Me.modeloField
        End Get
        Set
            Me.modeloField = value
        End Set
    End Property
    
    Public Property MATRICULA() As String
        Get
            Return Me.mATRICULAField
        End Get
        Set
            Me.mATRICULAField = value
        End Set
    End Property
    
    Public Property COBERTURA() As String
        Get
            Return Me.cOBERTURAField
        End Get
        Set
            Me.cOBERTURAField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property, not its field, sets the XML element name. XML names are case-sensitive, so
    ''' this lower-case first letter is what the service receives, and changing its case changes the
    ''' element.
    ''' </summary>
    Public Property propietario() As String
        Get
            Return Me.propietarioField
        End Get
        Set
            Me.propietarioField = value
        End Set
    End Property
    
    Public Property PROPI_FN() As String
        Get
            Return Me.pROPI_FNField
        End Get
        Set
            Me.pROPI_FNField = value
        End Set
    End Property
    
    Public Property PROPI_FC() As String
        Get
            Return Me.pROPI_FCField
        End Get
        Set
            Me.pROPI_FCField = value
        End Set
    End Property
    
    Public Property PROPI_NIF() As String
        Get
            Return Me.pROPI_NIFField
        End Get
        Set
            Me.pROPI_NIFField = value
        End Set
    End Property
    
    Public Property CONDUCTOR() As String
        Get
            Return Me.cONDUCTORField
        End Get
        Set
            Me.cONDUCTORField = value
        End Set
    End Property
    
    Public Property CONDUC_FN() As String
        Get
            Return Me.cONDUC_FNField
        End Get
        Set
            Me.cONDUC_FNField = value
        End Set
    End Property
    
    Public Property CONDUC_FC() As String
        Get
            Return Me.cONDUC_FCField
        End Get
        Set
            Me.cONDUC_FCField = value
        End Set
    End Property
    
    Public Property CONDUC_NIF() As String
        Get
            Return Me.cONDUC_NIFField
        End Get
        Set
            Me.cONDUC_NIFField = value
        End Set
    End Property
    
    Public Property DOMICILIA() As String
        Get
            Return Me.dOMICILIAField
        End Get
        Set
            Me.dOMICILIAField = value
        End Set
    End Property
    
    Public Property BANCO() As String
        Get
            Return Me.bANCOField
        End Get
        Set
            Me.bANCOField = value
        End Set
    End Property
    
    Public Property DIRECCION_BANCO() As String
        Get
            Return Me.dIRECCION_BANCOField
        End Get
        Set
            Me.dIRECCION_BANCOField = value
        End Set
    End Property
    
    Public Property POBLACION_BANCO() As String
        Get
            Return Me.pOBLACION_BANCOField
        End Get
        Set
            Me.pOBLACION_BANCOField = value
        End Set
    End Property
    
    Public Property CODIGO_POSTAL_BANCO() As String
        Get
            Return Me.cODIGO_POSTAL_BANCOField
        End Get
        Set
            Me.cODIGO_POSTAL_BANCOField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The account text is stored untrimmed, so leading or trailing spaces set by the caller are
    ''' sent along.
    ''' </summary>
    Public Property NUMERO_DE_CUENTA() As String
        Get
            Return Me.nUMERO_DE_CUENTAField
        End Get
        Set
            Me.nUMERO_DE_CUENTAField = value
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
    
    Public Property SITUACION_POLIZA() As String
        Get
            Return Me.sITUACION_POLIZAField
        End Get
        Set
            Me.sITUACION_POLIZAField = value
        End Set
    End Property
    
    Public Property SUB_AGENTE() As String
        Get
            Return Me.sUB_AGENTEField
        End Get
        Set
            Me.sUB_AGENTEField = value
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
    
    Public Property VACIO_OLD() As String
        Get
            Return Me.vACIO_OLDField
        End Get
        Set
            Me.vACIO_OLDField = value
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
    
    Public Property Provincia() As String
        Get
            Return Me.provinciaField
        End Get
        Set
            Me.provinciaField = value
        End Set
    End Property
    
    Public Property NUMERO_NOTA() As String
        Get
            Return Me.nUMERO_NOTAField
        End Get
        Set
            Me.nUMERO_NOTAField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A year held as text compares as characters. A two-digit and a four-digit form of the same
    ''' year are different strings.
    ''' </summary>
    Public Property Año_cartera() As String
        Get
            Return Me.año_carteraField
        End Get
        Set
            Me.año_carteraField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Comparisons on this value must be done as text. For example, "1" and "01" are different
    ''' values here.
    ''' </summary>
    Public Property BORRADO() As String
        Get
            Return Me.bORRADOField
        End Get
        Set
            Me.bORRADOField = value
        End Set
    End Property
    
    Public Property NUMERO_DIVERSOS() As String
        Get
            Return Me.nUMERO_DIVERSOSField
        End Get
        Set
            Me.nUMERO_DIVERSOSField = value
        End Set
    End Property
    
    Public Property NUMERO_VIDA() As String
        Get
            Return Me.nUMERO_VIDAField
        End Get
        Set
            Me.nUMERO_VIDAField = value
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
    
    Public Property FECHA_AVISO() As String
        Get
            Return Me.fECHA_AVISOField
        End Get
        Set
            Me.fECHA_AVISOField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This code and the one in the next property are separate values. Neither is derived from Nif
    ''' or from any other property.
    ''' </summary>
    Public Property Codigo_Cliente_ZURICH() As String
        Get
            Return Me.codigo_Cliente_ZURICHField
        End Get
        Set
            Me.codigo_Cliente_ZURICHField = value
        End Set
    End Property
    
    Public Property Codigo_Tomador_ZURICH() As String
        Get
            Return Me.codigo_Tomador_ZURICHField
        End Get
        Set
            Me.codigo_Tomador_ZURICHField = value
        End Set
    End Property
    
    Public Property PROPI_ESTADO_CIVIL() As String
        Get
            Return Me.pROPI_ESTADO_CIVILField
        End Get
        Set
            Me.pROPI_ESTADO_CIVILField = value
        End Set
    End Property
    
    Public Property PROPI_PROFESION() As String
        Get
            Return Me.pROPI_PROFESIONField
        End Get
        Set
            Me.pROPI_PROFESIONField = value
        End Set
    End Property
    
    Public Property PROPI_CODIGO_POSTAL() As String
        Get
            Return Me.pROPI_CODIGO_POSTALField
        End Get
        Set
            Me.pROPI_CODIGO_POSTALField = value
        End Set
    End Property
    
    Public Property CONDUC_ESTADO_CIVIL() As String
        Get
            Return Me.cONDUC_ESTADO_CIVILField
        End Get
        Set
            Me.cONDUC_ESTADO_CIVILField = value
        End Set
    End Property
    
    Public Property CONDUC_PROFESION() As String
        Get
            Return Me.cONDUC_PROFESIONField
        End Get
        Set
            Me.cONDUC_PROFESIONField = value
        End Set
    End Property
    
    Public Property CONDUC_CODIGO_POSTAL() As String
        Get
            Return Me.cONDUC_CODIGO_POSTALField
        End Get
        Set
            Me.cONDUC_CODIGO_POSTALField = value
        End Set
    End Property
    
    Public Property Ampliacion_Nombre_PROPIETARIO() As String
        Get
            Return Me.ampliacion_Nombre_PROPIETARIOField
        End Get
        Set
            Me.ampliacion_Nombre_PROPIETARIOField = value
        End Set
    End Property
    
    Public Property Ampliacion_Nombre_CONDUCTOR() As String
        Get
            Return Me.ampliacion_Nombre_CONDUCTORField
        End Get
        Set
            Me.ampliacion_Nombre_CONDUCTORField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Dates held as text sort by their characters. A value written day first therefore sorts by
    ''' day, not by year, if a caller orders on it.
    ''' </summary>
    Public Property Fecha_Adquisicion_Vehiculo() As String
        Get
            Return Me.fecha_Adquisicion_VehiculoField
        End Get
        Set
            Me.fecha_Adquisicion_VehiculoField = value
        End Set
    End Property
    
    Public Property Lugar_de_Expedicion_Tomador() As String
        Get
            Return Me.lugar_de_Expedicion_TomadorField
        End Get
        Set
            Me.lugar_de_Expedicion_TomadorField = value
        End Set
    End Property
    
    Public Property Sexo_Tomador() As String
        Get
            Return Me.sexo_TomadorField
        End Get
        Set
            Me.sexo_TomadorField = value
        End Set
    End Property
    
    Public Property Estado_Civil_Tomador() As String
        Get
            Return Me.estado_Civil_TomadorField
        End Get
        Set
            Me.estado_Civil_TomadorField = value
        End Set
    End Property
    
    Public Property Profesion_Tomador() As String
        Get
            Return Me.profesion_TomadorField
        End Get
        Set
            Me.profesion_TomadorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The class declares no constructor, so serializers use the implicit parameterless one. Every
    ''' property stays Nothing until the caller or a deserialized response fills it.
    ''' </summary>
    Public Property IBAN_Bancario() As String
        Get
            Return Me.iBAN_BancarioField
        End Get
        Set
            Me.iBAN_BancarioField = value
        End Set
    End Property
End Class
End Namespace
