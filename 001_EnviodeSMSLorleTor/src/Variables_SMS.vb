Imports DevExpress.XtraEditors.Controls

''' <summary>
''' Module members are shared by the whole program. The three counters start at 0 and keep whatever
''' was last assigned, so 0 also means "not yet loaded".
''' </summary>
Module Variables_SMS
    '-------------------------------------------------------------------------------
    ' ESTRUCTURA DONDE SE GUARDA EL ESTADO DEL CLIENTE EN LO QUE HACE A LOS SMS
    '-------------------------------------------------------------------------------
#Region "Estructura: [ Clientes_SMS_Estructura ]"
    ''' <summary>
    ''' Fixed-length record for FilePut/FileGet, 8+4+2+200 = 214 characters. Shorter values are
    ''' padded with spaces and longer ones cut when written, so trim values read back before
    ''' comparing them.
    ''' </summary>
    Structure Clientes_SMS_Estructura

        <VBFixedString(8)> Dim Numero_Cliente As String                             ' SE GUARDA EL NUMERO DE CLIENTE
        ''' <summary>
        ''' Four characters, exactly the width of '1111' or '9999'.
        ''' </summary>
        <VBFixedString(4)> Dim Situacion As String                                  ' SE GUARDA EL NUMEOR DE SITUACION SI existe el cliente o no ('1111' o '9999')
        ''' <summary>
        ''' Two characters wide, so a single letter is stored with a trailing space, as in the "S "
        ''' and "N " the comment lists.
        ''' </summary>
        <VBFixedString(2)> Dim Confirma_Compra_Paquete As String                    ' SE GUARDA UN VALOR ( "S " O "N ") EN FUNCION DE SI EL USUARIO HA COMPRADO PAQUETES O NO
        ''' <summary>
        ''' Take any new field out of these 200 so the record stays at 214 and existing files still
        ''' line up.
        ''' </summary>
        <VBFixedString(200)> Dim Vacio As String                                    ' ESPACIO PARA PODER AMPLIAR LA BBDD DE CLIENTES_SMS

    End Structure
#End Region

    '----------------------------------------------------------------------------------
    ' ESTRUCTURA DONDE SE GUARDA LA TIPOLOGIA UTILIZADA PARA GUARDAR LA LISTA DE SMS
    '----------------------------------------------------------------------------------
#Region "Estructura: [ Lista_SMS_Estructura ]"
    ''' <summary>
    ''' Record of 8+15 = 23 characters.
    ''' </summary>
    Structure Lista_SMS_Estructura

        <VBFixedString(8)> Dim Numero As String
        <VBFixedString(15)> Dim Typo As String
    End Structure
#End Region

    '----------------------------------------------------------------------------------------
    ' ESTRUCTURA ESTRUCTURA PARA GUARDAR LOS PAQUETES DE SMS QUE HA CONTRATADO EL CLIENTE
    '----------------------------------------------------------------------------------------
#Region "Estructura: [ Paquetes_SMS_Estructura ]"
    ''' <summary>
    ''' 20+6+6+20+20+200 = 272 characters. The counts are six-character text, so each holds at most
    ''' 999999 and must be parsed before arithmetic.
    ''' </summary>
    Structure Paquetes_SMS_Estructura
        <VBFixedString(20)> Dim Fecha_Compra As String
        <VBFixedString(6)> Dim Num_SMS_Paquete As String
        <VBFixedString(6)> Dim Num_SMS_Disponible As String
        <VBFixedString(20)> Dim Fecha_Factura As String
        <VBFixedString(20)> Dim Num_Factura As String
        <VBFixedString(200)> Dim Vacio As String
    End Structure
#End Region

    '--------------------------------------------------------------------------------------------------------------------------------------------------'
    '                                                       VARIABLES UTILIZADAS PARA EL PROCESO DE ENVIO DE SMS                                       '
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
#Region "Proceso de Envío de SMS"
    '--------------------------------------
    ' NUMERO DE SMS SEGUN TIPO DE CLIENTE'
    '-------------------------------------- 
#Region "Numero de SMS Disponibles para el Cliente"

    ' Variables:
    '------------
    Public Numero_de_SMS_Disponibles_para_el_Cliente As Integer
#End Region

    '-------------------------------  
    ' NUMERO DE SMS DISPONIBLES '
    '-------------------------------
#Region "Número de SMS Disponibles: [ Numero_de_SMS_Seleccionados_por_el_Cliente ]"

    ' Variables
    '----------
    Public Numero_de_SMS_Seleccionados_por_el_Cliente As Integer
#End Region


    '---------------------------------------
    ' NUMERO DE SMS DISPONIBLES TOTALES '
    '---------------------------------------
#Region "Número de SMS Disponibles: [ Numero_de_SMS_Disponibles_TOTALES ]"

    ' Variables
    '----------
    Public Numero_de_SMS_Disponibles_TOTALES As Integer
#End Region


#Region "Tablas Virtuales"

#Region "SMS Disponibles"

    ''' <summary>
    ''' 20+8+8 = 36 characters per entry.
    ''' </summary>
    Structure SMS_Disponibles_Estructura
        <VBFixedString(20)> Dim Fecha_Apunte As String
        <VBFixedString(8)> Dim Cliente_del_Apunte As String
        <VBFixedString(8)> Dim Numero_SMS As String
    End Structure
#End Region

#Region "Precios de los Paquetes de SMS"
    ''' <summary>
    ''' Eight 5-character text fields, 40 in all. A package size or price longer than five
    ''' characters is cut when written.
    ''' </summary>
    Structure Precios_Paquetes_Estructura
        <VBFixedString(5)> Dim Paquete_1 As String
        <VBFixedString(5)> Dim Precio_1 As String
        <VBFixedString(5)> Dim Paquete_2 As String
        <VBFixedString(5)> Dim Precio_2 As String
        <VBFixedString(5)> Dim Paquete_3 As String
        <VBFixedString(5)> Dim Precio_3 As String
        <VBFixedString(5)> Dim Paquete_4 As String
        <VBFixedString(5)> Dim Precio_4 As String
    End Structure
#End Region

#End Region

    '----------------------------------------------------------------------------------------------
    ' ESTRUCTURA PARA ALMACENAR LA RESPUETA AL ENVIO DE SMS DEL SERVICIO CONTROL DE GASTO DE SMS
    '----------------------------------------------------------------------------------------------
    Structure Resultado_Evnvio_SMS_Estructura
        ''' <summary>
        ''' Three 50-character text fields, 150 in all. A longer reply from the service is cut when
        ''' stored to file.
        ''' </summary>
        <VBFixedString(50)> Dim Resultado As String
        <VBFixedString(50)> Dim Descripcion As String
        <VBFixedString(50)> Dim Credito As String
    End Structure

#End Region

End Module
