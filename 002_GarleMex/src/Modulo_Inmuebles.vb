''' <summary>
''' Declares the fixed-width layout of a property record. Every field carries a VBFixedString width,
''' so the Visual Basic file functions pad or cut each value to that many characters, and every
''' record has the same length. Estructura_Inmueble01 splits a record into identification, address,
''' features, installations, plan and reminder data, sale terms and rental terms. All of these are
''' held as text, including amounts, dates and counts. Estructura_Inmueble01_Completa covers the
''' same span as one 3806-character string, so the detailed layout must keep adding up to that
''' total.
''' </summary>
Module Modulo_Inmuebles


    ''' <summary>
    ''' The field widths sum to exactly 3806 characters: 2433 up to FOLLETO_Explicacion_General, 211
    ''' for the address, 121 for features, 80 for installations, 243 for plan and reminder data, 467
    ''' for sales and 251 for rentals. A field's position is the sum of the widths before it, so
    ''' resizing, inserting or reordering any field shifts every later field and no longer matches
    ''' records written with the old layout.
    ''' </summary>
    Structure Estructura_Inmueble01
        <VBFixedString(8)> Dim REFERENCIA As String
        <VBFixedString(25)> Dim REFERENCIA_INMOBILIARIA As String
        ''' <summary>
        ''' These four 400-character fields take 1600 of the 3806 characters, the largest block in
        ''' the record.
        ''' </summary>
        <VBFixedString(400)> Dim REFERENCIA_CLIENTES_ALQUILAN As String
        <VBFixedString(400)> Dim REFERENCIA_CLIENTES_COMPRAR As String
        <VBFixedString(400)> Dim REFERENCIA_CLIENTES_INTERESADOS As String
        <VBFixedString(400)> Dim REFERENCIA_PROPIETARIO As String
        <VBFixedString(50)> Dim Referencia_Catastral As String
        ''' <summary>
        ''' This 3-character BORRADO and the 1-character INMUEBLE_BORRADO further down are separate
        ''' fields at different offsets.
        ''' </summary>
        <VBFixedString(3)> Dim BORRADO As String
        <VBFixedString(47)> Dim SIN_UTILIZAR As String
        <VBFixedString(10)> Dim Fecha_de_Alta_Inmueble As String
        <VBFixedString(30)> Dim Tipo_Inmueble As String
        <VBFixedString(30)> Dim Situación_del_Inmueble As String
        <VBFixedString(15)> Dim GASTOS_Comunidad_Mensual As String
        <VBFixedString(15)> Dim GASTOS_Inter_Comunidad_Mensual As String
        <VBFixedString(100)> Dim FOLLETO_Titulo_Explicacion_General As String
        <VBFixedString(500)> Dim FOLLETO_Explicacion_General As String


        ''' <summary>
        ''' The address block starts at character 2434 and spans 211 characters.
        ''' </summary>
        <VBFixedString(35)> Dim SituacionInmueble_Calle As String
        <VBFixedString(6)> Dim SituacionInmueble_Numero As String
        <VBFixedString(5)> Dim SituacionInmueble_Portal As String
        <VBFixedString(5)> Dim SituacionInmueble_Planta As String
        <VBFixedString(5)> Dim SituacionInmueble_Letra As String
        <VBFixedString(35)> Dim SituacionInmueble_Localidad As String
        <VBFixedString(35)> Dim SituacionInmueble_Provincia As String
        <VBFixedString(35)> Dim SituacionInmueble_Zona As String
        <VBFixedString(50)> Dim SituacionInmueble_Vacio As String

        ''' <summary>
        ''' Measurements, counts, yes/no flags and the year are plain text cut to their width, so a
        ''' 4-digit count such as 1000 written into a 3-character field loses a digit.
        ''' </summary>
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

        <VBFixedString(4)> Dim Caracteristicas_Año_Construcción As String

        <VBFixedString(1)> Dim Caracteristicas_Calificacion_Energetica As String
        <VBFixedString(6)> Dim Caracteristicas_EmisionesCO2 As String
        <VBFixedString(6)> Dim Caracteristicas_ConsumoEnergia As String

        <VBFixedString(50)> Dim Caracteristicas_Vacio_Caracteristicas As String

        <VBFixedString(2)> Dim Instalaciones_de_Gas As String
        <VBFixedString(2)> Dim Instalaciones_de_Electricidad As String
        <VBFixedString(2)> Dim Instalaciones_de_Teléfono As String
        <VBFixedString(2)> Dim Instalaciones_de_Internet As String
        <VBFixedString(2)> Dim Disponibilidad_FibraOptica As String
        <VBFixedString(20)> Dim Instalaciones_Otras As String
        <VBFixedString(50)> Dim Instalaciones_Vacio As String

        ''' <summary>
        ''' The plan, photo, note and reminder block starts at character 2846 and fills 243
        ''' characters; Nota is 8 characters, the same width as REFERENCIA.
        ''' </summary>
        <VBFixedString(10)> Dim Otros_Coordenada_X_en_Plano As String
        <VBFixedString(10)> Dim Otros_Coordenada_Y_en_Plano As String
        <VBFixedString(10)> Dim Otros_Identificación_Plano As String
        <VBFixedString(10)> Dim Otros_Otros_Datos_Plano As String
        <VBFixedString(3)> Dim Otros_Foto_Elegida As String
        <VBFixedString(1)> Dim INMUEBLE_BORRADO As String
        <VBFixedString(8)> Dim Nota As String
        <VBFixedString(2)> Dim Aviso_SiNo As String
        <VBFixedString(10)> Dim Aviso_Fecha As String
        <VBFixedString(5)> Dim Aviso_Hora As String
        <VBFixedString(100)> Dim Aviso_Texto As String
        <VBFixedString(74)> Dim Otros_Vacio As String

        ''' <summary>
        ''' The sales block begins at character 3089; the contract, Efecto and Hipoteca groups each
        ''' repeat the widths 15, 15, 15, 15, 10 and 15 (85 characters), so the three groups line up
        ''' field for field.
        ''' </summary>
        <VBFixedString(15)> Dim Ventas_Precio_Venta As String
        <VBFixedString(10)> Dim Ventas_Fecha_de_Venta As String

        <VBFixedString(15)> Dim Ventas_Reserva As String

        <VBFixedString(15)> Dim Ventas_Al_Contrato As String
        <VBFixedString(15)> Dim Ventas_Cuotas_Contrato As String
        <VBFixedString(15)> Dim Ventas_Desde_el_Contrato As String
        <VBFixedString(15)> Dim Ventas_Hasta_el_Contrato As String
        <VBFixedString(10)> Dim Ventas_Tipo_de_Pago_Contrato As String
        <VBFixedString(15)> Dim Ventas_Importe_Total_al_Contrato As String

        <VBFixedString(15)> Dim Ventas_Al_Efecto As String
        <VBFixedString(15)> Dim Ventas_Cuotas_Efecto As String
        <VBFixedString(15)> Dim Ventas_Desde_el_Efecto As String
        <VBFixedString(15)> Dim Ventas_Hasta_el_Efecto As String
        <VBFixedString(10)> Dim Ventas_Tipo_de_Pago_Efecto As String
        <VBFixedString(15)> Dim Ventas_Importe_Total_al_Efecto As String

        <VBFixedString(15)> Dim Ventas_Al_realizar_Hipoteca As String
        <VBFixedString(15)> Dim Ventas_Cuotas_Hipoteca As String
        <VBFixedString(15)> Dim Ventas_Desde_la_Hipoteca As String
        <VBFixedString(15)> Dim Ventas_Hasta_la_Hipoteca As String
        <VBFixedString(10)> Dim Ventas_Tipo_de_Pago_Hipoteca As String
        <VBFixedString(15)> Dim Ventas_Importe_Total_de_la_Hipoteca As String

        <VBFixedString(6)> Dim Ventas_Porcentaje_IVA_Venta As String
        <VBFixedString(15)> Dim Ventas_Importe_IVA_Venta As String
        <VBFixedString(15)> Dim Ventas_Precio_Total_Venta As String
        <VBFixedString(15)> Dim Ventas_Importe_Total As String

        <VBFixedString(15)> Dim Ventas_Comision_Venta As String
        <VBFixedString(6)> Dim Ventas_Porcentaje_Comision_Venta As String

        <VBFixedString(6)> Dim Ventas_Interes_Anual_Hipoteca As String

        <VBFixedString(3)> Dim Ventas_Numero_Años_Hipoteca As String
        <VBFixedString(3)> Dim Ventas_Pagos_Anuales_Hipoteca As String
        <VBFixedString(88)> Dim Ventas_VACIO As String

        ''' <summary>
        ''' The rental block runs from character 3556 to 3806, the end of the record;
        ''' Alquiler_Importe_General and Alquiler_Reserva_Alquiler are 10 characters, narrower than
        ''' the other 15-character rental amounts.
        ''' </summary>
        <VBFixedString(15)> Dim Alquiler_TotalRecibo As String
        <VBFixedString(15)> Dim Alquiler_Importe_Neto As String
        <VBFixedString(15)> Dim Alquiler_Comunidad As String
        <VBFixedString(15)> Dim Alquiler_InterComunidad As String
        <VBFixedString(20)> Dim Alquiler_Forma_de_Pago As String
        <VBFixedString(20)> Dim Alquiler_Forma_de_Cobro As String
        <VBFixedString(15)> Dim Alquiler_Comision_Alquiler As String
        <VBFixedString(6)> Dim Alquiler_Porcentaje_Comision As String
        <VBFixedString(10)> Dim Alquiler_Fecha_Contrado_Desde As String
        <VBFixedString(10)> Dim Alquiler_Fecha_Contrato_Hasta As String
        <VBFixedString(10)> Dim Alquiler_Fecha_Primer_Vencimiento As String
        <VBFixedString(10)> Dim Alquiler_Importe_General As String
        <VBFixedString(10)> Dim Alquiler_Reserva_Alquiler As String
        <VBFixedString(80)> Dim Alquiler_Vacio As String

    End Structure

    ''' <summary>
    ''' Holds the whole record as one 3806-character string, equal to the summed widths of
    ''' Estructura_Inmueble01, so changing either layout requires changing the other to keep them
    ''' equal.
    ''' </summary>
    Structure Estructura_Inmueble01_Completa
        <VBFixedString(3806)> Dim Total As String
    End Structure

End Module
