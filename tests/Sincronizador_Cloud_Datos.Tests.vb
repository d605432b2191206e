' Part 003 (Sincronizador_Cloud): the cloud data check (ChequeoDatosServidorCloud), its full and
' quick refresh, and the proposal index rebuild.
Imports System.IO
Imports G3 = Sincronizador_Cloud.Variables_Globales
Imports P3 = Sincronizador_Cloud.Modulo_Polizas

''' <summary>
''' Runs the cloud data check form against a cloud folder built under Nube_003 and a change registry
''' file, then checks what reached the local cloud data folders, the check-in licence record and the
''' user registry count. Nube seeds the proposals, a note, a letter and one registry line per
''' change. Chequeo opens the form, waits for its timer to do the work and close it, and requires
''' that no message was shown. The Theory varies the age of the check-in and the number of changes
''' to tell the quick refresh, which copies only Data and keeps the check-in time, from the full
''' one.
''' </summary>
Public Class Sincronizador_Cloud_Datos
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar_Formularios(GetType(Sincronizador_Cloud.Entrada2))
    End Sub

    ' Two proposals (Propuestas01/03/05/06.dat as the program writes them), named from prefijo.
    Private Sub Dos_Propuestas(prefijo As String)
        ' The two proposals take records 1 and 2, with references 000042 and 000043, and the other
        ' three files are written as blank text.
        Escribir_Registros(prefijo & "Propuestas01.dat", 1, New P3.Polizas01_Estructura With {.Nombre = "JUAN", .Apellidos = "GARCIA PEREZ", .REFERENCIA = "000042"},
                           New P3.Polizas01_Estructura With {.Nombre = "ANA", .Apellidos = "LOPEZ", .REFERENCIA = "000043"})
        File.WriteAllText(prefijo & "Propuestas03.dat", Space(2 * 304))
        File.WriteAllText(prefijo & "Propuestas05.dat", Space(2 * 1940))
        File.WriteAllText(prefijo & "Propuestas06.dat", Space(2 * 256))
    End Sub

    ' The customer's cloud: its proposals, a note and a letter, and a registry of changes.
    Private Sub Nube(cambios As Integer)
        Directory.CreateDirectory(Path.Combine(Nube_003, "Data"))
        ' The trailing "/" lets Dos_Propuestas build file names by plain concatenation.
        Dos_Propuestas(Path.Combine(Nube_003, "Data") & "/")
        Directory.CreateDirectory(Path.Combine(Nube_003, "Otros"))
        File.WriteAllText(Path.Combine(Nube_003, "Otros", "nota.txt"), "nota")
        Directory.CreateDirectory(Path.Combine(Nube_003, "Cartas"))
        File.WriteAllText(Path.Combine(Nube_003, "Cartas", "carta.txt"), "carta")
        ' Writes one line per change, each made of "P1", an eight-digit counter and eight zeros.
        ' The registry count ends equal to the number of lines, e.g. Nube(3) leads to "3".
        File.WriteAllLines(Path.Combine(Datos_Stubs, "Cloud_Registro_00000301.txt"), Enumerable.Range(1, cambios).Select(Function(n) "P1" & Format(n, "00000000") & "00000000"))
    End Sub

    Private Function Hora_Entrada() As G3.Estructura_DiaHoraEntrada
        Return Leer_Registro(Of G3.Estructura_DiaHoraEntrada)("C:\RenraNix_Cloud\Licencia\HoraEntrada.lic", 1)
    End Function

    Private Function Registro_Usuario() As String
        Return Trim(Leer_Registro(Of G3.Estructura_RegistroUsuario)("C:\RenraNix_Cloud\Registro\RegistroUsuario.reg", 1).NumeroRegistroActual)
    End Function

    ' The form as the start shows it: its timer runs the check and it closes when done.
    Private Sub Chequeo()
        Dim F As New Sincronizador_Cloud.ChequeoDatosServidorCloud
        Using D As New Dialogos()
            F.Show()
            ' Waits up to 30 seconds for the form to close itself, and on failure reports any
            ' messages joined by "/".
            Assert.True(Esperar(Function() F.IsDisposed, 30000), String.Join("/", D.Mensajes))
            Assert.Empty(D.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub Sin_aceleracion_se_recarga_todo_del_cloud_y_se_guarda_la_entrada()
        Prepara_003("003_completa")
        Nube(3)
        Chequeo()
        ' The full refresh copies Data byte for byte along with Otros and Cartas, builds the name
        ' index, saves the check-in with order 00000301 and today's time, and leaves no Zip_
        ' folders.
        Assert.Equal(File.ReadAllBytes(Path.Combine(Nube_003, "Data", "Propuestas01.dat")), File.ReadAllBytes("C:\RenraNix_Cloud\Data\Propuestas01.dat"))
        Assert.Equal("nota", File.ReadAllText("C:\RenraNix_Cloud\Otros\nota.txt"))
        Assert.Equal("carta", File.ReadAllText("C:\RenraNix_Cloud\Cartas\carta.txt"))
        Assert.True(File.Exists("C:\RenraNix_Cloud\Indices\Indices_PRO_NomApe.Ind"))
        Assert.Equal("00000301", Hora_Entrada().NumeroPedido)
        Assert.Equal(0, DateDiff(DateInterval.Day, CDate(Trim(Hora_Entrada().DiaHora)), Now))
        Assert.Equal("3", Registro_Usuario())
        Assert.Empty(Directory.GetDirectories(Nube_003, "Zip_*"))
    End Sub

    ' With acceleration, the quick refresh (only Data, the check-in date kept) needs a check-in of
    ' at most 4 days and at most 100 changes since the last load.
    <Theory>
    <InlineData(1, 3, False)>
    <InlineData(5, 3, True)>
    <InlineData(1, 101, True)>
    Public Sub Con_aceleracion_la_recarga_es_rapida_si_la_entrada_es_reciente_y_hay_pocos_cambios(dias As Integer, cambios As Integer, completa As Boolean)
        Prepara_003("003_chequeo")
        ' Gives the client line for order 00000301 that the accelerated cases run under.
        Lineas_Stub("Cloud_Clientes.txt", "0000030", "00000301|ALTA|SI|SI|500 MB")
        Nube(2 + cambios)
        ' The last load counted 2 changes, so Nube(2 + cambios) adds cambios new ones. One day
        ' with 3 changes is quick and keeps the check-in dias back, while 5 days or 101 changes
        ' force the full refresh, which copies the note and resets the check-in to today.
        Escribir_Registros("C:\RenraNix_Cloud\Licencia\HoraEntrada.lic", 1, New G3.Estructura_DiaHoraEntrada With {.DiaHora = CStr(Now.AddDays(-dias)), .NumeroPedido = "00000301"})
        Escribir_Registros("C:\RenraNix_Cloud\Registro\RegistroUsuario.reg", 1, New G3.Estructura_RegistroUsuario With {.NumeroRegistroActual = "2"})
        Chequeo()
        Assert.True(File.Exists("C:\RenraNix_Cloud\Data\Propuestas01.dat"))
        Assert.Equal(completa, File.Exists("C:\RenraNix_Cloud\Otros\nota.txt"))
        Assert.Equal(If(completa, 0, dias), DateDiff(DateInterval.Day, CDate(Trim(Hora_Entrada().DiaHora)), Now))
        Assert.Equal(CStr(2 + cambios), Registro_Usuario())
    End Sub

    <Fact>
    Public Sub El_indice_de_propuestas_lleva_cada_propuesta_en_su_registro()
        Prepara_003("003_indices")
        Dos_Propuestas("C:\RenraNix_Cloud\Data\")
        Dim F As New Sincronizador_Cloud.ChequeoDatosServidorCloud
        ' The timer is disabled and the form never shown, so only the index rebuild runs, called
        ' directly.
        F.Timer1.Enabled = False
        F.Indexado_Propuestas_New()
        F.Dispose()
        ' Record 2 of the name index holds the second proposal as surname then name, and record 1
        ' of the reference index holds 42 as a number taken from "000042".
        Assert.Equal("LOPEZ ANA", Trim(Leer_Registro(Of Sincronizador_Cloud.Indexado_General.Estructura_BUSQUEDA_APELLIDOS_NOMBRE_Short)("C:\RenraNix_Cloud\Indices\Indices_PRO_NomApe.Ind", 2).Value))
        Assert.Equal(42, Leer_Registro(Of Sincronizador_Cloud.Referencias_de_Busquedas.Estructura_Busqueda_REFERENCIAS_Propuestas_Short)("C:\RenraNix_Cloud\Indices\Lista_REFERENCIAS_Propuestas.Ind", 1).Propuestas)
    End Sub

End Class
