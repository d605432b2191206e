' Stand-in for the vendor's cloud data service Service1 (the insurance cloud's server copy of each
' customer's data), not the vendor's code. A customer's cloud folders (Data, Otros, Cartas) are
' served by the FTP stand-in: run/ftp/<order>/<folder>, beside this host's data folder. The
' registry of changes is stubdata/Cloud_Registro_<order>.txt, one 18-character entry a line
' (file type, file number, record number in 8 digits, 8 more characters), numbered by line.
Imports System.IO
Imports System.IO.Compression

<Servicio("/Servicio_Web_Cloud/service1.asmx")>
Public Class Cloud_Datos

    ' The customer's folder on the FTP stand-in (run/ftp beside run/stubdata).
    Private Function Carpeta_Cliente(User As String) As String
        Return Path.Combine(Path.GetDirectoryName(Path.GetFullPath(Fichero("."))), "ftp", Trim(User))
    End Function

    Private Function Rechazo(User As String, Psw As String) As String
        If Psw <> Calcula_Nueva_Clave_OJO_Segurity_Online(User, Clave_OJO(User)) Then Return "ERROR CLAVE"
        If Not Directory.Exists(Carpeta_Cliente(User)) Then Return "CLIENTE NO EXISTE EN CLOUD"
        Return Nothing
    End Function

    Private Function Registro(User As String) As String()
        Dim F = Fichero("Cloud_Registro_" & Trim(User) & ".txt")
        Return If(File.Exists(F), File.ReadAllLines(F), New String() {})
    End Function

    ' The changes after the entry RegistroPuesto, 18 characters each.
    Public Function Revisa_Registro(ByVal User As String, ByVal Psw As String, ByVal RegistroPuesto As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Return String.Concat(Registro(User).Skip(CInt(Val(RegistroPuesto))).Select(Function(l) l.PadRight(18).Substring(0, 18)))
    End Function

    Public Function Devuelve_Numero_Registro(ByVal User As String, ByVal Psw As String) As String
        Return If(Rechazo(User, Psw), CStr(Registro(User).Length))
    End Function

    ' Packs the customer's folder into <order>/Zip_<user><random>/<folder>.zip and answers its FTP
    ' path; Borra_DirecorioZip removes that folder once the program has it.
    Private Function Comprime(User As String, Psw As String, Usuario01 As String, Alea01 As String, Carpeta As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Dim Origen = Path.Combine(Carpeta_Cliente(User), Carpeta)
        Dim Destino = Path.Combine(Carpeta_Cliente(User), "Zip_" & Usuario01 & Alea01)
        Directory.CreateDirectory(Origen)
        Directory.CreateDirectory(Destino)
        File.Delete(Path.Combine(Destino, Carpeta & ".zip"))
        ZipFile.CreateFromDirectory(Origen, Path.Combine(Destino, Carpeta & ".zip"))
        Return "/" & Trim(User) & "/Zip_" & Usuario01 & Alea01 & "/" & Carpeta & ".zip"
    End Function

    Public Function Comprime_Data(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
        Return Comprime(User, Psw, Usuario01, Alea01, "Data")
    End Function

    Public Function Comprime_Otros(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
        Return Comprime(User, Psw, Usuario01, Alea01, "Otros")
    End Function

    Public Function Comprime_Cartas(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
        Return Comprime(User, Psw, Usuario01, Alea01, "Cartas")
    End Function

    Public Function Borra_DirecorioZip(ByVal User As String, ByVal Psw As String, ByVal Tipo As String, ByVal Usuario01 As String, ByVal Alea01 As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Dim Carpeta = Path.Combine(Carpeta_Cliente(User), "Zip_" & Usuario01 & Alea01)
        If Directory.Exists(Carpeta) Then Directory.Delete(Carpeta, True)
        Return "OK"
    End Function

    ' The bytes of the customer's cloud folders, in MB.
    Public Function Espacio_Ocupado(ByVal User As String, ByVal Psw As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Dim Bytes = New DirectoryInfo(Carpeta_Cliente(User)).GetFiles("*", SearchOption.AllDirectories).Sum(Function(f) f.Length)
        Return Format(Bytes / 1048576, "0.00") & " MB"
    End Function

    ' The server copy of the sub-agents' files gets the layout the program moves to: SubAgentesN2.dat
    ' becomes SubAgentes0N2.dat, and the files up to SubAgentes162.dat are made, each of as many
    ' 30000-byte blank records as SubAgentes01.dat has 247-byte ones.
    Public Function Chequea_Nuevos_Ficheros_SubAgentesNN2(ByVal User As String, ByVal Psw As String, ByVal Tipo As String) As String
        If Rechazo(User, Psw) IsNot Nothing Then Return Rechazo(User, Psw)
        Dim Data = Path.Combine(Carpeta_Cliente(User), "Data")
        If Not File.Exists(Path.Combine(Data, "SubAgentes02.dat")) OrElse File.Exists(Path.Combine(Data, "SubAgentes162.dat")) Then Return "OK"
        Dim Registros = New FileInfo(Path.Combine(Data, "SubAgentes01.dat")).Length \ 247
        For N = 0 To 16
            Dim Nuevo = Path.Combine(Data, "SubAgentes" & Format(N, "00") & "2.dat")
            Dim Antiguo = Path.Combine(Data, "SubAgentes" & N & "2.dat")
            If N < 10 AndAlso File.Exists(Antiguo) AndAlso Not File.Exists(Nuevo) Then File.Move(Antiguo, Nuevo)
            Using F As New FileStream(Nuevo, FileMode.OpenOrCreate)
                Dim Antes = F.Length
                F.SetLength(Math.Max(Antes, Registros * 30000))
                F.Position = Antes
                Dim Blanco = Enumerable.Repeat(CByte(32), CInt(F.Length - Antes)).ToArray()
                F.Write(Blanco, 0, Blanco.Length)
            End Using
        Next
        Return "OK"
    End Function

End Class
