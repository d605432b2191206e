' Part 003 (Sincronizador_Cloud): the tray tunnel, its first-tick upgrade of the sub-agents' files,
' its heartbeat and requests, and the items of its tray menu (run here, as Xvfb has no tray).
Imports System.IO
Imports G3 = Sincronizador_Cloud.Variables_Globales

''' <summary>
''' Tests of the tray form Tunel_de_Sincronización. The heartbeat test opens Entrada2, so Dispose
''' closes any Entrada2 left open.
''' </summary>
Public Class Sincronizador_Cloud_Tunel
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar_Formularios(GetType(Sincronizador_Cloud.Entrada2))
    End Sub

    ' The tunnel as the start shows it, its first tick held back.
    Private Function Tunel() As Sincronizador_Cloud.Tunel_de_Sincronización
        ' Timer1 is disabled before Show so the first-tick upgrade never runs. The start-up test
        ' builds the form itself because it needs that tick.
        Dim F As New Sincronizador_Cloud.Tunel_de_Sincronización
        F.Timer1.Enabled = False
        F.Show()
        Return F
    End Function

    <Fact>
    Public Sub Arranca_con_el_menu_del_supervisor_y_al_primer_tick_pone_al_dia_los_SubAgentes()
        Prepara_003("003_arranque")
        ' This flag set True is what the assert on PictureServerCloud's image relies on.
        G3.Es_Un_Servidor_Cloud = True
        ' The old layout, here and in the cloud: SubAgentes01 of 2 records, SubAgentes02 of 1.
        File.WriteAllText("C:\RenraNix_Cloud\Data\SubAgentes01.dat", Space(2 * 247))
        ' The local SubAgentes02 starts with X and the cloud one does not. The assert on
        ' SubAgentes002 shows that the local content is carried over: X plus 29999 spaces grows to
        ' X plus 59999 spaces, 60000 characters in all.
        File.WriteAllText("C:\RenraNix_Cloud\Data\SubAgentes02.dat", "X" & Space(29999))
        Directory.CreateDirectory(Path.Combine(Nube_003, "Data"))
        File.WriteAllText(Path.Combine(Nube_003, "Data", "SubAgentes01.dat"), Space(2 * 247))
        File.WriteAllText(Path.Combine(Nube_003, "Data", "SubAgentes02.dat"), Space(30000))
        Dim F As New Sincronizador_Cloud.Tunel_de_Sincronización
        F.Show()
        Try
            ' Items are looked up by name. Available is used rather than Visible because the menu
            ' itself is never shown.
            Assert.True(F.ContextMenuStrip1.Items("Permisos").Available AndAlso F.ContextMenuStrip1.Items("CargaLogotipo").Available AndAlso F.ContextMenuStrip1.Items("VisorServidorCloud").Available)
            Assert.Same(F.PictureServerCloud.Image, F.Picture_Server.Image)
            Assert.Equal("Tunel Agent Cloud  ( Usuario : jefe03 )  Versión : V.1.115", F.Text)
            ' Esperar polls until Timer2 is on, with 10000 as its limit. Timer2 on, Timer1 off and
            ' the window hidden together mark the end of the first tick.
            Assert.True(Esperar(Function() F.Timer2.Enabled, 10000))
            Assert.False(F.Timer1.Enabled)
            Assert.False(F.Visible)
            ' After the tick, the two-digit SubAgentes02 is gone both here and in the cloud.
            ' Three-digit files such as 002, 012 and 162 exist, each 60000 long. In the cloud,
            ' only 162 is checked.
            Assert.False(File.Exists("C:\RenraNix_Cloud\Data\SubAgentes02.dat"))
            Assert.Equal("X" & Space(59999), File.ReadAllText("C:\RenraNix_Cloud\Data\SubAgentes002.dat"))
            Assert.Equal(60000, FileLen("C:\RenraNix_Cloud\Data\SubAgentes012.dat"))
            Assert.Equal(60000, FileLen("C:\RenraNix_Cloud\Data\SubAgentes162.dat"))
            Assert.Equal(60000, New FileInfo(Path.Combine(Nube_003, "Data", "SubAgentes162.dat")).Length)
            Assert.False(File.Exists(Path.Combine(Nube_003, "Data", "SubAgentes02.dat")))
        Finally
            F.Timer2.Enabled = False
            F.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub Late_cada_segundo_y_atiende_la_peticion_de_acceso_del_cliente()
        Prepara_003("003_latido")
        ' PETICION in record 3 makes the heartbeat open the sign-in. The LED is yellow while it
        ' waits and green once record 3 reads DENTRO. ListBox3 holds one entry in both states.
        Msg_Msg("C:\RenraNix_Cloud", 3, "PETICION")
        Dim F = Tunel()
        ' This is the project's default Entrada2 instance, the same object the tunnel shows, so
        ' the test can type into it.
        Dim Acceso = Sincronizador_Cloud.My.MyProject.Forms.Entrada2
        F.Timer2.Enabled = True
        Try
            Assert.True(Esperar(Function() Acceso.Visible))
            ' The seconds from record 1's stamp to now must lie between 0 and 2. A stamp written
            ' one second ago gives 1, so the heartbeat must have run within the last two seconds.
            Assert.InRange(DateDiff(DateInterval.Second, CDate(Trim(Msg_Msg("C:\RenraNix_Cloud", 1).DiaHora)), Now), 0, 2)
            Assert.Same(F.Pict_LedAmarillo.Image, F.Picture_Led.Image)
            Assert.Equal(1, F.ListBox3.Items.Count)
            Acceso.Text_Usr.Text = "ana03"
            Acceso.Text_Psw.Text = "Ana3clave1"
            Acceso.Button1.PerformClick()
            Assert.Equal("DENTRO", Trim(Msg_Msg("C:\RenraNix_Cloud", 3).Mensaje))
            Assert.True(Esperar(Function() F.Picture_Led.Image Is F.Pict_LedVerde.Image))
            Assert.False(Acceso.Visible)
            Assert.Equal(1, F.ListBox3.Items.Count)
        Finally
            F.Timer2.Enabled = False
            Acceso.Hide()
            F.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub Abrir_muestra_la_ventana_y_cerrarla_solo_la_oculta()
        Prepara_003("003_ventana")
        G3.Es_Supervisor = False
        Dim F = Tunel()
        ' Es_Supervisor was cleared, so all three supervisor items must be unavailable. Or joins
        ' them so that one False assertion covers all three.
        Assert.False(F.Permisos.Available Or F.CargaLogotipo.Available Or F.VisorServidorCloud.Available)
        F.Hide()
        ' Abrir shows the window at 0,0 and sets Ventana_Abierta. Close afterwards only hides the
        ' window and clears the flag, leaving the form undisposed.
        F.Abrir.PerformClick()
        Assert.True(F.Visible)
        Assert.Equal(New Point(0, 0), F.Location)
        Assert.True(G3.Ventana_Abierta)
        F.Close()
        Assert.False(F.IsDisposed)
        Assert.False(F.Visible)
        Assert.False(G3.Ventana_Abierta)
    End Sub

    ' Closing the agent ends the program (End), so it runs in a second process; even with the
    ' window open, the agent closes for good.
    <Fact>
    Public Sub Cerrar_el_agente_bloquea_las_carpetas_y_desconecta_al_usuario()
        ' The child process opens the window and presses Cerrar, with the confirmation answered
        ' Yes. End should stop the process first, so reaching the Throw makes the child run fail.
        If En_el_Hijo() Then
            Globales_003()
            Dim T = Tunel()
            T.Abrir.PerformClick()
            Using D As New Dialogos(DialogResult.Yes)
                T.Cerrar.PerformClick()
            End Using
            Throw New Exception("The agent did not end.")
        End If
        Prepara_003("003_cerrar")
        ' jefe03 is written as connected (S), so the N read after the close shows that closing the
        ' agent disconnected him.
        Lineas_Stub("Cloud_Usuarios.txt", "0000030", "00000301|jefe03|Jefe3clave1|jefe@correo.example|N|SU|S|SSSS|0001")
        ' Both folders must exist so their read-only attribute can be checked after the child
        ' ends.
        Directory.CreateDirectory("C:\RenraNix_Cloud\Data")
        Directory.CreateDirectory("C:\RenraNix_Cloud\Registro")
        Try
            En_Otro_Proceso("Pruebas.Sincronizador_Cloud_Tunel.Cerrar_el_agente_bloquea_las_carpetas_y_desconecta_al_usuario")
            Assert.True(New DirectoryInfo("C:\RenraNix_Cloud\Data").Attributes.HasFlag(FileAttributes.ReadOnly))
            Assert.True(New DirectoryInfo("C:\RenraNix_Cloud\Registro").Attributes.HasFlag(FileAttributes.ReadOnly))
            Assert.Equal("jefe03|Jefe3clave1|jefe@correo.example|N|SU|N|SSSS|0001", Usuario_Stub("Cloud_Usuarios.txt", "00000301", "jefe03"))
        Finally
            ' Plain Directory attributes are restored so later runs can write into and delete
            ' these folders.
            For Each D In {"C:\RenraNix_Cloud\Data", "C:\RenraNix_Cloud\Registro"}
                Dim Info As New DirectoryInfo(D)
                Info.Attributes = FileAttributes.Directory
            Next
        End Try
    End Sub

    ' A successful change ends the program (End): it runs in a second process.
    <Fact>
    Public Sub Claves_cambia_el_usuario_y_la_clave_en_el_cloud()
        ' In the child, the new user, password and e-mail are accepted and End should stop the
        ' process before the Throw.
        If En_el_Hijo() Then
            Globales_003()
            Tunel().Claves.PerformClick()
            Dim C = Sincronizador_Cloud.My.MyProject.Forms.Cambio_Claves
            C.Text_UsrNew.Text = "jefe03nuevo"
            C.Text_PswNew.Text = "Nuevo3clave"
            C.TextBox_Email.Text = "nuevo@correo.example"
            Using D As New Dialogos()
                C.Button1.PerformClick()
            End Using
            Throw New Exception("The change did not end the program.")
        End If
        Prepara_003("003_claves")
        ' Before the child runs, the parent checks the form Claves opens: shown, with jefe03's
        ' e-mail filled in, and centred in the working area. For a 1024-wide area and a 400-wide
        ' form, x is 512 - 200 = 312.
        Dim T = Tunel()
        T.Claves.PerformClick()
        Dim Cambio = Sincronizador_Cloud.My.MyProject.Forms.Cambio_Claves
        Try
            Assert.True(Cambio.Visible)
            Assert.Equal("jefe@correo.example", Cambio.TextBox_Email.Text)
            Dim Area = Screen.PrimaryScreen.WorkingArea
            Assert.Equal(New Point(CInt(Area.Width / 2 - Cambio.Width / 2), CInt(Area.Height / 2 - Cambio.Height / 2)), Cambio.Location)
        Finally
            Cambio.Hide()
            T.Hide()
        End Try
        En_Otro_Proceso("Pruebas.Sincronizador_Cloud_Tunel.Claves_cambia_el_usuario_y_la_clave_en_el_cloud")
        ' After the change, the line holds the new user, password and e-mail, its ask-every-time
        ' field reads S, its connected field reads N, and record 3 reads TUNELCERRADO.
        Assert.Equal("jefe03nuevo|Nuevo3clave|nuevo@correo.example|S|SU|N|SSSS|0001", Usuario_Stub("Cloud_Usuarios.txt", "00000301", "jefe03nuevo"))
        Assert.Equal("TUNELCERRADO", Trim(Msg_Msg("C:\RenraNix_Cloud", 3).Mensaje))
    End Sub

    <Fact>
    Public Sub Permisos_deja_al_supervisor_ver_y_cambiar_permisos_y_subagente_de_un_usuario()
        Prepara_003("003_permisos")
        Dim T = Tunel()
        Try
            ' Permisos shows the window with Panel1. ListBox1 lists the order's users in file
            ' order. Button1 loads the selected user's name and permissions. Button2 saves
            ' TextBox2 and Button3 saves TextBox3 as the sub-agent, each logging a line to
            ' ListBox2.
            T.Permisos.PerformClick()
            Assert.True(T.Visible And T.Panel1.Visible)
            Assert.Equal({"jefe03", "ana03"}, T.ListBox1.Items.Cast(Of String)())
            T.ListBox1.SelectedItem = "ana03"
            T.Button1.PerformClick()
            Assert.Equal("ana03", T.TextBox1.Text)
            Assert.Equal("SNNN", T.TextBox2.Text)
            T.TextBox2.Text = "SSNN"
            T.Button2.PerformClick()
            T.TextBox3.Text = "0002"
            T.Button3.PerformClick()
            Assert.Equal({"ana03 : OK", "ana03 : OK"}, T.ListBox2.Items.Cast(Of String)())
            Assert.Equal("ana03|Ana3clave1|ana@correo.example|S|OK|N|SSNN|0002", Usuario_Stub("Cloud_Usuarios.txt", "00000301", "ana03"))
        Finally
            T.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub Cargar_logotipo_abre_Subir_Logotipo_que_lo_sube_al_cloud()
        Dim Carpeta = Prepara_003("003_logotipo")
        Dim Logo = Path.Combine(Carpeta, "logo.jpg")
        ' The file's bytes are compared, not its format, so a PNG copied under a .jpg name serves.
        File.Copy(Path.Combine(Raiz, "art", "blank.png"), Logo)
        Dim T = Tunel()
        Dim S = Sincronizador_Cloud.My.MyProject.Forms.Subir_Logotipo
        Try
            T.CargaLogotipo.PerformClick()
            Assert.True(S.Visible)
            ' Panel1 is hidden by hand to skip the sign-in panel. The drop is raised through the
            ' protected OnDragDrop, because a real drag cannot be performed.
            S.Panel1.Visible = False
            Evento(S.PictureBox1, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {Logo}), 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
            Assert.Equal(File.ReadAllBytes(Logo), File.ReadAllBytes(Path.Combine(Nube_003, "LOGOTIPO.JPG")))
        Finally
            S.Hide()
            T.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub El_visor_muestra_el_espacio_ocupado_y_el_contratado()
        Prepara_003("003_visor")
        Directory.CreateDirectory(Path.Combine(Nube_003, "Data"))
        ' 3 * 1048576 bytes is exactly 3 MB, shown as 3.00 or 3,00 depending on the culture's
        ' decimal separator, which the pattern accepts. The 500 MB comes from the customer line.
        File.WriteAllBytes(Path.Combine(Nube_003, "Data", "Polizas01.dat"), New Byte(3 * 1048576 - 1) {})
        Dim T = Tunel()
        Using D As New Dialogos()
            T.VisorServidorCloud.PerformClick()
            Assert.Equal(1, D.Mensajes.Count)
            Assert.Matches("^Espacio ocupado : 3[.,]00 MB\rEspacio en el Servidor Cloud : 500 MB$", D.Mensajes(0))
        End Using
        T.Hide()
    End Sub

End Class
