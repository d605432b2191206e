' Stand-in for the vendor's documents service Service_Documentos (not the vendor's code): the
' documents the programs upload by FTP to their order's folder /<order>/Documentos/ (run/ftp),
' listed, renamed and deleted there as the photos are (Fotos_LorleTor.vb).
<Servicio("/Servicio_Web_LorleTor/Service_Documentos.asmx")>
Public Class Documentos_LorleTor
    Inherits Ficheros_del_Pedido

    Protected Overrides ReadOnly Property Carpeta As String = "Documentos"

    Public Function Listado_Documentos_C2_SinRegistro_ConFecha(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String) As String
        Return Listado(User, NumRef01, TipRef01)
    End Function

    Public Function Borra_Documento_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
        Return Borra(User, NombDocu)
    End Function

    Public Function Modifica_Nombre_Documento_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String) As String
        Return Renombra(User, NombFichero01, NewNombFichero01)
    End Function

End Class
