' Part 004 (Sincronizador_LorleTor): its start and the tunnel through which GarleMex waits for the
' sign-in (Msg\Msg.Msg).
Imports System.IO
Imports G4 = Sincronizador_LorleTor.Variables_Globales

''' <summary>
''' Tests of the start-up and tunnel of Sincronizador_LorleTor. Dispose closes any Cambio_Claves
''' left open.
''' </summary>
Public Class Sincronizador_LorleTor_Entrada
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar_Formularios(GetType(Sincronizador_LorleTor.Cambio_Claves))
    End Sub

    <Fact>
    Public Sub GarleMex_entra_cuando_el_usuario_accede_en_Cambio_Claves()
        Carpeta_de_Prueba("004_tunel")
        G4.PEDIDO_NUMERO = "00000401"
        Lineas_Stub("Acceso_LorleTor_Usuarios.txt", "00000401|", "00000401|ana04|Ana4clave1|ana@correo.example|S|OK", "00000401|luis04|Luis4clave1|luis@correo.example|N|SU")
        ' Record 1's stamp is set far in the past, record 2 to N and record 3 to PETICION before
        ' Abre_Tunel. The S read right after shows the tunnel resets record 2.
        Msg_Msg("C:\LorleTorCloud", 1, "", "01/01/2001 00:00:00")
        Msg_Msg("C:\LorleTorCloud", 2, "N")
        Msg_Msg("C:\LorleTorCloud", 3, "PETICION")
        Sincronizador_LorleTor.Tunel_LorleTor.Abre_Tunel()
        ' Nobody is signed in yet: the password is asked, whatever an earlier session left.
        Assert.Equal("S", Trim(Msg_Msg("C:\LorleTorCloud", 2).Mensaje))
        Dim F = Sincronizador_LorleTor.My.MyProject.Forms.Cambio_Claves
        F.Show()
        Try
            ' The test waits until the heartbeat rewrites record 1 to within 3 seconds of now.
            ' Math.Abs accepts a difference in either direction.
            Assert.True(Esperar(Function() Math.Abs(DateDiff("s", CDate(Trim(Msg_Msg("C:\LorleTorCloud", 1).DiaHora)), Now)) <= 3))
            Assert.Equal("ftp.localhost", G4.DOMINIO_FTP)

            Using D As New Dialogos()
                F.Text_Usr.Text = "ana04"
                F.Text_Psw.Text = "Mala4clave"
                ' Button2 signs in here. A wrong password leaves record 3 at PETICION and the
                ' sign-in panel Panel1 shown.
                F.Button2.PerformClick()
                Assert.Equal({"Nombre o Clave erronea."}, D.Mensajes)
            End Using
            Assert.Equal("PETICION", Trim(Msg_Msg("C:\LorleTorCloud", 3).Mensaje))
            Assert.True(F.Panel1.Visible)

            ' A user whose password is asked every time.
            F.Text_Usr.Text = "ana04"
            F.Text_Psw.Text = "Ana4clave1"
            F.Button2.PerformClick()
            Assert.False(F.Panel1.Visible)
            ' ana04 is asked every time, so record 2 stays S while record 3 becomes DENTRO and the
            ' globals hold her credentials.
            Assert.Equal("S", Trim(Msg_Msg("C:\LorleTorCloud", 2).Mensaje))
            Assert.Equal("DENTRO", Trim(Msg_Msg("C:\LorleTorCloud", 3).Mensaje))
            Assert.Equal("ana04", G4.Usr_Conectado)
            Assert.Equal("Ana4clave1", G4.Psw_Conectado)
            Assert.Equal("ana@correo.example", F.TextBox_Email.Text)

            ' GarleMex started again: its request shows the sign-in again. A supervisor who is
            ' not asked: record 2 lets GarleMex in while the heartbeat is fresh.
            Msg_Msg("C:\LorleTorCloud", 3, "PETICION")
            Assert.True(Esperar(Function() F.Panel1.Visible))
            F.Text_Usr.Text = "luis04"
            F.Text_Psw.Text = "Luis4clave1"
            F.Button2.PerformClick()
            ' luis04's ask field is N, so record 2 turns N and the combo shows NO.
            Assert.Equal("N", Trim(Msg_Msg("C:\LorleTorCloud", 2).Mensaje))
            Assert.Equal("NO", F.ComboBox_PedirClave.Text)
            Assert.Equal("DENTRO", Trim(Msg_Msg("C:\LorleTorCloud", 3).Mensaje))
            Assert.Equal("luis@correo.example", F.TextBox_Email.Text)
            ' Leer_Registro reads a fixed-length record by number with the given structure. The
            ' user name is padded to 20, for example luis04 followed by 14 spaces. Records 1995
            ' and 2006 must then hold S and s.
            Assert.Equal("luis04".PadRight(20), Leer_Registro(Of GarleMex.Modulo_Variables_Globales.Estructura_A20)("C:\LorleTorCloud\Registro\UserActual.usr", 1).A20)
            Assert.Equal({"S", "s"}, {1995, 2006}.Select(Function(n) Leer_Registro(Of GarleMex.Modulo_Permisos.Estructura_A)("C:\LorleTorCloud\Registro\Ghhj.kjn", n).A))
        Finally
            ' The heartbeat is stopped so it stops rewriting record 1 while later tests run.
            Latido_004().Stop()
            F.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub Sin_licencia_no_hay_pedido_y_nadie_entra()
        Carpeta_de_Prueba("004_sin_licencia")
        Lineas_Stub("Acceso_LorleTor_Usuarios.txt", "00000401|", "00000401|ana04|Ana4clave1||S|OK")
        ' Without a licence, Lee_Licencia leaves PEDIDO_NUMERO empty. Even valid credentials then
        ' get the customer-not-found message, and the panel stays shown.
        Sincronizador_LorleTor.Tunel_LorleTor.Lee_Licencia()
        Assert.Equal("", G4.PEDIDO_NUMERO)
        Dim F As New Sincronizador_LorleTor.Cambio_Claves
        F.Show()
        Using D As New Dialogos()
            F.Text_Usr.Text = "ana04"
            F.Text_Psw.Text = "Ana4clave1"
            F.Button2.PerformClick()
            Assert.Equal({"El Cliente no existe en la BD del Cloud, consulte con el departamento técnico"}, D.Mensajes)
        End Using
        Assert.True(F.Panel1.Visible)
        F.Hide()
    End Sub

End Class
