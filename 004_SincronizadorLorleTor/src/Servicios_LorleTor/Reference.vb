Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Servicio_LorleTor
    
    ''' <summary>
    ''' Estructura_Inmuebles01 is a flat record. Every member is a private String field behind a
    ''' public read/write property, and each property stores and returns the value with no
    ''' validation, conversion or cross-member logic. XmlTypeAttribute puts the type in the
    ''' namespace URI given there, so both ends of the exchange must use exactly that string. No
    ''' constructor is declared, so the implicit public parameterless one exists, and XmlSerializer
    ''' needs it. Adding a constructor with parameters, without also declaring a parameterless one,
    ''' would stop the type from being deserialized. DebuggerStepThrough makes Step Into pass over
    ''' these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Estructura_Inmuebles01
        
        ''' <summary>
        ''' XmlSerializer reads only the public properties, never these private fields.
        ''' SerializableAttribute binary serialization stores the fields instead, so renaming a
        ''' field changes that format even when the XML stays the same.
        ''' </summary>
        Private rEFERENCIAField As String
        
        ''' <summary>
        ''' Starts as Nothing on every new instance, as do all the fields below. Only the setter of
        ''' REFERENCIA_INMOBILIARIA writes it, and only its getter reads it.
        ''' </summary>
        Private rEFERENCIA_INMOBILIARIAField As String
        
        ''' <summary>
        ''' One String per record, so this slot carries a single text value. Nothing in the class
        ''' splits, joins or counts entries inside it.
        ''' </summary>
        Private rEFERENCIA_CLIENTES_ALQUILANField As String
        
        Private rEFERENCIA_CLIENTES_COMPRARField As String
        
        ''' <summary>
        ''' Linked to the other REFERENCIA_CLIENTES_ fields only by name. Each is set and read on
        ''' its own, and none is compared with REFERENCIA or with the others.
        ''' </summary>
        Private rEFERENCIA_CLIENTES_INTERESADOSField As String
        
        Private rEFERENCIA_PROPIETARIOField As String
        
        ''' <summary>
        ''' Its casing differs from the upper-case REFERENCIA fields. The XML element name comes
        ''' from the property Referencia_Catastral, not from this field, so renaming only the field
        ''' affects binary serialization and nothing else.
        ''' </summary>
        Private referencia_CatastralField As String
        
        ''' <summary>
        ''' Holds whatever text the sender uses for this flag. The class compares it with no marker
        ''' value, so any string, including "" and Nothing, is stored as given.
        ''' </summary>
        Private bORRADOField As String
        
        ''' <summary>
        ''' Stored and sent like every other member. No member of this class reads it, so its
        ''' content has no effect on anything here.
        ''' </summary>
        Private sIN_UTILIZARField As String
        
        ''' <summary>
        ''' Kept as text, so setting or serializing it never consults culture settings. The receiver
        ''' sees exactly the characters stored.
        ''' </summary>
        Private fecha_de_Alta_InmuebleField As String
        
        ''' <summary>
        ''' Free text with no list of allowed values. An unknown value is stored and sent as it is.
        ''' </summary>
        Private tipo_InmuebleField As String
        
        ''' <summary>
        ''' The identifier includes an accented letter, which Visual Basic accepts in names. Binary
        ''' serialization records field names, so the accent matters there as well as in the XML
        ''' name of the matching property.
        ''' </summary>
        Private situación_del_InmuebleField As String
        
        ''' <summary>
        ''' The two GASTOS amounts are held apart, and no sum of them exists in this class.
        ''' </summary>
        Private gASTOS_Comunidad_MensualField As String
        
        Private gASTOS_Inter_Comunidad_MensualField As String
        
        ''' <summary>
        ''' Title and body of the FOLLETO text are separate members, and either can be set without
        ''' the other.
        ''' </summary>
        Private fOLLETO_Titulo_Explicacion_GeneralField As String
        
        ''' <summary>
        ''' Long text is allowed, since String has no length limit here. XmlSerializer escapes
        ''' characters such as &lt; and &amp; when writing and restores them when reading, so the
        ''' receiver gets the original text back.
        ''' </summary>
        Private fOLLETO_Explicacion_GeneralField As String
        
        ''' <summary>
        ''' The SituacionInmueble_ fields hold the address in parts. No member here joins them into
        ''' one line, so any formatted address is built by the caller.
        ''' </summary>
        Private situacionInmueble_CalleField As String
        
        ''' <summary>
        ''' Kept as text, so a value like "12B" fits as well as plain digits.
        ''' </summary>
        Private situacionInmueble_NumeroField As String
        
        Private situacionInmueble_PortalField As String
        
        ''' <summary>
        ''' Kept as text, so a value such as "3" or a word is stored unchanged and never converted.
        ''' </summary>
        Private situacionInmueble_PlantaField As String
        
        Private situacionInmueble_LetraField As String
        
        Private situacionInmueble_LocalidadField As String
        
        Private situacionInmueble_ProvinciaField As String
        
        Private situacionInmueble_ZonaField As String
        
        ''' <summary>
        ''' Like the other members ending in Vacio, this is an ordinary String carried in the XML.
        ''' No code in this class reads or fills it.
        ''' </summary>
        Private situacionInmueble_VacioField As String
        
        ''' <summary>
        ''' The three area values are kept independently. Nothing checks that one is larger than
        ''' another or that any of them is numeric.
        ''' </summary>
        Private caracteristicas_Metros_TotalesField As String
        
        Private caracteristicas_Metros_UtilesField As String
        
        ''' <summary>
        ''' This spelling is repeated in the property and so in the element name. Changing it on one
        ''' side only breaks the match with the receiver.
        ''' </summary>
        Private caracteristicas_Metros_CostruidosField As String
        
        ''' <summary>
        ''' Room and part counts are separate strings. A value such as "2" is never parsed, so
        ''' non-numeric text is sent just as well.
        ''' </summary>
        Private caracteristicas_Numero_DormitoriosField As String
        
        Private caracteristicas_Numero_GarajesField As String
        
        ''' <summary>
        ''' The field name holds the letter ñ. Keep it as written, since binary serialization
        ''' records field names.
        ''' </summary>
        Private caracteristicas_Numero_BañosField As String
        
        Private caracteristicas_Numero_AseosField As String
        
        Private caracteristicas_Numero_TrasterosField As String
        
        Private caracteristicas_Numero_AscensoresField As String
        
        ''' <summary>
        ''' Yes/no values like this one are strings, not Boolean. Each side must agree on the text
        ''' it uses for true and false, and any other text passes through.
        ''' </summary>
        Private caracteristicas_Piso_AmuebladoField As String
        
        Private caracteristicas_Cocina_AmuebladaField As String
        
        Private caracteristicas_Piso_NuevoField As String
        
        ''' <summary>
        ''' Year kept as text. "" and Nothing stay distinct, and a value such as "1975" is never
        ''' range-checked.
        ''' </summary>
        Private caracteristicas_Año_ConstrucciónField As String
        
        ''' <summary>
        ''' The rating, emissions and consumption values are three independent strings, and none is
        ''' computed from another.
        ''' </summary>
        Private caracteristicas_Calificacion_EnergeticaField As String
        
        Private caracteristicas_EmisionesCO2Field As String
        
        Private caracteristicas_ConsumoEnergiaField As String
        
        Private caracteristicas_Vacio_CaracteristicasField As String
        
        ''' <summary>
        ''' Each installation value is its own String, so setting one leaves the others as they
        ''' were.
        ''' </summary>
        Private instalaciones_de_GasField As String
        
        Private instalaciones_de_ElectricidadField As String
        
        Private instalaciones_de_TeléfonoField As String
        
        Private instalaciones_de_InternetField As String
        
        Private disponibilidad_FibraOpticaField As String
        
        Private instalaciones_OtrasField As String
        
        Private instalaciones_VacioField As String
        
        ''' <summary>
        ''' X and Y are stored as separate strings, so a pair can be half set, with X holding text
        ''' and Y still Nothing.
        ''' </summary>
        Private otros_Coordenada_X_en_PlanoField As String
        
        Private otros_Coordenada_Y_en_PlanoField As String
        
        Private otros_Identificación_PlanoField As String
        
        Private otros_Otros_Datos_PlanoField As String
        
        ''' <summary>
        ''' A single string. This class carries no binary data, only text.
        ''' </summary>
        Private otros_Foto_ElegidaField As String
        
        Private iNMUEBLE_BORRADOField As String
        
        ''' <summary>
        ''' Free text with no length limit here, sent as the text of one element.
        ''' </summary>
        Private notaField As String
        
        ''' <summary>
        ''' Text, not Boolean, so whoever writes and reads it decides the accepted spellings.
        ''' </summary>
        Private aviso_SiNoField As String
        
        Private aviso_FechaField As String
        
        Private aviso_HoraField As String
        
        Private aviso_TextoField As String
        
        Private otros_VacioField As String
        
        ''' <summary>
        ''' The ventas_ fields hold sale figures as separate strings, and none is derived from
        ''' another inside the class.
        ''' </summary>
        Private ventas_Precio_VentaField As String
        
        Private ventas_Fecha_de_VentaField As String
        
        Private ventas_Reserva_VentaField As String
        
        ''' <summary>
        ''' The Contrato, Efecto and Hipoteca groups share one shape: an amount, a number of
        ''' instalments, a from/to pair, a payment type and a total. Each field is independent, so a
        ''' total is never checked against amount times instalments. For example, 1000 with 12
        ''' instalments and a total of "5000" is accepted as is.
        ''' </summary>
        Private ventas_Al_ContratoField As String
        
        Private ventas_Cuotas_ContratoField As String
        
        Private ventas_Desde_el_ContratoField As String
        
        Private ventas_Hasta_el_ContratoField As String
        
        Private ventas_Tipo_de_Pago_ContratoField As String
        
        Private ventas_Importe_Total_al_ContratoField As String
        
        Private ventas_Al_EfectoField As String
        
        Private ventas_Cuotas_EfectoField As String
        
        Private ventas_Desde_el_EfectoField As String
        
        Private ventas_Hasta_el_EfectoField As String
        
        Private ventas_Tipo_de_Pago_EfectoField As String
        
        Private ventas_Importe_Total_al_EfectoField As String
        
        ''' <summary>
        ''' The Hipoteca group mirrors the Contrato and Efecto groups field for field. Its
        ''' declaration order matters because properties are serialized in that order.
        ''' </summary>
        Private ventas_Al_realizar_HipotecaField As String
        
        Private ventas_Cuotas_HipotecaField As String
        
        Private ventas_Desde_la_HipotecaField As String
        
        Private ventas_Hasta_la_HipotecaField As String
        
        Private ventas_Tipo_de_Pago_HipotecaField As String
        
        Private ventas_Importe_Total_de_la_HipotecaField As String
        
        ''' <summary>
        ''' The IVA percentage and the IVA amount are stored separately. With "21" and a price of
        ''' "100000", the class does not produce "21000", so a caller must set it.
        ''' </summary>
        Private ventas_Porcentaje_IVA_VentaField As String
        
        Private ventas_Importe_IVA_VentaField As String
        
        Private ventas_Precio_Total_VentaField As String
        
        Private ventas_Importe_TotalField As String
        
        Private ventas_Comision_VentaField As String
        
        Private ventas_Porcentaje_Comision_VentaField As String
        
        ''' <summary>
        ''' Interest, years and payments per year are held as three plain strings, and nothing here
        ''' computes a figure from them.
        ''' </summary>
        Private ventas_Interes_Anual_HipotecaField As String
        
        Private ventas_Numero_Años_HipotecaField As String
        
        Private ventas_Pagos_Anuales_HipotecaField As String
        
        ''' <summary>
        ''' VACIO is upper case here and Vacio elsewhere. XML names are case-sensitive, so each
        ''' spelling is its own element and they must not be unified.
        ''' </summary>
        Private ventas_VACIOField As String
        
        ''' <summary>
        ''' The alquiler_ fields hold rental figures as separate strings, with no total kept in step
        ''' with its parts.
        ''' </summary>
        Private alquiler_TotalReciboField As String
        
        Private alquiler_Importe_NetoField As String
        
        Private alquiler_ComunidadField As String
        
        Private alquiler_InterComunidadField As String
        
        Private alquiler_Forma_de_PagoField As String
        
        Private alquiler_Forma_de_CobroField As String
        
        Private alquiler_Comision_AlquilerField As String
        
        Private alquiler_Porcentaje_ComisionField As String
        
        ''' <summary>
        ''' The property Alquiler_Fecha_Contrado_Desde uses the same letters. Binary-serialized data
        ''' also depends on this exact field name.
        ''' </summary>
        Private alquiler_Fecha_Contrado_DesdeField As String
        
        Private alquiler_Fecha_Contrato_HastaField As String
        
        Private alquiler_Fecha_Primer_VencimientoField As String
        
        Private alquiler_Importe_GeneralField As String
        
        ''' <summary>
        ''' Kept as text like the other rental figures, and never parsed here.
        ''' </summary>
        Private alquiler_Reserva_AlquilerField As String
        
        Private alquiler_VacioField As String
        
        ''' <summary>
        ''' XmlSerializer writes elements in the order the public properties are declared, so moving
        ''' or inserting a property changes the element order of every record sent. A property left
        ''' as Nothing is omitted from the XML, while an empty string is written as an empty
        ''' element. On read, an absent element leaves the property Nothing, so readers must handle
        ''' both Nothing and "".
        ''' </summary>
        Public Property REFERENCIA() As String
            Get
                ' Returns the last value assigned, or Nothing if none was. No default text is
                ' supplied.
                Return Me.rEFERENCIAField
            End Get
            Set
                ' Stored exactly as given, without trimming or case change, so " A1" and "A1"
                ' differ for any code that compares them.
                Me.rEFERENCIAField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reference values are plain text. No uniqueness, format or existence check is made here,
        ''' so two records with the same REFERENCIA, or a reference to a record that does not exist,
        ''' are both accepted.
        ''' </summary>
        Public Property REFERENCIA_INMOBILIARIA() As String
            Get
                Return Me.rEFERENCIA_INMOBILIARIAField
            End Get
            Set
                Me.rEFERENCIA_INMOBILIARIAField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set and read independently of REFERENCIA_CLIENTES_COMPRAR and
        ''' REFERENCIA_CLIENTES_INTERESADOS, so the three can disagree.
        ''' </summary>
        Public Property REFERENCIA_CLIENTES_ALQUILAN() As String
            Get
                Return Me.rEFERENCIA_CLIENTES_ALQUILANField
            End Get
            Set
                Me.rEFERENCIA_CLIENTES_ALQUILANField = value
            End Set
        End Property
        
        Public Property REFERENCIA_CLIENTES_COMPRAR() As String
            Get
                Return Me.rEFERENCIA_CLIENTES_COMPRARField
            End Get
            Set
                Me.rEFERENCIA_CLIENTES_COMPRARField = value
            End Set
        End Property
        
        Public Property REFERENCIA_CLIENTES_INTERESADOS() As String
            Get
                Return Me.rEFERENCIA_CLIENTES_INTERESADOSField
            End Get
            Set
                Me.rEFERENCIA_CLIENTES_INTERESADOSField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A reference to another record is held only as a string. No object link is kept, so
        ''' changing the other record's REFERENCIA does not update this value.
        ''' </summary>
        Public Property REFERENCIA_PROPIETARIO() As String
            Get
                Return Me.rEFERENCIA_PROPIETARIOField
            End Get
            Set
                Me.rEFERENCIA_PROPIETARIOField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name on the wire is this exact mixed-case spelling, which differs from the
        ''' upper-case reference properties above.
        ''' </summary>
        Public Property Referencia_Catastral() As String
            Get
                Return Me.referencia_CatastralField
            End Get
            Set
                Me.referencia_CatastralField = value
            End Set
        End Property
        
        ''' <summary>
        ''' BORRADO and INMUEBLE_BORRADO are separate elements. Setting one leaves the other
        ''' unchanged, and nothing here keeps them in agreement.
        ''' </summary>
        Public Property BORRADO() As String
            Get
                Return Me.bORRADOField
            End Get
            Set
                Me.bORRADOField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain pass-through. Its value is neither checked nor used anywhere in this class.
        ''' </summary>
        Public Property SIN_UTILIZAR() As String
            Get
                Return Me.sIN_UTILIZARField
            End Get
            Set
                Me.sIN_UTILIZARField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Dates are untyped text, not xs:date, so no format is enforced. An empty or unparseable
        ''' date is accepted and reaches the receiver as written.
        ''' </summary>
        Public Property Fecha_de_Alta_Inmueble() As String
            Get
                ' Returns the text as stored. A caller that needs a Date must parse it and handle
                ' failure, since "" or any other text may be here.
                Return Me.fecha_de_Alta_InmuebleField
            End Get
            Set
                Me.fecha_de_Alta_InmuebleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns whatever text was assigned, with no mapping to a fixed set of values.
        ''' </summary>
        Public Property Tipo_Inmueble() As String
            Get
                Return Me.tipo_InmuebleField
            End Get
            Set
                Me.tipo_InmuebleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name contains a non-ASCII letter. It must stay identical, including accent
        ''' and Unicode composition, because a precomposed and a decomposed form are different XML
        ''' names.
        ''' </summary>
        Public Property Situación_del_Inmueble() As String
            Get
                Return Me.situación_del_InmuebleField
            End Get
            Set
                Me.situación_del_InmuebleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amounts are text and pass through the serializer unchanged. The decimal separator and
        ''' digit grouping are whatever the sender used, for example "1.234,50" or "1234.50", and
        ''' both sides must agree on one format.
        ''' </summary>
        Public Property GASTOS_Comunidad_Mensual() As String
            Get
                ' A caller parsing this must use the sender's culture. Under a comma-decimal
                ' culture "1.234,50" reads as 1234.5, but an invariant-culture parse of the same
                ' text does not give 1234.5.
                Return Me.gASTOS_Comunidad_MensualField
            End Get
            Set
                Me.gASTOS_Comunidad_MensualField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of GASTOS_Comunidad_Mensual. Setting one never changes the other.
        ''' </summary>
        Public Property GASTOS_Inter_Comunidad_Mensual() As String
            Get
                Return Me.gASTOS_Inter_Comunidad_MensualField
            End Get
            Set
                Me.gASTOS_Inter_Comunidad_MensualField = value
            End Set
        End Property
        
        Public Property FOLLETO_Titulo_Explicacion_General() As String
            Get
                Return Me.fOLLETO_Titulo_Explicacion_GeneralField
            End Get
            Set
                Me.fOLLETO_Titulo_Explicacion_GeneralField = value
            End Set
        End Property
        
        Public Property FOLLETO_Explicacion_General() As String
            Get
                Return Me.fOLLETO_Explicacion_GeneralField
            End Get
            Set
                Me.fOLLETO_Explicacion_GeneralField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Street text only. The number, portal, floor and letter travel in their own elements.
        ''' </summary>
        Public Property SituacionInmueble_Calle() As String
            Get
                Return Me.situacionInmueble_CalleField
            End Get
            Set
                Me.situacionInmueble_CalleField = value
            End Set
        End Property
        
        Public Property SituacionInmueble_Numero() As String
            Get
                Return Me.situacionInmueble_NumeroField
            End Get
            Set
                Me.situacionInmueble_NumeroField = value
            End Set
        End Property
        
        Public Property SituacionInmueble_Portal() As String
            Get
                Return Me.situacionInmueble_PortalField
            End Get
            Set
                Me.situacionInmueble_PortalField = value
            End Set
        End Property
        
        Public Property SituacionInmueble_Planta() As String
            Get
                Return Me.situacionInmueble_PlantaField
            End Get
            Set
                Me.situacionInmueble_PlantaField = value
            End Set
        End Property
        
        Public Property SituacionInmueble_Letra() As String
            Get
                Return Me.situacionInmueble_LetraField
            End Get
            Set
                Me.situacionInmueble_LetraField = value
            End Set
        End Property
        
        Public Property SituacionInmueble_Localidad() As String
            Get
                Return Me.situacionInmueble_LocalidadField
            End Get
            Set
                Me.situacionInmueble_LocalidadField = value
            End Set
        End Property
        
        Public Property SituacionInmueble_Provincia() As String
            Get
                Return Me.situacionInmueble_ProvinciaField
            End Get
            Set
                Me.situacionInmueble_ProvinciaField = value
            End Set
        End Property
        
        Public Property SituacionInmueble_Zona() As String
            Get
                Return Me.situacionInmueble_ZonaField
            End Get
            Set
                Me.situacionInmueble_ZonaField = value
            End Set
        End Property
        
        Public Property SituacionInmueble_Vacio() As String
            Get
                Return Me.situacionInmueble_VacioField
            End Get
            Set
                Me.situacionInmueble_VacioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored text. Comparing areas as strings orders "90" after "120", so numeric
        ''' comparison needs parsing first.
        ''' </summary>
        Public Property Caracteristicas_Metros_Totales() As String
            Get
                Return Me.caracteristicas_Metros_TotalesField
            End Get
            Set
                Me.caracteristicas_Metros_TotalesField = value
            End Set
        End Property
        
        Public Property Caracteristicas_Metros_Utiles() As String
            Get
                Return Me.caracteristicas_Metros_UtilesField
            End Get
            Set
                Me.caracteristicas_Metros_UtilesField = value
            End Set
        End Property
        
        Public Property Caracteristicas_Metros_Costruidos() As String
            Get
                Return Me.caracteristicas_Metros_CostruidosField
            End Get
            Set
                Me.caracteristicas_Metros_CostruidosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Counts are text too. "0", "" and Nothing are three different values on the wire: an
        ''' element holding 0, an empty element, and no element at all.
        ''' </summary>
        Public Property Caracteristicas_Numero_Dormitorios() As String
            Get
                ' Integer.Parse throws on both Nothing and "", while Integer.TryParse returns
                ' False for both. Callers should pick the behaviour they want before converting.
                Return Me.caracteristicas_Numero_DormitoriosField
            End Get
            Set
                Me.caracteristicas_Numero_DormitoriosField = value
            End Set
        End Property
        
        Public Property Caracteristicas_Numero_Garajes() As String
            Get
                Return Me.caracteristicas_Numero_GarajesField
            End Get
            Set
                Me.caracteristicas_Numero_GarajesField = value
            End Set
        End Property
        
        Public Property Caracteristicas_Numero_Baños() As String
            Get
                Return Me.caracteristicas_Numero_BañosField
            End Get
            Set
                Me.caracteristicas_Numero_BañosField = value
            End Set
        End Property
        
        Public Property Caracteristicas_Numero_Aseos() As String
            Get
                Return Me.caracteristicas_Numero_AseosField
            End Get
            Set
                Me.caracteristicas_Numero_AseosField = value
            End Set
        End Property
        
        Public Property Caracteristicas_Numero_Trasteros() As String
            Get
                Return Me.caracteristicas_Numero_TrasterosField
            End Get
            Set
                Me.caracteristicas_Numero_TrasterosField = value
            End Set
        End Property
        
        Public Property Caracteristicas_Numero_Ascensores() As String
            Get
                Return Me.caracteristicas_Numero_AscensoresField
            End Get
            Set
                Me.caracteristicas_Numero_AscensoresField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A flag as text. Any spelling is stored, and no value is turned into True or False here.
        ''' </summary>
        Public Property Caracteristicas_Piso_Amueblado() As String
            Get
                Return Me.caracteristicas_Piso_AmuebladoField
            End Get
            Set
                Me.caracteristicas_Piso_AmuebladoField = value
            End Set
        End Property
        
        Public Property Caracteristicas_Cocina_Amueblada() As String
            Get
                Return Me.caracteristicas_Cocina_AmuebladaField
            End Get
            Set
                Me.caracteristicas_Cocina_AmuebladaField = value
            End Set
        End Property
        
        Public Property Caracteristicas_Piso_Nuevo() As String
            Get
                Return Me.caracteristicas_Piso_NuevoField
            End Get
            Set
                Me.caracteristicas_Piso_NuevoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name holds non-ASCII letters. Keep it exactly as written so the element name does
        ''' not change.
        ''' </summary>
        Public Property Caracteristicas_Año_Construcción() As String
            Get
                Return Me.caracteristicas_Año_ConstrucciónField
            End Get
            Set
                Me.caracteristicas_Año_ConstrucciónField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text. No list of allowed ratings is checked.
        ''' </summary>
        Public Property Caracteristicas_Calificacion_Energetica() As String
            Get
                Return Me.caracteristicas_Calificacion_EnergeticaField
            End Get
            Set
                Me.caracteristicas_Calificacion_EnergeticaField = value
            End Set
        End Property
        
        Public Property Caracteristicas_EmisionesCO2() As String
            Get
                Return Me.caracteristicas_EmisionesCO2Field
            End Get
            Set
                Me.caracteristicas_EmisionesCO2Field = value
            End Set
        End Property
        
        Public Property Caracteristicas_ConsumoEnergia() As String
            Get
                Return Me.caracteristicas_ConsumoEnergiaField
            End Get
            Set
                Me.caracteristicas_ConsumoEnergiaField = value
            End Set
        End Property
        
        Public Property Caracteristicas_Vacio_Caracteristicas() As String
            Get
                Return Me.caracteristicas_Vacio_CaracteristicasField
            End Get
            Set
                Me.caracteristicas_Vacio_CaracteristicasField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set and read on its own, with no link to the other Instalaciones_ members.
        ''' </summary>
        Public Property Instalaciones_de_Gas() As String
            Get
                Return Me.instalaciones_de_GasField
            End Get
            Set
                Me.instalaciones_de_GasField = value
            End Set
        End Property
        
        Public Property Instalaciones_de_Electricidad() As String
            Get
                Return Me.instalaciones_de_ElectricidadField
            End Get
            Set
                Me.instalaciones_de_ElectricidadField = value
            End Set
        End Property
        
        Public Property Instalaciones_de_Teléfono() As String
            Get
                Return Me.instalaciones_de_TeléfonoField
            End Get
            Set
                Me.instalaciones_de_TeléfonoField = value
            End Set
        End Property
        
        Public Property Instalaciones_de_Internet() As String
            Get
                Return Me.instalaciones_de_InternetField
            End Get
            Set
                Me.instalaciones_de_InternetField = value
            End Set
        End Property
        
        Public Property Disponibilidad_FibraOptica() As String
            Get
                Return Me.disponibilidad_FibraOpticaField
            End Get
            Set
                Me.disponibilidad_FibraOpticaField = value
            End Set
        End Property
        
        Public Property Instalaciones_Otras() As String
            Get
                Return Me.instalaciones_OtrasField
            End Get
            Set
                Me.instalaciones_OtrasField = value
            End Set
        End Property
        
        Public Property Instalaciones_Vacio() As String
            Get
                Return Me.instalaciones_VacioField
            End Get
            Set
                Me.instalaciones_VacioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Coordinates are text, and no numeric range or format is checked here.
        ''' </summary>
        Public Property Otros_Coordenada_X_en_Plano() As String
            Get
                ' Culture matters if this is parsed: "1,5" is 1.5 under a comma-decimal culture,
                ' but not under the invariant one.
                Return Me.otros_Coordenada_X_en_PlanoField
            End Get
            Set
                Me.otros_Coordenada_X_en_PlanoField = value
            End Set
        End Property
        
        Public Property Otros_Coordenada_Y_en_Plano() As String
            Get
                Return Me.otros_Coordenada_Y_en_PlanoField
            End Get
            Set
                Me.otros_Coordenada_Y_en_PlanoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Its name holds an accented letter, so the element name must keep it exactly.
        ''' </summary>
        Public Property Otros_Identificación_Plano() As String
            Get
                Return Me.otros_Identificación_PlanoField
            End Get
            Set
                Me.otros_Identificación_PlanoField = value
            End Set
        End Property
        
        Public Property Otros_Otros_Datos_Plano() As String
            Get
                Return Me.otros_Otros_Datos_PlanoField
            End Get
            Set
                Me.otros_Otros_Datos_PlanoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored text unchanged. This class never resolves it to a file or image.
        ''' </summary>
        Public Property Otros_Foto_Elegida() As String
            Get
                Return Me.otros_Foto_ElegidaField
            End Get
            Set
                Me.otros_Foto_ElegidaField = value
            End Set
        End Property
        
        Public Property INMUEBLE_BORRADO() As String
            Get
                ' Read independently of BORRADO. Code that decides whether a record is removed
                ' must choose which of the two values it uses.
                Return Me.iNMUEBLE_BORRADOField
            End Get
            Set
                Me.iNMUEBLE_BORRADOField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Spelled Nota here, while the owner record uses NOTAS. They are different element names
        ''' in different types.
        ''' </summary>
        Public Property Nota() As String
            Get
                Return Me.notaField
            End Get
            Set
                Me.notaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four Aviso_ values are independent strings. Nothing ties them together, so a record
        ''' can carry a date and time with no text, or the reverse.
        ''' </summary>
        Public Property Aviso_SiNo() As String
            Get
                ' Returns text, not a Boolean, so callers compare strings to decide whether the
                ' reminder applies.
                Return Me.aviso_SiNoField
            End Get
            Set
                Me.aviso_SiNoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text like Aviso_Hora. Combining the two into one moment is left to the caller.
        ''' </summary>
        Public Property Aviso_Fecha() As String
            Get
                Return Me.aviso_FechaField
            End Get
            Set
                Me.aviso_FechaField = value
            End Set
        End Property
        
        Public Property Aviso_Hora() As String
            Get
                Return Me.aviso_HoraField
            End Get
            Set
                Me.aviso_HoraField = value
            End Set
        End Property
        
        Public Property Aviso_Texto() As String
            Get
                Return Me.aviso_TextoField
            End Get
            Set
                Me.aviso_TextoField = value
            End Set
        End Property
        
        Public Property Otros_Vacio() As String
            Get
                Return Me.otros_VacioField
            End Get
            Set
                Me.otros_VacioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The price is stored as sent and is not linked to the other sale amounts in this class.
        ''' </summary>
        Public Property Ventas_Precio_Venta() As String
            Get
                ' Returns the price text as stored. Callers that add or compare prices must parse
                ' it with the sender's number format.
                Return Me.ventas_Precio_VentaField
            End Get
            Set
                Me.ventas_Precio_VentaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text date, separate from the contract and mortgage date pairs.
        ''' </summary>
        Public Property Ventas_Fecha_de_Venta() As String
            Get
                Return Me.ventas_Fecha_de_VentaField
            End Get
            Set
                Me.ventas_Fecha_de_VentaField = value
            End Set
        End Property
        
        Public Property Ventas_Reserva_Venta() As String
            Get
                Return Me.ventas_Reserva_VentaField
            End Get
            Set
                Me.ventas_Reserva_VentaField = value
            End Set
        End Property
        
        Public Property Ventas_Al_Contrato() As String
            Get
                Return Me.ventas_Al_ContratoField
            End Get
            Set
                Me.ventas_Al_ContratoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Instalment count as text. It is not multiplied with Ventas_Al_Contrato to give
        ''' Ventas_Importe_Total_al_Contrato.
        ''' </summary>
        Public Property Ventas_Cuotas_Contrato() As String
            Get
                Return Me.ventas_Cuotas_ContratoField
            End Get
            Set
                Me.ventas_Cuotas_ContratoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Desde/Hasta pair is two independent strings. Nothing checks that the first comes
        ''' before the second, or that either holds a date.
        ''' </summary>
        Public Property Ventas_Desde_el_Contrato() As String
            Get
                Return Me.ventas_Desde_el_ContratoField
            End Get
            Set
                Me.ventas_Desde_el_ContratoField = value
            End Set
        End Property
        
        Public Property Ventas_Hasta_el_Contrato() As String
            Get
                Return Me.ventas_Hasta_el_ContratoField
            End Get
            Set
                Me.ventas_Hasta_el_ContratoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A free-text payment type. No fixed set of values is checked.
        ''' </summary>
        Public Property Ventas_Tipo_de_Pago_Contrato() As String
            Get
                Return Me.ventas_Tipo_de_Pago_ContratoField
            End Get
            Set
                Me.ventas_Tipo_de_Pago_ContratoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set only by callers. Changing Ventas_Al_Contrato or Ventas_Cuotas_Contrato does not
        ''' refresh it.
        ''' </summary>
        Public Property Ventas_Importe_Total_al_Contrato() As String
            Get
                Return Me.ventas_Importe_Total_al_ContratoField
            End Get
            Set
                Me.ventas_Importe_Total_al_ContratoField = value
            End Set
        End Property
        
        Public Property Ventas_Al_Efecto() As String
            Get
                Return Me.ventas_Al_EfectoField
            End Get
            Set
                Me.ventas_Al_EfectoField = value
            End Set
        End Property
        
        Public Property Ventas_Cuotas_Efecto() As String
            Get
                Return Me.ventas_Cuotas_EfectoField
            End Get
            Set
                Me.ventas_Cuotas_EfectoField = value
            End Set
        End Property
        
        Public Property Ventas_Desde_el_Efecto() As String
            Get
                Return Me.ventas_Desde_el_EfectoField
            End Get
            Set
                Me.ventas_Desde_el_EfectoField = value
            End Set
        End Property
        
        Public Property Ventas_Hasta_el_Efecto() As String
            Get
                Return Me.ventas_Hasta_el_EfectoField
            End Get
            Set
                Me.ventas_Hasta_el_EfectoField = value
            End Set
        End Property
        
        Public Property Ventas_Tipo_de_Pago_Efecto() As String
            Get
                Return Me.ventas_Tipo_de_Pago_EfectoField
            End Get
            Set
                Me.ventas_Tipo_de_Pago_EfectoField = value
            End Set
        End Property
        
        Public Property Ventas_Importe_Total_al_Efecto() As String
            Get
                Return Me.ventas_Importe_Total_al_EfectoField
            End Get
            Set
                Me.ventas_Importe_Total_al_EfectoField = value
            End Set
        End Property
        
        Public Property Ventas_Al_realizar_Hipoteca() As String
            Get
                Return Me.ventas_Al_realizar_HipotecaField
            End Get
            Set
                Me.ventas_Al_realizar_HipotecaField = value
            End Set
        End Property
        
        Public Property Ventas_Cuotas_Hipoteca() As String
            Get
                Return Me.ventas_Cuotas_HipotecaField
            End Get
            Set
                Me.ventas_Cuotas_HipotecaField = value
            End Set
        End Property
        
        Public Property Ventas_Desde_la_Hipoteca() As String
            Get
                Return Me.ventas_Desde_la_HipotecaField
            End Get
            Set
                Me.ventas_Desde_la_HipotecaField = value
            End Set
        End Property
        
        Public Property Ventas_Hasta_la_Hipoteca() As String
            Get
                Return Me.ventas_Hasta_la_HipotecaField
            End Get
            Set
                Me.ventas_Hasta_la_HipotecaField = value
            End Set
        End Property
        
        Public Property Ventas_Tipo_de_Pago_Hipoteca() As String
            Get
                Return Me.ventas_Tipo_de_Pago_HipotecaField
            End Get
            Set
                Me.ventas_Tipo_de_Pago_HipotecaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Not derived from the other Hipoteca members, so it keeps its value until assigned again.
        ''' </summary>
        Public Property Ventas_Importe_Total_de_la_Hipoteca() As String
            Get
                Return Me.ventas_Importe_Total_de_la_HipotecaField
            End Get
            Set
                Me.ventas_Importe_Total_de_la_HipotecaField = value
            End Set
        End Property
        
        Public Property Ventas_Porcentaje_IVA_Venta() As String
            Get
                Return Me.ventas_Porcentaje_IVA_VentaField
            End Get
            Set
                Me.ventas_Porcentaje_IVA_VentaField = value
            End Set
        End Property
        
        Public Property Ventas_Importe_IVA_Venta() As String
            Get
                Return Me.ventas_Importe_IVA_VentaField
            End Get
            Set
                Me.ventas_Importe_IVA_VentaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Totals are stored, not computed. This class does not derive them from
        ''' Ventas_Precio_Venta, Ventas_Porcentaje_IVA_Venta or Ventas_Importe_IVA_Venta. For
        ''' example, setting Ventas_Precio_Venta to "100000" leaves Ventas_Precio_Total_Venta at its
        ''' earlier value. A caller that changes one amount must update the related ones itself.
        ''' </summary>
        Public Property Ventas_Precio_Total_Venta() As String
            Get
                Return Me.ventas_Precio_Total_VentaField
            End Get
            Set
                Me.ventas_Precio_Total_VentaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another stored total, independent of Ventas_Precio_Total_Venta and every partial amount.
        ''' </summary>
        Public Property Ventas_Importe_Total() As String
            Get
                Return Me.ventas_Importe_TotalField
            End Get
            Set
                Me.ventas_Importe_TotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The commission amount is stored as given, and never recalculated from the price and
        ''' percentage.
        ''' </summary>
        Public Property Ventas_Comision_Venta() As String
            Get
                Return Me.ventas_Comision_VentaField
            End Get
            Set
                Me.ventas_Comision_VentaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Percentage and amount are kept apart. Setting one does not recalculate the other.
        ''' </summary>
        Public Property Ventas_Porcentaje_Comision_Venta() As String
            Get
                Return Me.ventas_Porcentaje_Comision_VentaField
            End Get
            Set
                Me.ventas_Porcentaje_Comision_VentaField = value
            End Set
        End Property
        
        Public Property Ventas_Interes_Anual_Hipoteca() As String
            Get
                Return Me.ventas_Interes_Anual_HipotecaField
            End Get
            Set
                Me.ventas_Interes_Anual_HipotecaField = value
            End Set
        End Property
        
        Public Property Ventas_Numero_Años_Hipoteca() As String
            Get
                Return Me.ventas_Numero_Años_HipotecaField
            End Get
            Set
                Me.ventas_Numero_Años_HipotecaField = value
            End Set
        End Property
        
        Public Property Ventas_Pagos_Anuales_Hipoteca() As String
            Get
                Return Me.ventas_Pagos_Anuales_HipotecaField
            End Get
            Set
                Me.ventas_Pagos_Anuales_HipotecaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An ordinary String element with the upper-case spelling VACIO, read by nothing in this
        ''' class.
        ''' </summary>
        Public Property Ventas_VACIO() As String
            Get
                Return Me.ventas_VACIOField
            End Get
            Set
                Me.ventas_VACIOField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rental amounts follow the same rule as sale amounts. They are text passed unchanged,
        ''' with no total derived from its parts.
        ''' </summary>
        Public Property Alquiler_TotalRecibo() As String
            Get
                Return Me.alquiler_TotalReciboField
            End Get
            Set
                ' For example, a net amount of "800" and a comunidad of "50" do not produce "850"
                ' here. The setter keeps whatever total is passed.
                Me.alquiler_TotalReciboField = value
            End Set
        End Property
        
        Public Property Alquiler_Importe_Neto() As String
            Get
                Return Me.alquiler_Importe_NetoField
            End Get
            Set
                Me.alquiler_Importe_NetoField = value
            End Set
        End Property
        
        Public Property Alquiler_Comunidad() As String
            Get
                Return Me.alquiler_ComunidadField
            End Get
            Set
                Me.alquiler_ComunidadField = value
            End Set
        End Property
        
        Public Property Alquiler_InterComunidad() As String
            Get
                Return Me.alquiler_InterComunidadField
            End Get
            Set
                Me.alquiler_InterComunidadField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Payment and collection methods are separate strings, and either can be set alone.
        ''' </summary>
        Public Property Alquiler_Forma_de_Pago() As String
            Get
                Return Me.alquiler_Forma_de_PagoField
            End Get
            Set
                Me.alquiler_Forma_de_PagoField = value
            End Set
        End Property
        
        Public Property Alquiler_Forma_de_Cobro() As String
            Get
                Return Me.alquiler_Forma_de_CobroField
            End Get
            Set
                Me.alquiler_Forma_de_CobroField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like Ventas_Comision_Venta, the amount and percentage are kept apart and neither is
        ''' derived from the other.
        ''' </summary>
        Public Property Alquiler_Comision_Alquiler() As String
            Get
                Return Me.alquiler_Comision_AlquilerField
            End Get
            Set
                Me.alquiler_Comision_AlquilerField = value
            End Set
        End Property
        
        Public Property Alquiler_Porcentaje_Comision() As String
            Get
                Return Me.alquiler_Porcentaje_ComisionField
            End Get
            Set
                Me.alquiler_Porcentaje_ComisionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name is the element name on the wire. Keep every letter as it stands, or
        ''' the value stops matching.
        ''' </summary>
        Public Property Alquiler_Fecha_Contrado_Desde() As String
            Get
                Return Me.alquiler_Fecha_Contrado_DesdeField
            End Get
            Set
                Me.alquiler_Fecha_Contrado_DesdeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No check is made that this date follows Alquiler_Fecha_Contrado_Desde.
        ''' </summary>
        Public Property Alquiler_Fecha_Contrato_Hasta() As String
            Get
                Return Me.alquiler_Fecha_Contrato_HastaField
            End Get
            Set
                Me.alquiler_Fecha_Contrato_HastaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text date, with no check against the contract start or end dates.
        ''' </summary>
        Public Property Alquiler_Fecha_Primer_Vencimiento() As String
            Get
                Return Me.alquiler_Fecha_Primer_VencimientoField
            End Get
            Set
                Me.alquiler_Fecha_Primer_VencimientoField = value
            End Set
        End Property
        
        Public Property Alquiler_Importe_General() As String
            Get
                Return Me.alquiler_Importe_GeneralField
            End Get
            Set
                Me.alquiler_Importe_GeneralField = value
            End Set
        End Property
        
        Public Property Alquiler_Reserva_Alquiler() As String
            Get
                Return Me.alquiler_Reserva_AlquilerField
            End Get
            Set
                Me.alquiler_Reserva_AlquilerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An ordinary String carried in the XML, with no reader in this class.
        ''' </summary>
        Public Property Alquiler_Vacio() As String
            Get
                Return Me.alquiler_VacioField
            End Get
            Set
                Me.alquiler_VacioField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Estructura_Propietarios01 is a second flat record built the same way, with private String
    ''' fields behind pass-through properties in the same XML namespace. It shares member names such
    ''' as REFERENCIA, BORRADO and the Aviso_ group with Estructura_Inmuebles01. There is no
    ''' inheritance or common base, so changing a member in one type does not carry over to the
    ''' other. The implicit parameterless constructor must remain for XmlSerializer, as in the other
    ''' record.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5494"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Estructura_Propietarios01
        
        ''' <summary>
        ''' Starts as Nothing, like every field of this class, until REFERENCIA is assigned.
        ''' </summary>
        Private rEFERENCIAField As String
        
        ''' <summary>
        ''' Name and surnames share one string, and nothing here separates them.
        ''' </summary>
        Private nombre_ApellidosField As String
        
        Private nifField As String
        
        ''' <summary>
        ''' The identifier holds an accented letter. Binary serialization records this field name,
        ''' and the property carries the same letter in the XML name.
        ''' </summary>
        Private direcciónField As String
        
        Private poblaciónField As String
        
        Private provinciaField As String
        
        Private codigo_PostalField As String
        
        Private teléfonoField As String
        
        Private faxField As String
        
        Private movilField As String
        
        ''' <summary>
        ''' No address format is checked, so any text is stored.
        ''' </summary>
        Private e_MailField As String
        
        ''' <summary>
        ''' The account is split into five fields. Their declaration order is also their element
        ''' order on the wire.
        ''' </summary>
        Private cuenta_Corriente_IVANField As String
        
        Private cuenta_Corriente_EntidadField As String
        
        Private cuenta_Corriente_SucursalField As String
        
        Private cuenta_Corriente_DCField As String
        
        Private cuenta_Corriente_CuentaField As String
        
        ''' <summary>
        ''' Upper-case NOTAS here, a different element name from Nota in the property record.
        ''' </summary>
        Private nOTASField As String
        
        Private bORRADOField As String
        
        Private aviso_SiNoField As String
        
        Private aviso_FechaField As String
        
        Private aviso_HoraField As String
        
        Private aviso_TextoField As String
        
        ''' <summary>
        ''' Named Vacio with no prefix. It is carried like the other strings and read by nothing in
        ''' this class.
        ''' </summary>
        Private vacioField As String
        
        ''' <summary>
        ''' The owner key is plain text, with no uniqueness or format check here.
        ''' </summary>
        Public Property REFERENCIA() As String
            Get
                ' Returns the stored key or Nothing. No default value is produced.
                Return Me.rEFERENCIAField
            End Get
            Set
                ' Stored without trimming or case change, so keys that differ only in spaces or
                ' case stay distinct.
                Me.rEFERENCIAField = value
            End Set
        End Property
        
        Public Property Nombre_Apellidos() As String
            Get
                Return Me.nombre_ApellidosField
            End Get
            Set
                Me.nombre_ApellidosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as text with no format or check-character validation in this class.
        ''' </summary>
        Public Property Nif() As String
            Get
                ' Returned exactly as set, including any spaces, dashes or lower-case letters the
                ' sender used.
                Return Me.nifField
            End Get
            Set
                Me.nifField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element names here contain non-ASCII letters. Keep them exactly, or the element no
        ''' longer matches.
        ''' </summary>
        Public Property Dirección() As String
            Get
                Return Me.direcciónField
            End Get
            Set
                Me.direcciónField = value
            End Set
        End Property
        
        Public Property Población() As String
            Get
                Return Me.poblaciónField
            End Get
            Set
                Me.poblaciónField = value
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
        
        ''' <summary>
        ''' Kept as String so leading zeros survive. A numeric type would drop them.
        ''' </summary>
        Public Property Codigo_Postal() As String
            Get
                ' For example, "08001" is returned as "08001". Parsing it into an Integer would
                ' give 8001 and lose the zero.
                Return Me.codigo_PostalField
            End Get
            Set
                Me.codigo_PostalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As text, a leading zero or a leading "+" is kept as entered.
        ''' </summary>
        Public Property Teléfono() As String
            Get
                Return Me.teléfonoField
            End Get
            Set
                Me.teléfonoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fax, Teléfono and Movil are three independent strings, and any of them may be Nothing.
        ''' </summary>
        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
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
                ' Returned as stored. Any trimming or case folding before use is up to the caller.
                Return Me.e_MailField
            End Get
            Set
                Me.e_MailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The account is carried as separate elements. Nothing here joins them, checks their
        ''' lengths or verifies check digits. Because each part is a String, leading zeros are
        ''' preserved, and changing any part to a numeric type would lose them.
        ''' </summary>
        Public Property Cuenta_Corriente_IVAN() As String
            Get
                ' The element name keeps the spelling IVAN exactly as written, and changing it
                ' alters the wire name.
                Return Me.cuenta_Corriente_IVANField
            End Get
            Set
                Me.cuenta_Corriente_IVANField = value
            End Set
        End Property
        
        Public Property Cuenta_Corriente_Entidad() As String
            Get
                Return Me.cuenta_Corriente_EntidadField
            End Get
            Set
                Me.cuenta_Corriente_EntidadField = value
            End Set
        End Property
        
        Public Property Cuenta_Corriente_Sucursal() As String
            Get
                Return Me.cuenta_Corriente_SucursalField
            End Get
            Set
                Me.cuenta_Corriente_SucursalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check digits are stored as text and never recomputed from Entidad, Sucursal or Cuenta.
        ''' </summary>
        Public Property Cuenta_Corriente_DC() As String
            Get
                Return Me.cuenta_Corriente_DCField
            End Get
            Set
                Me.cuenta_Corriente_DCField = value
            End Set
        End Property
        
        Public Property Cuenta_Corriente_Cuenta() As String
            Get
                Return Me.cuenta_Corriente_CuentaField
            End Get
            Set
                Me.cuenta_Corriente_CuentaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text with no length limit in this class.
        ''' </summary>
        Public Property NOTAS() As String
            Get
                Return Me.nOTASField
            End Get
            Set
                Me.nOTASField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A text value like every other member. Nothing in this class reads it or hides a record
        ''' because of it.
        ''' </summary>
        Public Property BORRADO() As String
            Get
                ' Returns the flag text unchanged, so callers choose how to interpret it.
                Return Me.bORRADOField
            End Get
            Set
                Me.bORRADOField = value
            End Set
        End Property
        
        ''' <summary>
        ''' These reminder values are independent strings, with no check that date, time and text
        ''' are set together.
        ''' </summary>
        Public Property Aviso_SiNo() As String
            Get
                ' Text, not Boolean. The accepted spellings are decided outside this class.
                Return Me.aviso_SiNoField
            End Get
            Set
                Me.aviso_SiNoField = value
            End Set
        End Property
        
        Public Property Aviso_Fecha() As String
            Get
                Return Me.aviso_FechaField
            End Get
            Set
                Me.aviso_FechaField = value
            End Set
        End Property
        
        Public Property Aviso_Hora() As String
            Get
                Return Me.aviso_HoraField
            End Get
            Set
                Me.aviso_HoraField = value
            End Set
        End Property
        
        Public Property Aviso_Texto() As String
            Get
                Return Me.aviso_TextoField
            End Get
            Set
                Me.aviso_TextoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An ordinary String, stored and returned without use here.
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
    
    ''' <summary>
    ''' Completion arguments for the asynchronous Comprime_Data call. The result can only be read
    ''' through Result, which enforces the error and cancel checks.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Comprime_DataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the call's return values. Only element 0 is ever read, as the single String
        ''' result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments. The array is kept by
        ''' reference, not copied, so any later change to it by the creator shows through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps exception, cancelled and userState and exposes them as Error,
            ' Cancelled and UserState. RaiseExceptionIfNecessary in Result reads the first two.
            MyBase.New(exception, cancelled, userState)
            ' results may be Nothing. That fails only later, when Result indexes it after the
            ' error check passes, and it fails with NullReferenceException.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only and evaluated on each access. Every read repeats the error check and the
        ''' conversion, so a failed call throws again each time Result is read.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' This check must run before results is indexed. RaiseExceptionIfNecessary throws
                ' a TargetInvocationException wrapping Error when the call failed, and an
                ' InvalidOperationException when it was cancelled. Error is checked first. A
                ' completion handler that reads Result without first testing e.Error and
                ' e.Cancelled can therefore throw inside the handler.
                Me.RaiseExceptionIfNecessary
                ' CType of Nothing gives Nothing, so an empty reply reads as Nothing, not "". If
                ' element 0 is not a String, the Visual Basic runtime tries a conversion and may
                ' throw InvalidCastException. An empty results array throws
                ' IndexOutOfRangeException here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the asynchronous Comprime_Cartas call. It keeps the same rules as
    ''' Comprime_DataCompletedEventArgs: check Error and Cancelled before reading Result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Comprime_CartasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the return values. Only element 0 is read, as in Comprime_DataCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates it. The array is stored by reference
        ''' without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the error, cancel flag and user state to AsyncCompletedEventArgs, which
            ' exposes them to handlers.
            MyBase.New(exception, cancelled, userState)
            ' A Nothing array here leads to NullReferenceException when Result is read on a
            ' successful call.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only. Each access repeats the check and the conversion of element 0.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Throws on a failed or cancelled call before element 0 is touched, as in
                ' Comprime_DataCompletedEventArgs.
                Me.RaiseExceptionIfNecessary
                ' CType on an Object calls the Visual Basic runtime conversion, so an Integer 5 in
                ' element 0 would be read as "5", and Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for the asynchronous Comprime_Notas call, with the same error, cancel
    ''' and element-0 rules as the other Comprime results.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Comprime_NotasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the return values, of which only element 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so handlers receive it but cannot build one outside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores exception and cancelled for the check that Result makes first.
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference. Later changes to the array by its creator show through Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only. A handler should test Error and Cancelled first, or this getter may throw.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Throws on a failed or cancelled call before element 0 is touched.
                Me.RaiseExceptionIfNecessary
                ' An empty array throws IndexOutOfRangeException here, and a Nothing element
                ' returns Nothing rather than "".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
