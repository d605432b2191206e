' Stand-in for the vendor's GarleMex data service (not the vendor's code): the operations of the
' properties, their indexes and the agency's document templates. An index is kept in
' stubdata/LorleTor_<order>_Indices.txt, one line a record: the index's name, the record number in
' 8 digits and the record's indexed datum, separated by "|". The agency's templates are the files
' of its FTP folder /<order>/Contratos_Documentos/ (run/ftp).
Imports System.IO
Imports GarleMex.Servicio_LorleTor

Partial Public Class Datos_LorleTor

    ' The datum each index takes from its record.
    Private Function Dato_Indexado(User As String, TipoIndexado As String, Numero As Integer) As String
        Dim Inmueble As Estructura_Inmuebles01 = Nothing
        If TipoIndexado = "Inmueble_Referencia_Catastral" AndAlso Registros(Of Estructura_Inmuebles01)(User, "Inmuebles01").TryGetValue(Numero, Inmueble) AndAlso Trim(Inmueble.BORRADO) <> "SI" Then
            Return Trim(Inmueble.Referencia_Catastral)
        End If
        Return ""
    End Function

    Private Function Indices(User As String) As String
        Return Fichero("LorleTor_" & Trim(User) & "_Indices.txt")
    End Function

    Public Function Inmuebles01_Put(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Estructura As Estructura_Inmuebles01, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Guarda(User, "Inmuebles01", CInt(Val(NumFicha01)), Estructura)
        Anota_Registro(User, "I", "M", NumFicha01)
        Return "OK"
    End Function

    ' The server's copy of the property is marked deleted and leaves the indexes; a property it
    ' never had is not deleted.
    Public Function Inmuebles01_DEL(ByVal User As String, ByVal Psw As String, ByVal NumFicha01 As String, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Dim Inmueble As Estructura_Inmuebles01 = Nothing
        If Not Registros(Of Estructura_Inmuebles01)(User, "Inmuebles01").TryGetValue(CInt(Val(NumFicha01)), Inmueble) Then Return "NO EXISTE"
        Inmueble.BORRADO = "SI "
        Guarda(User, "Inmuebles01", CInt(Val(NumFicha01)), Inmueble)
        Anota_Registro(User, "I", "B", NumFicha01)
        Agregar_Indice(User, Psw, "Inmueble_Referencia_Catastral", NumFicha01, Tipo)
        Return "OK"
    End Function

    ' The record's entry of the index is made again from the record as the server keeps it.
    Public Function Agregar_Indice(ByVal User As String, ByVal Psw As String, ByVal TipoIndexado As String, ByVal NumReg01 As String, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Dim Numero = CInt(Val(NumReg01)).ToString.PadLeft(8, "0"c)
        Dim Lineas = If(File.Exists(Indices(User)), File.ReadAllLines(Indices(User)), New String() {}).Where(Function(l) Not l.StartsWith(TipoIndexado & "|" & Numero & "|")).ToList()
        Dim Indexado = Dato_Indexado(User, TipoIndexado, CInt(Numero))
        If Indexado <> "" Then Lineas.Add(TipoIndexado & "|" & Numero & "|" & Indexado)
        File.WriteAllLines(Indices(User), Lineas)
        Return "OK"
    End Function

    ' The record number whose datum of the index is Dato01, or "" when none has it.
    Public Function Buscar_Indice(ByVal User As String, ByVal Psw As String, ByVal TipoIndexado As String, ByVal Dato01 As String, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        If Trim(Dato01) = "" OrElse Not File.Exists(Indices(User)) Then Return ""
        For Each Linea In File.ReadAllLines(Indices(User))
            Dim Partes = Linea.Split("|"c)
            If Partes(0) = TipoIndexado AndAlso String.Equals(Partes(2), Trim(Dato01), StringComparison.OrdinalIgnoreCase) Then Return Partes(1)
        Next
        Return ""
    End Function

    ' The names of the agency's templates, joined by "|".
    Public Function Devuelve_Lista_Modelos_Documentos_Inmobiliaria(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Dim Carpeta = Path.Combine(Path.GetDirectoryName(Path.GetFullPath(Fichero("."))), "ftp", Trim(User), "Contratos_Documentos")
        Directory.CreateDirectory(Carpeta)
        Return String.Join("|", Directory.GetFiles(Carpeta).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(n) n))
    End Function

End Class
