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

    ' Licence file written by the vendor's installer: record 1 chars 80-81 give the record to
    ' read, chars 387-394 the order number.
    Public Structure Estructura_Licencia
        <VBFixedString(400)> Public Licencia As String
    End Structure

End Module
