' Stand-in for the vendor's GarleMex data service (not the vendor's code): the operations of the
' owners and the clients, and the registry of changes. Each change of a record is noted in
' stubdata/LorleTor_<order>_Registro.txt, one 18-character entry a line: the table's key ("P"
' owners, "C" clients, "I" properties), "M" changed or "B" deleted, the record number in 8 digits
' and the day (yyyyMMdd). A program that knows the registry up to an entry asks for the changes
' after it: a record changed there is in use until its synchroniser catches up.
Imports System.IO
Imports GarleMex.Servicio_LorleTor

Partial Public Class Datos_LorleTor

    Private Function Registro_de_Cambios(User As String) As String
        Return Fichero("LorleTor_" & Trim(User) & "_Registro.txt")
    End Function

    Protected Sub Anota_Registro(User As String, Llave As String, Cambio As String, NumFicha01 As String)
        File.AppendAllText(Registro_de_Cambios(User), Llave & Cambio & CInt(Val(NumFicha01)).ToString.PadLeft(8, "0"c) & Format(Now, "yyyyMMdd") & vbLf)
    End Sub

    ' The changes after the entry RegistroPuesto, 18 characters each.
    Public Function Revisa_Registro(ByVal User As String, ByVal Psw As String, ByVal RegistroPuesto As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        If Not File.Exists(Registro_de_Cambios(User)) Then Return ""
        Return String.Concat(File.ReadAllLines(Registro_de_Cambios(User)).Skip(CInt(Val(RegistroPuesto))))
    End Function

    ' An owner kept or changed; the owners' list deletes by sending him with BORRADO set.
    Public Function Propietarios01_Put(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Propietarios01, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Guarda(User, "Propietarios01", CInt(Val(NumFicha01)), Estructura)
        Anota_Registro(User, "P", If(Trim(Estructura.BORRADO) = "SI", "B", "M"), NumFicha01)
        Return "OK"
    End Function

    ' The server's copy of the owner is marked deleted; an owner it never had is not deleted.
    Public Function Propietarios01_DEL(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Dim Propietario As Estructura_Propietarios01 = Nothing
        If Not Registros(Of Estructura_Propietarios01)(User, "Propietarios01").TryGetValue(CInt(Val(NumFicha01)), Propietario) Then Return "NO EXISTE"
        Propietario.BORRADO = "SI "
        Guarda(User, "Propietarios01", CInt(Val(NumFicha01)), Propietario)
        Anota_Registro(User, "P", "B", NumFicha01)
        Return "OK"
    End Function

    Public Function Clientes01_Put(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Clientes01, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Guarda(User, "Clientes01", CInt(Val(NumFicha01)), Estructura)
        Anota_Registro(User, "C", "M", NumFicha01)
        Return "OK"
    End Function

    ' The server's copy of the client is marked deleted (his one-character Borrado); a client it
    ' never had is not deleted.
    Public Function Clientes01_DEL(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Dim Cliente As Estructura_Clientes01 = Nothing
        If Not Registros(Of Estructura_Clientes01)(User, "Clientes01").TryGetValue(CInt(Val(NumFicha01)), Cliente) Then Return "NO EXISTE"
        Cliente.Borrado = "S"
        Guarda(User, "Clientes01", CInt(Val(NumFicha01)), Cliente)
        Anota_Registro(User, "C", "B", NumFicha01)
        Return "OK"
    End Function

End Class
