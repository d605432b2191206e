' Stand-in for the vendor's photos service Service_Fotos (not the vendor's code), and the base it
' shares with the videos and documents services. The photos are the files the programs upload by
' FTP to their order's folder /<order>/Fotos/ (run/ftp, beside this host's data folder):
' "<8-digit record><type><name>.zip", a zip holding the photo under its name without ".zip". The
' service lists and deletes them there.
Imports System.IO
Imports System.IO.Compression

Public MustInherit Class Ficheros_del_Pedido

    Protected MustOverride ReadOnly Property Carpeta As String

    ' The order's folder on the FTP stand-in, made when the order first asks for it.
    Protected Function Carpeta_del_Pedido(User As String) As String
        Dim Ruta = Path.Combine(Path.GetDirectoryName(Path.GetFullPath(Fichero("."))), "ftp", Trim(User), Carpeta)
        Directory.CreateDirectory(Ruta)
        Return Ruta
    End Function

    ' The record's files: "name|&|yyyymmddhhmmss" (the name with its record prefix, without
    ' ".zip"; the date of the upload) joined by "|#|".
    Protected Function Listado(User As String, NumRef01 As String, TipRef01 As String) As String
        Dim Ficheros = New DirectoryInfo(Carpeta_del_Pedido(User)).GetFiles(NumRef01 & TipRef01 & "*.zip").OrderBy(Function(f) f.Name)
        Return String.Join("|#|", Ficheros.Select(Function(f) Path.GetFileNameWithoutExtension(f.Name) & "|&|" & f.LastWriteTime.ToString("yyyyMMddHHmmss")))
    End Function

    Protected Function Borra(User As String, Nombre As String) As String
        Dim Zip = Path.Combine(Carpeta_del_Pedido(User), Nombre & ".zip")
        If Not File.Exists(Zip) Then Return "NO EXISTE"
        File.Delete(Zip)
        Return "OK"
    End Function

    ' The zip takes the new name, and so does the file inside it.
    Protected Function Renombra(User As String, Viejo As String, Nuevo As String) As String
        Dim Zip = Path.Combine(Carpeta_del_Pedido(User), Viejo & ".zip")
        Dim Destino = Path.Combine(Carpeta_del_Pedido(User), Nuevo & ".zip")
        If Not File.Exists(Zip) Then Return "NO EXISTE"
        If File.Exists(Destino) Then Return "YA EXISTE"
        Using Archivo = ZipFile.Open(Zip, ZipArchiveMode.Update)
            Dim Entrada = Archivo.GetEntry(Viejo)
            If Entrada IsNot Nothing Then
                Using Origen = Entrada.Open(), Copia = Archivo.CreateEntry(Nuevo).Open()
                    Origen.CopyTo(Copia)
                End Using
                Entrada.Delete()
            End If
        End Using
        File.Move(Zip, Destino)
        Return "OK"
    End Function

End Class

<Servicio("/Servicio_Web_LorleTor/Service_Fotos.asmx")>
Public Class Fotos_LorleTor
    Inherits Ficheros_del_Pedido

    Protected Overrides ReadOnly Property Carpeta As String = "Fotos"

    Public Function Listado_Fotos_C2_SinRegistro_ConFecha(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NumRef01 As String, ByVal TipRef01 As String) As String
        Return Listado(User, NumRef01, TipRef01)
    End Function

    Public Function Borra_Foto_C2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
        Return Borra(User, NombDocu)
    End Function

    Public Function Borra_Foto_C2_SinRegistro(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal NombDocu As String) As String
        Return Borra(User, NombDocu)
    End Function

End Class
