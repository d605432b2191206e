' Stand-in for the vendor's cloud access service Service1 (sign-in, users and customer data of
' the insurance cloud), not the vendor's code. Data in stubdata: Cloud_Clientes.txt, a line a
' customer (order, ALTA/BAJA, own server SI/NO, acceleration SI/NO, space contracted), and
' Cloud_Usuarios.txt, a line a user (order, user, password, e-mail, "S"/"N" ask the password
' every time, "SU" supervisor or "OK", connected S/N, permissions, sub-agent), tab-separated.
' Mails "sent" to users are kept in Cloud_Correos.txt.
<Servicio("/Servicios_Acceso_Cloud/Service1.asmx")>
Public Class Cloud_Acceso

    Private Class Usuario
        Public Pedido, Usr, Psw, Correo, Obligatorio, Perfil, Conectado, Permisos, SubAgente As String
    End Class

    Private Function Cliente(Pedido As String) As String()
        Dim Ruta = Fichero("Cloud_Clientes.txt")
        If Not IO.File.Exists(Ruta) Then Return Nothing
        Return IO.File.ReadAllLines(Ruta).Select(Function(l) l.Split(ControlChars.Tab)).FirstOrDefault(Function(c) c(0) = Pedido)
    End Function

    Private Function Usuarios() As List(Of Usuario)
        Dim Ruta = Fichero("Cloud_Usuarios.txt")
        If Not IO.File.Exists(Ruta) Then Return New List(Of Usuario)
        Return IO.File.ReadAllLines(Ruta).Select(Function(l) l.Split(ControlChars.Tab)).Select(Function(c) New Usuario With {.Pedido = c(0), .Usr = c(1), .Psw = c(2), .Correo = c(3), .Obligatorio = c(4), .Perfil = c(5), .Conectado = c(6), .Permisos = c(7), .SubAgente = c(8)}).ToList()
    End Function

    Private Sub Guarda(lista As List(Of Usuario))
        IO.File.WriteAllLines(Fichero("Cloud_Usuarios.txt"), lista.Select(Function(u) String.Join(ControlChars.Tab, u.Pedido, u.Usr, u.Psw, u.Correo, u.Obligatorio, u.Perfil, u.Conectado, u.Permisos, u.SubAgente)))
    End Sub

    ' The reply when the call can't go on: a bad service key, an unknown or withdrawn customer.
    Private Function Rechazo(Pedido As String, Psw_Lamb As String) As String
        If Psw_Lamb <> Calcula_Nueva_Clave_OJO_Segurity_Online(Pedido, Clave_OJO(Pedido)) Then Return "ERROR CLAVE"
        Dim C = Cliente(Pedido)
        If C Is Nothing Then Return "CLIENTE NO EXISTE EN CLOUD"
        If C(1) = "BAJA" Then Return "BAJA"
        Return Nothing
    End Function

    Private Function Busca(lista As List(Of Usuario), Pedido As String, Usr As String, Psw As String) As Usuario
        Return lista.FirstOrDefault(Function(u) u.Pedido = Pedido AndAlso u.Usr = Usr AndAlso (Psw Is Nothing OrElse u.Psw = Psw))
    End Function

    ' Changes the user found by name and password (or, for a supervisor's call, the user sought).
    Private Function Modifica(Pedido As String, Psw_Lamb As String, Usr As String, Psw As String, cambio As Action(Of Usuario), Optional Buscado As String = Nothing) As String
        If Rechazo(Pedido, Psw_Lamb) IsNot Nothing Then Return Rechazo(Pedido, Psw_Lamb)
        Dim Lista = Usuarios()
        Dim U = Busca(Lista, Pedido, Usr, Psw)
        If U Is Nothing Then Return "EL USUARIO NO EXISTE"
        If Buscado IsNot Nothing Then
            If U.Perfil <> "SU" Then Return "NO AUTORIZADO"
            U = Busca(Lista, Pedido, Buscado, Nothing)
            If U Is Nothing Then Return "EL USUARIO NO EXISTE"
        End If
        cambio(U)
        Guarda(Lista)
        Return "OK"
    End Function

    ' The customer's domain, from which the program builds its data service and FTP addresses.
    Public Function Dominio_y_Ruta_Servidor_Cloud(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
        Return Dominio
    End Function

    Public Function Confirma_Acceso(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
        Dim U As Usuario = Nothing
        Dim R = Modifica(Pedido_Lamb, Psw_Lamb, Usr, Psw, Sub(x)
                                                               x.Conectado = "S"
                                                               U = x
                                                           End Sub)
        Return If(R = "OK", U.Perfil & Pedido_Lamb, R)
    End Function

    Public Function Revisa_Obligatorio_Clave(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
        If Rechazo(Pedido_Lamb, Psw_Lamb) IsNot Nothing Then Return Rechazo(Pedido_Lamb, Psw_Lamb)
        Dim U = Busca(Usuarios(), Pedido_Lamb, Usr, Psw)
        Return If(U Is Nothing, "S", U.Obligatorio)
    End Function

    ' A licence server: no licence is ever free here.
    Public Function Devuelve_Numero_Licencias_Disponibles(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
        Return "0"
    End Function

    Public Function Tipo_de_Servidor_Cloud(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
        Return If(Rechazo(Pedido_Lamb, Psw_Lamb), Cliente(Pedido_Lamb)(2))
    End Function

    Public Function Tiene_Aceleración(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
        Return If(Rechazo(Pedido_Lamb, Psw_Lamb), Cliente(Pedido_Lamb)(3))
    End Function

    Public Function Espacio_en_Servidor_Cloud(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String) As String
        Return If(Rechazo(Pedido_Lamb, Psw_Lamb), Cliente(Pedido_Lamb)(4))
    End Function

    ' The user's password goes to the user's e-mail.
    Public Function Enviar_Correo_al_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
        If Rechazo(Pedido_Lamb, Psw_Lamb) IsNot Nothing Then Return Rechazo(Pedido_Lamb, Psw_Lamb)
        Dim U = Busca(Usuarios(), Pedido_Lamb, Usr, Nothing)
        If U Is Nothing Then Return "EL USUARIO NO EXISTE"
        If Not U.Correo.Contains("@") Then Return "EL USUARIO NO TIENE CORREO"
        IO.File.AppendAllLines(Fichero("Cloud_Correos.txt"), {String.Join(ControlChars.Tab, U.Correo, "Su clave de acceso", "Usuario: " & U.Usr & "  Clave: " & U.Psw)})
        Return "OK"
    End Function

    Public Function Salida_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
        Return Modifica(Pedido_Lamb, Psw_Lamb, Usr, Psw, Sub(u) u.Conectado = "N")
    End Function

    Public Function Pone_Desconectado(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
        Return Modifica(Pedido_Lamb, Psw_Lamb, Usr, Psw, Sub(u) u.Conectado = "N")
    End Function

    ' The customer's users, joined by "$&$".
    Public Function Get_Lista_Usuarios(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String) As String
        If Rechazo(Pedido_Lamb, Psw_Lamb) IsNot Nothing Then Return Rechazo(Pedido_Lamb, Psw_Lamb)
        Return String.Join("$&$", Usuarios().Where(Function(u) u.Pedido = Pedido_Lamb).Select(Function(u) u.Usr))
    End Function

    Public Function Get_Permisos_Usuarios_el_Supervisor(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String) As String
        Dim Permisos As String = ""
        Dim R = Modifica(Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, Sub(u) Permisos = u.Permisos, UsrBuscado)
        Return If(R = "OK", Permisos, R)
    End Function

    Public Function Put_Permisos_Usuarios_el_Supervisor(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String, ByVal Permisos01 As String) As String
        Return Modifica(Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, Sub(u) u.Permisos = Permisos01, UsrBuscado)
    End Function

    Public Function Cambiar_SubAgente_del_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal UsrSU As String, ByVal PswSU As String, ByVal UsrBuscado As String, ByVal SubAgente01 As String) As String
        Return Modifica(Pedido_Lamb, Psw_Lamb, UsrSU, PswSU, Sub(u) u.SubAgente = SubAgente01, UsrBuscado)
    End Function

    ' The key change (the form Cambio_Claves): the master login (the order number with Clave_OJO
    ' of it) makes the customer's first user, a supervisor. A user and password that a user
    ' already has, or a name another user has, are refused.
    Public Function Modifica_Clave_Acceso(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal OldUsr As String, ByVal OldPsw As String, ByVal NewUsr As String, ByVal NewPsw As String) As String
        If Rechazo(Pedido_Lamb, Psw_Lamb) IsNot Nothing Then Return Rechazo(Pedido_Lamb, Psw_Lamb)
        Dim Lista = Usuarios()
        Dim U = Busca(Lista, Pedido_Lamb, OldUsr, OldPsw)
        If U Is Nothing AndAlso OldUsr = Pedido_Lamb AndAlso OldPsw = Clave_OJO(Pedido_Lamb) Then
            U = New Usuario With {.Pedido = Pedido_Lamb, .Correo = "", .Obligatorio = "S", .Perfil = "SU", .Conectado = "N", .Permisos = "", .SubAgente = ""}
            Lista.Add(U)
        End If
        If U Is Nothing Then Return "EL USUARIO NO EXISTE"
        If Lista.Any(Function(o) o.Pedido = Pedido_Lamb AndAlso o.Usr = NewUsr AndAlso (o.Psw = NewPsw OrElse o IsNot U)) Then Return "USUARIO Y CLAVE REPETIDA"
        U.Usr = NewUsr
        U.Psw = NewPsw
        Guarda(Lista)
        Return "OK" & Pedido_Lamb
    End Function

    Public Function Recupera_Correo_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String) As String
        If Rechazo(Pedido_Lamb, Psw_Lamb) IsNot Nothing Then Return Rechazo(Pedido_Lamb, Psw_Lamb)
        Dim U = Busca(Usuarios(), Pedido_Lamb, Usr, Nothing)
        Return If(U Is Nothing, "", U.Correo)
    End Function

    Public Function Modifica_Obligatorio_Clave(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal Modi01 As String) As String
        Dim R = Modifica(Pedido_Lamb, Psw_Lamb, Usr, Psw, Sub(u) u.Obligatorio = Modi01)
        Return If(R = "OK", R & Pedido_Lamb, R)
    End Function

    Public Function Modifica_Correo_Usuario(ByVal Pedido_Lamb As String, ByVal Psw_Lamb As String, ByVal Usr As String, ByVal Psw As String, ByVal NewEmail As String) As String
        Return Modifica(Pedido_Lamb, Psw_Lamb, Usr, Psw, Sub(u) u.Correo = NewEmail)
    End Function

End Class
