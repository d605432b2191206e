' Globals shared by the four programs. 002, 003 and 004 compile this file too (linked);
' 003_SincronizadorCloud/src/Variables_Globales.vb holds the rest of the module.
Partial Public Module Variables_Globales

    Public PEDIDO_NUMERO As String
    Public CLAVE_PEDIDO As String
    Public DIRECTORIO_LOCAL As String
    Public DIRECTORIO_SERVIDOR As String
    Public URL_Servicios_SMS As String
    Public DOMINIO_FTP As String
    Public DOMINIO_HTML As String

    ' Envio de SMS: the answer of the account check at start ("NO EXISTE" for a customer without
    ' an SMS account), the type of the recipient list (CLIENTE / PROPIETARIO), whether the message
    ' carries data tokens, and the message as typed before the tokens are replaced.
    Public Cliente_Alta As String
    Public Tipo_Dato As String
    Public Modalidad_de_Envio As Boolean
    Public Mensaje_Texto_Inicial As String

    ' Pesetas in one euro.
    Public EURO As Double = 166.386

    ' Name of the hidden file in the Windows folder that holds the customer number.
    Public Fichero_Mantenimiento As String

    ' Licence file written by the vendor's installer: record 1 chars 80-81 give the record to
    ' read, chars 387-394 the order number.
    Public Structure Estructura_Licencia
        <VBFixedString(400)> Public Licencia As String
    End Structure

    Public Structure Estructura_Carpeta_Servidor
        <VBFixedString(255)> Public Carpeta As String
    End Structure

    Public Structure Estructura_NumeroPedido
        <VBFixedString(8)> Public Numero_Pedido As String
    End Structure

    Public Structure Estructura_Ficha_Oculto
        <VBFixedString(8)> Public Numero_de_Usuario As String
    End Structure

    ' A text read from a fixed-length record with its control characters (the NULs of a field
    ' never written) turned into spaces, as Limpia does.
    Public Function LimpiaCaracteres(ByVal Texto As String) As String
        Return Limpia(Texto)
    End Function

End Module

Public Module Version_Modulo
    Public ReadOnly Version As String = GetType(Version_Modulo).Assembly.GetName().Version.ToString()
End Module
