''' <summary>
''' Defines four record layouts whose string fields carry VBFixedString widths, so the Visual Basic
''' FileOpen, FilePut and FileGet functions can store and read each one as a fixed-length record in
''' a random-access file. Each field's position is the sum of the widths before it, so field order
''' and widths must stay as they are for files already written. All four layouts carry the same five
''' tracking fields: Fecha_Modificacion (20), Numero_en_Satélite or Numero_en_Satelite (8),
''' Numero_en_Servidor (8), Guid_Unico (33) and BORRADO (3). They also carry a Vacio filler.
''' </summary>
Module Modulo_Ficheros
    ''' <summary>
    ''' Widths add up to 298 characters. For example, ASEGURADO fills positions 0 to 39, Edad fills
    ''' 40 to 42, and FECHA_DERECHO starts at position 43.
    ''' </summary>
    Public Structure Estructura_Colectivos
        ''' <summary>
        ''' When FilePut writes the record, a value longer than the declared width is cut and a
        ''' shorter one is padded with spaces, so a name over 40 characters loses its tail.
        ''' </summary>
        <VBFixedString(40)> Dim ASEGURADO As String
        ''' <summary>
        ''' Age is kept as three characters of text, not as a number, so callers convert it when
        ''' reading and writing.
        ''' </summary>
        <VBFixedString(3)> Dim Edad As String
        <VBFixedString(8)> Dim FECHA_DERECHO As String
        <VBFixedString(15)> Dim REFERENCIA As String
        <VBFixedString(10)> Dim VALOR As String
        <VBFixedString(35)> Dim DIRECCCION As String
        <VBFixedString(30)> Dim Poblacion As String
        <VBFixedString(25)> Dim Provincia As String
        <VBFixedString(6)> Dim CODIGO_POSTAL As String
        <VBFixedString(12)> Dim Nif As String
        <VBFixedString(14)> Dim Telefono As String
        <VBFixedString(20)> Dim Fecha_Modificacion As String
        <VBFixedString(8)> Dim Numero_en_Satélite As String
        <VBFixedString(8)> Dim Numero_en_Servidor As String
        ''' <summary>
        ''' Guid_Unico is 33 characters wide in every layout in this module, so the value can be
        ''' copied between record kinds without being cut.
        ''' </summary>
        <VBFixedString(33)> Dim Guid_Unico As String
        <VBFixedString(8)> Dim Fecha_Nacimiento As String
        <VBFixedString(3)> Dim BORRADO As String
        ''' <summary>
        ''' Taking characters from this filler for a new field keeps the total at 298, so records
        ''' already on disk still line up.
        ''' </summary>
        <VBFixedString(20)> Dim Vacio As String
    End Structure

    ''' <summary>
    ''' Widths add up to 303 characters. Unlike the other layouts here, two fields follow the Vacio
    ''' filler.
    ''' </summary>
    Public Structure Estructura_Decesos
        <VBFixedString(40)> Dim ASEGURADO As String
        <VBFixedString(3)> Dim Edad As String
        <VBFixedString(8)> Dim FECHA_DERECHO As String
        <VBFixedString(2)> Dim CATEGORIA As String
        <VBFixedString(10)> Dim VALOR_NICHO As String
        <VBFixedString(10)> Dim VALOR_LAPIDA As String
        <VBFixedString(10)> Dim VALOR_TANATORIO As String
        <VBFixedString(8)> Dim Fecha_nacimiento As String
        <VBFixedString(20)> Dim Fecha_Modificacion As String
        <VBFixedString(8)> Dim Numero_en_Satélite As String
        <VBFixedString(8)> Dim Numero_en_Servidor As String
        <VBFixedString(33)> Dim Guid_Unico As String
        <VBFixedString(3)> Dim BORRADO As String
        <VBFixedString(20)> Dim Vacio As String
        ''' <summary>
        ''' These two fields sit after the filler, so they begin at positions 183 and 263.
        ''' </summary>
        <VBFixedString(80)> Dim OTRAS_GARANTIAS_0_3 As String
        <VBFixedString(40)> Dim OTRAS_GARANTIAS_VALOR_0_3 As String
    End Structure

    ''' <summary>
    ''' Widths add up to 1527 characters, 945 of them in LESIONES_SUFRIDAS, so Nombre starts at
    ''' position 945.
    ''' </summary>
    Public Structure Estructura_Lesiones
        <VBFixedString(945)> Dim LESIONES_SUFRIDAS As String
        <VBFixedString(40)> Dim Nombre As String
        <VBFixedString(35)> Dim Direccion As String
        <VBFixedString(30)> Dim Poblacion As String
        <VBFixedString(14)> Dim Telefono As String
        <VBFixedString(3)> Dim Edad As String
        <VBFixedString(40)> Dim HOSPITAL As String
        <VBFixedString(80)> Dim CIRX_1_to_20 As String
        <VBFixedString(80)> Dim CIRY_1_to_20 As String
        <VBFixedString(80)> Dim CIRZ_1_to_20 As String
        <VBFixedString(80)> Dim CIRU_1_to_20 As String
        <VBFixedString(1)> Dim Nuevo_Grafico_Ext7 As String
        <VBFixedString(20)> Dim Fecha_Modificacion As String
        <VBFixedString(8)> Dim Numero_en_Satélite As String
        <VBFixedString(8)> Dim Numero_en_Servidor As String
        <VBFixedString(33)> Dim Guid_Unico As String
        <VBFixedString(3)> Dim BORRADO As String
        <VBFixedString(27)> Dim Vacio As String
    End Structure

    ''' <summary>
    ''' Widths add up to 706 characters, the widest layout in this module.
    ''' </summary>
    Public Structure Estructura_Salud
        <VBFixedString(33)> Dim Guid_Unico_Poliza As String
        <VBFixedString(20)> Dim IdColectivo As String
        <VBFixedString(50)> Dim Asegurado As String
        <VBFixedString(12)> Dim Nif As String
        <VBFixedString(8)> Dim Fecha_Nacimiento As String
        <VBFixedString(8)> Dim Fecha_Alta As String
        <VBFixedString(1)> Dim Estado As String
        <VBFixedString(8)> Dim Fecha_CambioEstado As String
        <VBFixedString(10)> Dim Prima_Particular As String
        <VBFixedString(10)> Dim Prima_Colectivo As String
        <VBFixedString(10)> Dim Prima_Total As String
        <VBFixedString(1)> Dim Tipo_PagoSalud As String
        <VBFixedString(50)> Dim Productos As String
        <VBFixedString(25)> Dim PolizaNumero As String
        <VBFixedString(10)> Dim IdEmpresa As String
        <VBFixedString(10)> Dim IdDepartamento As String
        <VBFixedString(8)> Dim Fecha_Renovacion As String
        <VBFixedString(20)> Dim Tipo_Identidad As String
        <VBFixedString(15)> Dim Telefono As String
        <VBFixedString(10)> Dim Tipo_Via As String
        <VBFixedString(35)> Dim Direccion As String
        <VBFixedString(30)> Dim Poblacion As String
        <VBFixedString(25)> Dim Provincia As String
        <VBFixedString(50)> Dim eMail As String
        <VBFixedString(1)> Dim AutorizaInformacion As String
        <VBFixedString(1)> Dim sexo As String
        ''' <summary>
        ''' 24 characters, the same total as the five Cuenta_Corriente parts of
        ''' Estructura_Propietario01 (4+4+4+2+10).
        ''' </summary>
        <VBFixedString(24)> Dim CuentaCorriente As String
        <VBFixedString(10)> Dim IdProducto As String
        <VBFixedString(10)> Dim IdPlan As String
        <VBFixedString(6)> Dim CodigoPostal As String
        <VBFixedString(34)> Dim Plan As String
        <VBFixedString(16)> Dim Forma_Pago As String
        <VBFixedString(20)> Dim Fecha_Modificacion As String
        ''' <summary>
        ''' Spelled without the accent used in the other three layouts, so code that moves this
        ''' field by name must use each spelling.
        ''' </summary>
        <VBFixedString(8)> Dim Numero_en_Satelite As String
        <VBFixedString(8)> Dim Numero_en_Servidor As String
        <VBFixedString(33)> Dim Guid_Unico As String
        <VBFixedString(3)> Dim BORRADO As String
        <VBFixedString(73)> Dim Vacio As String
    End Structure
End Module
