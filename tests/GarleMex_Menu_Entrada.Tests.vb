' Part 002 (GarleMex): its start (Entrada_LorleTor), which starts the synchroniser 004 and waits
' for its sign-in through Msg\Msg.Msg, and the helpers that the 002 tests share.
Imports System.IO
Imports GarleMex
Imports V = GarleMex.Variables_Globales

Public Module Ayudas_002

    ' Mono's settings provider doesn't read the test domain's config file: 002's settings are
    ' taken from tests/App.config here.
    Private Ajustados As Boolean

    Public Sub Ajustes_002()
        If Ajustados Then Exit Sub
        Dim Seccion = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/GarleMex.My.MySettings"), Configuration.ClientSettingsSection)
        For Each Ajuste As Configuration.SettingElement In Seccion.Settings
            GarleMex.My.MySettings.Default(Ajuste.Name) = Ajuste.Value.ValueXml.InnerText
        Next
        Ajustados = True
    End Sub

    ' A click on a control, through the handlers joined to its Click event.
    Public Sub Pulsar(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ' The jobs that end the program (End) run in a child test process: this test method again,
    ' in the same folder, with Hijo set there. Returns the child's exit code.
    Public ReadOnly Hijo As String = Environment.GetEnvironmentVariable("GARLEMEX_HIJO")

    Public Function En_Otro_Proceso(metodo As String) As Integer
        Dim Inicio As New ProcessStartInfo("mono", """" & Environment.GetCommandLineArgs()(0) & """ """ & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tests.dll") & """ -method " & metodo) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Inicio.EnvironmentVariables("GARLEMEX_HIJO") = Environment.CurrentDirectory
        Using P = Process.Start(Inicio)
            P.StandardOutput.ReadToEnd()
            P.WaitForExit()
            Return P.ExitCode
        End Using
    End Function

    ' Closes the forms a test opened, without closing the menu: its FormClosed ends the program.
    Public Sub Cerrar_Formularios()
        For Each F In Application.OpenForms.Cast(Of Form)().ToList()
            If TypeOf F Is Menu_Principal Then F.Hide() : F.Dispose() Else F.Close()
        Next
    End Sub

End Module

Public Class GarleMex_Menu_Entrada
    Implements IDisposable

    Public Sub New()
        Ajustes_002()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar_Formularios()
    End Sub

    <Fact>
    Public Sub Crea_Msg_arranca_el_sincronizador_y_entra_al_menu_con_su_respuesta()
        Dim Carpeta = Carpeta_de_Prueba("002_entrada")
        ' The synchroniser that GarleMex starts here is known by this mark in its environment.
        Environment.SetEnvironmentVariable("GARLEMEX_PRUEBA", Carpeta)
        Dim F As New Entrada_LorleTor
        F.Show()
        Dim Sincronizadores = Function() Process.GetProcesses().Where(Function(P) P.Id <> Process.GetCurrentProcess().Id AndAlso Entorno(P).Contains("GARLEMEX_PRUEBA=" & Carpeta)).ToList()
        Try
            Assert.True(Directory.Exists("C:\LorleTorCloud\Data\Referencias"))
            Assert.Equal("PETICION", Trim(Lee_Msg(3).Mensaje))
            ' The synchroniser, started from GarleMex's folder in this folder, keeps the heartbeat.
            Assert.True(Esperar(Function() Math.Abs(DateDiff("s", CDate(Trim(Lee_Msg(1).DiaHora)), Now)) <= 3, 20000))
            Assert.Equal(1, Sincronizadores().Count)
            Assert.False(Application.OpenForms.OfType(Of Menu_Principal).Any())

            ' Its sign-in answers "DENTRO": the order number is read and the menu opens.
            Escribe_Msg_GarleMex(3, "", "DENTRO")
            Assert.True(Esperar(Function() Application.OpenForms.OfType(Of Menu_Principal).Any(Function(M) M.Visible)))
            Assert.False(F.Visible)
            Assert.Equal("", V.PEDIDO_NUMERO)
            Assert.Equal("ftp.localhost", V.DOMINIO_FTP)
        Finally
            For Each P In Sincronizadores()
                P.Kill()
                P.WaitForExit()
            Next
        End Try
    End Sub

    Private Function Entorno(P As Process) As String
        Try
            Return File.ReadAllText("/proc/" & P.Id & "/environ")
        Catch ex As Exception
            Return ""
        End Try
    End Function

    <Fact>
    Public Sub Al_entrar_se_cierra_la_ejecucion_anterior()
        Dim Carpeta = Carpeta_de_Prueba("002_anterior")
        ' Two earlier GarleMex processes (a copy of sleep under that name): the older is closed.
        File.Copy("/bin/sleep", Path.Combine(Carpeta, "GarleMex"))
        Dim Sleep As New ProcessStartInfo(Path.Combine(Carpeta, "GarleMex"), "60") With {.UseShellExecute = False}
        Dim Anterior = Process.Start(Sleep)
        Dim Ultima = Process.Start(Sleep)
        Try
            Call New Entrada_LorleTor().Cierra_Posible_Ejecución_Anterior()
            Assert.True(Anterior.WaitForExit(5000))
            Assert.False(Ultima.HasExited)
        Finally
            If Not Anterior.HasExited Then Anterior.Kill()
            Ultima.Kill()
            Ultima.WaitForExit()
        End Try
    End Sub

End Class
