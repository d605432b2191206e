''' <summary>
''' Declares the fixed-width record for one client's identifying, contact, banking, visit and
''' property-interest data, with each field tagged with its position and the RDO/PRE column it is
''' filled from.
''' </summary>
Module Modulo_Clientes
    '---------------------------------------------------------------------------------------
    ' ESTRUCTURA PRINCIPAL DONDE SE GUARDA LOS DATOS IDENTIFICATIVOS DEL CLIENTE ACTUAL
    '---------------------------------------------------------------------------------------
#Region "Estructura: [ Estructura_Clientes01 ]"
    ''' <summary>
    ''' VBFixedString widths take effect only when the structure goes through Visual Basic file I/O
    ''' such as FilePut and FileGet, or through marshalling; in memory every field is an ordinary
    ''' String. The widths add up to 1539 characters, so resizing, inserting, removing or reordering
    ''' a field shifts every later field and changes the size of each stored record.
    ''' </summary>
    Structure Estructura_Clientes01
        '                                                                        >>         Origen archivo RDO/PRE
        <VBFixedString(8)> Dim REFERENCIA As String                              ' 0      -->     Codigo
        <VBFixedString(25)> Dim REFERENCIA_PROPIA As String                      ' 1      -->     Referencia_Propia
        <VBFixedString(50)> Dim Nombre_Apellidos As String                       ' 2      -->     Nombre
        <VBFixedString(12)> Dim Nif As String                                    ' 3      -->     "NumeroDocumento"
        <VBFixedString(50)> Dim Dirección As String                              ' 4      -->     Domilicio "Calle"
        <VBFixedString(40)> Dim Población As String                              ' 5      -->     Domilicio "Poblacion"
        <VBFixedString(40)> Dim Provincia As String                              ' 6      -->     Domilicio "Provincia"
        <VBFixedString(10)> Dim Codigo_Postal As String                          ' 7      -->     Domilicio "CodigoPostal"
        <VBFixedString(20)> Dim Teléfono As String                               ' 8      -->     Telefono
        <VBFixedString(20)> Dim Fax As String                                    ' 9      -->     Fax
        <VBFixedString(20)> Dim Movil As String                                  ' 10     -->     Movil
        <VBFixedString(50)> Dim E_Mail As String                                 ' 11     -->     eMail_1
        <VBFixedString(28)> Dim Cuenta_Corriente As String                       ' 12     -->     "CuentaBancaria"
        ''' <summary>
        ''' Borrado, and avisar further down, are one character wide, so a value written through
        ''' file I/O keeps only its first character: writing "SI" stores "S".
        ''' </summary>
        <VBFixedString(1)> Dim Borrado As String                                 ' 13     -->     Borrado
        <VBFixedString(50)> Dim SITUACION_CLIENTE As String                      ' 14     -->     Observaciones
        <VBFixedString(10)> Dim presupuesto_Desde As String                      ' 15     -->     FechaAuxiliar_4
        <VBFixedString(10)> Dim presupuesto_Hasta As String                      ' 16     -->     FechaAuxiliar_3
        ''' <summary>
        ''' This 30-character field has no source index, which is why the numbering runs from 16 to
        ''' 17 across it. It still takes space, so deleting it would move
        ''' Visita_Fecha_Primera_Visita and every later field 30 characters earlier.
        ''' </summary>
        <VBFixedString(30)> Dim NO_UTILIZADO As String
        <VBFixedString(10)> Dim Visita_Fecha_Primera_Visita As String            ' 17     -->     FechaAuxiliar_1
        <VBFixedString(10)> Dim Visita_Fecha_Ultima_Visita As String             ' 18     -->     FechaAuxiliar_2
        <VBFixedString(1)> Dim avisar As String                                  ' 19     -->     Avisar Al Usuario si
        <VBFixedString(6)> Dim NOTAS As String                                   ' 20     -->     Notas
        <VBFixedString(100)> Dim TipoInmueble_Interesado As String               ' 21     -->     TipoInmueble_Interesado
        <VBFixedString(20)> Dim Interesado_En As String                          ' 22     -->     Interesado_En  'Compra o Alquiler'
        <VBFixedString(8)> Dim Cliente_CONFIRMADO_Situacion As String            ' 23     -->     Cliente_CONFIRMADO_Situacion
        <VBFixedString(150)> Dim Expendiente_numero As String                    ' 24     -->     Expendiente_numero
        <VBFixedString(80)> Dim Referencia_Unica_Inmueble As String              ' 25     -->     Referencia_Compraventa
        <VBFixedString(80)> Dim Alquilo_o_Compro As String                       ' 26     -->     Alquilo_o_Compro
        ''' <summary>
        ''' The four fields from here to Fecha_de_Compra are 100 characters each, ten times the
        ''' 10-character visit and budget dates above. Copying one of them into those date fields
        ''' keeps only its first 10 characters when written.
        ''' </summary>
        <VBFixedString(100)> Dim Contrato_Alquiler_Desde As String               ' 27     -->     Contrato_Alquiler_Desde
        <VBFixedString(100)> Dim Contrato_Alquiler_Hasta As String               ' 28     -->     Contrato_Alquiler_Hasta
        <VBFixedString(100)> Dim Fecha_Primer_Vencimiento_Alquiler As String     ' 29     -->     Fecha_Primer_Vencimiento_Alquiler
        <VBFixedString(100)> Dim Fecha_de_Compra As String                       ' 30     -->     Fecha_de_Compra
        ''' <summary>
        ''' The closing 200-character block ends the layout after position 31. A new field carved
        ''' out of it keeps the total at 1539 characters, so the record size does not change.
        ''' </summary>
        <VBFixedString(200)> Dim Vacio As String                                 ' 31     -->     Vacio

    End Structure
#End Region

End Module
