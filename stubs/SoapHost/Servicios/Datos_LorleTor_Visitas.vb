' Stand-in for the vendor's GarleMex data service (not the vendor's code): the operations of the
' visits, the property types, the zones and client groups, and the vendor's contract models,
' which the agency takes its templates from (FTP run/ftp/Contratos_Documentos).
Imports System.IO
Imports GarleMex.Servicio_LorleTor

Partial Public Class Datos_LorleTor

    Public Function Visitas_Put(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Visitas01, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Guarda(User, "Visitas01", CInt(Val(NumFicha01)), Estructura)
        Return "OK"
    End Function

    ' The server's copy of the visit is marked deleted; a visit it never had is not deleted.
    Public Function Visitas_DEL(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Dim Visita As Estructura_Visitas01 = Nothing
        If Not Registros(Of Estructura_Visitas01)(User, "Visitas01").TryGetValue(CInt(Val(NumFicha01)), Visita) Then Return "NO EXISTE"
        Visita.BORRADO = "SI "
        Guarda(User, "Visitas01", CInt(Val(NumFicha01)), Visita)
        Return "OK"
    End Function

    Public Function Tipo_de_Inmueble_Put(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Tipos_de_Inmuebles, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Guarda(User, "Tipos_de_Inmuebles", CInt(Val(NumFicha01)), Estructura)
        Return "OK"
    End Function

    Public Function Zonas_GruposClientes_Put(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Zonas_GruposClientes, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Guarda(User, "Zonas_GruposClientes", CInt(Val(NumFicha01)), Estructura)
        Return "OK"
    End Function

    ' The names of the vendor's contract models, joined by "|".
    Public Function Devuelve_Lista_Modelos_Documentos(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Dim Carpeta = Path.Combine(Path.GetDirectoryName(Path.GetFullPath(Fichero("."))), "ftp", "Contratos_Documentos")
        Directory.CreateDirectory(Carpeta)
        Return String.Join("|", Directory.GetFiles(Carpeta).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(n) n))
    End Function

End Class
