''' <summary>
''' Maps a claim's closed code to a status label and declares the fixed-width record parts that hold
''' a claim. VBFixedString gives each string field a set width, so fields keep set positions in
''' records read or written with FileGet and FilePut. Siniestros_Completa_Estructura puts the four
''' parts in order 01 to 04. The status function shares no state with the structures.
''' </summary>
Module Modulo_Siniestros
    ''' <summary>
    ''' Only the exact code "C" yields "Cerrado". Any other value, including an empty string or an
    ''' unknown letter, falls to Case Else and yields "Abierto", so the result is never empty,
    ''' unlike the receipt status lookup.
    ''' </summary>
    Public Function Situacion_Siniestro(ByVal SitSin01 As String) As String
        Dim Situacion As String = ""
        Select Case SitSin01
            Case "C"
                Situacion = "Cerrado"
            Case Else
                Situacion = "Abierto"

        End Select

        Situacion_Siniestro = Situacion
    End Function

    ''' <summary>
    ''' The declared widths sum to 567 characters, and each field's position is the sum of the
    ''' widths before it, so changing one width moves all later fields. For example, LUGAR starts
    ''' after 10 + 8 characters, at position 19, and ends at 48.
    ''' </summary>
    Public Structure Siniestros01_Estructura
        <VBFixedString(10)> Public N_REFERENCIA As String
        <VBFixedString(8)> Public FECHA_STRO As String
        <VBFixedString(30)> Public LUGAR As String
        <VBFixedString(8)> Public FECHA_PERITA As String
        <VBFixedString(20)> Public TALLER As String
        <VBFixedString(10)> Public IMP_PRESUP As String 'de la factura
        <VBFixedString(1)> Public LESIONADOS As String
        <VBFixedString(1)> Public OTROS_VEHI As String
        <VBFixedString(10)> Public S_REF As String
        <VBFixedString(30)> Public APELLIDOS_2 As String
        <VBFixedString(15)> Public NOMBRE_2 As String
        <VBFixedString(9)> Public TELEF_SC_2 As String
        <VBFixedString(9)> Public TELEF_OF_2 As String
        <VBFixedString(30)> Public COMPAÑIA_2 As String
        <VBFixedString(14)> Public POLIZA_2 As String
        <VBFixedString(12)> Public MARCA_2 As String
        <VBFixedString(18)> Public MODELO_2 As String
        <VBFixedString(11)> Public MATRICUL_2 As String
        <VBFixedString(12)> Public NIF_2 As String
        <VBFixedString(30)> Public DIRECCION_2 As String
        <VBFixedString(20)> Public POBLACION_2 As String
        <VBFixedString(5)> Public COD_POSTAL_2 As String
        <VBFixedString(1)> Public CIDE As String
        <VBFixedString(1)> Public RECI_CULPA As String
        <VBFixedString(2)> Public CLASE_VEHI_2 As String
        <VBFixedString(8)> Public EFECTO As String
        <VBFixedString(6)> Public NOTAS As String
        <VBFixedString(1)> Public CERRADO As String
        <VBFixedString(10)> Public FINIQUITO As String
        <VBFixedString(1)> Public FINI_PAGADO As String
        <VBFixedString(1)> Public FINI_LIQUIDADO As String
        <VBFixedString(1)> Public RECLAMA As String
        <VBFixedString(1)> Public CONVENIO As String
        <VBFixedString(25)> Public PROVINCIA_2 As String
        <VBFixedString(6)> Public REFERENCIA_POLIZA As String
        <VBFixedString(15)> Public NOMBRE_3 As String
        <VBFixedString(29)> Public APELLIDO_3 As String
        <VBFixedString(29)> Public DIRECCION_3 As String
        <VBFixedString(12)> Public PERMISO_3 As String
        <VBFixedString(8)> Public FECHA_PERMISO_3 As String
        <VBFixedString(2)> Public CATEGORIA_3 As String
        <VBFixedString(15)> Public NOMBRE_4 As String
        <VBFixedString(29)> Public APELLIDO_4 As String
        <VBFixedString(29)> Public DIRECCION_4 As String
        <VBFixedString(12)> Public PERMISO_4 As String
        <VBFixedString(8)> Public FECHA_PERMISO_4 As String
        <VBFixedString(2)> Public CATEGORIA_4 As String
    End Structure

    ''' <summary>
    ''' Part 02 sums to 1267 characters, mostly long free-text blocks. The PROP_ fields end at
    ''' character 625, and the PERJ_ fields plus INTERVENCION_AUTORIDAD end at 1027, before the
    ''' 240-character Observaciones.
    ''' </summary>
    Public Structure Siniestros02_Estructura
        'Campos Fecha
        <VBFixedString(8)> Public SINI_FECHA As String
        <VBFixedString(5)> Public SINI_HORA As String
        <VBFixedString(70)> Public SINI_LUGAR As String
        <VBFixedString(240)> Public SINI_EXPLICACION As String

        <VBFixedString(12)> Public PROP_VALOR_ESTIMADO_DE_LOS_DAÑOS As String
        <VBFixedString(160)> Public PROP_DESCRIPCION_DE_DAÑOS_PROPIOS As String
        <VBFixedString(35)> Public PROP_OTRA_COMPAÑIA As String
        <VBFixedString(15)> Public PROP_OTRA_POLIZA As String
        <VBFixedString(80)> Public PROP_OTRO_RESPONSABLE As String

        <VBFixedString(40)> Public PERJ_NOMBRE As String
        <VBFixedString(40)> Public PERJ_DOMICILIO As String
        <VBFixedString(40)> Public PERJ_POBLACION As String
        <VBFixedString(12)> Public PERJ_VALOR_ESTIMADO As String
        <VBFixedString(160)> Public PERJ_DESCRIPCION_DAÑOS As String
        <VBFixedString(35)> Public PERJ_ASEGURADORA As String
        <VBFixedString(15)> Public PERJ_POLIZA As String
        <VBFixedString(60)> Public INTERVENCION_AUTORIDAD As String

        <VBFixedString(240)> Public Observaciones As String
    End Structure

    ''' <summary>
    ''' Part 03 sums to 218 characters, with NO_UTILIZADO taking the last 51.
    ''' </summary>
    Public Structure Siniestros03_Estructura
        <VBFixedString(6)> Public REFERENCIA As String
        <VBFixedString(12)> Public ARCHIVO_LESIONES As String
        <VBFixedString(20)> Public NUEVA_REFERENCIA_SINIESTRO_EXT4 As String

        <VBFixedString(8)> Public FECHA_DECLARACION As String
        <VBFixedString(8)> Public FECHA_LIQUIDACION As String

        <VBFixedString(51)> Public TIPO_DE_RECLAMACION As String
        <VBFixedString(3)> Public BORRADO As String
        <VBFixedString(14)> Public Satelite As String

        <VBFixedString(1)> Public Aceptado_Denegado As String
        <VBFixedString(2)> Public Indica_Nota_Creda_en_Satelite As String
        <VBFixedString(14)> Public Fecha_Hora_Descarga As String
        <VBFixedString(1)> Public Tipo_de_Descarga As String
        <VBFixedString(27)> Public TIPO_DE_RECLAMACION_Continuacion As String
        <VBFixedString(51)> Public NO_UTILIZADO As String
    End Structure


    Public Structure Siniestros04_Estructura
        ''' <summary>
        ''' The trailing numbers are running end positions: 30, then 30 + 20 = 50, then 50 + 50 =
        ''' 100, with Vacio padding the part to 600. A new field taken from Vacio keeps that total
        ''' only if Vacio shrinks by the same width.
        ''' </summary>
        <VBFixedString(30)> Public Tramitador_Nombre As String              '30
        <VBFixedString(20)> Public Tramitador_Telefono As String            '50
        <VBFixedString(50)> Public Tramitador_eMail As String               '100
        <VBFixedString(500)> Public Vacio As String                           '600
    End Structure

    ''' <summary>
    ''' The declared widths give 567 + 1267 + 218 + 600 = 2652 characters across the four parts, in
    ''' the order listed.
    ''' </summary>
    Public Structure Siniestros_Completa_Estructura
        Public Siniestros01 As Siniestros01_Estructura
        Public Siniestros02 As Siniestros02_Estructura
        Public Siniestros03 As Siniestros03_Estructura
        Public Siniestros04 As Siniestros04_Estructura
    End Structure


End Module
