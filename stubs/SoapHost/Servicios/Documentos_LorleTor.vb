' Stand-in for the vendor's documents service Service_Documentos (not the vendor's code). The
' documents are the files the programs upload by FTP to their order's folder /<order>/Documentos/
' (run/ftp, beside this host's data folder): "<8-digit record><type><name>.zip", a zip holding the
' document under its name without ".zip". The service lists, renames and deletes them there.
Imports System.IO
Imports System.IO.Compression

<Servicio("/Servicio_Web_LorleTor/Service_Documentos.asmx")>
Partial Public Class Documentos_LorleTor

    ' The order's documents folder on the FTP stand-in, made when the order first asks for it.
    Protected Function Carpeta_Documentos(User As String) As String
        Dim Carpeta = Path.Combine(Path.GetDirectoryName(Path.GetFullPath(Fichero("."))), "ftp", Trim(User), "Documentos")
        Directory.CreateDirectory(Carpeta)
        Return Carpeta
    End Function

    ' The record's documents: "name|&|yyyymmddhhmmss" (the name with its record prefix, without
    ' ".zip"; the date of the upload) joined by "|#|".
    Public Function Listado_Documentos_C2_SinRegistro_ConFecha(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String) As String
        Dim Documentos = New DirectoryInfo(Carpeta_Documentos(User)).GetFiles(NumRef01 & TipRef01 & "*.zip")
        Return String.Join("|#|", Documentos.Select(Function(f) Path.GetFileNameWithoutExtension(f.Name) & "|&|" & f.LastWriteTime.ToString("yyyyMMddHHmmss")))
    End Function

    Public Function Borra_Documento_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
        Dim Documento = Path.Combine(Carpeta_Documentos(User), NombDocu & ".zip")
        If Not File.Exists(Documento) Then Return "NO EXISTE"
        File.Delete(Documento)
        Return "OK"
    End Function

    ' The zip takes the new name, and so does the document inside it.
    Public Function Modifica_Nombre_Documento_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombFichero01 As String, ByVal NewNombFichero01 As String) As String
        Dim Viejo = Path.Combine(Carpeta_Documentos(User), NombFichero01 & ".zip")
        Dim Nuevo = Path.Combine(Carpeta_Documentos(User), NewNombFichero01 & ".zip")
        If Not File.Exists(Viejo) Then Return "NO EXISTE"
        If File.Exists(Nuevo) Then Return "YA EXISTE"
        Using Zip = ZipFile.Open(Viejo, ZipArchiveMode.Update)
            Dim Entrada = Zip.GetEntry(NombFichero01)
            If Entrada IsNot Nothing Then
                Using Origen = Entrada.Open(), Destino = Zip.CreateEntry(NewNombFichero01).Open()
                    Origen.CopyTo(Destino)
                End Using
                Entrada.Delete()
            End If
        End Using
        File.Move(Viejo, Nuevo)
        Return "OK"
    End Function

End Class
