' Part 004 (Sincronizador_LorleTor): its start and the tunnel through which GarleMex waits for the
' sign-in (Msg\Msg.Msg), and the helpers that the 004 tests share.
Imports System.IO
Imports System.Reflection
Imports G4 = Sincronizador_LorleTor.Variables_Globales

Public Module Ayudas_004

    ' Mono's settings provider doesn't read the test domain's config file: 004's settings are
    ' taken from tests/App.config here.
    Private Ajustados As Boolean

    Public Sub Ajustes_004()
        If Ajustados Then Exit Sub
        Ajustados = True
        Dim Seccion = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/Sincronizador_LorleTor.My.MySettings"), Configuration.ClientSettingsSection)
        For Each Ajuste As Configuration.SettingElement In Seccion.Settings
            Sincronizador_LorleTor.My.MySettings.Default(Ajuste.Name) = Ajuste.Value.ValueXml.InnerText
        Next
    End Sub

    ' The access stand-in's users of order 00000401 (order, user, password, e-mail, ask every
    ' time, profile): the other orders' lines stay.
    Public Sub Usuarios_004(ParamArray usuarios() As String)
        Dim Fichero = Path.Combine(Datos_Stubs, "Acceso_LorleTor_Usuarios.txt")
        Dim Lineas = If(File.Exists(Fichero), File.ReadAllLines(Fichero).Where(Function(l) Not l.StartsWith("00000401" & vbTab)).ToList(), New List(Of String))
        Lineas.AddRange(usuarios.Select(Function(u) "00000401" & vbTab & u.Replace("|", vbTab)))
        File.WriteAllLines(Fichero, Lineas)
    End Sub

    Public Function Usuario_004(nombre As String) As String
        Return File.ReadAllLines(Path.Combine(Datos_Stubs, "Acceso_LorleTor_Usuarios.txt")).Where(Function(l) l.StartsWith("00000401" & vbTab & nombre & vbTab)).Select(Function(l) l.Substring(9).Replace(vbTab, "|")).FirstOrDefault()
    End Function

    ' A record of Msg\Msg.Msg, read or written as GarleMex does.
    Public Function Lee_Msg(registro As Integer) As G4.Estructura_Msg
        Dim Msg As G4.Estructura_Msg
        Dim F = FreeFile()
        FileOpen(F, "C:\LorleTorCloud\Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg))
        FileGet(F, Msg, registro)
        FileClose(F)
        Return Msg
    End Function

    Public Sub Escribe_Msg_GarleMex(registro As Integer, dia_hora As String, mensaje As String)
        Dim Msg As G4.Estructura_Msg
        Dim F = FreeFile()
        Msg.DiaHora = dia_hora.PadRight(25)
        Msg.Mensaje = mensaje.PadRight(100)
        FileOpen(F, "C:\LorleTorCloud\Msg\Msg.Msg", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Msg))
        FilePut(F, Msg, registro)
        FileClose(F)
    End Sub

End Module

Public Class Sincronizador_LorleTor_Entrada

    Public Sub New()
        Ajustes_004()
    End Sub

    <Fact>
    Public Sub GarleMex_entra_cuando_el_usuario_accede_en_Cambio_Claves()
        Carpeta_de_Prueba("004_tunel")
        G4.PEDIDO_NUMERO = "00000401"
        Usuarios_004("ana04|Ana4clave1|ana@correo.example|S|OK", "luis04|Luis4clave1||N|OK")
        Escribe_Msg_GarleMex(1, "01/01/2001 00:00:00", "")
        Escribe_Msg_GarleMex(3, "", "PETICION")
        Sincronizador_LorleTor.Tunel_LorleTor.Abre_Tunel()
        Dim F = Sincronizador_LorleTor.My.MyProject.Forms.Cambio_Claves
        F.Show()
        Try
            Assert.True(Esperar(Function() Math.Abs(DateDiff("s", CDate(Trim(Lee_Msg(1).DiaHora)), Now)) <= 3))
            Assert.Equal("ftp.localhost", G4.DOMINIO_FTP)

            Using D As New Dialogos()
                F.Text_Usr.Text = "ana04"
                F.Text_Psw.Text = "Mala4clave"
                F.Button2.PerformClick()
                Assert.Equal({"Nombre o Clave erronea."}, D.Mensajes)
            End Using
            Assert.Equal("PETICION", Trim(Lee_Msg(3).Mensaje))
            Assert.True(F.Panel1.Visible)

            ' A user whose password is asked every time.
            F.Text_Usr.Text = "ana04"
            F.Text_Psw.Text = "Ana4clave1"
            F.Button2.PerformClick()
            Assert.False(F.Panel1.Visible)
            Assert.Equal("S", Trim(Lee_Msg(2).Mensaje))
            Assert.Equal("DENTRO", Trim(Lee_Msg(3).Mensaje))
            Assert.Equal("ana04", G4.Usr_Conectado)
            Assert.Equal("Ana4clave1", G4.Psw_Conectado)

            ' A user who is not asked: record 2 lets GarleMex in while the heartbeat is fresh.
            Escribe_Msg_GarleMex(3, "", "PETICION")
            F.Panel1.Visible = True
            F.Text_Usr.Text = "luis04"
            F.Text_Psw.Text = "Luis4clave1"
            F.Button2.PerformClick()
            Assert.Equal("N", Trim(Lee_Msg(2).Mensaje))
            Assert.Equal("NO", F.ComboBox_PedirClave.Text)
            Assert.Equal("DENTRO", Trim(Lee_Msg(3).Mensaje))
        Finally
            CType(GetType(Sincronizador_LorleTor.Tunel_LorleTor).GetProperty("Latido", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing), Timer).Stop()
            F.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub Sin_licencia_no_hay_pedido_y_nadie_entra()
        Carpeta_de_Prueba("004_sin_licencia")
        Usuarios_004("ana04|Ana4clave1||S|OK")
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
