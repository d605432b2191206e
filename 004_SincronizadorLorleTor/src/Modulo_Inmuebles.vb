''' <summary>
''' Declares one property record as a fixed-width layout of text fields for the Visual Basic
''' random-access file functions, 3806 characters in all. Amounts, counts, dates and flags are all
''' stored as text of fixed width, so readers parse them and writers format them. The address,
''' characteristics, installations, other-data, sales and rent blocks each end with their own
''' filler. A field can therefore be added inside one of those blocks by shrinking that block's
''' filler, without moving any later field.
''' </summary>
Module Modulo_Inmuebles
    ''' <summary>
    ''' Fields up to Situación_del_Inmueble take the first 1803 characters. The two GASTOS fields
    ''' and the two FOLLETO fields bring the offset to 2433.
    ''' </summary>
    Public Structure Estructura_Inmueble01
        ''' <summary>
        ''' Same 8-character width as REFERENCIA in Estructura_Propietario01 and
        ''' Estructura_Visitas01 and as REFERENCIA_Inmueble in Estructura_Visitas01, so references
        ''' copy between them without being cut.
        ''' </summary>
        <VBFixedString(8)> Dim REFERENCIA As String
        <VBFixedString(25)> Dim REFERENCIA_INMOBILIARIA As String
        ''' <summary>
        ''' These four 400-character fields take 1600 characters, about 42% of the whole record.
        ''' </summary>
        <VBFixedString(400)> Dim REFERENCIA_CLIENTES_ALQUILAN As String
        <VBFixedString(400)> Dim REFERENCIA_CLIENTES_COMPRAR As String
        <VBFixedString(400)> Dim REFERENCIA_CLIENTES_INTERESADOS As String
        <VBFixedString(400)> Dim REFERENCIA_PROPIETARIO As String
        <VBFixedString(50)> Dim Referencia_Catastral As String
        ''' <summary>
        ''' The record also holds INMUEBLE_BORRADO, one character wide. The two deletion fields are
        ''' separate, so any code that checks or sets deletion must agree on which one it uses.
        ''' </summary>
        <VBFixedString(3)> Dim BORRADO As String
        ''' <summary>
        ''' SIN_UTILIZAR sits mid-record with fields after it, so changing its width shifts every
        ''' later field.
        ''' </summary>
        <VBFixedString(47)> Dim SIN_UTILIZAR As String
        <VBFixedString(10)> Dim Fecha_de_Alta_Inmueble As String '* CAMPO NUEVO
        <VBFixedString(30)> Dim Tipo_Inmueble As String '* CAMPO NUEVO
        <VBFixedString(30)> Dim Situación_del_Inmueble As String '* CAMPO NUEVO

        '* CAMPOS NUEVOS
        <VBFixedString(15)> Dim GASTOS_Comunidad_Mensual As String
        <VBFixedString(15)> Dim GASTOS_Inter_Comunidad_Mensual As String

        '<-CAMPO NUEVO
        <VBFixedString(100)> Dim FOLLETO_Titulo_Explicacion_General As String
        <VBFixedString(500)> Dim FOLLETO_Explicacion_General As String

        '<-CAMPOS NUEVOS
        <VBFixedString(35)> Dim SituacionInmueble_Calle As String
        <VBFixedString(6)> Dim SituacionInmueble_Numero As String
        <VBFixedString(5)> Dim SituacionInmueble_Portal As String
        <VBFixedString(5)> Dim SituacionInmueble_Planta As String
        <VBFixedString(5)> Dim SituacionInmueble_Letra As String
        <VBFixedString(35)> Dim SituacionInmueble_Localidad As String
        <VBFixedString(35)> Dim SituacionInmueble_Provincia As String
        <VBFixedString(35)> Dim SituacionInmueble_Zona As String
        <VBFixedString(50)> Dim SituacionInmueble_Vacio As String

        '<-CAMPOS NUEVOS
        <VBFixedString(10)> Dim Caracteristicas_Metros_Totales As String
        <VBFixedString(10)> Dim Caracteristicas_Metros_Utiles As String
        <VBFixedString(10)> Dim Caracteristicas_Metros_Costruidos As String
        <VBFixedString(3)> Dim Caracteristicas_Numero_Dormitorios As String
        <VBFixedString(3)> Dim Caracteristicas_Numero_Garajes As String
        <VBFixedString(3)> Dim Caracteristicas_Numero_Baños As String
        <VBFixedString(3)> Dim Caracteristicas_Numero_Aseos As String
        <VBFixedString(3)> Dim Caracteristicas_Numero_Trasteros As String
        <VBFixedString(3)> Dim Caracteristicas_Numero_Ascensores As String

        <VBFixedString(2)> Dim Caracteristicas_Piso_Amueblado As String
        <VBFixedString(2)> Dim Caracteristicas_Cocina_Amueblada As String
        <VBFixedString(2)> Dim Caracteristicas_Piso_Nuevo As String
        ''' <summary>
        ''' Four characters, so a year is held as four digits of text.
        ''' </summary>
        <VBFixedString(4)> Dim Caracteristicas_Año_Construcción As String
        <VBFixedString(1)> Dim Caracteristicas_Calificacion_Energetica As String 'NUEVO LETRA                       -A-B-C-D-E-F-G
        <VBFixedString(6)> Dim Caracteristicas_EmisionesCO2 As String 'NUEVO EMISIONES DE CO2
        <VBFixedString(6)> Dim Caracteristicas_ConsumoEnergia As String 'NUEVO CONSUMO DE ENERGIA
        <VBFixedString(50)> Dim Caracteristicas_Vacio_Caracteristicas As String 'NUEVOS CAMPOS

        ''' <summary>
        ''' The installations block is 80 characters starting at offset 2765.
        ''' </summary>
        <VBFixedString(2)> Dim Instalaciones_de_Gas As String
        <VBFixedString(2)> Dim Instalaciones_de_Electricidad As String
        <VBFixedString(2)> Dim Instalaciones_de_Teléfono As String
        <VBFixedString(2)> Dim Instalaciones_de_Internet As String
        <VBFixedString(2)> Dim Disponibilidad_FibraOptica As String 'NUEVO CAMPO DISPONIBILIDAD DE FIBRA OPTICA
        <VBFixedString(20)> Dim Instalaciones_Otras As String
        <VBFixedString(50)> Dim Instalaciones_Vacio As String 'NUEVOS CAMPOS


        '<-CAMPOS NUEVOS
        <VBFixedString(10)> Dim Otros_Coordenada_X_en_Plano As String
        <VBFixedString(10)> Dim Otros_Coordenada_Y_en_Plano As String
        <VBFixedString(10)> Dim Otros_Identificación_Plano As String
        <VBFixedString(10)> Dim Otros_Otros_Datos_Plano As String
        ''' <summary>
        ''' Three characters, so at most 999 if stored as digits.
        ''' </summary>
        <VBFixedString(3)> Dim Otros_Foto_Elegida As String
        <VBFixedString(1)> Dim INMUEBLE_BORRADO As String

        <VBFixedString(8)> Dim Nota As String 'NOTAS
        ''' <summary>
        ''' The four Aviso fields (2, 10, 5 and 100 characters) match those of
        ''' Estructura_Propietario01 width for width, so a notice can be copied between the two
        ''' records unchanged.
        ''' </summary>
        <VBFixedString(2)> Dim Aviso_SiNo As String
        <VBFixedString(10)> Dim Aviso_Fecha As String
        <VBFixedString(5)> Dim Aviso_Hora As String
        <VBFixedString(100)> Dim Aviso_Texto As String

        <VBFixedString(74)> Dim Otros_Vacio As String

        'VENTA
        <VBFixedString(15)> Dim Ventas_Precio_Venta As String              'Precio_Venta = Preciovendedor3
        <VBFixedString(10)> Dim Ventas_Fecha_de_Venta As String            'Fecha_Preciovendedor3
        <VBFixedString(15)> Dim Ventas_Reserva As String                   'Reserva1
        ''' <summary>
        ''' The Contrato, Efecto and Hipoteca groups each take 85 characters: five 15-character
        ''' fields and one 10-character payment type.
        ''' </summary>
        <VBFixedString(15)> Dim Ventas_Al_Contrato As String               'Primerpagocompra1
        <VBFixedString(15)> Dim Ventas_Cuotas_Contrato As String           'Primerpagocompra2
        <VBFixedString(15)> Dim Ventas_Desde_el_Contrato As String         'Primerpagocompra3
        <VBFixedString(15)> Dim Ventas_Hasta_el_Contrato As String         'Primerpagocompra4
        <VBFixedString(10)> Dim Ventas_Tipo_de_Pago_Contrato As String     'Primerpagocompra5
        <VBFixedString(15)> Dim Ventas_Importe_Total_al_Contrato As String 'Primerpagocompra6
        <VBFixedString(15)> Dim Ventas_Al_Efecto As String                 'Segundopagocompra1
        <VBFixedString(15)> Dim Ventas_Cuotas_Efecto As String             'Segundopagocompra2
        <VBFixedString(15)> Dim Ventas_Desde_el_Efecto As String           'Segundopagocompra3
        <VBFixedString(15)> Dim Ventas_Hasta_el_Efecto As String           'Segundopagocompra4
        <VBFixedString(10)> Dim Ventas_Tipo_de_Pago_Efecto As String       'Segundopagocompra5
        <VBFixedString(15)> Dim Ventas_Importe_Total_al_Efecto As String   'Segundopagocompra6

        <VBFixedString(15)> Dim Ventas_Al_realizar_Hipoteca As String               'ALREALIZARHIPOTECA1
        <VBFixedString(15)> Dim Ventas_Cuotas_Hipoteca As String                    'ALREALIZARHIPOTECA2
        <VBFixedString(15)> Dim Ventas_Desde_la_Hipoteca As String                  'ALREALIZARHIPOTECA3
        <VBFixedString(15)> Dim Ventas_Hasta_la_Hipoteca As String                  'ALREALIZARHIPOTECA4
        <VBFixedString(10)> Dim Ventas_Tipo_de_Pago_Hipoteca As String              'ALREALIZARHIPOTECA5
        <VBFixedString(15)> Dim Ventas_Importe_Total_de_la_Hipoteca As String       'ALREALIZARHIPOTECA6
        ''' <summary>
        ''' Percentages are six characters of text, the same width as the commission and interest
        ''' percentages below.
        ''' </summary>
        <VBFixedString(6)> Dim Ventas_Porcentaje_IVA_Venta As String                '%IVAVENTA
        <VBFixedString(15)> Dim Ventas_Importe_IVA_Venta As String                  'IMPORTEIVAVENTA
        <VBFixedString(15)> Dim Ventas_Precio_Total_Venta As String                 'PRECIOTOTALVENTA
        <VBFixedString(15)> Dim Ventas_Importe_Total As String                      'IMPORTETOTAL

        <VBFixedString(15)> Dim Ventas_Comision_Venta As String                     'Comision1
        <VBFixedString(6)> Dim Ventas_Porcentaje_Comision_Venta As String           '%COMISIONVENTA

        <VBFixedString(6)> Dim Ventas_Interes_Anual_Hipoteca As String              'INTERESANUALDELAHIPOTECA
        ''' <summary>
        ''' Years and payments per year are three characters each, so each holds at most 999 as
        ''' digits.
        ''' </summary>
        <VBFixedString(3)> Dim Ventas_Numero_Años_Hipoteca As String                'NUMEROAÑOSHIPOTECA
        <VBFixedString(3)> Dim Ventas_Pagos_Anuales_Hipoteca As String              'PAGOSANUALESHIPOTECA

        ''' <summary>
        ''' Filler for the sales block. Shrinking it for a new sales field keeps the rent block at
        ''' offset 3555.
        ''' </summary>
        <VBFixedString(88)> Dim Ventas_VACIO As String

        'ALQUILER
        <VBFixedString(15)> Dim Alquiler_TotalRecibo As String                       'GASTOSDEALQUILER
        <VBFixedString(15)> Dim Alquiler_Importe_Neto As String                      'IMPORTENETO
        <VBFixedString(15)> Dim Alquiler_Comunidad As String                         'COMUNIDAD
        <VBFixedString(15)> Dim Alquiler_InterComunidad As String                    'INTERCOMUNIDAD
        <VBFixedString(20)> Dim Alquiler_Forma_de_Pago As String                     'FORMADEPAGO
        <VBFixedString(20)> Dim Alquiler_Forma_de_Cobro As String                    'FORMADECOBRO
        <VBFixedString(15)> Dim Alquiler_Comision_Alquiler As String                 'COMISIONALQUILER
        <VBFixedString(6)> Dim Alquiler_Porcentaje_Comision As String                '%COMISION
        <VBFixedString(10)> Dim Alquiler_Fecha_Contrado_Desde As String              'FECHADESDE
        <VBFixedString(10)> Dim Alquiler_Fecha_Contrato_Hasta As String              'FECHAHASTA
        <VBFixedString(10)> Dim Alquiler_Fecha_Primer_Vencimiento As String          'FECHAVENCIMIENTO
        <VBFixedString(10)> Dim Alquiler_Importe_General As String                   'IMPORTEGENERAL

        ''' <summary>
        ''' Last field of the record. Shrinking it for a new rent field keeps the total at 3806.
        ''' </summary>
        <VBFixedString(90)> Dim Alquiler_Vacio As String
    End Structure

End Module
