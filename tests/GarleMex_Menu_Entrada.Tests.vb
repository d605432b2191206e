' Part 002 (GarleMex): its start (Entrada_LorleTor), which starts the synchroniser 004 and waits
' for its sign-in through Msg\Msg.Msg, and the helpers that the 002 tests share.
Imports System.IO
Imports GarleMex
Imports G2 = GarleMex.Modulo_Variables_Globales
Imports V = GarleMex.Variables_Globales

Public Module Ayudas_002

    ' A fresh run folder and an order's globals as the start leaves them: its key, the stand-ins'
    ' addresses and the user (ana and the order's last two digits).
    Public Sub Pedido_GarleMex(carpeta As String, pedido As String)
        Carpeta_de_Prueba(carpeta)
        V.PEDIDO_NUMERO = pedido
        G2.CLAVE_LARGA_PEDIDO = Funciones_Globales.Calcula_Nueva_Clave_OJO_Segurity_Online(pedido, Funciones_Globales.Clave_OJO(pedido))
        V.URL_Servicios = "http://localhost/Servicio_Web_LorleTor/service1.asmx"
        G2.URL_Servicios_Documentos = "http://localhost/Servicio_Web_LorleTor/Service_Documentos.asmx"
        G2.URL_Servicios_Fotos = "http://localhost/Servicio_Web_LorleTor/Service_Fotos.asmx"
        G2.URL_Servicios_Videos = "http://localhost/Servicio_Web_LorleTor/Service_Videos.asmx"
        V.DOMINIO_FTP = "ftp.localhost"
        G2.Nombre_Usuario = "ana" & Right(pedido, 2)
    End Sub

    ' What the data stand-in keeps of a record of the order.
    Public Function En_el_Servicio(pedido As String, tabla As String, numero As Integer) As String
        Dim F = Path.Combine(Datos_Stubs, "LorleTor_" & pedido & "_" & tabla & "_" & numero & ".xml")
        Return If(File.Exists(F), File.ReadAllText(F), "")
    End Function

    ' The registry position the synchroniser would keep: every change of the order known, none in use.
    Public Sub Registro_al_Dia(pedido As String)
        Dim F = Path.Combine(Datos_Stubs, "LorleTor_" & pedido & "_Registro.txt")
        Escribir_Registros("C:\LorleTorCloud\Registro\RegistroUsuario.reg", 1, New V.Estructura_RegistroUsuario With {.NumeroRegistroActual = CStr(If(File.Exists(F), File.ReadAllLines(F).Length, 0))})
    End Sub

    ' A row of a grid chosen (its first visible cell), and the texts of a field in its rows.
    Public Sub Elegir(rejilla As DevExpress.XtraGrid.GridControl, fila As Integer)
        rejilla.CurrentCell = rejilla.Rows(fila).Cells(rejilla.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index)
    End Sub

    Public Function Textos(rejilla As DevExpress.XtraGrid.GridControl, campo As String) As String()
        Dim Vista = CType(rejilla.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Return Enumerable.Range(0, Vista.RowCount).Select(Function(i) Vista.GetRowCellDisplayText(i, campo)).ToArray()
    End Function

End Module

Public Class GarleMex_Menu_Entrada
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar_Formularios(GetType(Menu_Principal))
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
            Assert.Equal("PETICION", Trim(Msg_Msg("C:\LorleTorCloud", 3).Mensaje))
            ' The synchroniser, started from GarleMex's folder in this folder, keeps the heartbeat.
            Assert.True(Esperar(Function() Math.Abs(DateDiff("s", CDate(Trim(Msg_Msg("C:\LorleTorCloud", 1).DiaHora)), Now)) <= 3, 20000))
            Assert.Equal(1, Sincronizadores().Count)
            Assert.False(Application.OpenForms.OfType(Of Menu_Principal).Any())

            ' Its sign-in answers "DENTRO": the order number is read and the menu opens.
            Msg_Msg("C:\LorleTorCloud", 3, "DENTRO")
            Assert.True(Esperar(Function() Application.OpenForms.OfType(Of Menu_Principal).Any(Function(M) M.Visible)))
            Assert.False(F.Visible)
            Assert.Equal("", V.PEDIDO_NUMERO)
            Assert.Equal("ftp.localhost", V.DOMINIO_FTP)
        Finally
            For Each P In Sincronizadores()
                P.Kill()
                P.WaitForExit()
            Next
            Environment.SetEnvironmentVariable("GARLEMEX_PRUEBA", Nothing)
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
        ' A busy machine: processes start and end while the start looks for GarleMex.
        Dim Ocupada = Process.Start("bash", "-c ""while :; do /bin/true & /bin/true; done""")
        Try
            Dim Entrada As New Entrada_LorleTor
            For i = 1 To 5
                Entrada.Cierra_Posible_Ejecución_Anterior()
            Next
            Assert.True(Anterior.WaitForExit(5000))
            Assert.False(Ultima.HasExited)
        Finally
            Ocupada.Kill()
            If Not Anterior.HasExited Then Anterior.Kill()
            Ultima.Kill()
            Ultima.WaitForExit()
        End Try
    End Sub

End Class
