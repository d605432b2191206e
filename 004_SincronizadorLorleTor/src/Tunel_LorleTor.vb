' The start of the synchroniser and its tunnel with GarleMex (002), which starts this program and
' then waits on DIRECTORIO_LOCAL\Msg\Msg.Msg (records of Estructura_Msg): record 1 is the heartbeat
' written here every second, record 2 "N" when no password is asked ("S" from the start until a
' user signs in), record 3 GarleMex's "PETICION", answered with "DENTRO" once the user has signed
' in on Cambio_Claves (a later request shows the sign-in again), and "TUNELCERRADO" when this
' program ends. The signed-in user's name and permissions are left in Registro for GarleMex.
Namespace My
    Partial Friend Class MyApplication
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            Lee_Licencia()
            Abre_Tunel()
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Escribe_Msg(3, "TUNELCERRADO")
        End Sub
    End Class
End Namespace

Module Tunel_LorleTor

    Private WithEvents Latido As New Timer With {.Interval = 1000}

    ' The order number and the demo mark, from the licence as GarleMex reads them.
    Sub Lee_Licencia()
        Dim Licencia As Estructura_Licencia
        Dim Fichero As Integer = FreeFile()
        FileOpen(Fichero, "C:\LorleTorCloud\Licencia\LorleTor.lic", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Licencia))
        FileGet(Fichero, Licencia, 1)
        If Val(Mid(Licencia.Licencia, 80, 2)) > 0 Then FileGet(Fichero, Licencia, Val(Mid(Licencia.Licencia, 80, 2)))
        FileClose(Fichero)
        PEDIDO_NUMERO = Mid(Licencia.Licencia, 387, 8)
        ES_DEMO = UCase(Mid(Licencia.Licencia, 216, 4)) = "DEMO"
    End Sub

    ' The customer's FTP domain, the sign-in on Cambio_Claves, the logo form on its menu, and the
    ' heartbeat.
    Sub Abre_Tunel()
        Dim Acceso As New Servicio_Acceso_LorleTor.Service1_Lorletor
        DIRECTORIO_LOCAL = "C:\LorleTorCloud"
        DOMINIO_FTP = "ftp." & Trim(Split(Acceso.Dominio_y_Ruta_Servidor_LorleTor(PEDIDO_NUMERO, Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO))), "$&$")(0))
        Cambio_Claves.Panel1.Location = New Point(0, 0)
        AddHandler Cambio_Claves.Button2.Click, AddressOf Acceso_Confirmado
        Cambio_Claves.ContextMenuStrip = New ContextMenuStrip
        Cambio_Claves.ContextMenuStrip.Items.Add("Subir Logotipo", Nothing, Sub() Subir_Logotipo.Show())
        Escribe_Msg(2, "S")
        Escribe_Msg(1, "")
        Latido.Start()
    End Sub

    ' GarleMex started again while the user is in asks again, unless no password is asked.
    Private Sub Latido_Tick(sender As Object, e As EventArgs) Handles Latido.Tick
        Escribe_Msg(1, "")
        If Lee_Msg(3) = "PETICION" AndAlso Lee_Msg(2) <> "N" AndAlso Not Cambio_Claves.Panel1.Visible Then
            Cambio_Claves.Text_Psw.Text = ""
            Cambio_Claves.Panel1.Visible = True
            Cambio_Claves.Activate()
        End If
    End Sub

    ' After the sign-in's own handler: the panel is hidden once the user is in.
    Private Sub Acceso_Confirmado(sender As Object, e As EventArgs)
        If Cambio_Claves.Panel1.Visible Then Exit Sub
        Escribe_Usuario_y_Permisos()
        Escribe_Msg(2, Mid(Cambio_Claves.ComboBox_PedirClave.Text, 1, 1))
        Escribe_Msg(3, "DENTRO")
    End Sub

    Sub Escribe_Msg(registro As Integer, mensaje As String)
        Dim Msg As Estructura_Msg
        Dim Fichero As Integer = FreeFile()
        Msg.DiaHora = CStr(Now).PadRight(25)
        Msg.Mensaje = mensaje.PadRight(100)
        Try
            FileOpen(Fichero, DIRECTORIO_LOCAL & "\Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg))
            FilePut(Fichero, Msg, registro)
        Catch ex As Exception
        End Try
        FileClose(Fichero)
    End Sub

    Function Lee_Msg(registro As Integer) As String
        Dim Msg As Estructura_Msg
        Dim Fichero As Integer = FreeFile()
        Try
            FileOpen(Fichero, DIRECTORIO_LOCAL & "\Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg))
            FileGet(Fichero, Msg, registro)
        Catch ex As Exception
        End Try
        FileClose(Fichero)
        Return Trim(Msg.Mensaje)
    End Function

    ' The signed-in user for GarleMex's menu: the name in record 1 of Registro\UserActual.usr (20
    ' characters); in Registro\Ghhj.kjn "S" in record 10k-5 for permission k (character k of the
    ' access service's answer) and "s" in record 2006 for a supervisor ("SU" sign-in).
    Sub Escribe_Usuario_y_Permisos()
        Dim Acceso As New Servicio_Acceso_LorleTor.Service1_Lorletor
        Dim Clave As String = Calcula_Nueva_Clave_OJO_Segurity_Online(PEDIDO_NUMERO, Clave_OJO(PEDIDO_NUMERO))
        Dim Permisos As String = Acceso.Get_Permisos_Usuario(PEDIDO_NUMERO, Clave, Usr_Conectado, Psw_Conectado)
        Dim Fichero As Integer = FreeFile()
        FileOpen(Fichero, DIRECTORIO_LOCAL & "\Registro\UserActual.usr", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 20)
        FilePut(Fichero, LSet(Usr_Conectado, 20), 1, True)
        FileClose(Fichero)
        FileOpen(Fichero, DIRECTORIO_LOCAL & "\Registro\Ghhj.kjn", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 1)
        For k = 1 To 200
            FilePut(Fichero, LSet(Mid(Permisos, k, 1), 1), 10 * k - 5, True)
        Next
        FilePut(Fichero, If(Es_Supervisor, "s", " "), 2006, True)
        FileClose(Fichero)
    End Sub

End Module
