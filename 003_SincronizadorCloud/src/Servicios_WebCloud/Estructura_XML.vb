Imports System.Web.Services
Imports System.Xml.Serialization

Namespace Servicios_WebCloud


''' <summary>
''' Polizas08_Estructura holds one record as a flat set of String properties, grouped by name prefix
''' into Mascotas_, PENSIONES_ and Embarcaciones_ members plus Vacio. The class links none of the
''' groups, so a record may carry values in one group, in several or in none. XmlSerializer needs a
''' public parameterless constructor. The class declares none, so the implicit one serves. Adding a
''' constructor with parameters without also declaring an empty one would stop the type from being
''' serialized or read back.
''' </summary>
<Serializable()> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class Polizas08_Estructura
    ''' <summary>
    ''' Backing fields carry the Field suffix because VB identifiers are case-insensitive, so a
    ''' field named mascotas_Tipo would clash with the property Mascotas_Tipo. These private names
    ''' are what &lt;Serializable&gt; binary serialization records. Renaming one breaks binary data
    ''' stored earlier, even though the XML output stays the same.
    ''' </summary>
    Private mascotas_TipoField As String
    ''' <summary>
    ''' Only public properties reach the XML, so these private fields never appear as elements. Each
    ''' field is the property name with its first letter lowered and Field appended, and only the
    ''' property's spelling sets the element name.
    ''' </summary>
    Private mascotas_LicenciaPPPField As String
    Private mascotas_ImporteRespCivilField As String
    Private mascotas_ImporteDefeJuricField As String
    Private mascotas_ImporteMuerAccidField As String
    Private mascotas_ImportePerdiRoboField As String
    ''' <summary>
    ''' Mascotas_MuerteAccidente and Mascotas_ImporteMuerAccid are separate elements. Setting one
    ''' does not set the other.
    ''' </summary>
    Private mascotas_MuerteAccidenteField As String
    Private mascotas_PerdidaRoboField As String
    Private mascotas_SacrificioIncineracionField As String
    Private pENSIONES_AseguradoField As String
    Private pENSIONES_BENEFICIARIOField As String
    Private pENSIONES_CAPITAL_MUERTEField As String
    Private pENSIONES_FECHA_VENCIMIENTOField As String
    Private pENSIONES_APORTACIONES_HASTA_LA_FECHAField As String
    Private pENSIONES_COBERTURA_1Field As String
    Private pENSIONES_CAPITAL_1Field As String
    Private pENSIONES_COBERTURA_2Field As String
    Private pENSIONES_CAPITAL_2Field As String
    Private pENSIONES_COBERTURA_3Field As String
    Private pENSIONES_CAPITAL_3Field As String
    Private pENSIONES_COBERTURA_4Field As String
    Private pENSIONES_CAPITAL_4Field As String
    Private pENSIONES_COBERTURA_5Field As String
    Private pENSIONES_CAPITAL_5Field As String
    Private pENSIONES_COBERTURA_6Field As String
    Private pENSIONES_CAPITAL_6Field As String
    Private pENSIONES_B_SSCheck1Field As String
    Private pENSIONES_B_SSCheck2Field As String
    Private pENSIONES_B_SSCheck3Field As String
    Private embarcaciones_NombreField As String
    Private embarcaciones_MatriculaField As String
    Private embarcaciones_NacionalidadField As String
    Private vacioField As String

    ''' <summary>
    ''' A property left as Nothing is not written at all, while "" is written as an empty element.
    ''' For example, a record with only Mascotas_Tipo = "Perro" set serializes with a single child,
    ''' &lt;Mascotas_Tipo&gt;Perro&lt;/Mascotas_Tipo&gt;. When reading, an absent element leaves its
    ''' property Nothing, so callers must allow for Nothing on every member.
    ''' </summary>
    Public Property Mascotas_Tipo() As String
        Get
            ' The getter hands back whatever was stored and puts no default in place of Nothing.
            ' An unset Mascotas_Tipo therefore throws NullReferenceException on a call such as
            ' .Length or .Trim.
            Return Me.mascotas_TipoField
        End Get
        Set(ByVal value As String)
            ' The setter stores the text as given, with no trimming, case change or check. A value
            ' of " Perro " keeps both spaces and compares unequal to "Perro".
            Me.mascotas_TipoField = value
        End Set
    End Property

    ''' <summary>
    ''' Like every member here, this property has both a public getter and a public setter.
    ''' XmlSerializer skips read-only properties, so removing the setter would silently drop the
    ''' element from every record.
    ''' </summary>
    Public Property Mascotas_LicenciaPPP() As String
        Get
            Return Me.mascotas_LicenciaPPPField
        End Get
        Set(ByVal value As String)
            Me.mascotas_LicenciaPPPField = value
        End Set
    End Property

    ''' <summary>
    ''' Amounts are text. Whoever fills them chooses the decimal separator, and nothing here
    ''' converts it, so "1.234,56" arrives exactly as "1.234,56". As strings, "150" and "150,00" are
    ''' different values.
    ''' </summary>
    Public Property Mascotas_ImporteRespCivil() As String
        Get
            Return Me.mascotas_ImporteRespCivilField
        End Get
        Set(ByVal value As String)
            Me.mascotas_ImporteRespCivilField = value
        End Set
    End Property

    ''' <summary>
    ''' These amount strings have to be parsed with the culture that wrote them.
    ''' Decimal.Parse("150,00") gives 150 under a culture whose decimal separator is a comma. Under
    ''' the invariant culture the comma counts as a group separator, and the same text parses as
    ''' 15000 with no error.
    ''' </summary>
    Public Property Mascotas_ImporteDefeJuric() As String
        Get
            Return Me.mascotas_ImporteDefeJuricField
        End Get
        Set(ByVal value As String)
            Me.mascotas_ImporteDefeJuricField = value
        End Set
    End Property

    Public Property Mascotas_ImporteMuerAccid() As String
        Get
            Return Me.mascotas_ImporteMuerAccidField
        End Get
        Set(ByVal value As String)
            Me.mascotas_ImporteMuerAccidField = value
        End Set
    End Property

    ''' <summary>
    ''' Summing the four Mascotas_Importe members needs each one parsed on its own. Because any of
    ''' them may be Nothing or "", a single failed parse stops the sum unless each value is checked
    ''' first.
    ''' </summary>
    Public Property Mascotas_ImportePerdiRobo() As String
        Get
            Return Me.mascotas_ImportePerdiRoboField
        End Get
        Set(ByVal value As String)
            Me.mascotas_ImportePerdiRoboField = value
        End Set
    End Property

    Public Property Mascotas_MuerteAccidente() As String
        Get
            Return Me.mascotas_MuerteAccidenteField
        End Get
        Set(ByVal value As String)
            Me.mascotas_MuerteAccidenteField = value
        End Set
    End Property

    ''' <summary>
    ''' Mascotas_PerdidaRobo and Mascotas_ImportePerdiRobo are independent in the same way as the
    ''' MuerteAccidente pair. Either can be present in a record while the other is Nothing.
    ''' </summary>
    Public Property Mascotas_PerdidaRobo() As String
        Get
            Return Me.mascotas_PerdidaRoboField
        End Get
        Set(ByVal value As String)
            Me.mascotas_PerdidaRoboField = value
        End Set
    End Property

    ''' <summary>
    ''' This member takes part in no check against the other Mascotas_ values, so it can be set
    ''' while every other Mascotas_ member is Nothing.
    ''' </summary>
    Public Property Mascotas_SacrificioIncineracion() As String
        Get
            Return Me.mascotas_SacrificioIncineracionField
        End Get
        Set(ByVal value As String)
            Me.mascotas_SacrificioIncineracionField = value
        End Set
    End Property

    ''' <summary>
    ''' The uppercase PENSIONES_ prefix is part of each element name. Since XML names are
    ''' case-sensitive, an element written as Pensiones_Asegurado would not bind to this property.
    ''' </summary>
    Public Property PENSIONES_Asegurado() As String
        Get
            Return Me.pENSIONES_AseguradoField
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_AseguradoField = value
        End Set
    End Property

    ''' <summary>
    ''' Inside the PENSIONES_ group the suffix casing varies: Asegurado is mixed case while
    ''' BENEFICIARIO and CAPITAL_MUERTE are all capitals. Each element name must be typed exactly as
    ''' its property is spelled, because XML names are case-sensitive.
    ''' </summary>
    Public Property PENSIONES_BENEFICIARIO() As String
        Get
            Return Me.pENSIONES_BENEFICIARIOField
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_BENEFICIARIOField = value
        End Set
    End Property

    Public Property PENSIONES_CAPITAL_MUERTE() As String
        Get
            Return Me.pENSIONES_CAPITAL_MUERTEField
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_CAPITAL_MUERTEField = value
        End Set
    End Property

    ''' <summary>
    ''' The expiry date is text with no format enforced. A conversion with DateTime.Parse or CDate
    ''' uses the current culture, so "05/03/2030" becomes 5 March under a day-first culture and 3
    ''' May under a month-first one.
    ''' </summary>
    Public Property PENSIONES_FECHA_VENCIMIENTO() As String
        Get
            Return Me.pENSIONES_FECHA_VENCIMIENTOField
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_FECHA_VENCIMIENTOField = value
        End Set
    End Property

    ''' <summary>
    ''' This value is a String like the amounts above. It takes part in no check against
    ''' PENSIONES_CAPITAL_MUERTE or the numbered capitals.
    ''' </summary>
    Public Property PENSIONES_APORTACIONES_HASTA_LA_FECHA() As String
        Get
            Return Me.pENSIONES_APORTACIONES_HASTA_LA_FECHAField
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_APORTACIONES_HASTA_LA_FECHAField = value
        End Set
    End Property

    ''' <summary>
    ''' Coverage and capital are six separately named properties numbered 1 to 6, not a collection.
    ''' A record therefore holds at most six of each. Adding a seventh means a new property and a
    ''' new element name the service has to recognise.
    ''' </summary>
    Public Property PENSIONES_COBERTURA_1() As String
        Get
            Return Me.pENSIONES_COBERTURA_1Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_COBERTURA_1Field = value
        End Set
    End Property

    ''' <summary>
    ''' PENSIONES_COBERTURA_n and PENSIONES_CAPITAL_n are paired only by the number in their names.
    ''' Nothing stops a record from holding PENSIONES_CAPITAL_2 while PENSIONES_COBERTURA_2 is
    ''' Nothing. Reading the six pairs in a loop needs either twelve explicit references or a lookup
    ''' by a built name such as "PENSIONES_CAPITAL_" &amp; 3.
    ''' </summary>
    Public Property PENSIONES_CAPITAL_1() As String
        Get
            Return Me.pENSIONES_CAPITAL_1Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_CAPITAL_1Field = value
        End Set
    End Property

    Public Property PENSIONES_COBERTURA_2() As String
        Get
            Return Me.pENSIONES_COBERTURA_2Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_COBERTURA_2Field = value
        End Set
    End Property

    Public Property PENSIONES_CAPITAL_2() As String
        Get
            Return Me.pENSIONES_CAPITAL_2Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_CAPITAL_2Field = value
        End Set
    End Property

    Public Property PENSIONES_COBERTURA_3() As String
        Get
            Return Me.pENSIONES_COBERTURA_3Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_COBERTURA_3Field = value
        End Set
    End Property

    Public Property PENSIONES_CAPITAL_3() As String
        Get
            Return Me.pENSIONES_CAPITAL_3Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_CAPITAL_3Field = value
        End Set
    End Property

    ''' <summary>
    ''' Slots do not have to be filled in order. A record can set slot 4 and leave slots 1 to 3 as
    ''' Nothing, and only slot 4 produces elements.
    ''' </summary>
    Public Property PENSIONES_COBERTURA_4() As String
        Get
            Return Me.pENSIONES_COBERTURA_4Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_COBERTURA_4Field = value
        End Set
    End Property

    Public Property PENSIONES_CAPITAL_4() As String
        Get
            Return Me.pENSIONES_CAPITAL_4Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_CAPITAL_4Field = value
        End Set
    End Property

    Public Property PENSIONES_COBERTURA_5() As String
        Get
            Return Me.pENSIONES_COBERTURA_5Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_COBERTURA_5Field = value
        End Set
    End Property

    Public Property PENSIONES_CAPITAL_5() As String
        Get
            Return Me.pENSIONES_CAPITAL_5Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_CAPITAL_5Field = value
        End Set
    End Property

    Public Property PENSIONES_COBERTURA_6() As String
        Get
            Return Me.pENSIONES_COBERTURA_6Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_COBERTURA_6Field = value
        End Set
    End Property

    Public Property PENSIONES_CAPITAL_6() As String
        Get
            Return Me.pENSIONES_CAPITAL_6Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_CAPITAL_6Field = value
        End Set
    End Property

    ''' <summary>
    ''' These three values are strings, not Booleans. Whatever text the sender puts in arrives
    ''' unchanged, and no conversion to True/False happens here.
    ''' </summary>
    Public Property PENSIONES_B_SSCheck1() As String
        Get
            ' The default Option Compare Binary makes the = operator case-sensitive, so "true" and
            ' "True" differ when compared as text. Boolean.Parse accepts both spellings but throws
            ' FormatException on text such as "1", and it throws ArgumentNullException on Nothing.
            Return Me.pENSIONES_B_SSCheck1Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_B_SSCheck1Field = value
        End Set
    End Property

    Public Property PENSIONES_B_SSCheck2() As String
        Get
            Return Me.pENSIONES_B_SSCheck2Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_B_SSCheck2Field = value
        End Set
    End Property

    Public Property PENSIONES_B_SSCheck3() As String
        Get
            Return Me.pENSIONES_B_SSCheck3Field
        End Get
        Set(ByVal value As String)
            Me.pENSIONES_B_SSCheck3Field = value
        End Set
    End Property

    ''' <summary>
    ''' Filling the Embarcaciones_ members does not clear any Mascotas_ or PENSIONES_ value already
    ''' set on the same instance. An instance reused for a second record carries the old values into
    ''' it unless each one is reset to Nothing.
    ''' </summary>
    Public Property Embarcaciones_Nombre() As String
        Get
            Return Me.embarcaciones_NombreField
        End Get
        Set(ByVal value As String)
            Me.embarcaciones_NombreField = value
        End Set
    End Property

    Public Property Embarcaciones_Matricula() As String
        Get
            Return Me.embarcaciones_MatriculaField
        End Get
        Set(ByVal value As String)
            Me.embarcaciones_MatriculaField = value
        End Set
    End Property

    ''' <summary>
    ''' Nationality is free text with no list of allowed values applied here. "ES" and "es" are
    ''' therefore different values to any string comparison.
    ''' </summary>
    Public Property Embarcaciones_Nacionalidad() As String
        Get
            Return Me.embarcaciones_NacionalidadField
        End Get
        Set(ByVal value As String)
            Me.embarcaciones_NacionalidadField = value
        End Set
    End Property

    ''' <summary>
    ''' Vacio is serialized like any other member when it holds a value. Removing the property
    ''' removes its element from every record sent or received.
    ''' </summary>
    Public Property Vacio() As String
        Get
            Return Me.vacioField
        End Get
        Set(ByVal value As String)
            Me.vacioField = value
        End Set
    End Property
End Class

''' <summary>
''' This class wraps exactly one Clientes01_Estructura as a nested element. If Clientes01 is
''' Nothing, the wrapper serializes with no child. On reading, an absent element leaves Clientes01
''' Nothing, so callers must check it before touching its members.
''' </summary>
<Serializable()> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class Clientes_Completa_Estructura
    ''' <summary>
    ''' The setter stores the reference it is given, not a copy. Assigning one Clientes01_Estructura
    ''' instance to two wrappers makes a change made through one visible through the other.
    ''' </summary>
    Private clientes01Field As Clientes01_Estructura

    ''' <summary>
    ''' The nested element takes its name from this property, Clientes01, and the type name
    ''' Clientes01_Estructura does not appear in it. Renaming the property renames the element.
    ''' Renaming the class leaves the element name the same.
    ''' </summary>
    Public Property Clientes01() As Clientes01_Estructura
        Get
            Return Me.clientes01Field
        End Get
        Set(ByVal value As Clientes01_Estructura)
            Me.clientes01Field = value
        End Set
    End Property
End Class

''' <summary>
''' Every member is a String, including the Inf_ counts, sums and star values. Arithmetic or numeric
''' comparison on them needs parsing first. Decimal.Parse throws ArgumentNullException on Nothing
''' and FormatException on "", so both cases need handling before any parse.
''' </summary>
<Serializable()> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class Clientes01_Estructura
    ''' <summary>
    ''' Clientes01_Estructura holds one client record as String properties only. These fields are
    ''' private and never written to XML, so element names come from the properties below and not
    ''' from these field names.
    ''' </summary>
    Private nombreField As String
    Private apellidosField As String
    Private direccionField As String
    Private poblacionField As String
    Private cODIGO_POSTALField As String
    Private tELEFONO_CASAField As String
    Private tELEFONO_OFICINAField As String
    Private faxField As String
    Private nifField As String
    Private pROFESIONField As String
    Private fECHA_NACIMIENTOField As String
    Private fECHA_CARNETField As String
    Private provinciaField As String
    Private nOTASField As String
    Private movilField As String
    Private e_MailField As String
    Private inf_SumaFiniquitosField As String
    Private inf_SumaTotalCapitalPolizasActivasField As String
    Private inf_SumaTotalCapitalPolizasAnuladasField As String
    Private inf_SumaTotalPrimaPolizasActivasField As String
    Private inf_SumaTotalPrimaPolizasAnuladasField As String
    Private inf_SumaTotalComisionesPolizasActivasField As String
    Private inf_SumaTotalComisionesPolizasAnuladasField As String
    ''' <summary>
    ''' The ñ is part of the element name. XML allows it, but both ends must keep the exact
    ''' character, and the transport encoding must carry it intact. Swapping it for n produces a
    ''' different element.
    ''' </summary>
    Private inf_AgregaNombreCompañiasField As String
    Private inf_AgregaNombreRamosField As String
    Private inf_CalculaNumeroCompañiasField As String
    Private inf_CalculaNumeroRamosField As String
    Private inf_CalculaNumeroSiniestrosField As String
    Private inf_CalculaNumeroPolizasActivasField As String
    Private inf_CalculaNumeroPolizasAnuladasField As String
    Private inf_CalculaNumeroRecibosActivosField As String
    Private inf_CalculaNumeroRecibosAnuladosField As String
    Private inf_CalculaTotalRecibosActivosField As String
    Private inf_CalculaPrimaRecibosActivosField As String
    Private inf_CalculaComisionRecibosActivosField As String
    Private inf_CalculaComisionSubRecibosActivosField As String
    Private inf_CalculaTotalRecibosAnuladosField As String
    Private inf_CalculaPrimaRecibosAnuladosField As String
    Private inf_CalculaComisionRecibosAnuladosField As String
    Private inf_CalculaComisionSubRecibosAnuladosField As String
    Private inf_Estrellas_CapitalPolizasField As String
    Private inf_Estrellas_PrimaPolizasField As String
    Private inf_Estrellas_ComisionPolizasField As String
    ''' <summary>
    ''' This member is still a public read/write property. It is serialized whenever it holds a
    ''' value and read back whenever the element is present. Removing it drops the element from
    ''' every record.
    ''' </summary>
    Private obsoleto_NO_SE_UTILIZAField As String
    Private rEFERENCIAField As String
    Private vacio_de_la_ReferenciaField As String
    Private fECHA_DE_ALTAField As String
    Private grupo_de_ClientesField As String
    Private repaso_ClientesField As String
    Private bORRADOField As String
    Private vacio_Antigua_REFERENCIA_CLIENTEField As String
    Private sateliteField As String
    Private fecha_Ultima_VisitaField As String
    Private numero_SubAgenteField As String
    Private referencia_PropiaField As String
    Private controlField As String
    Private codigo_Cliente_ZURICHField As String
    Private indica_Nota_Creda_en_SateliteField As String
    Private otros_VacioField As String

    ''' <summary>
    ''' Nombre and Apellidos are kept apart, and no full-name property joins them. When joining them
    ''' with &amp;, VB treats Nothing as "", so Nombre "X" with Apellidos Nothing gives "X " with a
    ''' trailing space instead of an exception.
    ''' </summary>
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set(ByVal value As String)
            Me.nombreField = value
        End Set
    End Property

    Public Property Apellidos() As String
        Get
            Return Me.apellidosField
        End Get
        Set(ByVal value As String)
            Me.apellidosField = value
        End Set
    End Property

    Public Property Direccion() As String
        Get
            Return Me.direccionField
        End Get
        Set(ByVal value As String)
            Me.direccionField = value
        End Set
    End Property

    Public Property Poblacion() As String
        Get
            Return Me.poblacionField
        End Get
        Set(ByVal value As String)
            Me.poblacionField = value
        End Set
    End Property

    ''' <summary>
    ''' The postal code is text, so a leading zero survives. "08001" converted with CInt becomes
    ''' 8001, and writing that number back stores "8001", which no longer equals the original text.
    ''' </summary>
    Public Property CODIGO_POSTAL() As String
        Get
            Return Me.cODIGO_POSTALField
        End Get
        Set(ByVal value As String)
            Me.cODIGO_POSTALField = value
        End Set
    End Property

    ''' <summary>
    ''' The home phone, office phone, Movil and Fax are four separate strings. Code that needs a
    ''' single number has to choose among them, since the class sets no order of preference.
    ''' </summary>
    Public Property TELEFONO_CASA() As String
        Get
            Return Me.tELEFONO_CASAField
        End Get
        Set(ByVal value As String)
            Me.tELEFONO_CASAField = value
        End Set
    End Property

    Public Property TELEFONO_OFICINA() As String
        Get
            Return Me.tELEFONO_OFICINAField
        End Get
        Set(ByVal value As String)
            Me.tELEFONO_OFICINAField = value
        End Set
    End Property

    Public Property Fax() As String
        Get
            Return Me.faxField
        End Get
        Set(ByVal value As String)
            Me.faxField = value
        End Set
    End Property

    ''' <summary>
    ''' The value is stored as typed. "12345678z" and "12345678Z" compare unequal with =, so a
    ''' lookup by Nif has to normalise case and spaces itself.
    ''' </summary>
    Public Property Nif() As String
        Get
            Return Me.nifField
        End Get
        Set(ByVal value As String)
            Me.nifField = value
        End Set
    End Property

    Public Property PROFESION() As String
        Get
            Return Me.pROFESIONField
        End Get
        Set(ByVal value As String)
            Me.pROFESIONField = value
        End Set
    End Property

    Public Property FECHA_NACIMIENTO() As String
        Get
            Return Me.fECHA_NACIMIENTOField
        End Get
        Set(ByVal value As String)
            Me.fECHA_NACIMIENTOField = value
        End Set
    End Property

    ''' <summary>
    ''' The class checks no dates against each other. A record can hold a FECHA_CARNET earlier than
    ''' FECHA_NACIMIENTO, and it is serialized exactly as given.
    ''' </summary>
    Public Property FECHA_CARNET() As String
        Get
            Return Me.fECHA_CARNETField
        End Get
        Set(ByVal value As String)
            Me.fECHA_CARNETField = value
        End Set
    End Property

    Public Property Provincia() As String
        Get
            Return Me.provinciaField
        End Get
        Set(ByVal value As String)
            Me.provinciaField = value
        End Set
    End Property

    ''' <summary>
    ''' Free text with markup characters round-trips, because the serializer escapes them on write
    ''' and unescapes them on read. "A &amp; B &lt;x&gt;" goes out as escaped entities and comes
    ''' back as "A &amp; B &lt;x&gt;".
    ''' </summary>
    Public Property NOTAS() As String
        Get
            Return Me.nOTASField
        End Get
        Set(ByVal value As String)
            Me.nOTASField = value
        End Set
    End Property

    Public Property Movil() As String
        Get
            Return Me.movilField
        End Get
        Set(ByVal value As String)
            Me.movilField = value
        End Set
    End Property

    ''' <summary>
    ''' No e-mail format is checked. Any string, including "", is accepted and written.
    ''' </summary>
    Public Property E_Mail() As String
        Get
            Return Me.e_MailField
        End Get
        Set(ByVal value As String)
            Me.e_MailField = value
        End Set
    End Property

    Public Property Inf_SumaFiniquitos() As String
        Get
            Return Me.inf_SumaFiniquitosField
        End Get
        Set(ByVal value As String)
            Me.inf_SumaFiniquitosField = value
        End Set
    End Property

    ''' <summary>
    ''' Comparing these sums as strings gives wrong orderings. "9" sorts after "10" because the
    ''' character 9 comes after 1, so ranking clients by a sum needs both values parsed to numbers
    ''' first.
    ''' </summary>
    Public Property Inf_SumaTotalCapitalPolizasActivas() As String
        Get
            Return Me.inf_SumaTotalCapitalPolizasActivasField
        End Get
        Set(ByVal value As String)
            Me.inf_SumaTotalCapitalPolizasActivasField = value
        End Set
    End Property

    Public Property Inf_SumaTotalCapitalPolizasAnuladas() As String
        Get
            Return Me.inf_SumaTotalCapitalPolizasAnuladasField
        End Get
        Set(ByVal value As String)
            Me.inf_SumaTotalCapitalPolizasAnuladasField = value
        End Set
    End Property

    Public Property Inf_SumaTotalPrimaPolizasActivas() As String
        Get
            Return Me.inf_SumaTotalPrimaPolizasActivasField
        End Get
        Set(ByVal value As String)
            Me.inf_SumaTotalPrimaPolizasActivasField = value
        End Set
    End Property

    Public Property Inf_SumaTotalPrimaPolizasAnuladas() As String
        Get
            Return Me.inf_SumaTotalPrimaPolizasAnuladasField
        End Get
        Set(ByVal value As String)
            Me.inf_SumaTotalPrimaPolizasAnuladasField = value
        End Set
    End Property

    Public Property Inf_SumaTotalComisionesPolizasActivas() As String
        Get
            Return Me.inf_SumaTotalComisionesPolizasActivasField
        End Get
        Set(ByVal value As String)
            Me.inf_SumaTotalComisionesPolizasActivasField = value
        End Set
    End Property

    Public Property Inf_SumaTotalComisionesPolizasAnuladas() As String
        Get
            Return Me.inf_SumaTotalComisionesPolizasAnuladasField
        End Get
        Set(ByVal value As String)
            Me.inf_SumaTotalComisionesPolizasAnuladasField = value
        End Set
    End Property

    ''' <summary>
    ''' Only the property name sets the element name, so renaming this member, even by one letter,
    ''' produces a different element that the other end will not match.
    ''' </summary>
    Public Property Inf_AgregaNombreCompañias() As String
        Get
            Return Me.inf_AgregaNombreCompañiasField
        End Get
        Set(ByVal value As String)
            Me.inf_AgregaNombreCompañiasField = value
        End Set
    End Property

    Public Property Inf_AgregaNombreRamos() As String
        Get
            Return Me.inf_AgregaNombreRamosField
        End Get
        Set(ByVal value As String)
            Me.inf_AgregaNombreRamosField = value
        End Set
    End Property

    Public Property Inf_CalculaNumeroCompañias() As String
        Get
            Return Me.inf_CalculaNumeroCompañiasField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaNumeroCompañiasField = value
        End Set
    End Property

    Public Property Inf_CalculaNumeroRamos() As String
        Get
            Return Me.inf_CalculaNumeroRamosField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaNumeroRamosField = value
        End Set
    End Property

    Public Property Inf_CalculaNumeroSiniestros() As String
        Get
            Return Me.inf_CalculaNumeroSiniestrosField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaNumeroSiniestrosField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer.TryParse returns False and sets its output to 0 for Nothing, "" and non-numeric
    ''' text. Its return value must be checked, or a missing count looks the same as a real count of
    ''' zero.
    ''' </summary>
    Public Property Inf_CalculaNumeroPolizasActivas() As String
        Get
            Return Me.inf_CalculaNumeroPolizasActivasField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaNumeroPolizasActivasField = value
        End Set
    End Property

    Public Property Inf_CalculaNumeroPolizasAnuladas() As String
        Get
            Return Me.inf_CalculaNumeroPolizasAnuladasField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaNumeroPolizasAnuladasField = value
        End Set
    End Property

    Public Property Inf_CalculaNumeroRecibosActivos() As String
        Get
            Return Me.inf_CalculaNumeroRecibosActivosField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaNumeroRecibosActivosField = value
        End Set
    End Property

    Public Property Inf_CalculaNumeroRecibosAnulados() As String
        Get
            Return Me.inf_CalculaNumeroRecibosAnuladosField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaNumeroRecibosAnuladosField = value
        End Set
    End Property

    ''' <summary>
    ''' The totals, primes and commissions for receipts are independent strings. The class does not
    ''' derive Inf_CalculaTotalRecibosActivos from Inf_CalculaPrimaRecibosActivos or any other
    ''' member, so they can disagree.
    ''' </summary>
    Public Property Inf_CalculaTotalRecibosActivos() As String
        Get
            Return Me.inf_CalculaTotalRecibosActivosField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaTotalRecibosActivosField = value
        End Set
    End Property

    Public Property Inf_CalculaPrimaRecibosActivos() As String
        Get
            Return Me.inf_CalculaPrimaRecibosActivosField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaPrimaRecibosActivosField = value
        End Set
    End Property

    Public Property Inf_CalculaComisionRecibosActivos() As String
        Get
            Return Me.inf_CalculaComisionRecibosActivosField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaComisionRecibosActivosField = value
        End Set
    End Property

    Public Property Inf_CalculaComisionSubRecibosActivos() As String
        Get
            Return Me.inf_CalculaComisionSubRecibosActivosField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaComisionSubRecibosActivosField = value
        End Set
    End Property

    Public Property Inf_CalculaTotalRecibosAnulados() As String
        Get
            Return Me.inf_CalculaTotalRecibosAnuladosField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaTotalRecibosAnuladosField = value
        End Set
    End Property

    Public Property Inf_CalculaPrimaRecibosAnulados() As String
        Get
            Return Me.inf_CalculaPrimaRecibosAnuladosField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaPrimaRecibosAnuladosField = value
        End Set
    End Property

    Public Property Inf_CalculaComisionRecibosAnulados() As String
        Get
            Return Me.inf_CalculaComisionRecibosAnuladosField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaComisionRecibosAnuladosField = value
        End Set
    End Property

    Public Property Inf_CalculaComisionSubRecibosAnulados() As String
        Get
            Return Me.inf_CalculaComisionSubRecibosAnuladosField
        End Get
        Set(ByVal value As String)
            Me.inf_CalculaComisionSubRecibosAnuladosField = value
        End Set
    End Property

    ''' <summary>
    ''' The star values have no range enforced. As text, "5" and "05" are different values, so
    ''' comparing two records by stars needs a numeric parse first.
    ''' </summary>
    Public Property Inf_Estrellas_CapitalPolizas() As String
        Get
            Return Me.inf_Estrellas_CapitalPolizasField
        End Get
        Set(ByVal value As String)
            Me.inf_Estrellas_CapitalPolizasField = value
        End Set
    End Property

    Public Property Inf_Estrellas_PrimaPolizas() As String
        Get
            Return Me.inf_Estrellas_PrimaPolizasField
        End Get
        Set(ByVal value As String)
            Me.inf_Estrellas_PrimaPolizasField = value
        End Set
    End Property

    Public Property Inf_Estrellas_ComisionPolizas() As String
        Get
            Return Me.inf_Estrellas_ComisionPolizasField
        End Get
        Set(ByVal value As String)
            Me.inf_Estrellas_ComisionPolizasField = value
        End Set
    End Property

    Public Property Obsoleto_NO_SE_UTILIZA() As String
        Get
            Return Me.obsoleto_NO_SE_UTILIZAField
        End Get
        Set(ByVal value As String)
            Me.obsoleto_NO_SE_UTILIZAField = value
        End Set
    End Property

    ''' <summary>
    ''' The class enforces nothing about REFERENCIA. Two instances can hold the same value, and any
    ''' uniqueness has to come from whoever fills them.
    ''' </summary>
    Public Property REFERENCIA() As String
        Get
            Return Me.rEFERENCIAField
        End Get
        Set(ByVal value As String)
            Me.rEFERENCIAField = value
        End Set
    End Property

    ''' <summary>
    ''' This member is serialized whenever it holds a value, like any other. Its name gives it no
    ''' special handling.
    ''' </summary>
    Public Property Vacio_de_la_Referencia() As String
        Get
            Return Me.vacio_de_la_ReferenciaField
        End Get
        Set(ByVal value As String)
            Me.vacio_de_la_ReferenciaField = value
        End Set
    End Property

    Public Property FECHA_DE_ALTA() As String
        Get
            Return Me.fECHA_DE_ALTAField
        End Get
        Set(ByVal value As String)
            Me.fECHA_DE_ALTAField = value
        End Set
    End Property

    Public Property Grupo_de_Clientes() As String
        Get
            Return Me.grupo_de_ClientesField
        End Get
        Set(ByVal value As String)
            Me.grupo_de_ClientesField = value
        End Set
    End Property

    Public Property Repaso_Clientes() As String
        Get
            Return Me.repaso_ClientesField
        End Get
        Set(ByVal value As String)
            Me.repaso_ClientesField = value
        End Set
    End Property

    ''' <summary>
    ''' BORRADO is text. The class enforces no value set for it, so any string passes through
    ''' unchanged.
    ''' </summary>
    Public Property BORRADO() As String
        Get
            Return Me.bORRADOField
        End Get
        Set(ByVal value As String)
            Me.bORRADOField = value
        End Set
    End Property

    Public Property Vacio_Antigua_REFERENCIA_CLIENTE() As String
        Get
            Return Me.vacio_Antigua_REFERENCIA_CLIENTEField
        End Get
        Set(ByVal value As String)
            Me.vacio_Antigua_REFERENCIA_CLIENTEField = value
        End Set
    End Property

    Public Property Satelite() As String
        Get
            Return Me.sateliteField
        End Get
        Set(ByVal value As String)
            Me.sateliteField = value
        End Set
    End Property

    ''' <summary>
    ''' Fecha_Ultima_Visita and FECHA_DE_ALTA are unrelated texts. A last visit dated before the
    ''' registration date is accepted, and text ordering of these values depends on their format in
    ''' the same way as any other date string here.
    ''' </summary>
    Public Property Fecha_Ultima_Visita() As String
        Get
            Return Me.fecha_Ultima_VisitaField
        End Get
        Set(ByVal value As String)
            Me.fecha_Ultima_VisitaField = value
        End Set
    End Property

    ''' <summary>
    ''' The sub-agent number is text, so "007" keeps its zeros and does not equal "7". Converting it
    ''' to a number and back loses that difference.
    ''' </summary>
    Public Property Numero_SubAgente() As String
        Get
            Return Me.numero_SubAgenteField
        End Get
        Set(ByVal value As String)
            Me.numero_SubAgenteField = value
        End Set
    End Property

    Public Property Referencia_Propia() As String
        Get
            Return Me.referencia_PropiaField
        End Get
        Set(ByVal value As String)
            Me.referencia_PropiaField = value
        End Set
    End Property

    ''' <summary>
    ''' A property named Control shares its identifier with System.Windows.Forms.Control. Inside
    ''' this class an unqualified Control resolves to this property, so code here that needs the
    ''' Forms type must qualify it.
    ''' </summary>
    Public Property Control() As String
        Get
            Return Me.controlField
        End Get
        Set(ByVal value As String)
            Me.controlField = value
        End Set
    End Property

    ''' <summary>
    ''' This code is one more free string. Nothing ties it to REFERENCIA or Referencia_Propia, so
    ''' the three can hold unrelated values.
    ''' </summary>
    Public Property Codigo_Cliente_ZURICH() As String
        Get
            Return Me.codigo_Cliente_ZURICHField
        End Get
        Set(ByVal value As String)
            Me.codigo_Cliente_ZURICHField = value
        End Set
    End Property

    ''' <summary>
    ''' The element name is exactly this property's name. Any renaming, even of a single letter,
    ''' produces an element the other end will not recognise.
    ''' </summary>
    Public Property Indica_Nota_Creda_en_Satelite() As String
        Get
            Return Me.indica_Nota_Creda_en_SateliteField
        End Get
        Set(ByVal value As String)
            Me.indica_Nota_Creda_en_SateliteField = value
        End Set
    End Property

    ''' <summary>
    ''' Otros_Vacio also exists in Ficha_Agenda_Structura. The two are members of different types,
    ''' and setting one has no effect on the other.
    ''' </summary>
    Public Property Otros_Vacio() As String
        Get
            Return Me.otros_VacioField
        End Get
        Set(ByVal value As String)
            Me.otros_VacioField = value
        End Set
    End Property
End Class

''' <summary>
''' Ficha_Agenda_Structura holds one agenda entry as String properties, with the same serialization
''' attributes and namespace as the other record types. Without an XmlRoot attribute, serializing an
''' instance on its own uses the class name as the root element name. Renaming the class therefore
''' changes that root element and the schema type name. As with the others, the implicit
''' parameterless constructor is what lets XmlSerializer create instances on read.
''' </summary>
<Serializable()> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class Ficha_Agenda_Structura
    Private nombreField As String
    Private direccionField As String
    Private poblacionField As String
    Private provinciaField As String
    Private nifField As String
    ''' <summary>
    ''' The postal code uses a different element name in each record type: C_Postal here,
    ''' CODIGO_POSTAL in Clientes01_Estructura and CodigoPostal in Estructura_Salud. Copying between
    ''' records has to map each name explicitly.
    ''' </summary>
    Private c_PostalField As String
    Private e_MailField As String
    Private telefonoField As String
    Private movilField As String
    Private faxField As String
    Private observacionesField As String
    ''' <summary>
    ''' The modification date is plain text, so ordering two records by it with a string comparison
    ''' only works when the format sorts lexically. A year-first layout sorts chronologically. A
    ''' day-first text such as dd/MM/yyyy sorts by day number instead, putting the 5th of March
    ''' after the 1st of November.
    ''' </summary>
    Private fecha_ModificacionField As String
    ''' <summary>
    ''' Numero_en_Satelite and Numero_en_Servidor are separate strings. The class does nothing to
    ''' keep the two consistent, so each has to be set on its own.
    ''' </summary>
    Private numero_en_SateliteField As String
    Private numero_en_ServidorField As String
    Private bORRADOField As String
    Private otros_VacioField As String

    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set(ByVal value As String)
            Me.nombreField = value
        End Set
    End Property

    ''' <summary>
    ''' Direccion, Poblacion, Provincia and Nif here use the same element names as the members of
    ''' the same names in Clientes01_Estructura. Those values can be copied across directly, unlike
    ''' the postal code and the phones.
    ''' </summary>
    Public Property Direccion() As String
        Get
            Return Me.direccionField
        End Get
        Set(ByVal value As String)
            Me.direccionField = value
        End Set
    End Property

    Public Property Poblacion() As String
        Get
            Return Me.poblacionField
        End Get
        Set(ByVal value As String)
            Me.poblacionField = value
        End Set
    End Property

    Public Property Provincia() As String
        Get
            Return Me.provinciaField
        End Get
        Set(ByVal value As String)
            Me.provinciaField = value
        End Set
    End Property

    Public Property Nif() As String
        Get
            Return Me.nifField
        End Get
        Set(ByVal value As String)
            Me.nifField = value
        End Set
    End Property

    Public Property C_Postal() As String
        Get
            Return Me.c_PostalField
        End Get
        Set(ByVal value As String)
            Me.c_PostalField = value
        End Set
    End Property

    Public Property E_Mail() As String
        Get
            Return Me.e_MailField
        End Get
        Set(ByVal value As String)
            Me.e_MailField = value
        End Set
    End Property

    ''' <summary>
    ''' This record has a single Telefono, while Clientes01_Estructura has TELEFONO_CASA,
    ''' TELEFONO_OFICINA and Movil. Copying from a client therefore drops information unless the
    ''' mapping chooses which number lands here.
    ''' </summary>
    Public Property Telefono() As String
        Get
            Return Me.telefonoField
        End Get
        Set(ByVal value As String)
            Me.telefonoField = value
        End Set
    End Property

    Public Property Movil() As String
        Get
            Return Me.movilField
        End Get
        Set(ByVal value As String)
            Me.movilField = value
        End Set
    End Property

    Public Property Fax() As String
        Get
            Return Me.faxField
        End Get
        Set(ByVal value As String)
            Me.faxField = value
        End Set
    End Property

    ''' <summary>
    ''' The notes text is named Observaciones here and NOTAS in Clientes01_Estructura. A copy
    ''' between the two records must map the names explicitly, or the value is lost.
    ''' </summary>
    Public Property Observaciones() As String
        Get
            Return Me.observacionesField
        End Get
        Set(ByVal value As String)
            Me.observacionesField = value
        End Set
    End Property

    ''' <summary>
    ''' Setting other properties does not update this date. Any code that changes a record and wants
    ''' the date to reflect it has to set Fecha_Modificacion itself.
    ''' </summary>
    Public Property Fecha_Modificacion() As String
        Get
            Return Me.fecha_ModificacionField
        End Get
        Set(ByVal value As String)
            Me.fecha_ModificacionField = value
        End Set
    End Property

    Public Property Numero_en_Satelite() As String
        Get
            Return Me.numero_en_SateliteField
        End Get
        Set(ByVal value As String)
            Me.numero_en_SateliteField = value
        End Set
    End Property

    Public Property Numero_en_Servidor() As String
        Get
            Return Me.numero_en_ServidorField
        End Get
        Set(ByVal value As String)
            Me.numero_en_ServidorField = value
        End Set
    End Property

    ''' <summary>
    ''' As in the other records, BORRADO is a free string with no value set enforced here.
    ''' </summary>
    Public Property BORRADO() As String
        Get
            Return Me.bORRADOField
        End Get
        Set(ByVal value As String)
            Me.bORRADOField = value
        End Set
    End Property

    Public Property Otros_Vacio() As String
        Get
            Return Me.otros_VacioField
        End Get
        Set(ByVal value As String)
            Me.otros_VacioField = value
        End Set
    End Property
End Class

''' <summary>
''' All members are strings, including Guid_Unico_Poliza and Guid_Unico. No GUID format is checked
''' here, and Guid.Parse throws on Nothing or malformed text when a caller converts them.
''' </summary>
<Serializable()> _
<XmlType([Namespace]:="http://tempuri.org/")> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class Estructura_Salud
    ''' <summary>
    ''' The two GUID members are independent strings. The same GUID written in upper case and in
    ''' lower case compares unequal as text but equal after Guid.Parse, so matching records by these
    ''' values should compare parsed Guids or normalise case first.
    ''' </summary>
    Private guid_Unico_PolizaField As String
    Private idColectivoField As String
    Private aseguradoField As String
    Private nifField As String
    Private fecha_NacimientoField As String
    Private fecha_AltaField As String
    Private estadoField As String
    Private fecha_CambioEstadoField As String
    ''' <summary>
    ''' Prima_Particular, Prima_Colectivo and Prima_Total are set independently. The class computes
    ''' none of them from the others, so setting one leaves the rest unchanged.
    ''' </summary>
    Private prima_ParticularField As String
    Private prima_ColectivoField As String
    Private prima_TotalField As String
    Private tipo_PagoSaludField As String
    Private productosField As String
    Private polizaNumeroField As String
    Private idEmpresaField As String
    Private idDepartamentoField As String
    Private fecha_RenovacionField As String
    Private tipo_IdentidadField As String
    Private telefonoField As String
    Private tipo_ViaField As String
    Private direccionField As String
    Private poblacionField As String
    Private provinciaField As String
    Private eMailField As String
    Private autorizaInformacionField As String
    Private sexoField As String
    Private cuentaCorrienteField As String
    Private idProductoField As String
    Private idPlanField As String
    Private codigoPostalField As String
    Private planField As String
    Private forma_PagoField As String
    Private fecha_ModificacionField As String
    ''' <summary>
    ''' Numero_en_Satelite and Numero_en_Servidor here are independent strings as well, and setting
    ''' one does not touch the other.
    ''' </summary>
    Private numero_en_SateliteField As String
    Private numero_en_ServidorField As String
    Private guid_UnicoField As String
    Private bORRADOField As String
    Private vacioField As String

    Public Property Guid_Unico_Poliza() As String
        Get
            Return Me.guid_Unico_PolizaField
        End Get
        Set(ByVal value As String)
            Me.guid_Unico_PolizaField = value
        End Set
    End Property

    Public Property IdColectivo() As String
        Get
            Return Me.idColectivoField
        End Get
        Set(ByVal value As String)
            Me.idColectivoField = value
        End Set
    End Property

    Public Property Asegurado() As String
        Get
            Return Me.aseguradoField
        End Get
        Set(ByVal value As String)
            Me.aseguradoField = value
        End Set
    End Property

    Public Property Nif() As String
        Get
            Return Me.nifField
        End Get
        Set(ByVal value As String)
            Me.nifField = value
        End Set
    End Property

    ''' <summary>
    ''' This element is Fecha_Nacimiento, while the client record uses FECHA_NACIMIENTO. Because XML
    ''' names are case-sensitive, they are different elements, and a copy between the two types must
    ''' map them by hand.
    ''' </summary>
    Public Property Fecha_Nacimiento() As String
        Get
            Return Me.fecha_NacimientoField
        End Get
        Set(ByVal value As String)
            Me.fecha_NacimientoField = value
        End Set
    End Property

    Public Property Fecha_Alta() As String
        Get
            Return Me.fecha_AltaField
        End Get
        Set(ByVal value As String)
            Me.fecha_AltaField = value
        End Set
    End Property

    ''' <summary>
    ''' Setting Estado does not touch Fecha_CambioEstado. The date of a state change has to be
    ''' written separately, or it keeps its previous value.
    ''' </summary>
    Public Property Estado() As String
        Get
            Return Me.estadoField
        End Get
        Set(ByVal value As String)
            Me.estadoField = value
        End Set
    End Property

    Public Property Fecha_CambioEstado() As String
        Get
            Return Me.fecha_CambioEstadoField
        End Get
        Set(ByVal value As String)
            Me.fecha_CambioEstadoField = value
        End Set
    End Property

    Public Property Prima_Particular() As String
        Get
            Return Me.prima_ParticularField
        End Get
        Set(ByVal value As String)
            Me.prima_ParticularField = value
        End Set
    End Property

    Public Property Prima_Colectivo() As String
        Get
            Return Me.prima_ColectivoField
        End Get
        Set(ByVal value As String)
            Me.prima_ColectivoField = value
        End Set
    End Property

    ''' <summary>
    ''' Because each prime is stored as given, a record can carry Prima_Particular "100" and
    ''' Prima_Colectivo "20" with Prima_Total "0", and it is serialized that way.
    ''' </summary>
    Public Property Prima_Total() As String
        Get
            Return Me.prima_TotalField
        End Get
        Set(ByVal value As String)
            Me.prima_TotalField = value
        End Set
    End Property

    ''' <summary>
    ''' Tipo_PagoSalud and Forma_Pago are two separate strings. Nothing here keeps them consistent
    ''' or picks one over the other.
    ''' </summary>
    Public Property Tipo_PagoSalud() As String
        Get
            Return Me.tipo_PagoSaludField
        End Get
        Set(ByVal value As String)
            Me.tipo_PagoSaludField = value
        End Set
    End Property

    Public Property Productos() As String
        Get
            Return Me.productosField
        End Get
        Set(ByVal value As String)
            Me.productosField = value
        End Set
    End Property

    Public Property PolizaNumero() As String
        Get
            Return Me.polizaNumeroField
        End Get
        Set(ByVal value As String)
            Me.polizaNumeroField = value
        End Set
    End Property

    Public Property IdEmpresa() As String
        Get
            Return Me.idEmpresaField
        End Get
        Set(ByVal value As String)
            Me.idEmpresaField = value
        End Set
    End Property

    Public Property IdDepartamento() As String
        Get
            Return Me.idDepartamentoField
        End Get
        Set(ByVal value As String)
            Me.idDepartamentoField = value
        End Set
    End Property

    ''' <summary>
    ''' Fecha_Renovacion, Fecha_Alta and Fecha_CambioEstado are all free text with no ordering
    ''' enforced between them. A renewal earlier than the registration date is accepted.
    ''' </summary>
    Public Property Fecha_Renovacion() As String
        Get
            Return Me.fecha_RenovacionField
        End Get
        Set(ByVal value As String)
            Me.fecha_RenovacionField = value
        End Set
    End Property

    Public Property Tipo_Identidad() As String
        Get
            Return Me.tipo_IdentidadField
        End Get
        Set(ByVal value As String)
            Me.tipo_IdentidadField = value
        End Set
    End Property

    Public Property Telefono() As String
        Get
            Return Me.telefonoField
        End Get
        Set(ByVal value As String)
            Me.telefonoField = value
        End Set
    End Property

    ''' <summary>
    ''' Tipo_Via and Direccion are kept apart, and no property combines them. Joining them with
    ''' &amp; treats a Nothing part as "", so Tipo_Via Nothing yields just a leading space before
    ''' the address.
    ''' </summary>
    Public Property Tipo_Via() As String
        Get
            Return Me.tipo_ViaField
        End Get
        Set(ByVal value As String)
            Me.tipo_ViaField = value
        End Set
    End Property

    Public Property Direccion() As String
        Get
            Return Me.direccionField
        End Get
        Set(ByVal value As String)
            Me.direccionField = value
        End Set
    End Property

    Public Property Poblacion() As String
        Get
            Return Me.poblacionField
        End Get
        Set(ByVal value As String)
            Me.poblacionField = value
        End Set
    End Property

    Public Property Provincia() As String
        Get
            Return Me.provinciaField
        End Get
        Set(ByVal value As String)
            Me.provinciaField = value
        End Set
    End Property

    ''' <summary>
    ''' This property and sexo start with a lowercase letter, and XML names are case-sensitive. The
    ''' element is therefore eMail, not E_Mail as in the other records. Changing the casing changes
    ''' the element name.
    ''' </summary>
    Public Property eMail() As String
        Get
            Return Me.eMailField
        End Get
        Set(ByVal value As String)
            Me.eMailField = value
        End Set
    End Property

    Public Property AutorizaInformacion() As String
        Get
            Return Me.autorizaInformacionField
        End Get
        Set(ByVal value As String)
            Me.autorizaInformacionField = value
        End Set
    End Property

    Public Property sexo() As String
        Get
            Return Me.sexoField
        End Get
        Set(ByVal value As String)
            Me.sexoField = value
        End Set
    End Property

    ''' <summary>
    ''' The account is kept as text, which preserves leading zeros and separators. A numeric
    ''' conversion would lose them. A 20-digit account text also exceeds Long.MaxValue, which has 19
    ''' digits, so it overflows.
    ''' </summary>
    Public Property CuentaCorriente() As String
        Get
            Return Me.cuentaCorrienteField
        End Get
        Set(ByVal value As String)
            Me.cuentaCorrienteField = value
        End Set
    End Property

    Public Property IdProducto() As String
        Get
            Return Me.idProductoField
        End Get
        Set(ByVal value As String)
            Me.idProductoField = value
        End Set
    End Property

    Public Property IdPlan() As String
        Get
            Return Me.idPlanField
        End Get
        Set(ByVal value As String)
            Me.idPlanField = value
        End Set
    End Property

    Public Property CodigoPostal() As String
        Get
            Return Me.codigoPostalField
        End Get
        Set(ByVal value As String)
            Me.codigoPostalField = value
        End Set
    End Property

    ''' <summary>
    ''' Plan and IdPlan are set independently, and so are Productos and IdProducto. The class never
    ''' checks that a name matches its identifier.
    ''' </summary>
    Public Property Plan() As String
        Get
            Return Me.planField
        End Get
        Set(ByVal value As String)
            Me.planField = value
        End Set
    End Property

    Public Property Forma_Pago() As String
        Get
            Return Me.forma_PagoField
        End Get
        Set(ByVal value As String)
            Me.forma_PagoField = value
        End Set
    End Property

    Public Property Fecha_Modificacion() As String
        Get
            Return Me.fecha_ModificacionField
        End Get
        Set(ByVal value As String)
            Me.fecha_ModificacionField = value
        End Set
    End Property

    Public Property Numero_en_Satelite() As String
        Get
            Return Me.numero_en_SateliteField
        End Get
        Set(ByVal value As String)
            Me.numero_en_SateliteField = value
        End Set
    End Property

    Public Property Numero_en_Servidor() As String
        Get
            Return Me.numero_en_ServidorField
        End Get
        Set(ByVal value As String)
            Me.numero_en_ServidorField = value
        End Set
    End Property

    Public Property Guid_Unico() As String
        Get
            Return Me.guid_UnicoField
        End Get
        Set(ByVal value As String)
            Me.guid_UnicoField = value
        End Set
    End Property

    ''' <summary>
    ''' BORRADO is text here too, with no value set enforced, so any string passes through
    ''' unchanged.
    ''' </summary>
    Public Property BORRADO() As String
        Get
            Return Me.bORRADOField
        End Get
        Set(ByVal value As String)
            Me.bORRADOField = value
        End Set
    End Property

    ''' <summary>
    ''' This Vacio belongs to Estructura_Salud and is unrelated to the Vacio member of
    ''' Polizas08_Estructura. Each is written only inside its own record's element.
    ''' </summary>
    Public Property Vacio() As String
        Get
            Return Me.vacioField
        End Get
        Set(ByVal value As String)
            Me.vacioField = value
        End Set
    End Property
End Class


End Namespace
