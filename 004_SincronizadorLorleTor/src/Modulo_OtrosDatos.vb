''' <summary>
''' Declares three more fixed-width record layouts of text fields for the Visual Basic random-access
''' file functions: a combined zone and client-group entry, a property type, and a visit that links
''' a property to a client.
''' </summary>
Module Modulo_OtrosDatos
    ''' <summary>
    ''' Two independent 40-character entries (name 35, Visible 2, BORRADO 3) plus a 100-character
    ''' filler, 180 characters in all, so one record can carry a zone and a client group at once.
    ''' </summary>
    Public Structure Estructura_Zonas_GruposClientes
        <VBFixedString(35)> Dim Zonas As String
        <VBFixedString(2)> Dim Zonas_Visible As String
        <VBFixedString(3)> Dim Zonas_BORRADO As String

        <VBFixedString(35)> Dim Grupos_Clientes As String
        <VBFixedString(2)> Dim Grupos_Clientes_Visible As String
        <VBFixedString(3)> Dim Grupos_Clientes_BORRADO As String

        <VBFixedString(100)> Dim Vacio As String

    End Structure

    ''' <summary>
    ''' Widths add up to 427 characters.
    ''' </summary>
    Public Structure Estructura_Tipos_de_Inmuebles
        <VBFixedString(2)> Dim DE_SISTEMA As String 'SI MANDA INMOVILLA
        <VBFixedString(50)> Dim Tipo_Inmueble As String                 'NOMBRE DEL TIPO
        <VBFixedString(200)> Dim Explicación_Tipo_Inmueble As String    'EXPLICACION BREVE DEL TIPO
        <VBFixedString(2)> Dim Visible As String                        'VISIBLE
        <VBFixedString(20)> Dim Fecha_Creacion As String                 'FECHA_CREACION
        <VBFixedString(50)> Dim Usuario_Crea As String                  'USUARIO QUE CREA EL TIPO
        <VBFixedString(3)> Dim BORRADO As String                        'BORRADO
        <VBFixedString(3)> Dim Tipo_Inmueble_Abreviatura As String      'ABREVIATURA DEL TIPO 
        <VBFixedString(97)> Dim Vacio As String
    End Structure


    ''' <summary>
    ''' Widths add up to 192 characters. The property and the client are each referenced twice, by
    ''' an 8-character REFERENCIA and by an 8-character NumReg, matching the 8-character REFERENCIA
    ''' fields of the other record layouts.
    ''' </summary>
    Public Structure Estructura_Visitas01
        <VBFixedString(8)> Dim REFERENCIA As String
        <VBFixedString(10)> Dim Fecha_Prevista As String
        <VBFixedString(10)> Dim Fecha_Visita As String
        <VBFixedString(5)> Dim Hora_Prevista As String
        <VBFixedString(5)> Dim Hora_Visita As String
        <VBFixedString(8)> Dim REFERENCIA_Inmueble As String
        <VBFixedString(8)> Dim REFERENCIA_Cliente As String
        <VBFixedString(8)> Dim NumReg_Inmueble As String
        <VBFixedString(8)> Dim NumReg_Cliente As String
        <VBFixedString(2)> Dim Interesado As String
        <VBFixedString(2)> Dim Le_Gusto As String
        <VBFixedString(15)> Dim Situación_Visita As String
        <VBFixedString(3)> Dim BORRADO As String
        <VBFixedString(100)> Dim Vacio As String
    End Structure



End Module
