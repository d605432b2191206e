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

''' <summary>
''' Drives the main menu as the start leaves it. Abrir_Menu signs the user in on the synchroniser's
''' password form with a permission line built from the given indexes, sets GarleMex's order, and
''' shows a fresh Menu_Principal in M, which the tests then drive. Two tests end the process: the
''' demo purchase and the close. Each of them runs itself again through En_Otro_Proceso and branches
''' on En_el_Hijo, so the parent only checks what the child left on disk or how it ended. Dispose
''' calls Cerrar_Formularios for Menu_Principal, so a menu left open does not carry into the next
''' test.
''' </summary>
Public Class GarleMex_Menu_Principal
    Implements IDisposable

    ''' <summary>
    ''' The menu opened by the latest Abrir_Menu call; each call replaces it.
    ''' </summary>
    Private M As Menu_Principal

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar_Formularios(GetType(Menu_Principal))
    End Sub

    ' A new run folder (or the current one; the parent's in a child process), the user signed in
    ' on the synchroniser 004 with the permissions granted on its line, and the menu opened for
    ' an order.
    Private Sub Abrir_Menu(carpeta As String, pedido As String, ParamArray permisos() As Integer)
        If carpeta IsNot Nothing Then Carpeta_de_Prueba(carpeta) Else En_el_Hijo()
        ' The user line ends in 31 flags, one for each permission index from 1 to 31, "S" when the
        ' index is in permisos and "N" otherwise; permisos {1} gives "S" followed by 30 "N".
        Lineas_Stub("Acceso_LorleTor_Usuarios.txt", pedido & "|", pedido & "|ana02|Ana2clave1||S|OK|" & String.Concat(Enumerable.Range(1, 31).Select(Function(k) If(permisos.Contains(k), "S", "N"))))
        ' The synchroniser's code runs in this same process and keeps its own PEDIDO_NUMERO, so it
        ' is set before the tunnel opens; GarleMex's own copy is set apart below.
        Sincronizador_LorleTor.Variables_Globales.PEDIDO_NUMERO = pedido
        Sincronizador_LorleTor.Tunel_LorleTor.Abre_Tunel()
        Latido_004().Stop()
        Dim Entrada = Sincronizador_LorleTor.My.MyProject.Forms.Cambio_Claves
        Entrada.Show()
        Entrada.Text_Usr.Text = "ana02"
        Entrada.Text_Psw.Text = "Ana2clave1"
        ' Button2 submits the credentials written on the user line above; the password form is
        ' then closed, so the menu is the only form this method leaves open.
        Entrada.Button2.PerformClick()
        Cerrar_Formularios(GetType(Sincronizador_LorleTor.Cambio_Claves))
        V.PEDIDO_NUMERO = pedido
        M = New Menu_Principal
        M.Show()
    End Sub

    ''' <summary>
    ''' Counts the open forms of type T; the icon checks expect exactly one form per kind after each
    ''' click.
    ''' </summary>
    Private Function Abiertos(Of T As Form)() As Integer
        Return Application.OpenForms.OfType(Of T)().Count()
    End Function

    <Fact>
    Public Sub Carga_dominio_usuario_permisos_y_datos_y_cada_icono_abre_su_formulario()
        Carpeta_de_Prueba("002_menu")
        ' This record's "SI" is read back through G2.Utiliza_REFERENCIA_INMOBILIARIA_Automatica
        ' after the menu loads.
        Escribir_Registros("DatosInmobiliaria.dat", 1, New Estructura_Inmobiliaria_Datos With {.Referencia_Inmobiliaria_Automática = "SI"})
        Escribir_Registros("Tipos_de_Inmuebles.dat", 1, New Modulo_OtrosDatos.Estructura_Tipos_de_Inmuebles With {.Tipo_Inmueble = "Todos", .Tipo_Inmueble_Abreviatura = "TOD", .Visible = "SI", .BORRADO = "   "})
        ' Only permission 1 is granted: client access comes out true, property access false, and
        ' the property icon is refused with a message.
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

        ' Messages shown inside this scope are read from D.Mensajes instead of blocking the test.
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
        ' Set at the top so that the parent and the child both run with the demo flag; the parent
        ' clears it after its own checks.
        G2.DEMO_LorleTor = True
        ' In the child the purchase button is pressed and the method returns; the parent only
        ' reads the mark that the click leaves on disk.
        If En_el_Hijo() Then
            Abrir_Menu(Nothing, "11000201")
            M.Button_CONTRATAR_DEMO.PerformClick()
            Exit Sub
        End If
        Abrir_Menu("002_demo", "11000201")
        Assert.True(M.Button_CONTRATAR_DEMO.Visible)
        Assert.True(M.Label_DEMO.Visible)
        Cerrar_Formularios(GetType(Menu_Principal))
        ' Reopened in the same folder with the other order, the purchase button stays hidden.
        Abrir_Menu("002_demo", "00000201")
        Assert.False(M.Button_CONTRATAR_DEMO.Visible)
        G2.DEMO_LorleTor = False

        En_Otro_Proceso("Pruebas.GarleMex_Menu_Principal.Contratar_la_demo_deja_la_marca_y_termina")
        ' The mark is a 20-character record, so the expected text is padded with spaces to 20
        ' before comparing.
        Assert.Equal("CONTRATAR DEMO".PadRight(20), Leer_Registro(Of G2.Estructura_A20)("C:\LorleTorCloud\Contratar_Demo.dat", 1).A20)
    End Sub

    <Fact>
    Public Sub Cerrar_el_menu_termina_el_programa()
        ' The child closes the menu; if it reaches the failing assertion, the process was still
        ' alive after the close.
        If En_el_Hijo() Then
            Abrir_Menu(Nothing, "00000201")
            M.Close()
            Assert.True(False, "the program goes on after the menu is closed")
        End If
        Carpeta_de_Prueba("002_cerrar")
        En_Otro_Proceso("Pruebas.GarleMex_Menu_Principal.Cerrar_el_menu_termina_el_programa")
    End Sub

    <Fact>
    Public Sub Compactar_inmuebles_quita_los_registros_sin_referencia()
        Abrir_Menu("002_compactar", "00000201")
        Dim Inmueble As New Estructura_Inmueble01
        ' Each record is put at the file's record count plus one, taken from the structure's fixed
        ' length. An empty file gets record 1, and after two puts the third goes to record 3.
        FileOpen(1, "C:\LorleTorCloud\Data\Inmuebles01.dat", OpenMode.Random, OpenAccess.Write, OpenShare.Shared, Len(Inmueble))
        ' The middle record has an empty reference, and compacting must drop it.
        For Each Referencia In {"00000001", "", "00000003"}
            Inmueble.REFERENCIA = Referencia
            FilePut(1, Inmueble, FileLen("C:\LorleTorCloud\Data\Inmuebles01.dat") \ Len(Inmueble) + 1)
        Next
        FileClose(1)
        ' The maintenance buttons are hidden on the menu, so each test makes its button visible
        ' before clicking it.
        M.Button2.Visible = True
        M.Button2.PerformClick()

        ' Two of the three records survive, and the second of them is the third original, so their
        ' order is kept.
        Assert.Equal(2, FileLen("C:\LorleTorCloud\Data\Inmuebles01_2.dat") \ Len(Inmueble))
        Assert.Equal("00000003", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01_2.dat", 2).REFERENCIA)
    End Sub

    <Fact>
    Public Sub Convertir_los_modelos_publicitarios_al_formato_nuevo()
        Abrir_Menu("002_modelos", "00000201")
        ' The old record has only its logo fields set. The new one keeps them under OLD01 and gets
        ' 50 for the title height and true for the explanation's visibility.
        Escribir_Registros("C:\LorleTorCloud\ModeloPublicitarios\Modelos.dat", 1, New Estructura_PaginaPublicitaria_OLD With {.Logo_X = 25, .Logo_W = 130})
        M.Button5.Visible = True
        M.Button5.PerformClick()

        Dim Nuevo = Leer_Registro(Of Estructura_PaginaPublicitaria_TRANSITO)("C:\LorleTorCloud\ModeloPublicitarios\Modelos_New.dat", 1)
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
        ' Button4 writes the computed NIF letter into the menu's caption.
        Assert.Equal("Z", M.Text)
    End Sub

    ' A property's alert of tomorrow (and a mark left behind) opens nothing; once it falls due, the
    ' list opens once.
    <Fact>
    Public Sub Los_avisos_del_dia_se_abren_una_vez()
        Abrir_Menu("002_avisos", "00000201")
        G2.Abre_los_Avisos_del_Dia = False
        ' The handler is called directly, so each call is one check and no timer interval has to
        ' pass.
        Dim Tic = Sub() M.Timer_Revisa_Avisos_Tick(Nothing, EventArgs.Empty)
        File.WriteAllText("C:\LorleTorCloud\DatosLocales\Avisos_Alarma.dat", "")
        Escribir_Registros("Inmuebles01.dat", 1, New Estructura_Inmueble01 With {.Aviso_SiNo = "SI", .Aviso_Fecha = Today.AddDays(1).ToString("dd/MM/yyyy")})
        Tic()
        Assert.Equal(0, Abiertos(Of Avisos_Lista)())
        Escribir_Registros("Inmuebles01.dat", 1, New Estructura_Inmueble01 With {.Aviso_SiNo = "SI", .Aviso_Fecha = Today.ToString("dd/MM/yyyy")})
        ' Two checks with the alert due still open a single list; the second check must not add
        ' another.
        Tic()
        Tic()
        Assert.Equal(1, Abiertos(Of Avisos_Lista)())

        ' The synchroniser's "show now" mark is taken once, and opens the list again.
        File.WriteAllText("C:\LorleTorCloud\DatosLocales\Avisos_Alarma_DESPLEGAR.dat", "")
        ' One check after the mark opens a second list.
        Tic()
        Assert.Equal(2, Abiertos(Of Avisos_Lista)())
        ' After that check the DESPLEGAR2 file exists, and the test takes this as the mark having
        ' been consumed.
        Assert.True(File.Exists("C:\LorleTorCloud\DatosLocales\Avisos_Alarma_DESPLEGAR2.dat"))
    End Sub

End Class
