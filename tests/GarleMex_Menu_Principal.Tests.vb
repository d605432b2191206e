' Part 002 (GarleMex): the main menu (Menu_Principal) as the start opens it, with its data files
' written from GarleMex's own records: its load, tiles and permissions, the demo's "Contratar",
' the hidden maintenance buttons, the alerts timer and the close.
Imports System.IO
Imports System.Reflection
Imports GarleMex
Imports GarleMex.Modulo_Herramientas
Imports GarleMex.Modulo_Inmuebles
Imports GarleMex.Modulo_PaginasPublicitarias
Imports GarleMex.Modulo_Permisos
Imports G2 = GarleMex.Modulo_Variables_Globales
Imports V = GarleMex.Variables_Globales

Public Class GarleMex_Menu_Principal
    Implements IDisposable

    Private M As Menu_Principal

    Public Sub New()
        Ajustes_002()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar_Formularios()
    End Sub

    ' A new run folder (or the current one; Hijo's in a child process), the user and the
    ' permissions granted (numbers of Registro\Ghhj.kjn), and the menu opened for an order.
    Private Sub Abrir_Menu(carpeta As String, pedido As String, ParamArray permisos() As Integer)
        If carpeta IsNot Nothing Then Carpeta_de_Prueba(carpeta) Else If Hijo IsNot Nothing Then Environment.CurrentDirectory = Hijo
        Dim Usuario As New G2.Estructura_A20 With {.A20 = "ana02"}
        FileOpen(1, "C:\LorleTorCloud\Registro\UserActual.usr", OpenMode.Random, OpenAccess.Write, OpenShare.Shared, Len(Usuario))
        FilePut(1, Usuario, 1)
        FileClose(1)
        Dim Permiso As New Estructura_A With {.A = "S"}
        FileOpen(1, "C:\LorleTorCloud\Registro\Ghhj.kjn", OpenMode.Random, OpenAccess.Write, OpenShare.Shared, Len(Permiso))
        For Each N In permisos
            FilePut(1, Permiso, N * 10 - 5)
        Next
        FileClose(1)
        V.PEDIDO_NUMERO = pedido
        M = New Menu_Principal
        M.Show()
    End Sub

    Private Function Abiertos(Of T As Form)() As Integer
        Return Application.OpenForms.OfType(Of T)().Count()
    End Function

    <Fact>
    Public Sub Carga_dominio_usuario_permisos_y_datos_y_cada_icono_abre_su_formulario()
        Carpeta_de_Prueba("002_menu")
        Dim Datos As New Estructura_Inmobiliaria_Datos With {.Referencia_Inmobiliaria_Automática = "SI"}
        FileOpen(1, "C:\LorleTorCloud\Data\DatosInmobiliaria.dat", OpenMode.Random, OpenAccess.Write, OpenShare.Shared, Len(Datos))
        FilePut(1, Datos, 1)
        FileClose(1)
        Dim Tipo As New Modulo_OtrosDatos.Estructura_Tipos_de_Inmuebles With {.Tipo_Inmueble = "Todos", .Tipo_Inmueble_Abreviatura = "TOD", .Visible = "SI", .BORRADO = "   "}
        FileOpen(1, "C:\LorleTorCloud\Data\Tipos_de_Inmuebles.dat", OpenMode.Random, OpenAccess.Write, OpenShare.Shared, Len(Tipo))
        FilePut(1, Tipo, 1)
        FileClose(1)
        Abrir_Menu(Nothing, "00000201", 1)

        Assert.Equal("ftp.localhost", V.DOMINIO_FTP)
        Assert.Equal("www.localhost", V.DOMINIO_HTML)
        Assert.Equal("http://localhost/Servicio_Web_LorleTor/service1.asmx", V.URL_Servicios)
        Assert.Equal("http://localhost/Servicio_Web_LorleTor/Service_Documentos.asmx", G2.URL_Servicios_Documentos)
        Assert.Equal("ana02", G2.Nombre_Usuario)
        Assert.True(Permisos_CLIENTES.Acceso_a_Clientes_01)
        Assert.False(Permisos_INMUEBLES.Acceso_a_Inmueble_09)
        Assert.True(G2.Utiliza_REFERENCIA_INMOBILIARIA_Automatica)
        Assert.False(M.Button_CONTRATAR_DEMO.Visible)

        Using D As New Dialogos()
            Pulsar(M.Picture_Inmueble)
            Assert.Equal({"Usted no tiene permiso para acceder a este servicio"}, D.Mensajes)
        End Using
        Assert.Equal(0, Abiertos(Of Gestion_Inmuebles)())
        Pulsar(M.Picture_Clientes)
        Assert.Equal(1, Abiertos(Of Gestión_Clientes)())
        Pulsar(M.Picture_Propietarios)
        Assert.Equal(1, Abiertos(Of Gestión_Propietarios)())
        Pulsar(M.Picture_Ventas)
        Assert.Equal(1, Abiertos(Of Gestion_Ventas)())
        Pulsar(M.Picture_Alquiler)
        Assert.Equal(1, Abiertos(Of Gestion_Alquiler)())
        Pulsar(M.Picture_Visita)
        Assert.Equal(1, Abiertos(Of Gestion_Visitas)())
        Pulsar(M.Picture_Agenda)
        Assert.Equal(1, Abiertos(Of frmAgenda)())
        Pulsar(M.Picture_Herramientas)
        Assert.Equal(1, Abiertos(Of Gestion_Herramientas)())
        Pulsar(M.PictureBox_Avisos)
        Assert.Equal(1, Abiertos(Of Avisos_Lista)())
    End Sub

    <Fact>
    Public Sub Contratar_la_demo_deja_la_marca_y_termina()
        G2.DEMO_LorleTor = True
        If Hijo IsNot Nothing Then
            Abrir_Menu(Nothing, "11000201")
            M.Button_CONTRATAR_DEMO.PerformClick()
            Exit Sub
        End If
        Abrir_Menu("002_demo", "11000201")
        Assert.True(M.Button_CONTRATAR_DEMO.Visible)
        Assert.True(M.Label_DEMO.Visible)
        Cerrar_Formularios()
        Abrir_Menu("002_demo", "00000201")
        Assert.False(M.Button_CONTRATAR_DEMO.Visible)
        G2.DEMO_LorleTor = False

        Assert.Equal(0, En_Otro_Proceso("Pruebas.GarleMex_Menu_Principal.Contratar_la_demo_deja_la_marca_y_termina"))
        Dim Marca As New G2.Estructura_A20
        FileOpen(1, "C:\LorleTorCloud\Contratar_Demo.dat", OpenMode.Random, OpenAccess.Read, OpenShare.Shared, Len(Marca))
        FileGet(1, Marca, 1)
        FileClose(1)
        Assert.Equal("CONTRATAR DEMO".PadRight(20), Marca.A20)
    End Sub

    <Fact>
    Public Sub Cerrar_el_menu_termina_el_programa()
        If Hijo IsNot Nothing Then
            Abrir_Menu(Nothing, "00000201")
            M.Close()
            Assert.True(False, "the program goes on after the menu is closed")
        End If
        Carpeta_de_Prueba("002_cerrar")
        Assert.Equal(0, En_Otro_Proceso("Pruebas.GarleMex_Menu_Principal.Cerrar_el_menu_termina_el_programa"))
    End Sub

    <Fact>
    Public Sub Compactar_inmuebles_quita_los_registros_sin_referencia()
        Abrir_Menu("002_compactar", "00000201")
        Dim Inmueble As New Estructura_Inmueble01
        FileOpen(1, "C:\LorleTorCloud\Data\Inmuebles01.dat", OpenMode.Random, OpenAccess.Write, OpenShare.Shared, Len(Inmueble))
        For Each Referencia In {"00000001", "", "00000003"}
            Inmueble.REFERENCIA = Referencia
            FilePut(1, Inmueble, FileLen("C:\LorleTorCloud\Data\Inmuebles01.dat") \ Len(Inmueble) + 1)
        Next
        FileClose(1)
        M.Button2.Visible = True
        M.Button2.PerformClick()

        FileOpen(1, "C:\LorleTorCloud\Data\Inmuebles01_2.dat", OpenMode.Random, OpenAccess.Read, OpenShare.Shared, Len(Inmueble))
        Assert.Equal(2, LOF(1) \ Len(Inmueble))
        FileGet(1, Inmueble, 2)
        FileClose(1)
        Assert.Equal("00000003", Inmueble.REFERENCIA)
    End Sub

    <Fact>
    Public Sub Convertir_los_modelos_publicitarios_al_formato_nuevo()
        Abrir_Menu("002_modelos", "00000201")
        Dim Viejo As New Estructura_PaginaPublicitaria_OLD With {.Logo_X = 25, .Logo_W = 130}
        FileOpen(1, "C:\LorleTorCloud\ModeloPublicitarios\Modelos.dat", OpenMode.Random, OpenAccess.Write, OpenShare.Shared, Len(Viejo))
        FilePut(1, Viejo, 1)
        FileClose(1)
        M.Button5.Visible = True
        M.Button5.PerformClick()

        Dim Nuevo As Estructura_PaginaPublicitaria_TRANSITO
        FileOpen(1, "C:\LorleTorCloud\ModeloPublicitarios\Modelos_New.dat", OpenMode.Random, OpenAccess.Read, OpenShare.Shared, Len(Nuevo))
        FileGet(1, Nuevo, 1)
        FileClose(1)
        Assert.Equal(25, Nuevo.OLD01.Logo_X)
        Assert.Equal(130, Nuevo.OLD01.Logo_W)
        Assert.Equal(50, Nuevo.Publicidad_Titulo_Folleto_H)
        Assert.True(Nuevo.Publicidad_Esplicacion_Folleto_Visible)
    End Sub

    <Fact>
    Public Sub La_letra_del_NIF()
        Abrir_Menu("002_nif", "00000201")
        M.Button4.Visible = True
        M.Button4.PerformClick()
        Assert.Equal("Z", M.Text)
    End Sub

    <Fact>
    Public Sub Los_avisos_del_dia_se_abren_una_vez()
        Abrir_Menu("002_avisos", "00000201")
        G2.Abre_los_Avisos_del_Dia = False
        Dim Tic = Sub() M.Timer_Revisa_Avisos_Tick(Nothing, EventArgs.Empty)
        File.WriteAllText("C:\LorleTorCloud\DatosLocales\Avisos_Alarma.dat", "")
        Tic()
        Tic()
        Assert.Equal(1, Abiertos(Of Avisos_Lista)())

        ' The synchroniser's "show now" mark is taken once, and opens the list again.
        File.WriteAllText("C:\LorleTorCloud\DatosLocales\Avisos_Alarma_DESPLEGAR.dat", "")
        Tic()
        Assert.Equal(2, Abiertos(Of Avisos_Lista)())
        Assert.True(File.Exists("C:\LorleTorCloud\DatosLocales\Avisos_Alarma_DESPLEGAR2.dat"))
    End Sub

End Class
