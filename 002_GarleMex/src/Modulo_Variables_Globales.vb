' GarleMex's own globals, which the forms use (some as Modulo_Variables_Globales.X) and no file
' held. The names the four programs share (PEDIDO_NUMERO, CLAVE_PEDIDO, DOMINIO_FTP, DOMINIO_HTML,
' URL_Servicios, Estructura_Msg, Estructura_Licencia, Estructura_RegistroUsuario, LimpiaCaracteres)
' are in the shared module Variables_Globales.
Module Modulo_Variables_Globales

    ' The installation folder (Ruta ends in "\", RUTA_LOCAL does not) and the local copies of the
    ' documents, photos and videos that travel by FTP.
    Public Ruta As String = "C:\LorleTorCloud\"
    Public RUTA_LOCAL As String = "C:\LorleTorCloud"
    Public RUTA_LOCAL_Documentos As String = RUTA_LOCAL & "\Documentos"
    Public RUTA_LOCAL_Documentos_Scan As String = RUTA_LOCAL & "\Documentos\Scan"
    Public RUTA_LOCAL_Fotos As String = RUTA_LOCAL & "\Fotos"
    Public RUTA_LOCAL_Videos As String = RUTA_LOCAL & "\Videos"
    Public RUTA_LOCAL_Videos_Scan As String = RUTA_LOCAL & "\Videos\Scan"

    ' From the licence at the start (Entrada_LorleTor.Acceder_al_Menu).
    Public CLAVE_LARGA_PEDIDO As String
    Public DEMO_LorleTor As Boolean
    Public Dominio_Cloud As String
    ' Whether the start runs the synchroniser when its heartbeat is stale.
    Public Ejecuta_Tunel As Boolean = True

    ' From the access service's domain (Menu_Principal Load).
    Public URL_Servicios_Fotos As String
    Public URL_Servicios_Documentos As String
    Public URL_Servicios_Videos As String

    Public Nombre_Usuario As String
    Public Msg As Estructura_Msg
    Public Utiliza_REFERENCIA_INMOBILIARIA_Automatica As Boolean
    Public Abre_los_Avisos_del_Dia As Boolean

    ' The BORRADO field of a deleted record.
    Public Const BORRADO_SI As String = "SI "

    ' The record (8-digit number and type: "IN" property, "CL" client...) whose documents, photos
    ' and videos are shown, and the file being transferred.
    Public Numero_Registro_Documento As String
    Public Tipo_Registro_Documento As String
    Public Numero_Registro_Foto As String
    Public Tipo_Registro_Foto As String
    Public Numero_Registro_Video As String
    Public Tipo_Registro_Video As String
    Public Nombre_Fichero As String
    Public Nombre_Fichero_Corto As String
    Public Nombre_Fichero_Renombrado As String
    Public Tamaño_Fichero As Double
    Public DescargandoTodo As Boolean
    Public NumLineaDocumento As Integer
    Public SinRegistro As Boolean

    ' Handed from one form to another.
    Public INMUEBLE_PUBLICIDAD As Estructura_Inmueble01
    Public CLIENTE_PARA_INTERES As Estructura_Clientes01
    Public INMUEBLE_NUEVO_GUARDADO As Boolean
    Public CLIENTE_NUEVO_GUARDADO As Boolean
    Public PROPIETARIO_EXISTENTE_SELECCIONADO As String
    Public NumClienteAsociadoaVisita As Integer
    Public NumInmuebleAsociadoaVisita As Integer
    Public Numero_Inquilino_Nuevo As String
    Public Numero_Comprador_Nuevo As String
    Public Lista_Clientes_Compradores As String
    Public Lista_Clientes_Arrendatarios As String
    Public Lista_Clientes_Interesados As String
    Public CLIENTES_VENTA_SELECCIONADOS As Boolean
    Public CLIENTES_ALQUILER_SELECCIONADOS As Boolean

    Public Structure Estructura_A20
        <VBFixedString(20)> Public A20 As String
    End Structure

    Public Structure Estructura_A100
        <VBFixedString(100)> Public A100 As String
    End Structure

    ' Licencia\DomServ.lic: the customer's cloud domain.
    Public Structure Estructura_RutaHTMLServidor
        <VBFixedString(255)> Public Ruta As String
    End Structure

    ' Ultimo_Upgrade_LorleTor.dat, written by the upgrade program.
    Public Structure Estructura_Ultima_Modificacion
        <VBFixedString(25)> Public Ultima_Modificacion As String
    End Structure

    ' googlemaps.html written as one record.
    Public Structure B_Googel
        <VBFixedString(5000)> Public Todo As String
    End Structure

    ' The check letter of a Spanish NIF: the number (its digits) modulo 23.
    Public Function Calculo_Letra_NIF(ByVal NIF As String) As String
        Dim Numero As String = ""
        For Each C As Char In NIF
            If Char.IsDigit(C) Then Numero &= C
        Next
        If Numero = "" Then Return ""
        Return Mid("TRWAGMYFPDXBNJZSQVHLCKE", CInt(CLng(Numero) Mod 23) + 1, 1)
    End Function

    Public Function Primera_Letra_Mayuscula(ByVal Texto As String) As String
        If Texto = "" Then Return Texto
        Return UCase(Left(Texto, 1)) & Mid(Texto, 2)
    End Function

End Module
