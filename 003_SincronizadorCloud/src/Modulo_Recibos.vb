''' <summary>
''' Turns one-letter receipt status codes into display labels and declares the fixed-width record
''' parts that hold a receipt. Every string field carries VBFixedString, so each field has a set
''' character width and a set position, which is the layout Visual Basic's FileGet and FilePut use
''' for random-access records. Recibos_Completa_Estructura bundles parts 01 to 04 into one receipt.
''' Extornos_Completa_Estructura reuses the same four part types, so an extorno has exactly the
''' receipt layout. The status function shares no state with the structures.
''' </summary>
Module Modulo_Recibos
    ''' <summary>
    ''' Each listed code maps to one label by matching the whole string. A code that is not listed,
    ''' such as "X" or "AB", leaves Situacion at its initial empty string, so callers get "" rather
    ''' than an error.
    ''' </summary>
    Public Function Situacion_Recibo(ByVal Sit_Rec_01 As String) As String
        Dim Situacion As String = ""
        Select Case Sit_Rec_01
            Case "A"
                'anulado
                Situacion = "Anulado"
            Case "B"
                'cobrado banco
                Situacion = "Cobrado Banco"
            Case "C"
                'cobrado
                Situacion = "Cobrado"
            Case "P"
                'pendiente
                Situacion = "Pendiente"
            Case "Z"
                'pendiente gestionar banco
                Situacion = "Pendiente Banco"
            Case "D"
                'pendiente banco cia
                Situacion = "Pend.Banco Cia."
            Case "E"
                'cobrado banco cia
                Situacion = "Cobr.Banco Cia."
            Case "F"
                'pendiente cia
                Situacion = "Pendiente Cia."
            Case "G"
                'cobrado cia
                Situacion = "Cobrado Cia."
            Case "H"
                'devuelto cia
                Situacion = "Devuelto Cia."
            Case "I"
                'devuelto
                Situacion = "Devuelto"
        End Select

        Situacion_Recibo = Situacion
    End Function

    ''' <summary>
    ''' The declared widths sum to 358 characters, and each field's position is the sum of the
    ''' widths before it. Widening, narrowing or reordering any field therefore shifts every later
    ''' field, and data laid out the old way would be read misaligned. For example, TOTAL_123 ends
    ''' at character 62: 8 + 8 + 1 + 5 for the first four fields, then 30 for the three
    ''' installments, then its own 10.
    ''' </summary>
    Public Structure Recibos01_Estructura
        'Campos Fecha
        <VBFixedString(8)> Public FECHA_EFECTO As String
        <VBFixedString(8)> Public FECHA_PAGADO_CIA As String
        <VBFixedString(1)> Public FORMA_DE_PAGO As String
        <VBFixedString(5)> Public NUMERO_SUB_AGENTE As String
        <VBFixedString(10)> Public ENTREGA_1 As String
        <VBFixedString(10)> Public ENTREGA_2 As String
        <VBFixedString(10)> Public ENTREGA_3 As String
        <VBFixedString(10)> Public TOTAL_123 As String
        <VBFixedString(8)> Public FECHA_ENTREGA_1 As String
        <VBFixedString(8)> Public FECHA_ENTREGA_2 As String
        <VBFixedString(8)> Public FECHA_ENTREGA_3 As String
        <VBFixedString(10)> Public PRIMA_NETA As String
        <VBFixedString(10)> Public COMISION As String
        <VBFixedString(10)> Public TOTAL_RECIBO As String
        <VBFixedString(10)> Public IRPF As String
        <VBFixedString(10)> Public LIQUIDO As String
        <VBFixedString(1)> Public ANULA_RECIBO As String
        <VBFixedString(14)> Public XXXX_NUMERO_RECIBO As String
        <VBFixedString(8)> Public NOTAS As String
        <VBFixedString(2)> Public Indica_Nota_Creda_en_Satelite As String
        <VBFixedString(1)> Public PAGO_CIA_SI_NO As String
        <VBFixedString(1)> Public SIN_UTILIZAR As String
        <VBFixedString(8)> Public FECHA_PAGO_SUBAGENTE As String
        <VBFixedString(1)> Public PAGO_SUB_AGENTE_SI_NO As String
        <VBFixedString(10)> Public REDONDEO As String
        <VBFixedString(10)> Public HACIENDA As String
        <VBFixedString(10)> Public COMISION_SUBAGENTE As String
        <VBFixedString(10)> Public IRPF_SUBAGENTE As String
        <VBFixedString(10)> Public LIQUIDO_SUBAGENTE As String
        <VBFixedString(2)> Public IRPF01 As String
        <VBFixedString(3)> Public BORRADO As String
        <VBFixedString(6)> Public REFERENCIA_POLIZA As String
        <VBFixedString(25)> Public NUMERO_RECIBO As String
        <VBFixedString(10)> Public Importe_Gestion_General As String
        <VBFixedString(10)> Public Importe_Gestion_Correduria As String
        <VBFixedString(10)> Public Importe_Gestion_SubAgente As String
        <VBFixedString(10)> Public TOTAL_COMISION As String
        <VBFixedString(10)> Public TOTAL_COMISION_SUB As String

        'campo de vacio hasta ahora 201408
        <VBFixedString(50)> Public Vacio_Cloud As String
    End Structure

    ''' <summary>
    ''' Part 02 sums to 60 characters, and the same positional rule applies: a change of width moves
    ''' every later field.
    ''' </summary>
    Public Structure Recibos02_Estructura
        'Campos Fecha
        <VBFixedString(8)> Public FECHA_ANULACION As String
        <VBFixedString(1)> Public PENDIENTE_GENERAR As String
        <VBFixedString(1)> Public TIENE_EXTORNO As String 'GENERADO
        <VBFixedString(6)> Public REFERENCIA_RECIBO As String
        <VBFixedString(2)> Public Vacio_antigui_NUMERO_EXTORNO As String
        <VBFixedString(8)> Public Remesa As String 'GENERADO
        <VBFixedString(6)> Public REFERENCIA As String
        <VBFixedString(12)> Public OTROS As String
        <VBFixedString(14)> Public Satelite As String
        <VBFixedString(1)> Public Sin_Calculos As String
        <VBFixedString(1)> Public Vacio As String

    End Structure

    ''' <summary>
    ''' Part 03 holds four 8-character fields, 32 characters in all, with exactly the same fields
    ''' and widths as Recibos05_Estructura.
    ''' </summary>
    Public Structure Recibos03_Estructura
        <VBFixedString(8)> Public ASIENTO_GENERA As String
        <VBFixedString(8)> Public ASIENTO_COBRA As String
        <VBFixedString(8)> Public ASIENTO_PAGA_CIA As String
        <VBFixedString(8)> Public ASIENTO_PAGA_SUBA As String

    End Structure
    Public Structure Recibos04_Estructura

        ''' <summary>
        ''' The trailing numbers are running end positions, each adding the field's width to the
        ''' previous total. For example, 60 after Liquido_Agente_Principal plus 6 gives 66, and 84
        ''' plus 14 gives 98. VACIOS pads the part to exactly 150, so a new field keeps that total
        ''' only if VACIOS shrinks by the same width.
        ''' </summary>
        <VBFixedString(10)> Public IPS As String                      '10
        <VBFixedString(10)> Public CONSORCIO As String                '20
        <VBFixedString(10)> Public BONIFICACION As String             '30
        <VBFixedString(10)> Public Honorarios_Servicio_Adicional_Correduria As String   '40
        <VBFixedString(10)> Public Retenciones_Honorarios As String   '50
        <VBFixedString(10)> Public Liquido_Agente_Principal As String '60
        <VBFixedString(6)> Public Porcentaje_IRPF_Agente As String      '66
        <VBFixedString(6)> Public Porcentaje_IRPF_SubAgente As String    '72
        <VBFixedString(6)> Public Porcentaje_Comision_Agente As String   '78
        <VBFixedString(6)> Public Porcentaje_Comision_SubAgente As String  '84

        <VBFixedString(14)> Public Fecha_Hora_Descarga As String        '98
        <VBFixedString(1)> Public Tipo_de_Descarga As String            '99
        <VBFixedString(51)> Public VACIOS As String                     '150

    End Structure

    ''' <summary>
    ''' Neither composite structure below includes this part, even though it repeats the layout of
    ''' Recibos03_Estructura.
    ''' </summary>
    Public Structure Recibos05_Estructura
        <VBFixedString(8)> Public ASIENTO_GENERA As String
        <VBFixedString(8)> Public ASIENTO_COBRA As String
        <VBFixedString(8)> Public ASIENTO_PAGA_CIA As String
        <VBFixedString(8)> Public ASIENTO_PAGA_SUBA As String

    End Structure

    ''' <summary>
    ''' Combines the parts in the order 01, 02, 03, 04, so the declared widths give 358 + 60 + 32 +
    ''' 150 = 600 characters per receipt.
    ''' </summary>
    Public Structure Recibos_Completa_Estructura
        Public Recibos01 As Recibos01_Estructura
        Public Recibos02 As Recibos02_Estructura
        Public Recibos03 As Recibos03_Estructura
        Public Recibos04 As Recibos04_Estructura
    End Structure

    ''' <summary>
    ''' Uses the receipt part types rather than its own, so any layout change to a receipt part
    ''' changes extornos too.
    ''' </summary>
    Public Structure Extornos_Completa_Estructura
        Public Extornos01 As Recibos01_Estructura
        Public Extornos02 As Recibos02_Estructura
        Public Extornos03 As Recibos03_Estructura
        Public Extornos04 As Recibos04_Estructura
    End Structure

End Module
