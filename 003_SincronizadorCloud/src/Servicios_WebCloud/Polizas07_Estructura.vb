Namespace Servicios_WebCloud
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Polizas07_Estructura
    
    ''' <summary>
    ''' Members here fall into prefixed groups (Salud_, Comercio_, Embarcaciones_, Mascotas_). No
    ''' code links a group to any other field, so one instance can carry values from several groups,
    ''' and consumers decide which ones apply.
    ''' </summary>
    Private garantiasField As String
    
    ''' <summary>
    ''' Franquicias_Concepto and Franquicias_Importes are two unrelated strings here. Any
    ''' correspondence between a concept and an amount has to be kept by whoever fills them.
    ''' </summary>
    Private franquicias_ConceptoField As String
    
    Private franquicias_ImportesField As String
    
    ''' <summary>
    ''' Causas_de_la_Baja and Observaciones_de_la_Baja are free text, and no length limit or content
    ''' check is applied in this class.
    ''' </summary>
    Private causas_de_la_BajaField As String
    
    Private observaciones_de_la_BajaField As String
    
    ''' <summary>
    ''' Salud_Guid is a String, so malformed text is accepted. Guid.Parse on such a value throws
    ''' FormatException, while Guid.TryParse reports the failure instead.
    ''' </summary>
    Private salud_GuidField As String
    
    Private salud_Asegurado_TitularField As String
    
    Private salud_Nif_Titular_SaludField As String
    
    Private salud_Fecha_Alta_SaludField As String
    
    ''' <summary>
    ''' Es_Suplemento is text, not Boolean. Ordinary string equality is case-sensitive, so "S" and
    ''' "s" differ unless the caller compares ignoring case.
    ''' </summary>
    Private es_SuplementoField As String
    
    ''' <summary>
    ''' Date and time share one string. Any time-zone information exists only inside the text, and
    ''' this class neither adds nor removes it.
    ''' </summary>
    Private fecha_Hora_DescargaField As String
    
    Private tipo_de_DescargaField As String
    
    ''' <summary>
    ''' The Comercio_ members begin here. They are not cross-checked, so for example
    ''' Comercio_Continente and Comercio_Contenido are never compared against
    ''' Comercio_ValorTotal_PrimerRiesgo.
    ''' </summary>
    Private comercio_DenominacionComercialField As String
    
    ''' <summary>
    ''' Comercio_AñoCostruccion is spelled as it stands, and the element name follows the property
    ''' exactly, so changing the spelling would change the XML element and stop it matching the
    ''' other side.
    ''' </summary>
    Private comercio_AñoCostruccionField As String
    
    Private comercio_SuperficieField As String
    
    Private comercio_PropiedadAlquilerField As String
    
    ''' <summary>
    ''' Counts such as Comercio_NumeroExtintores, Comercio_BocasIncendio and Comercio_NumeroPuertas
    ''' are text, so "" and "0" are distinct values and neither is turned into the other.
    ''' </summary>
    Private comercio_NumeroExtintoresField As String
    
    Private comercio_BocasIncendioField As String
    
    Private comercio_NumeroPuertasField As String
    
    Private comercio_TipoPersianaField As String
    
    Private comercio_TipoCierreField As String
    
    ''' <summary>
    ''' Comercio_AlarmaSINO holds a flag as text, with no restriction to a fixed set of values.
    ''' </summary>
    Private comercio_AlarmaSINOField As String
    
    Private comercio_OtrasField As String
    
    Private comercio_VentanasField As String
    
    ''' <summary>
    ''' Comercio_ValorTotal_PrimerRiesgo and the value members after it keep whatever decimal
    ''' separator was sent, so summing them requires parsing each one with the same culture.
    ''' </summary>
    Private comercio_ValorTotal_PrimerRiesgoField As String
    
    Private comercio_ContinenteField As String
    
    Private comercio_ContenidoField As String
    
    Private comercio_MaquinaMobiliaField As String
    
    Private comercio_MercanciasField As String
    
    Private comercio_RCField As String
    
    Private comercio_EmpleadosField As String
    
    ''' <summary>
    ''' The Embarcaciones_ members follow. None depends on another, so Embarcaciones_TipoMotor and
    ''' Embarcaciones_PotenciaMotor can each be set without the other.
    ''' </summary>
    Private embarcaciones_TipoEmbarcacionField As String
    
    Private embarcaciones_UsoField As String
    
    Private embarcaciones_AmarreHabitualField As String
    
    ''' <summary>
    ''' Length kept as text is culture-sensitive when parsed. Under es-ES, Decimal.Parse("12.5")
    ''' treats the dot as a thousands separator and yields 125, while the invariant culture yields
    ''' 12.5.
    ''' </summary>
    Private embarcaciones_EsloraField As String
    
    Private embarcaciones_MaterialCascoField As String
    
    Private embarcaciones_PasajerosField As String
    
    Private embarcaciones_TipoMotorField As String
    
    Private embarcaciones_PotenciaMotorField As String
    
    Private embarcaciones_MarcaModeloField As String
    
    Private embarcaciones_ValorActualField As String
    
    Private embarcaciones_PrimeraMatriculacionField As String
    
    ''' <summary>
    ''' The three RespCivil members are separate strings. Setting Embarcaciones_RespCivilVolu does
    ''' not fill Embarcaciones_ImporteCivilVolun, which is its own member further down.
    ''' </summary>
    Private embarcaciones_RespCivilObliField As String
    
    Private embarcaciones_RespCivilVoluField As String
    
    Private embarcaciones_RespCivilAmplField As String
    
    Private embarcaciones_DefensaJuridicaField As String
    
    Private embarcaciones_AsistenciaMaritimaField As String
    
    Private embarcaciones_AccidenteOcupantesField As String
    
    Private embarcaciones_DañosParcialesField As String
    
    Private embarcaciones_AveriasParticularesField As String
    
    Private embarcaciones_EfectosPersonalesField As String
    
    Private embarcaciones_ImporteCivilVolunField As String
    
    Private embarcaciones_ImporteCivilAmpliField As String
    
    Private embarcaciones_ImporteDefenJuridField As String
    
    ''' <summary>
    ''' Mascotas_Microchip as text keeps leading zeros and any length. Converting it to a numeric
    ''' type would drop those zeros.
    ''' </summary>
    Private mascotas_MicrochipField As String
    
    Private mascotas_NombreField As String
    
    ''' <summary>
    ''' Mascotas_FechaNcimiento keeps this exact spelling as its XML element name, the same way
    ''' Comercio_AñoCostruccion does.
    ''' </summary>
    Private mascotas_FechaNcimientoField As String
    
    Private mascotas_CodigoPostalField As String
    
    Private mascotas_TipoRazaField As String
    
    ''' <summary>
    ''' The SiNo-suffixed members hold flags as text. A comparison against a fixed literal simply
    ''' fails when the sender uses another spelling or casing; no error is raised.
    ''' </summary>
    Private mascotas_EsRazaSiNoField As String
    
    Private mascotas_SexoField As String
    
    Private mascotas_EsterilizadoSiNOField As String
    
    Private mascotas_VacunadoSiNoField As String
    
    Private mascotas_ResponsabilidadCivilField As String
    
    Private mascotas_DefensaJuridicaField As String
    
    Private mascotas_OrientacionVeterinariaField As String
    
    ''' <summary>
    ''' vacioField is an ordinary backing field, serialized through Vacio like every other member.
    ''' </summary>
    Private vacioField As String
    
    ''' <summary>
    ''' Each property below is a plain getter/setter pair over its field with no side effects, so
    ''' after deserialization the object holds exactly the text found in the XML.
    ''' </summary>
    Public Property Garantias() As String
        Get
            ' Returns Nothing when the incoming XML had no Garantias element, since the field has
            ' no initializer and the serializer only assigns members it finds.
            Return Me.garantiasField
        End Get
        Set
            Me.garantiasField = value
        End Set
    End Property
    
    Public Property Franquicias_Concepto() As String
        Get
            Return Me.franquicias_ConceptoField
        End Get
        Set
            Me.franquicias_ConceptoField = value
        End Set
    End Property
    
    Public Property Franquicias_Importes() As String
        Get
            Return Me.franquicias_ImportesField
        End Get
        Set
            Me.franquicias_ImportesField = value
        End Set
    End Property
    
    Public Property Causas_de_la_Baja() As String
        Get
            Return Me.causas_de_la_BajaField
        End Get
        Set
            Me.causas_de_la_BajaField = value
        End Set
    End Property
    
    Public Property Observaciones_de_la_Baja() As String
        Get
            Return Me.observaciones_de_la_BajaField
        End Get
        Set
            Me.observaciones_de_la_BajaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Salud_Guid is exposed as text. Callers that need a Guid value must convert it themselves and
    ''' handle "" and Nothing.
    ''' </summary>
    Public Property Salud_Guid() As String
        Get
            Return Me.salud_GuidField
        End Get
        Set
            Me.salud_GuidField = value
        End Set
    End Property
    
    Public Property Salud_Asegurado_Titular() As String
        Get
            Return Me.salud_Asegurado_TitularField
        End Get
        Set
            Me.salud_Asegurado_TitularField = value
        End Set
    End Property
    
    Public Property Salud_Nif_Titular_Salud() As String
        Get
            Return Me.salud_Nif_Titular_SaludField
        End Get
        Set
            Me.salud_Nif_Titular_SaludField = value
        End Set
    End Property
    
    Public Property Salud_Fecha_Alta_Salud() As String
        Get
            Return Me.salud_Fecha_Alta_SaludField
        End Get
        Set
            Me.salud_Fecha_Alta_SaludField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Es_Suplemento can be set to any string, including "". The class does not derive it from
    ''' Numero_Suplemento or any other member.
    ''' </summary>
    Public Property Es_Suplemento() As String
        Get
            Return Me.es_SuplementoField
        End Get
        Set
            Me.es_SuplementoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Fecha_Hora_Descarga is written by whoever populates the object. Nothing here stamps the
    ''' current time on set.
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
    ''' Comercio_DenominacionComercial is stored as given, including surrounding spaces, which are
    ''' preserved through XML serialization of element text.
    ''' </summary>
    Public Property Comercio_DenominacionComercial() As String
        Get
            Return Me.comercio_DenominacionComercialField
        End Get
        Set
            Me.comercio_DenominacionComercialField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property name, not the field name, decides the element, so the ñ in
    ''' Comercio_AñoCostruccion appears in the XML as written.
    ''' </summary>
    Public Property Comercio_AñoCostruccion() As String
        Get
            Return Me.comercio_AñoCostruccionField
        End Get
        Set
            Me.comercio_AñoCostruccionField = value
        End Set
    End Property
    
    Public Property Comercio_Superficie() As String
        Get
            Return Me.comercio_SuperficieField
        End Get
        Set
            Me.comercio_SuperficieField = value
        End Set
    End Property
    
    Public Property Comercio_PropiedadAlquiler() As String
        Get
            Return Me.comercio_PropiedadAlquilerField
        End Get
        Set
            Me.comercio_PropiedadAlquilerField = value
        End Set
    End Property
    
    Public Property Comercio_NumeroExtintores() As String
        Get
            Return Me.comercio_NumeroExtintoresField
        End Get
        Set
            Me.comercio_NumeroExtintoresField = value
        End Set
    End Property
    
    Public Property Comercio_BocasIncendio() As String
        Get
            Return Me.comercio_BocasIncendioField
        End Get
        Set
            Me.comercio_BocasIncendioField = value
        End Set
    End Property
    
    Public Property Comercio_NumeroPuertas() As String
        Get
            Return Me.comercio_NumeroPuertasField
        End Get
        Set
            Me.comercio_NumeroPuertasField = value
        End Set
    End Property
    
    Public Property Comercio_TipoPersiana() As String
        Get
            Return Me.comercio_TipoPersianaField
        End Get
        Set
            Me.comercio_TipoPersianaField = value
        End Set
    End Property
    
    Public Property Comercio_TipoCierre() As String
        Get
            Return Me.comercio_TipoCierreField
        End Get
        Set
            Me.comercio_TipoCierreField = value
        End Set
    End Property
    
    Public Property Comercio_AlarmaSINO() As String
        Get
            Return Me.comercio_AlarmaSINOField
        End Get
        Set
            Me.comercio_AlarmaSINOField = value
        End Set
    End Property
    
    Public Property Comercio_Otras() As String
        Get
            Return Me.comercio_OtrasField
        End Get
        Set
            Me.comercio_OtrasField = value
        End Set
    End Property
    
    Public Property Comercio_Ventanas() As String
        Get
            Return Me.comercio_VentanasField
        End Get
        Set
            Me.comercio_VentanasField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading this value as a number needs an explicit conversion. For example, "25.000" parsed
    ''' under es-ES gives 25000, but the invariant culture gives 25.
    ''' </summary>
    Public Property Comercio_ValorTotal_PrimerRiesgo() As String
        Get
            Return Me.comercio_ValorTotal_PrimerRiesgoField
        End Get
        Set
            Me.comercio_ValorTotal_PrimerRiesgoField = value
        End Set
    End Property
    
    Public Property Comercio_Continente() As String
        Get
            Return Me.comercio_ContinenteField
        End Get
        Set
            Me.comercio_ContinenteField = value
        End Set
    End Property
    
    Public Property Comercio_Contenido() As String
        Get
            Return Me.comercio_ContenidoField
        End Get
        Set
            Me.comercio_ContenidoField = value
        End Set
    End Property
    
    Public Property Comercio_MaquinaMobilia() As String
        Get
            Return Me.comercio_MaquinaMobiliaField
        End Get
        Set
            Me.comercio_MaquinaMobiliaField = value
        End Set
    End Property
    
    Public Property Comercio_Mercancias() As String
        Get
            Return Me.comercio_MercanciasField
        End Get
        Set
            Me.comercio_MercanciasField = value
        End Set
    End Property
    
    Public Property Comercio_RC() As String
        Get
            Return Me.comercio_RCField
        End Get
        Set
            Me.comercio_RCField = value
        End Set
    End Property
    
    Public Property Comercio_Empleados() As String
        Get
            Return Me.comercio_EmpleadosField
        End Get
        Set
            Me.comercio_EmpleadosField = value
        End Set
    End Property
    
    Public Property Embarcaciones_TipoEmbarcacion() As String
        Get
            Return Me.embarcaciones_TipoEmbarcacionField
        End Get
        Set
            Me.embarcaciones_TipoEmbarcacionField = value
        End Set
    End Property
    
    Public Property Embarcaciones_Uso() As String
        Get
            Return Me.embarcaciones_UsoField
        End Get
        Set
            Me.embarcaciones_UsoField = value
        End Set
    End Property
    
    Public Property Embarcaciones_AmarreHabitual() As String
        Get
            Return Me.embarcaciones_AmarreHabitualField
        End Get
        Set
            Me.embarcaciones_AmarreHabitualField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Embarcaciones_Eslora returns the raw text it received, so any unit or rounding is whatever
    ''' the sender wrote.
    ''' </summary>
    Public Property Embarcaciones_Eslora() As String
        Get
            Return Me.embarcaciones_EsloraField
        End Get
        Set
            Me.embarcaciones_EsloraField = value
        End Set
    End Property
    
    Public Property Embarcaciones_MaterialCasco() As String
        Get
            Return Me.embarcaciones_MaterialCascoField
        End Get
        Set
            Me.embarcaciones_MaterialCascoField = value
        End Set
    End Property
    
    Public Property Embarcaciones_Pasajeros() As String
        Get
            Return Me.embarcaciones_PasajerosField
        End Get
        Set
            Me.embarcaciones_PasajerosField = value
        End Set
    End Property
    
    Public Property Embarcaciones_TipoMotor() As String
        Get
            Return Me.embarcaciones_TipoMotorField
        End Get
        Set
            Me.embarcaciones_TipoMotorField = value
        End Set
    End Property
    
    Public Property Embarcaciones_PotenciaMotor() As String
        Get
            Return Me.embarcaciones_PotenciaMotorField
        End Get
        Set
            Me.embarcaciones_PotenciaMotorField = value
        End Set
    End Property
    
    Public Property Embarcaciones_MarcaModelo() As String
        Get
            Return Me.embarcaciones_MarcaModeloField
        End Get
        Set
            Me.embarcaciones_MarcaModeloField = value
        End Set
    End Property
    
    Public Property Embarcaciones_ValorActual() As String
        Get
            Return Me.embarcaciones_ValorActualField
        End Get
        Set
            Me.embarcaciones_ValorActualField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The first registration date is text, and nothing checks it against Embarcaciones_ValorActual
    ''' or any other date in the type.
    ''' </summary>
    Public Property Embarcaciones_PrimeraMatriculacion() As String
        Get
            Return Me.embarcaciones_PrimeraMatriculacionField
        End Get
        Set
            Me.embarcaciones_PrimeraMatriculacionField = value
        End Set
    End Property
    
    Public Property Embarcaciones_RespCivilObli() As String
        Get
            Return Me.embarcaciones_RespCivilObliField
        End Get
        Set
            Me.embarcaciones_RespCivilObliField = value
        End Set
    End Property
    
    Public Property Embarcaciones_RespCivilVolu() As String
        Get
            Return Me.embarcaciones_RespCivilVoluField
        End Get
        Set
            Me.embarcaciones_RespCivilVoluField = value
        End Set
    End Property
    
    Public Property Embarcaciones_RespCivilAmpl() As String
        Get
            Return Me.embarcaciones_RespCivilAmplField
        End Get
        Set
            Me.embarcaciones_RespCivilAmplField = value
        End Set
    End Property
    
    Public Property Embarcaciones_DefensaJuridica() As String
        Get
            Return Me.embarcaciones_DefensaJuridicaField
        End Get
        Set
            Me.embarcaciones_DefensaJuridicaField = value
        End Set
    End Property
    
    Public Property Embarcaciones_AsistenciaMaritima() As String
        Get
            Return Me.embarcaciones_AsistenciaMaritimaField
        End Get
        Set
            Me.embarcaciones_AsistenciaMaritimaField = value
        End Set
    End Property
    
    Public Property Embarcaciones_AccidenteOcupantes() As String
        Get
            Return Me.embarcaciones_AccidenteOcupantesField
        End Get
        Set
            Me.embarcaciones_AccidenteOcupantesField = value
        End Set
    End Property
    
    Public Property Embarcaciones_DañosParciales() As String
        Get
            Return Me.embarcaciones_DañosParcialesField
        End Get
        Set
            Me.embarcaciones_DañosParcialesField = value
        End Set
    End Property
    
    Public Property Embarcaciones_AveriasParticulares() As String
        Get
            Return Me.embarcaciones_AveriasParticularesField
        End Get
        Set
            Me.embarcaciones_AveriasParticularesField = value
        End Set
    End Property
    
    Public Property Embarcaciones_EfectosPersonales() As String
        Get
            Return Me.embarcaciones_EfectosPersonalesField
        End Get
        Set
            Me.embarcaciones_EfectosPersonalesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The amount for the voluntary civil-liability cover is independent of
    ''' Embarcaciones_RespCivilVolu. Either may be set while the other stays Nothing.
    ''' </summary>
    Public Property Embarcaciones_ImporteCivilVolun() As String
        Get
            Return Me.embarcaciones_ImporteCivilVolunField
        End Get
        Set
            Me.embarcaciones_ImporteCivilVolunField = value
        End Set
    End Property
    
    Public Property Embarcaciones_ImporteCivilAmpli() As String
        Get
            Return Me.embarcaciones_ImporteCivilAmpliField
        End Get
        Set
            Me.embarcaciones_ImporteCivilAmpliField = value
        End Set
    End Property
    
    Public Property Embarcaciones_ImporteDefenJurid() As String
        Get
            Return Me.embarcaciones_ImporteDefenJuridField
        End Get
        Set
            Me.embarcaciones_ImporteDefenJuridField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The microchip value is returned unchanged, so a value such as "00012" keeps its zeros for
    ''' consumers.
    ''' </summary>
    Public Property Mascotas_Microchip() As String
        Get
            Return Me.mascotas_MicrochipField
        End Get
        Set
            Me.mascotas_MicrochipField = value
        End Set
    End Property
    
    Public Property Mascotas_Nombre() As String
        Get
            Return Me.mascotas_NombreField
        End Get
        Set
            Me.mascotas_NombreField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the date text as received. Because the element is named after this
    ''' misspelled property, it must stay as it is to keep matching the XML.
    ''' </summary>
    Public Property Mascotas_FechaNcimiento() As String
        Get
            Return Me.mascotas_FechaNcimientoField
        End Get
        Set
            Me.mascotas_FechaNcimientoField = value
        End Set
    End Property
    
    Public Property Mascotas_CodigoPostal() As String
        Get
            Return Me.mascotas_CodigoPostalField
        End Get
        Set
            Me.mascotas_CodigoPostalField = value
        End Set
    End Property
    
    Public Property Mascotas_TipoRaza() As String
        Get
            Return Me.mascotas_TipoRazaField
        End Get
        Set
            Me.mascotas_TipoRazaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Mascotas_EsRazaSiNo and Mascotas_TipoRaza are set independently. A breed type may be present
    ''' while the flag is Nothing, and the reverse.
    ''' </summary>
    Public Property Mascotas_EsRazaSiNo() As String
        Get
            Return Me.mascotas_EsRazaSiNoField
        End Get
        Set
            Me.mascotas_EsRazaSiNoField = value
        End Set
    End Property
    
    Public Property Mascotas_Sexo() As String
        Get
            Return Me.mascotas_SexoField
        End Get
        Set
            Me.mascotas_SexoField = value
        End Set
    End Property
    
    Public Property Mascotas_EsterilizadoSiNO() As String
        Get
            Return Me.mascotas_EsterilizadoSiNOField
        End Get
        Set
            Me.mascotas_EsterilizadoSiNOField = value
        End Set
    End Property
    
    Public Property Mascotas_VacunadoSiNo() As String
        Get
            Return Me.mascotas_VacunadoSiNoField
        End Get
        Set
            Me.mascotas_VacunadoSiNoField = value
        End Set
    End Property
    
    Public Property Mascotas_ResponsabilidadCivil() As String
        Get
            Return Me.mascotas_ResponsabilidadCivilField
        End Get
        Set
            Me.mascotas_ResponsabilidadCivilField = value
        End Set
    End Property
    
    Public Property Mascotas_DefensaJuridica() As String
        Get
            Return Me.mascotas_DefensaJuridicaField
        End Get
        Set
            Me.mascotas_DefensaJuridicaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Mascotas_OrientacionVeterinaria is the last Mascotas_ member, and like the others it carries
    ''' no default.
    ''' </summary>
    Public Property Mascotas_OrientacionVeterinaria() As String
        Get
            Return Me.mascotas_OrientacionVeterinariaField
        End Get
        Set
            Me.mascotas_OrientacionVeterinariaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Vacio is a normal read/write property. XmlSerializer writes it whenever it is not Nothing,
    ''' so setting "" produces an empty element in the output.
    ''' </summary>
    Public Property Vacio() As String
        Get
            Return Me.vacioField
        End Get
        Set
            ' Assigning Nothing here drops the element from serialized output again, because a
            ' null string is omitted rather than written empty.
            Me.vacioField = value
        End Set
    End Property
End Class
End Namespace
