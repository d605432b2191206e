''' <summary>
''' Declares the fixed-width text layout of a policy record and of a proposal record, each split
''' into eight blocks whose field widths are set by VBFixedString attributes.
''' Polizas_Completa_Estructura and Propuestas_Completa_Estructura each hold one instance of the
''' eight block types, in the same order, so a policy and a proposal have exactly the same shape.
''' The module declares no methods or shared variables. The widths matter only to code that writes
''' or reads these structures as fixed-length records, where each field's position is the sum of the
''' widths declared before it. The blocks' widths total 733, 361, 304, 168, 1940, 256, 3072 and 1000
''' characters, 7834 in all.
''' </summary>
Module Modulo_Polizas

    ''' <summary>
    ''' Holds one of each block type as a separate member, so filling one block leaves the others at
    ''' their default Nothing strings until assigned. Because this is a Structure, assigning one
    ''' variable to another copies all eight blocks rather than sharing them.
    ''' </summary>
    Structure Polizas_Completa_Estructura
        Dim Polizas01 As Polizas01_Estructura
        Dim Polizas02 As Polizas02_Estructura
        Dim Polizas03 As Polizas03_Estructura
        Dim Polizas04 As Polizas04_Estructura
        Dim Polizas05 As Polizas05_Estructura
        Dim Polizas06 As Polizas06_Estructura
        Dim Polizas07 As Polizas07_Estructura
        Dim Polizas08 As Polizas08_Estructura
    End Structure

    ''' <summary>
    ''' Reuses the eight Polizas block types under Propuestas names. A proposal block and the
    ''' matching policy block therefore have identical widths and can be assigned to each other
    ''' directly, for example Propuestas01 to Polizas01.
    ''' </summary>
    Structure Propuestas_Completa_Estructura
        Dim Propuestas01 As Polizas01_Estructura
        Dim Propuestas02 As Polizas02_Estructura
        Dim Propuestas03 As Polizas03_Estructura
        Dim Propuestas04 As Polizas04_Estructura
        Dim Propuestas05 As Polizas05_Estructura
        Dim Propuestas06 As Polizas06_Estructura
        Dim Propuestas07 As Polizas07_Estructura
        Dim Propuestas08 As Polizas08_Estructura
    End Structure

    ''' <summary>
    ''' Main block, 65 fields declared 733 characters wide in total. Each field's offset is the sum
    ''' of the widths above it; for example, Apellidos starts at character 16 because Nombre takes
    ''' 15. Inserting, removing or resizing a field shifts every later offset, so records stored
    ''' with the old layout no longer line up.
    ''' </summary>
    Structure Polizas01_Estructura
        ''' <summary>
        ''' VBFixedString fixes the width only when the structure passes through the Visual Basic
        ''' runtime's file functions such as FilePut and FileGet. In memory, the string keeps
        ''' whatever length it was given.
        ''' </summary>
        <VBFixedString(15)> Public Nombre As String
        <VBFixedString(35)> Public Apellidos As String
        <VBFixedString(35)> Public Direccion As String
        <VBFixedString(30)> Public Poblacion As String
        ''' <summary>
        ''' The bank, owner and driver postal code fields are 5 wide, so a full value of this width
        ''' does not fit in them.
        ''' </summary>
        <VBFixedString(6)> Public CODIGO_POSTAL As String ' 6 en vez de 5
        <VBFixedString(14)> Public TELEFONO_CASA As String
        <VBFixedString(14)> Public TELEFONO_OFICINA As String
        <VBFixedString(14)> Public Fax As String
        <VBFixedString(12)> Public Nif As String
        <VBFixedString(20)> Public PROFESION As String
        ''' <summary>
        ''' Dates here and throughout the blocks are plain 8-character text, and the declaration
        ''' enforces no date type or format.
        ''' </summary>
        <VBFixedString(8)> Public FECHA_NACIMIENTO As String
        <VBFixedString(8)> Public FECHA_CARNET As String
        <VBFixedString(30)> Public COMPAÑIA As String
        <VBFixedString(15)> Public RAMO As String
        <VBFixedString(25)> Public POLIZA_NUMERO As String
        <VBFixedString(8)> Public FECHA_POLIZA As String
        <VBFixedString(2)> Public CLASE As String
        <VBFixedString(12)> Public MARCA As String
        <VBFixedString(18)> Public Modelo As String
        <VBFixedString(11)> Public MATRICULA As String
        <VBFixedString(10)> Public COBERTURA As String
        <VBFixedString(30)> Public propietario As String
        <VBFixedString(8)> Public PROPI_FN As String
        <VBFixedString(8)> Public PROPI_FC As String
        <VBFixedString(12)> Public PROPI_NIF As String
        <VBFixedString(30)> Public CONDUCTOR As String
        <VBFixedString(8)> Public CONDUC_FN As String
        <VBFixedString(8)> Public CONDUC_FC As String
        <VBFixedString(12)> Public CONDUC_NIF As String
        <VBFixedString(1)> Public DOMICILIA As String
        <VBFixedString(23)> Public BANCO As String
        <VBFixedString(30)> Public DIRECCION_BANCO As String
        <VBFixedString(23)> Public POBLACION_BANCO As String
        <VBFixedString(5)> Public CODIGO_POSTAL_BANCO As String
        <VBFixedString(23)> Public NUMERO_DE_CUENTA As String
        <VBFixedString(1)> Public FORMA_DE_PAGO As String
        <VBFixedString(1)> Public SITUACION_POLIZA As String
        <VBFixedString(4)> Public SUB_AGENTE As String
        ''' <summary>
        ''' Still occupies 6 characters, as does VACIO_OLD below, so removing either would move
        ''' every later field in the block.
        ''' </summary>
        <VBFixedString(6)> Public NOTAS As String 'Elemento obsoleto
        <VBFixedString(5)> Public VACIO_OLD As String
        <VBFixedString(2)> Public Indica_Nota_Creda_en_Satelite As String
        <VBFixedString(25)> Public Provincia As String 'Provincia Para Poder Identificar la zona de la Poliza
        <VBFixedString(5)> Public NUMERO_NOTA As String
        <VBFixedString(2)> Public Año_cartera As String
        <VBFixedString(3)> Public BORRADO As String
        <VBFixedString(5)> Public NUMERO_DIVERSOS As String
        <VBFixedString(5)> Public NUMERO_VIDA As String
        <VBFixedString(6)> Public REFERENCIA As String ' (HHMMSS)
        <VBFixedString(8)> Public FECHA_AVISO As String
        <VBFixedString(10)> Public Codigo_Cliente_ZURICH As String
        <VBFixedString(10)> Public Codigo_Tomador_ZURICH As String
        <VBFixedString(1)> Public PROPI_ESTADO_CIVIL As String
        <VBFixedString(2)> Public PROPI_PROFESION As String
        <VBFixedString(5)> Public PROPI_CODIGO_POSTAL As String 'Codigo Postal
        <VBFixedString(1)> Public CONDUC_ESTADO_CIVIL As String
        <VBFixedString(2)> Public CONDUC_PROFESION As String
        <VBFixedString(5)> Public CONDUC_CODIGO_POSTAL As String ' Codigo Postal
        <VBFixedString(20)> Public Ampliacion_Nombre_PROPIETARIO As String
        <VBFixedString(20)> Public Ampliacion_Nombre_CONDUCTOR As String
        <VBFixedString(8)> Public Fecha_Adquisicion_Vehiculo As String
        <VBFixedString(1)> Public Lugar_de_Expedicion_Tomador As String
        <VBFixedString(1)> Public Sexo_Tomador As String
        <VBFixedString(1)> Public Estado_Civil_Tomador As String
        <VBFixedString(1)> Public Profesion_Tomador As String
        ''' <summary>
        ''' Last field of the block, ending at character 733.
        ''' </summary>
        <VBFixedString(4)> Public IBAN_Bancario As String
    End Structure

    ''' <summary>
    ''' Second block, 361 characters in all. Concepts and capitals 1 to 4 live here, while 5 to 11
    ''' continue in Polizas03_Estructura, so code that walks all concepts has to read both blocks.
    ''' </summary>
    Structure Polizas02_Estructura
        <VBFixedString(35)> Public DIV_SITUACION As String
        <VBFixedString(30)> Public DIV_POBLACION As String
        <VBFixedString(25)> Public DIV_PROVINCIA As String
        <VBFixedString(12)> Public DIV_CONTINENTE As String
        <VBFixedString(12)> Public DIV_CONTENIDO As String
        <VBFixedString(15)> Public DIV_CONCEPTO1 As String
        <VBFixedString(15)> Public DIV_CONCEPTO2 As String
        <VBFixedString(15)> Public DIV_CONCEPTO3 As String
        <VBFixedString(15)> Public DIV_CONCEPTO4 As String
        ''' <summary>
        ''' Capitals are held as 12-character text, as are most amount fields here, so any numeric
        ''' conversion or formatting is left to the code that fills or reads them.
        ''' </summary>
        <VBFixedString(12)> Public DIV_CAPITAL1 As String 'antes vacios
        <VBFixedString(12)> Public DIV_CAPITAL2 As String 'antes vacios
        <VBFixedString(12)> Public DIV_CAPITAL3 As String 'antes vacios
        <VBFixedString(12)> Public DIV_CAPITAL4 As String 'antes vacios
        <VBFixedString(12)> Public DIV_TOTAL As String
        <VBFixedString(35)> Public VIDA_ASEGURADO As String
        <VBFixedString(12)> Public VIDA_CAP_MUERTE As String
        <VBFixedString(12)> Public VIDA_CAP_INVA_PERM As String
        <VBFixedString(12)> Public VIDA_CAP_ACCI As String
        <VBFixedString(12)> Public VIDA_CAP_ACCI_CIRC As String
        <VBFixedString(12)> Public VIDA_CAP_INCA_TEMP As String
        <VBFixedString(20)> Public VIDA_OTROS_CONCEPTO As String
        <VBFixedString(12)> Public VIDA_CAP_OTROS As String
    End Structure

    ''' <summary>
    ''' Third block, 304 characters. Each concept is 15 wide and each capital 12, matching concepts
    ''' and capitals 1 to 4 in Polizas02_Estructura.
    ''' </summary>
    Structure Polizas03_Estructura
        <VBFixedString(15)> Public DIV_CONCEPTO5 As String
        <VBFixedString(15)> Public DIV_CONCEPTO6 As String
        <VBFixedString(15)> Public DIV_CONCEPTO7 As String
        <VBFixedString(15)> Public DIV_CONCEPTO8 As String
        <VBFixedString(15)> Public DIV_CONCEPTO9 As String
        <VBFixedString(15)> Public DIV_CONCEPTO10 As String
        <VBFixedString(15)> Public DIV_CONCEPTO11 As String
        <VBFixedString(12)> Public DIV_CAPITAL5 As String
        <VBFixedString(12)> Public DIV_CAPITAL6 As String
        <VBFixedString(12)> Public DIV_CAPITAL7 As String
        <VBFixedString(12)> Public DIV_CAPITAL8 As String
        <VBFixedString(12)> Public DIV_CAPITAL9 As String
        <VBFixedString(12)> Public DIV_CAPITAL10 As String
        <VBFixedString(12)> Public DIV_CAPITAL11 As String
        ''' <summary>
        ''' At 15 characters, this is three wider than any of the 12-character concept capitals.
        ''' </summary>
        <VBFixedString(15)> Public CAPITAL_POLIZA As String
        <VBFixedString(8)> Public VENCIMIENTO_POLIZA As String
        <VBFixedString(14)> Public Movil As String
        <VBFixedString(35)> Public E_Mail As String
        ''' <summary>
        ''' Still reserves 6 characters, and dropping it would shift the fields that follow in the
        ''' block.
        ''' </summary>
        <VBFixedString(6)> Public Numero_Cliente_NO_UTILIZADO As String
        <VBFixedString(8)> Public FECHA_ANULACIÓN As String
        <VBFixedString(12)> Public FRANQUICIA As String
        ''' <summary>
        ''' Closes the block at character 304.
        ''' </summary>
        <VBFixedString(17)> Public Bastidor_Auto As String
    End Structure

    ''' <summary>
    ''' Fourth block, 168 characters, covering risk and liability capitals, bonus data, commission
    ''' switches and percentages, client reference and general risk text.
    ''' </summary>
    Structure Polizas04_Estructura
        <VBFixedString(12)> Public CAPITAL_SITUACION_DE_RIESGO As String
        <VBFixedString(12)> Public CAPITAL_RESPONSABILIAD_CIVIL As String
        <VBFixedString(12)> Public ImporteBonificacion As String
        <VBFixedString(12)> Public PorcentajeBonificacion As String
        <VBFixedString(1)> Public COMISION_AGENTE_ACTIVA_TOTAL_RECIBO As String
        <VBFixedString(1)> Public COMISION_AGENTE_ACTIVA_PRIMA_NETA As String
        ''' <summary>
        ''' A single 30-character text covers the agent percentages for years 0 to 4. The
        ''' declaration gives no per-year sub-division, so the split is left to the code that reads
        ''' it; the sub-agent field below uses the same 30-wide form.
        ''' </summary>
        <VBFixedString(30)> Public Porcentaje_AGENTE_AÑO_0_to_4 As String
        <VBFixedString(1)> Public COMISION_SUBAGENTE_ACTIVA_TOTAL_RECIBO As String
        <VBFixedString(1)> Public COMISION_SUBAGENTE_ACTIVA_PRIMA_NETA As String
        <VBFixedString(1)> Public COMISION_SUBAGENTE_ACTIVA_COMISION_AGENTE As String
        <VBFixedString(30)> Public Porcentaje_SUBAGENTE_AÑO_0_to_4 As String
        <VBFixedString(1)> Public Tiene_Cliente_Real As String 'Indica si la poliza esta a nombre de una Poliza Real
        ''' <summary>
        ''' Together with the 2-character filler that follows, this field spans 8 characters.
        ''' Widening it means shrinking the filler by the same amount so later offsets stay put.
        ''' </summary>
        <VBFixedString(6)> Public REFERENCIA_CLIENTE As String ' En producción 7 dígitos
        <VBFixedString(2)> Public vacio_por_pasar_de_8_a_6 As String
        ''' <summary>
        ''' Takes the remaining 46 characters and ends the block at 168.
        ''' </summary>
        <VBFixedString(46)> Public RIESGO_GENERAL As String
    End Structure

    ''' <summary>
    ''' Fifth block, 1940 characters. It opens with five supplement fields of 600, 160, 240, 240 and
    ''' 500 characters, totalling 1740, each declared as one plain text with no repeat count.
    ''' </summary>
    Structure Polizas05_Estructura
        <VBFixedString(600)> Public Numero_Suplemento As String
        <VBFixedString(160)> Public Fecha_Suplemento As String
        <VBFixedString(240)> Public Capital_Asegurado_del_Suplemento As String
        <VBFixedString(240)> Public Prima_del_Suplemento As String
        <VBFixedString(500)> Public Ramo_del_Suplemento As String
        ''' <summary>
        ''' Starts at character 1741, right after the supplement fields.
        ''' </summary>
        <VBFixedString(12)> Public Prima_de_la_Póliza As String
        <VBFixedString(30)> Public Conductor_Ocasional_1 As String
        <VBFixedString(2)> Public Numero_de_Hijos As String
        <VBFixedString(10)> Public Estado_civil As String
        <VBFixedString(15)> Public Color_Vehiculo As String
        ''' <summary>
        ''' 50 wide, which equals the 15-character Nombre plus the 35-character Apellidos of
        ''' Polizas01_Estructura.
        ''' </summary>
        <VBFixedString(50)> Public Apellidos_Nombre_Tomador As String
        <VBFixedString(12)> Public Nif_Tomador As String
        <VBFixedString(12)> Public Nif_OCASIONAL_1 As String
        <VBFixedString(8)> Public Fecha_Nacimiento_Ocasional_1 As String
        <VBFixedString(8)> Public Fecha_Carnet_Ocasional_1 As String
        <VBFixedString(30)> Public Version_de_Vehiculo As String 'VERSION DEL VEHICULO POR LA QUE SE PREGUNTA EN LAS NUEVAS TARIFAS
        <VBFixedString(5)> Public Ocasional1_CODIGO_POSTAL As String 'Codigo Postal Ocasional 1
        <VBFixedString(5)> Public Ocasional2_CODIGO_POSTAL As String 'Codigo Postal Ocasional 2
        ''' <summary>
        ''' One-character filler that brings the block to 1940.
        ''' </summary>
        <VBFixedString(1)> Public SIN_UTILIZAR As String
    End Structure

    ''' <summary>
    ''' Sixth block, exactly 256 characters: vehicle and building details, notice cause, the second
    ''' occasional driver and a run of one-character codes.
    ''' </summary>
    Structure Polizas06_Estructura
        <VBFixedString(15)> Public Referencia_Propia As String
        <VBFixedString(41)> Public Fecha_Compañia_Descargada As String
        <VBFixedString(4)> Public Potencia_Fiscal As String
        <VBFixedString(4)> Public Año_Construccion As String
        <VBFixedString(5)> Public Metros_Cuadrados As String
        <VBFixedString(52)> Public CAUSA_DEL_AVISO As String
        <VBFixedString(8)> Public PMA As String
        <VBFixedString(8)> Public Fecha_Matriculacion As String
        <VBFixedString(1)> Public Servicio_Particular_o_Publico As String
        <VBFixedString(30)> Public Conductor_Ocasional_2 As String
        <VBFixedString(12)> Public Nif_OCASIONAL_2 As String
        <VBFixedString(8)> Public Fecha_Nacimiento_Ocasional_2 As String
        <VBFixedString(8)> Public Fecha_Carnet_Ocasional_2 As String
        ''' <summary>
        ''' Fourteen consecutive one-character fields, from Tipo_de_Vehiculo to Kilometros, occupy
        ''' characters 197 to 210.
        ''' </summary>
        <VBFixedString(1)> Public Tipo_de_Vehiculo As String
        <VBFixedString(1)> Public Ocasional1_ESTADO_CIVIL As String
        <VBFixedString(1)> Public Ocasional1_PROFESION As String
        <VBFixedString(1)> Public Uso_del_Vehiculo As String
        <VBFixedString(1)> Public Aparca_el_vehiculo As String
        <VBFixedString(1)> Public Sexo_Propietario As String
        <VBFixedString(1)> Public Sexo_Conductor As String
        <VBFixedString(1)> Public Sexo_Conductor_ocasional_1 As String
        <VBFixedString(1)> Public Sexo_Conductor_ocasional_2 As String
        <VBFixedString(1)> Public Lugar_Expedicion_Propietario As String
        <VBFixedString(1)> Public Lugar_Expedicion_Conductor As String
        <VBFixedString(1)> Public Lugar_Expedicion_Ocasional_1 As String
        <VBFixedString(1)> Public Lugar_Expedicion_Ocasional_2 As String
        <VBFixedString(1)> Public Kilometros As String
        <VBFixedString(20)> Public Ampliado_Conductor_Ocasional_1 As String
        <VBFixedString(20)> Public Ampliado_Conductor_Ocasional_2 As String
        <VBFixedString(1)> Public Ocasional2_ESTADO_CIVIL As String
        <VBFixedString(1)> Public Ocasional2_PROFESION As String
        ''' <summary>
        ''' Four characters of filler that bring the block to 256. New fields can take space from
        ''' here without moving the others, as long as the filler shrinks by the same width.
        ''' </summary>
        <VBFixedString(4)> Public SIN_UTILIZAR As String
    End Structure

    ''' <summary>
    ''' Seventh block, 3072 characters: guarantees, excesses, cancellation, health, supplement and
    ''' download data, then separate sections for shops, boats and pets.
    ''' </summary>
    Structure Polizas07_Estructura
        ''' <summary>
        ''' Together with Franquicias_Concepto (800) and Franquicias_Importes (240), this field
        ''' fills the first 2240 characters of the block.
        ''' </summary>
        <VBFixedString(1200)> Public Garantias As String
        <VBFixedString(800)> Public Franquicias_Concepto As String
        <VBFixedString(240)> Public Franquicias_Importes As String
        <VBFixedString(30)> Public Causas_de_la_Baja As String
        <VBFixedString(250)> Public Observaciones_de_la_Baja As String
        <VBFixedString(33)> Public Salud_Guid As String
        <VBFixedString(50)> Public Salud_Asegurado_Titular As String
        <VBFixedString(12)> Public Salud_Nif_Titular_Salud As String
        <VBFixedString(8)> Public Salud_Fecha_Alta_Salud As String
        <VBFixedString(2)> Public Es_Suplemento As String 'PE (PRopuesta Suplemento), PS (Suplemento)
        ''' <summary>
        ''' 14 wide, the sum of an 8-character date field and the 6-character HHMMSS width of
        ''' REFERENCIA in Polizas01_Estructura.
        ''' </summary>
        <VBFixedString(14)> Public Fecha_Hora_Descarga As String 'Momento menos 10'
        <VBFixedString(1)> Public Tipo_de_Descarga As String

        'COMERCIO DATOS ESPECIFICOS
        <VBFixedString(40)> Public Comercio_DenominacionComercial As String
        ''' <summary>
        ''' The shop section starts with Comercio_DenominacionComercial at character 2641 and runs
        ''' to 2829. Its six amounts at the end use the common 12-character width.
        ''' </summary>
        <VBFixedString(4)> Public Comercio_AñoCostruccion As String
        <VBFixedString(8)> Public Comercio_Superficie As String
        <VBFixedString(1)> Public Comercio_PropiedadAlquiler As String
        <VBFixedString(3)> Public Comercio_NumeroExtintores As String
        <VBFixedString(3)> Public Comercio_BocasIncendio As String
        <VBFixedString(3)> Public Comercio_NumeroPuertas As String
        <VBFixedString(20)> Public Comercio_TipoPersiana As String
        <VBFixedString(20)> Public Comercio_TipoCierre As String
        <VBFixedString(1)> Public Comercio_AlarmaSINO As String
        <VBFixedString(10)> Public Comercio_Otras As String ' EL VALOR OTROS TAMBIEN ES UN VALOR DE LA TABLA SINO_ALARMA
        <VBFixedString(3)> Public Comercio_Ventanas As String
        <VBFixedString(1)> Public Comercio_ValorTotal_PrimerRiesgo As String
        <VBFixedString(12)> Public Comercio_Continente As String
        <VBFixedString(12)> Public Comercio_Contenido As String
        <VBFixedString(12)> Public Comercio_MaquinaMobilia As String
        <VBFixedString(12)> Public Comercio_Mercancias As String
        <VBFixedString(12)> Public Comercio_RC As String
        <VBFixedString(12)> Public Comercio_Empleados As String

        ' NAUTICA / EMBARCACIONES
        <VBFixedString(2)> Public Embarcaciones_TipoEmbarcacion As String
        ''' <summary>
        ''' The boat section starts at character 2830 with eight 2-character codes and ends at 2952
        ''' after nine one-character cover flags and three 12-character amounts. Boat name,
        ''' registration and nationality continue in Polizas08_Estructura.
        ''' </summary>
        <VBFixedString(2)> Public Embarcaciones_Uso As String
        <VBFixedString(2)> Public Embarcaciones_AmarreHabitual As String
        <VBFixedString(2)> Public Embarcaciones_Eslora As String
        <VBFixedString(2)> Public Embarcaciones_MaterialCasco As String
        <VBFixedString(2)> Public Embarcaciones_Pasajeros As String
        <VBFixedString(2)> Public Embarcaciones_TipoMotor As String
        <VBFixedString(2)> Public Embarcaciones_PotenciaMotor As String
        <VBFixedString(30)> Public Embarcaciones_MarcaModelo As String
        <VBFixedString(12)> Public Embarcaciones_ValorActual As String
        <VBFixedString(20)> Public Embarcaciones_PrimeraMatriculacion As String
        <VBFixedString(1)> Public Embarcaciones_RespCivilObli As String
        <VBFixedString(1)> Public Embarcaciones_RespCivilVolu As String
        <VBFixedString(1)> Public Embarcaciones_RespCivilAmpl As String
        <VBFixedString(1)> Public Embarcaciones_DefensaJuridica As String
        <VBFixedString(1)> Public Embarcaciones_AsistenciaMaritima As String
        <VBFixedString(1)> Public Embarcaciones_AccidenteOcupantes As String
        <VBFixedString(1)> Public Embarcaciones_DañosParciales As String
        <VBFixedString(1)> Public Embarcaciones_AveriasParticulares As String
        <VBFixedString(1)> Public Embarcaciones_EfectosPersonales As String
        <VBFixedString(12)> Public Embarcaciones_ImporteCivilVolun As String
        <VBFixedString(12)> Public Embarcaciones_ImporteCivilAmpli As String
        <VBFixedString(12)> Public Embarcaciones_ImporteDefenJurid As String
        'MASCOTAS
        <VBFixedString(15)> Public Mascotas_Microchip As String '(TC) (Exclusivamente Perros para la prima en credatarifa)
        ''' <summary>
        ''' The pet section runs from Mascotas_Microchip at character 2953 to 3031. The remaining
        ''' pet data is in Polizas08_Estructura.
        ''' </summary>
        <VBFixedString(20)> Public Mascotas_Nombre As String
        <VBFixedString(8)> Public Mascotas_FechaNcimiento As String
        <VBFixedString(5)> Public Mascotas_CodigoPostal As String
        <VBFixedString(20)> Public Mascotas_TipoRaza As String
        <VBFixedString(2)> Public Mascotas_EsRazaSiNo As String
        <VBFixedString(2)> Public Mascotas_Sexo As String '(Valor Tabla Mascotas)
        <VBFixedString(2)> Public Mascotas_EsterilizadoSiNO As String
        <VBFixedString(2)> Public Mascotas_VacunadoSiNo As String

        ''' <summary>
        ''' Pet cover flags are split across blocks: these three are here, while MuerteAccidente,
        ''' PerdidaRobo and SacrificioIncineracion sit in Polizas08_Estructura alongside the four
        ''' pet amounts.
        ''' </summary>
        <VBFixedString(1)> Public Mascotas_ResponsabilidadCivil As String
        <VBFixedString(1)> Public Mascotas_DefensaJuridica As String
        <VBFixedString(1)> Public Mascotas_OrientacionVeterinaria As String

        ''' <summary>
        ''' Filler that completes the block, since 3031 + 41 = 3072.
        ''' </summary>
        <VBFixedString(41)> Public Vacio As String

    End Structure

    ''' <summary>
    ''' Eighth block, exactly 1000 characters: remaining pet data, pension data and boat
    ''' identification.
    ''' </summary>
    Structure Polizas08_Estructura
        <VBFixedString(1)> Public Mascotas_Tipo As String '(TC)
        <VBFixedString(20)> Public Mascotas_LicenciaPPP As String 'TC (Exclusivamente Perros para las primas en Credata)
        <VBFixedString(12)> Public Mascotas_ImporteRespCivil As String
        <VBFixedString(12)> Public Mascotas_ImporteDefeJuric As String
        <VBFixedString(12)> Public Mascotas_ImporteMuerAccid As String
        <VBFixedString(12)> Public Mascotas_ImportePerdiRobo As String
        <VBFixedString(1)> Public Mascotas_MuerteAccidente As String
        <VBFixedString(1)> Public Mascotas_PerdidaRobo As String
        <VBFixedString(1)> Public Mascotas_SacrificioIncineracion As String

        ''' <summary>
        ''' Pension amounts here are 10 wide, two fewer than the 12-character amounts used
        ''' elsewhere.
        ''' </summary>
        <VBFixedString(40)> Public PENSIONES_Asegurado As String 'PENSIONES
        <VBFixedString(40)> Public PENSIONES_BENEFICIARIO As String
        <VBFixedString(10)> Public PENSIONES_CAPITAL_MUERTE As String
        <VBFixedString(8)> Public PENSIONES_FECHA_VENCIMIENTO As String
        <VBFixedString(10)> Public PENSIONES_APORTACIONES_HASTA_LA_FECHA As String

        ''' <summary>
        ''' Six cover and capital pairs of 30 + 10 characters each, 240 in all. A seventh pair would
        ''' need 40 characters taken from the Vacio filler at the end.
        ''' </summary>
        <VBFixedString(30)> Public PENSIONES_COBERTURA_1 As String
        <VBFixedString(10)> Public PENSIONES_CAPITAL_1 As String
        <VBFixedString(30)> Public PENSIONES_COBERTURA_2 As String
        <VBFixedString(10)> Public PENSIONES_CAPITAL_2 As String
        <VBFixedString(30)> Public PENSIONES_COBERTURA_3 As String
        <VBFixedString(10)> Public PENSIONES_CAPITAL_3 As String
        <VBFixedString(30)> Public PENSIONES_COBERTURA_4 As String
        <VBFixedString(10)> Public PENSIONES_CAPITAL_4 As String
        <VBFixedString(30)> Public PENSIONES_COBERTURA_5 As String
        <VBFixedString(10)> Public PENSIONES_CAPITAL_5 As String
        <VBFixedString(30)> Public PENSIONES_COBERTURA_6 As String
        <VBFixedString(10)> Public PENSIONES_CAPITAL_6 As String

        <VBFixedString(1)> Public PENSIONES_B_SSCheck1 As String 'PENSIONES INCLUYE ESTOS 3 CHECKS
        <VBFixedString(1)> Public PENSIONES_B_SSCheck2 As String 'PENSIONES INCLUYE ESTOS 3 CHECKS
        <VBFixedString(1)> Public PENSIONES_B_SSCheck3 As String 'PENSIONES INCLUYE ESTOS 3 CHECKS
        'NÁUTICAS
        <VBFixedString(40)> Public Embarcaciones_Nombre As String
        ''' <summary>
        ''' Following the 40-character boat name, this field and the 40-character nationality end at
        ''' character 533.
        ''' </summary>
        <VBFixedString(30)> Public Embarcaciones_Matricula As String
        <VBFixedString(40)> Public Embarcaciones_Nacionalidad As String
        ''' <summary>
        ''' Filler that completes the block, since 533 + 467 = 1000. Fields added to this block must
        ''' go before it, with its width reduced by the same amount; otherwise the block grows past
        ''' 1000 and every record written afterwards is longer.
        ''' </summary>
        <VBFixedString(467)> Public Vacio As String

    End Structure

End Module
