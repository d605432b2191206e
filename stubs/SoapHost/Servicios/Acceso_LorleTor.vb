' Stand-in for the vendor's access service Service1_Lorletor (sign-in and customer data), not
' the vendor's code. Further operations are added in Partial files beside this one.
<Servicio("/Servicios_Acceso_LorleTor/Service1_Lorletor.asmx")>
Partial Public Class Acceso_LorleTor

    ' The customer's domain, from which the programs build their service URLs and ftp.<domain>:
    ' this machine, as the host's setting says.
    Public Function Dominio_y_Ruta_Servidor_LorleTor(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
        Return Dominio
    End Function

    ' Sign-in: each order number's users, one a line of Acceso_LorleTor_Usuarios.txt (order, user,
    ' password, e-mail, "S"/"N" ask the password every time, "SU" supervisor or "OK", and "S" or
    ' "N" for each permission in turn). The customer's master login, the order number with
    ' Clave_OJO of it, is a supervisor.
    Private Class Usuario
        Public Pedido, Usr, Psw, Correo, Obligatorio, Perfil, Permisos As String
    End Class

    Private Function Usuarios() As List(Of Usuario)
        Dim Ruta = Fichero("Acceso_LorleTor_Usuarios.txt")
        If Not IO.File.Exists(Ruta) Then Return New List(Of Usuario)
        Return IO.File.ReadAllLines(Ruta).Select(Function(l) l.Split(ControlChars.Tab)).Select(Function(c) New Usuario With {.Pedido = c(0), .Usr = c(1), .Psw = c(2), .Correo = c(3), .Obligatorio = c(4), .Perfil = c(5), .Permisos = If(c.ElementAtOrDefault(6), "")}).ToList()
    End Function

    Private Sub Guarda(lista As List(Of Usuario))
        IO.File.WriteAllLines(Fichero("Acceso_LorleTor_Usuarios.txt"), lista.Select(Function(u) String.Join(ControlChars.Tab, u.Pedido, u.Usr, u.Psw, u.Correo, u.Obligatorio, u.Perfil, u.Permisos)))
    End Sub

    Private Function Busca(lista As List(Of Usuario), Pedido As String, Usr As String, Psw As String) As Usuario
        If Usr = Pedido AndAlso Psw = Clave_OJO(Pedido) Then Return New Usuario With {.Pedido = Pedido, .Usr = Usr, .Psw = Psw, .Correo = "", .Obligatorio = "S", .Perfil = "SU"}
        Return lista.FirstOrDefault(Function(u) u.Pedido = Pedido AndAlso u.Usr = Usr AndAlso (Psw Is Nothing OrElse u.Psw = Psw))
    End Function

    Public Function Confirma_Acceso(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
        Dim U = Busca(Usuarios(), Pedido_Lamb, Usr, Psw)
        If Rechazo(Pedido_Lamb, Psw_Lamb) IsNot Nothing Then Return Rechazo(Pedido_Lamb, Psw_Lamb)
        If U Is Nothing Then Return "EL USUARIO NO EXISTE"
        Return U.Perfil & Pedido_Lamb
    End Function

    Public Function Revisa_Obligatorio_Clave(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
        Dim U = Busca(Usuarios(), Pedido_Lamb, Usr, Psw)
        If Rechazo(Pedido_Lamb, Psw_Lamb) IsNot Nothing Then Return Rechazo(Pedido_Lamb, Psw_Lamb)
        Return If(U Is Nothing, "S", U.Obligatorio)
    End Function

    Public Function Recupera_Correo_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String) As String
        Dim U = Busca(Usuarios(), Pedido_Lamb, Usr, Nothing)
        If Rechazo(Pedido_Lamb, Psw_Lamb) IsNot Nothing Then Return Rechazo(Pedido_Lamb, Psw_Lamb)
        Return If(U Is Nothing, "", U.Correo)
    End Function

    ' The user's permissions, "S" or "N" for each in turn: a supervisor has all 200.
    Public Function Get_Permisos_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr01 As String, ByVal Psw01 As String) As String
        Dim U = Busca(Usuarios(), Pedido_Lamb, Usr01, Psw01)
        If Rechazo(Pedido_Lamb, Psw_Lamb) IsNot Nothing Then Return Rechazo(Pedido_Lamb, Psw_Lamb)
        If U Is Nothing Then Return "EL USUARIO NO EXISTE"
        Return If(U.Perfil = "SU", New String("S"c, 200), U.Permisos)
    End Function

    ' The master login makes the order's first user, a supervisor. A user and password that an
    ' order's user already has, or a name another user has, are refused.
    Public Function Modifica_Clave_Acceso(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal OldUsr As String, ByVal OldPsw As String, ByVal NewUsr As String, ByVal NewPsw As String) As String
        Dim Lista = Usuarios()
        Dim U = Busca(Lista, Pedido_Lamb, OldUsr, OldPsw)
        If Rechazo(Pedido_Lamb, Psw_Lamb) IsNot Nothing Then Return Rechazo(Pedido_Lamb, Psw_Lamb)
        If U Is Nothing Then Return "EL USUARIO NO EXISTE"
        If Lista.Any(Function(o) o.Pedido = Pedido_Lamb AndAlso o.Usr = NewUsr AndAlso (o.Psw = NewPsw OrElse o IsNot U)) Then Return "USUARIO Y CLAVE REPETIDA"
        If Not Lista.Contains(U) Then Lista.Add(U)
        U.Usr = NewUsr
        U.Psw = NewPsw
        Guarda(Lista)
        Return "OK"
    End Function

    Public Function Modifica_Obligatorio_Clave(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal Modi01 As String) As String
        Return Modifica(Pedido_Lamb, Psw_Lamb, Usr, Psw, Sub(u) u.Obligatorio = Modi01)
    End Function

    Public Function Modifica_Correo_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal NewEmail As String) As String
        Return Modifica(Pedido_Lamb, Psw_Lamb, Usr, Psw, Sub(u) u.Correo = NewEmail)
    End Function

    Private Function Modifica(Pedido As String, Psw_Lamb As String, Usr As String, Psw As String, cambio As Action(Of Usuario)) As String
        Dim Lista = Usuarios()
        Dim U = Lista.FirstOrDefault(Function(o) o.Pedido = Pedido AndAlso o.Usr = Usr AndAlso o.Psw = Psw)
        If Rechazo(Pedido, Psw_Lamb) IsNot Nothing Then Return Rechazo(Pedido, Psw_Lamb)
        If U Is Nothing Then Return "EL USUARIO NO EXISTE"
        cambio(U)
        Guarda(Lista)
        Return "OK"
    End Function

End Class
