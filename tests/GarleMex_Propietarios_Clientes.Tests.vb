' Part 002 (GarleMex): owners and clients, through their forms as the menu opens them
' (Gestión_Propietarios, Ficha_Propietario, Gestión_Clientes, Ficha_Cliente and the viewers they
' open): the local files written, and what the data and documents stand-ins keep (order 00000206).
Imports System.IO
Imports GarleMex
Imports GarleMex.Modulo_Clientes
Imports GarleMex.Modulo_Inmuebles
Imports GarleMex.Modulo_OtrosDatos
Imports GarleMex.Modulo_Propietarios
Imports G2 = GarleMex.Modulo_Variables_Globales
Imports V = GarleMex.Variables_Globales

''' <summary>
''' Runs the owner and client forms of GarleMex for one order against the local random-access files
''' under C:\LorleTorCloud and the XML copies of the service kept under Datos_Stubs. Preparar clears
''' the service copies and the FTP document folder for the order, then writes the property types and
''' zones that the forms list. Each test writes its records with Escribir_Registros, opens a form,
''' presses buttons with Pulsar, and reads back records, grid texts and the messages collected by
''' Dialogos. Registro_al_Dia sets the registry position to the count of changes the service holds,
''' which the editing test shows is needed to avoid a wait. Dispose calls Cerrar_Formularios for
''' Menu_Principal with up to twenty questions answered no.
''' </summary>
Public Class GarleMex_Propietarios_Clientes
    Implements IDisposable

    ''' <summary>
    ''' The order names the service files (LorleTor_00000206_*) and the FTP folder below;
    ''' Pedido_GarleMex derives the user "ana06" from its last two digits.
    ''' </summary>
    Private Const PEDIDO As String = "00000206"
    ''' <summary>
    ''' The zipped uploads of the order land here, and the document tests count and check files in
    ''' this folder.
    ''' </summary>
    Private ReadOnly Ftp_Documentos As String = Path.Combine(Raiz, "run", "ftp", PEDIDO, "Documentos")

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The twenty No answers cover any save questions that cards still open ask while they are
        ' closed.
        Using D As New Dialogos(Enumerable.Repeat(DialogResult.No, 20).ToArray())
            Cerrar_Formularios(GetType(Menu_Principal))
        End Using
    End Sub

    ' A fresh run folder, the order's globals as the start sets them, no records of the order in
    ' the stand-ins, and the property types (the first, "all").
    Private Sub Preparar(carpeta As String)
        Pedido_GarleMex(carpeta, PEDIDO)
        ' Service records and uploads left by an earlier run of the same order are removed, so
        ' references start again at 00000001 and folder counts start at zero.
        For Each F In Directory.GetFiles(Datos_Stubs, "LorleTor_" & PEDIDO & "_*")
            File.Delete(F)
        Next
        If Directory.Exists(Ftp_Documentos) Then Directory.Delete(Ftp_Documentos, True)
        ' The order of these entries matters: the client card lists them in this order, so item 1
        ' is Piso, and its abbreviation "Pi" is what a saved client keeps.
        Dim Tipos() = {New Estructura_Tipos_de_Inmuebles With {.Tipo_Inmueble = "Todos", .Tipo_Inmueble_Abreviatura = "TO", .Visible = "SI"},
                       New Estructura_Tipos_de_Inmuebles With {.Tipo_Inmueble = "Piso", .Tipo_Inmueble_Abreviatura = "Pi", .Visible = "SI"},
                       New Estructura_Tipos_de_Inmuebles With {.Tipo_Inmueble = "Local", .Tipo_Inmueble_Abreviatura = "Lo", .Visible = "SI"}}
        Escribir_Registros("Tipos_de_Inmuebles.dat", 1, Tipos)
        ' The first record carries a zone and the second a client group, each with its own visible
        ' flag; the client card's zone list comes out as an empty entry plus Centro.
        Dim Zonas() = {New Estructura_Zonas_GruposClientes With {.Zonas = "Centro", .Zonas_Visible = "SI"},
                       New Estructura_Zonas_GruposClientes With {.Grupos_Clientes = "Inversores", .Grupos_Clientes_Visible = "SI"}}
        Escribir_Registros("Zonas_GruposClientes.dat", 1, Zonas)
    End Sub

    ' Closed with any question answered no.
    Private Sub Cerrar(F As Form)
        Using D As New Dialogos()
            F.Close()
        End Using
    End Sub

    ''' <summary>
    ''' BORRADO is a three-character field, so "NO " keeps its trailing space; a deleted owner reads
    ''' G2.BORRADO_SI, and the service copy shows "SI ".
    ''' </summary>
    Private Function Propietario(nombre As String, nif As String) As Estructura_Propietario01
        Return New Estructura_Propietario01 With {.Nombre_Apellidos = nombre, .Nif = nif, .BORRADO = "NO "}
    End Function

    ''' <summary>
    ''' Clients mark deletion in a one-character Borrado field: " " for a live client and "S" for a
    ''' deleted one.
    ''' </summary>
    Private Function Cliente(nombre As String, interes As String, situacion As String) As Estructura_Clientes01
        Return New Estructura_Clientes01 With {.Nombre_Apellidos = nombre, .Interesado_En = interes, .SITUACION_CLIENTE = situacion, .Borrado = " "}
    End Function

    ''' <summary>
    ''' Owner and client links are 8-digit references joined with no separator, so
    ''' "0000000100000002" names owners 1 and 2. Every property is a live Piso with a rent of 600
    ''' and a price of 90000.
    ''' </summary>
    Private Function Inmueble(situacion As String, Optional propietarios As String = "", Optional compran As String = "", Optional alquilan As String = "") As Estructura_Inmueble01
        Return New Estructura_Inmueble01 With {.REFERENCIA = "", .Situación_del_Inmueble = situacion, .REFERENCIA_PROPIETARIO = propietarios, .REFERENCIA_CLIENTES_COMPRAR = compran,
                                               .REFERENCIA_CLIENTES_ALQUILAN = alquilan, .BORRADO = "NO ", .Tipo_Inmueble = "Piso", .Alquiler_Importe_General = "600", .Ventas_Precio_Venta = "90000"}
    End Function

#Region "Propietarios"
    <Fact>
    Public Sub La_ficha_del_propietario_guarda_uno_nuevo_y_lo_carga_para_editarlo()
        Preparar("002_propietario_ficha")
        ' Number 0 opens a blank card. Saving gives it the next reference, 00000001 in an empty
        ' file, and shows that reference in Label_NumPropietario.
        Dim F As New Ficha_Propietario With {.Numero_de_Propietario_al_Abrir = 0}
        F.Show()
        F.TextBox_Propietario_Propietario.Text = "GARCIA LOPEZ, ANA"
        F.TextBox_Propietario_CIF.Text = "12345678Z"
        F.TextBox_Propietario_CC_Entidad.Text = "2100"
        ' With a visit date, time and text filled in, the saved record has Aviso_SiNo "SI" and
        ' carries these values.
        F.Date_Visita_Fecha.EditValue = New Date(2027, 5, 20)
        F.ComboBox_Visita_Hora.EditValue = "10:30"
        F.TextBox_Visita_Texto.Text = "Llamar"
        Pulsar(F.Button_GuardarPropietario)

        Dim Guardado = Leer_Registro(Of Estructura_Propietario01)("Propietarios01.dat", 1)
        Assert.Equal("00000001", Guardado.REFERENCIA)
        Assert.Equal("GARCIA LOPEZ, ANA", Guardado.Nombre_Apellidos.Trim)
        Assert.Equal("2100", Guardado.Cuenta_Corriente_Entidad)
        Assert.Equal({"SI", "20/05/2027", "10:30", "Llamar"}, {Guardado.Aviso_SiNo, Guardado.Aviso_Fecha, Guardado.Aviso_Hora, Guardado.Aviso_Texto.Trim})
        ' The save also reaches the service, whose XML copy of record 1 holds the name.
        Assert.Contains(">GARCIA LOPEZ, ANA</Nombre_Apellidos>", En_el_Servicio(PEDIDO, "Propietarios01", 1))
        Assert.Equal("00000001", F.Label_NumPropietario.Text)
        Cerrar(F)

        ' Opened again by its number: the record in the fields; a change saved over it.
        Dim E As New Ficha_Propietario With {.Numero_de_Propietario_al_Abrir = 1}
        ' Opened with number 1, the card loads record 1 into its fields.
        E.Show()
        Assert.Equal("12345678Z", E.TextBox_Propietario_CIF.Text)
        Assert.Equal("Llamar", E.TextBox_Visita_Texto.Text)
        E.TextBox_Propietario_Telefono.Text = "600111222"
        Pulsar(E.Button_GuardarPropietario)
        Assert.Equal("600111222", Leer_Registro(Of Estructura_Propietario01)("Propietarios01.dat", 1).Teléfono.Trim)
        ' A file length of exactly one record shows that the second save overwrote record 1 and
        ' did not append a new one.
        Assert.Equal(Len(Guardado), FileLen("C:\LorleTorCloud\Data\Propietarios01.dat"))
    End Sub

    <Fact>
    Public Sub Salir_sin_guardar_cierra_la_ficha_sin_escribir()
        Preparar("002_propietario_salir")
        Dim F As New Ficha_Propietario
        F.Show()
        F.TextBox_Propietario_Propietario.Text = "NADIE"
        ' SimpleButton1 leaves without saving: the card is disposed, and the owners file is absent
        ' or empty.
        Pulsar(F.SimpleButton1)
        Assert.True(F.IsDisposed)
        Assert.False(File.Exists("C:\LorleTorCloud\Data\Propietarios01.dat") AndAlso FileLen("C:\LorleTorCloud\Data\Propietarios01.dat") > 0)
    End Sub

    <Fact>
    Public Sub La_lista_de_propietarios_los_lista_busca_y_muestra_sus_inmuebles()
        Preparar("002_propietarios_lista")
        ' Property 1 belongs to owner 2 alone and property 2 to both owners, so owner 2 has two
        ' properties and owner 1 has one.
        Escribir_Registros("Propietarios01.dat", 1, {Propietario("GARCIA LOPEZ, ANA", "111A"), Propietario("PEREZ RUIZ, JUAN", "222B")})
        Escribir_Registros("Inmuebles01.dat", 1, {Inmueble("Venta", "00000002"), Inmueble("Alquiler", "0000000100000002")})
        Dim G As New Gestión_Propietarios
        G.Show()
        Pulsar(G.Button_BuscarTodos)
        ' Owner 2 is on the first row, which is focused, so the property grid starts with owner
        ' 2's properties, 2 and then 1.
        Assert.Equal({"PEREZ RUIZ, JUAN", "GARCIA LOPEZ, ANA"}, Textos(G.GridControl_Lista_Propietarios, "Nombre_Apellidos"))
        ' The focused owner's properties.
        Assert.Equal({"2", "1"}, Textos(G.GridControl_Lista_InmueblesPropietarios, "NumInmueble"))
        ' Row 1 is owner 1, and choosing it narrows the properties to 2.
        Elegir(G.GridControl_Lista_Propietarios, 1)
        Assert.Equal({"2"}, Textos(G.GridControl_Lista_InmueblesPropietarios, "NumInmueble"))

        ' The N.I.F filter with "111" keeps only the owner whose NIF is 111A.
        G.ComboBox_Tipo_Filtro.SelectedItem = "N.I.F"
        G.TextBox_Filtro.Text = "111"
        Pulsar(G.Button_Aplicar_Filtro)
        Assert.Equal({"GARCIA LOPEZ, ANA"}, Textos(G.GridControl_Lista_Propietarios, "Nombre_Apellidos"))
    End Sub

    <Fact>
    Public Sub Borrar_un_propietario_se_niega_con_inmuebles_y_sin_ellos_lo_marca_en_el_fichero_y_el_servicio()
        Preparar("002_propietarios_borrar")
        Escribir_Registros("Propietarios01.dat", 1, {Propietario("GARCIA LOPEZ, ANA", "111A"), Propietario("PEREZ RUIZ, JUAN", "222B")})
        Escribir_Registros("Inmuebles01.dat", 1, {Inmueble("Venta", "00000002")})
        Dim G As New Gestión_Propietarios
        G.Show()
        Pulsar(G.Button_BuscarTodos)
        ' The first row, owner 2, is refused because property 1 names him, so his record keeps "NO
        ' ".
        Using D As New Dialogos(DialogResult.Yes)
            Pulsar(G.SimpleButton_BorraPropietario)
            Assert.Equal({"Para Poder Borrar un Propietario es necesario que no tenga ningún Inmueble"}, D.Mensajes)
        End Using
        Assert.Equal("NO ", Leer_Registro(Of Estructura_Propietario01)("Propietarios01.dat", 2).BORRADO)

        Registro_al_Dia(PEDIDO)
        ' Row 1 is owner 1, who owns no property here. The deletion goes through: the file gets
        ' G2.BORRADO_SI, the service copy "SI ", and the list drops him.
        Elegir(G.GridControl_Lista_Propietarios, 1)
        Using D As New Dialogos(DialogResult.Yes)
            Pulsar(G.SimpleButton_BorraPropietario)
            Assert.Equal("El Propietario se ha borrado con exito", D.Mensajes.Last)
        End Using
        Assert.Equal(G2.BORRADO_SI, Leer_Registro(Of Estructura_Propietario01)("Propietarios01.dat", 1).BORRADO)
        Assert.Contains(">SI </BORRADO>", En_el_Servicio(PEDIDO, "Propietarios01", 1))
        Assert.Equal({"PEREZ RUIZ, JUAN"}, Textos(G.GridControl_Lista_Propietarios, "Nombre_Apellidos"))
    End Sub

    <Fact>
    Public Sub Editar_y_nuevo_propietario_abren_su_ficha_y_elegir_uno_lo_devuelve_al_inmueble()
        Preparar("002_propietarios_fichas")
        Escribir_Registros("Propietarios01.dat", 1, {Propietario("GARCIA LOPEZ, ANA", "111A")})
        Registro_al_Dia(PEDIDO)
        Dim G As New Gestión_Propietarios
        G.Show()
        Pulsar(G.Button_BuscarTodos)
        ' SimpleButton1 opens the focused owner's card; Button_NuevoCliente opens a blank owner
        ' card numbered 0, with its IBAN preset to "ES".
        Pulsar(G.SimpleButton1)
        Assert.Equal("111A", Abierto(Of Ficha_Propietario).TextBox_Propietario_CIF.Text)
        Pulsar(G.Button_NuevoCliente)
        Assert.Equal({"0", "ES", ""}, {Abierto(Of Ficha_Propietario).Label_NumPropietario.Text, Abierto(Of Ficha_Propietario).TextBox_Propietario_CC_IVAN.Text, Abierto(Of Ficha_Propietario).TextBox_Propietario_CIF.Text})

        ' Picked for a property: all listed at once, the chosen one handed back.
        Dim P As New Gestión_Propietarios With {.Agregar_Propietario_a_Inmueble = True}
        ' With Agregar_Propietario_a_Inmueble set, the add button shows and the list is filled
        ' without a search. Pressing the button stores the chosen reference in
        ' G2.PROPIETARIO_EXISTENTE_SELECCIONADO and closes the list.
        P.Show()
        Assert.True(P.Button_Agergar_a_Inmueble.Visible)
        Pulsar(P.Button_Agergar_a_Inmueble)
        Assert.Equal("00000001", G2.PROPIETARIO_EXISTENTE_SELECCIONADO)
        Assert.True(P.IsDisposed)
    End Sub

    <Fact>
    Public Sub Los_inmuebles_del_propietario_se_abren_desde_la_lista_y_su_ficha()
        Preparar("002_propietarios_inmuebles")
        Escribir_Registros("Propietarios01.dat", 1, {Propietario("GARCIA LOPEZ, ANA", "111A")})
        Escribir_Registros("Inmuebles01.dat", 1, {Inmueble("Venta", "00000001")})
        Registro_al_Dia(PEDIDO)
        Dim G As New Gestión_Propietarios
        G.Show()
        Pulsar(G.Button_BuscarTodos)
        ' Questions asked while the property cards open inside this block get No, up to three of
        ' them.
        Using D As New Dialogos(DialogResult.No, DialogResult.No, DialogResult.No)
            ' A new property started from the list carries the owner's reference in
            ' Inmueble_de_un_Propietario; editing the selected property passes its reference as
            ' referencia_seleccionada.
            Pulsar(G.Button_NuevoInmueblePropietario)
            Assert.Equal("00000001", Abierto(Of Ficha_Inmueble).Inmueble_de_un_Propietario)
            Pulsar(G.Button_Editar_Seleccionado)
            Assert.Equal("00000001", Abierto(Of Ficha_Inmueble).referencia_seleccionada)

            Dim F As New Ficha_Propietario With {.Numero_de_Propietario_al_Abrir = 1}
            F.Show()
            Assert.Equal({"1"}, Textos(F.GridControl_Lista_InmueblesPropietarios, "NumInmueble"))
            ' SimpleButton2 on the owner card opens one more property card, so three are open.
            Pulsar(F.SimpleButton2)
            Assert.Equal(3, Application.OpenForms.OfType(Of Ficha_Inmueble).Count)
        End Using
    End Sub

    <Fact>
    Public Sub Borrar_desde_la_ficha_del_propietario()
        Preparar("002_propietario_borrar")
        Dim F As New Ficha_Propietario
        F.Show()
        Using D As New Dialogos(DialogResult.Yes)
            ' Before the first save the card refuses to delete. After a save, the deletion marks
            ' record 1 in both the file and the service, and the card closes.
            Pulsar(F.SimpleButton3)
            Assert.Equal({"Este Propietario no se ha guardado todavia, por lo tanto no se puede borrar"}, D.Mensajes)
        End Using
        F.TextBox_Propietario_Propietario.Text = "GARCIA LOPEZ, ANA"
        Pulsar(F.Button_GuardarPropietario)
        Using D As New Dialogos(DialogResult.Yes)
            Pulsar(F.SimpleButton3)
            Assert.Equal("El Propietario ha sido BORRADO con EXITO", D.Mensajes.Last)
        End Using
        Assert.True(F.IsDisposed)
        Assert.Equal(G2.BORRADO_SI, Leer_Registro(Of Estructura_Propietario01)("Propietarios01.dat", 1).BORRADO)
        Assert.Contains(">SI </BORRADO>", En_el_Servicio(PEDIDO, "Propietarios01", 1))
    End Sub

    ' The panel shows and hides; the fields take the focus colour.
    <Fact>
    Public Sub El_panel_de_aviso_y_los_colores_de_los_campos()
        Preparar("002_propietario_aviso")
        Dim F As New Ficha_Propietario
        F.Show()
        ' Picture_AVISO shows the alert panel and SimpleButton15 hides it.
        Pulsar(F.Picture_AVISO)
        Assert.True(F.Panel_AVISO.Visible)
        Pulsar(F.SimpleButton15)
        Assert.False(F.Panel_AVISO.Visible)
        F.TextBox_Propietario_Email.Focus()
        ' A focused field turns Beige, and it is White again once the focus leaves it.
        Assert.Equal(Color.Beige, F.TextBox_Propietario_Email.BackColor)
        F.TextBox_Propietario_Movil.Focus()
        Assert.Equal(Color.White, F.TextBox_Propietario_Email.BackColor)
    End Sub
#End Region

#Region "Documentos"
    ' Added, renamed, downloaded and opened, and deleted, through the owner's card.
    <Fact>
    Public Sub Los_documentos_del_propietario()
        Preparar("002_propietario_documentos")
        Escribir_Registros("Propietarios01.dat", 1, {Propietario("GARCIA LOPEZ, ANA", "111A")})
        Dim Original = Path.Combine(Environment.CurrentDirectory, "contrato.rtf")
        File.WriteAllText(Original, "{\rtf1 Contrato}")
        Dim F As New Ficha_Propietario With {.Numero_de_Propietario_al_Abrir = 1}
        F.Show()
        ' The file dialog is never shown: its file name is set, and ticking Timer_OpenFile2 makes
        ' the card take that file.
        F.OpenFileDialog2.FileName = Original
        Tic(F.Timer_OpenFile2)
        ' The uploaded name is the owner reference, then PR, then the file name and ".zip", as in
        ' 00000001PRcontrato.rtf.zip; the list's second column shows only the original name.
        Assert.True(File.Exists(Path.Combine(Ftp_Documentos, "00000001PRcontrato.rtf.zip")))
        Assert.Equal({"contrato.rtf"}, F.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))

        F.ListView1.Items(0).Selected = True
        Pulsar(F.Button_ModificarNombreDocumento)
        ' Renaming offers the name without its extension. Enter (character 13) commits it and
        ' keeps the extension, so "arras" becomes arras.rtf.
        Assert.Equal("contrato", F.TextBox_Rename_Docu.Text)
        F.TextBox_Rename_Docu.Text = "arras"
        Using D As New Dialogos(DialogResult.Yes)
            Evento(F.TextBox_Rename_Docu, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        End Using
        Assert.Equal({"arras.rtf"}, F.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text))

        ' Download of all, then the Word/RTF document opens in the editor.
        Pulsar(F.Button_DescargarTodosDocumentos)
        ' The download is awaited by polling. It comes back unzipped under
        ' C:\LorleTorCloud\Documentos with the prefixed name and the original content, and the
        ' item turns DarkGreen.
        Assert.True(Esperar(Function() File.Exists("C:\LorleTorCloud\Documentos\00000001PRarras.rtf")))
        Assert.Equal("{\rtf1 Contrato}", File.ReadAllText("C:\LorleTorCloud\Documentos\00000001PRarras.rtf"))
        Assert.Equal(Color.DarkGreen, F.ListView1.Items(0).ForeColor)
        F.ListView1.Items(0).Selected = True
        Pulsar(F.Button_AbrirDocumento)
        Assert.Equal("00000001PRarras.rtf", Abierto(Of EditaDocumento).Nombre_Documento)

        F.ListView1.Items(0).Selected = True
        ' Deleting removes the zip from the FTP folder, the local copy and the list item.
        Using D As New Dialogos(DialogResult.Yes)
            Pulsar(F.Button_EliminarDocumento)
        End Using
        Assert.Empty(Directory.GetFiles(Ftp_Documentos))
        Assert.False(File.Exists("C:\LorleTorCloud\Documentos\00000001PRarras.rtf"))
        Assert.Equal(0, F.ListView1.Items.Count)
    End Sub

    ' The client's card: a document not yet here is downloaded when opened; the editor shows it.
    <Fact>
    Public Sub Los_documentos_del_cliente()
        Preparar("002_cliente_documentos")
        Escribir_Registros("Clientes01.dat", 1, {Cliente("GARCIA LOPEZ, ANA", "Venta", "Interesado en Comprar")})
        Dim Original = Path.Combine(Environment.CurrentDirectory, "dni.rtf")
        File.WriteAllText(Original, "{\rtf1 DNI}")
        Dim F As New Ficha_Cliente With {.Numero_de_Cliente_al_Abrir = 1}
        F.Show()
        F.OpenFileDialog2.FileName = Original
        ' The same upload runs for a client, with CL in place of PR in the uploaded name.
        Tic(F.Timer_OpenFile2)
        Assert.True(File.Exists(Path.Combine(Ftp_Documentos, "00000001CLdni.rtf.zip")))
        F.ListView1.Items(0).Selected = True
        ' A document that is not yet local is downloaded first. The editor then gets its prefixed
        ' name and the client's number.
        Pulsar(F.Button_AbrirDocumento)
        Assert.Equal("{\rtf1 DNI}", File.ReadAllText("C:\LorleTorCloud\Documentos\00000001CLdni.rtf"))
        Assert.Equal("00000001CLdni.rtf", Abierto(Of EditaDocumento).Nombre_Documento)
        Assert.Equal(1, Abierto(Of EditaDocumento).Numero_de_Cliente_al_Abrir)

        ' A document the cloud no longer has: the download says so.
        File.Delete(Path.Combine(Ftp_Documentos, "00000001CLdni.rtf.zip"))
        ' With the zip and the local copy both gone, opening shows one server error message and
        ' nothing else.
        File.Delete("C:\LorleTorCloud\Documentos\00000001CLdni.rtf")
        F.ListView1.Items(0).Selected = True
        Using D As New Dialogos()
            Pulsar(F.Button_AbrirDocumento)
            Assert.Equal({"No se ha podido bajar el Documento. Error al conectar con el Servidor, posible causa, el servidor esta apagado o sin conexión"}, D.Mensajes)
        End Using
    End Sub

    ' The scanner (stand-in) writes its page and mark; the card uploads the page.
    <Fact>
    Public Sub Escanear_un_documento_del_propietario()
        Preparar("002_propietario_escanear")
        Escribir_Registros("Propietarios01.dat", 1, {Propietario("GARCIA LOPEZ, ANA", "111A")})
        Dim F As New Ficha_Propietario With {.Numero_de_Propietario_al_Abrir = 1}
        F.Show()
        Using D As New Dialogos()
            ' The scan finishes later, so the list is polled for up to 20 seconds; a successful
            ' scan shows no message.
            Pulsar(F.Button__EscanearDocumento)
            Assert.True(Esperar(Function() F.ListView1.Items.Count = 1, 20000))
            Assert.Empty(D.Mensajes)
        End Using
        Assert.StartsWith("Documento_Escaneado_", F.ListView1.Items(0).SubItems(1).Text)
        ' The scan is a jpg whose name starts with Documento_Escaneado_, uploaded with the owner's
        ' PR prefix.
        Assert.Single(Directory.GetFiles(Ftp_Documentos, "00000001PRDocumento_Escaneado_*.jpg.zip"))

        ' With the server out of reach the upload fails, and the scan stays in its zip.
        V.DOMINIO_FTP = "ftp.invalid"
        ' The failed upload is awaited until exactly one message has been shown.
        Using D As New Dialogos()
            Pulsar(F.Button__EscanearDocumento)
            Assert.True(Esperar(Function() D.Mensajes.Count = 1, 20000))
        End Using
        ' Backslashes are not path separators on this platform, so the zip left behind sits in the
        ' working folder under a name that embeds the whole path; exactly one such file must
        ' exist.
        Assert.Single(Directory.GetFiles(Environment.CurrentDirectory).Where(Function(Nombre) Nombre Like "*C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\00000001PRDocumento_Escaneado_*.jpg.zip"))
    End Sub
#End Region

#Region "Clientes"
    <Fact>
    Public Sub La_ficha_del_cliente_guarda_uno_nuevo_y_lo_carga_con_sus_visitas()
        Preparar("002_cliente_ficha")
        ' Of the visits written here, one belongs to client 1 and one to client 2; only client 1's
        ' appears on his card, as visit 1 with its situation.
        Escribir_Registros("Visitas01.dat", 1, {New Estructura_Visitas01 With {.NumReg_Cliente = "00000001", .NumReg_Inmueble = "00000007", .Situación_Visita = "Realizada", .Fecha_Prevista = "01/02/2027", .BORRADO = "NO "},
                               New Estructura_Visitas01 With {.NumReg_Cliente = "00000002", .Situación_Visita = "Prevista", .BORRADO = "NO "}})
        Dim F As New Ficha_Cliente
        F.Show()
        ' The zone list is an empty entry plus the visible zone; the group record adds nothing to
        ' it.
        Assert.Equal({"", "Centro"}, F.ComboBox_Zona.Items.Cast(Of String))
        F.TextBox_Nombre_Cliente.Text = "GARCIA LOPEZ, ANA"
        ' Choosing "Alquiler" saves the situation as "Interesado en Alquilar".
        F.Combo_Interesado_en.SelectedItem = "Alquiler"
        F.TextBox_Entre.Text = "500"
        F.TextBox_Hasta.Text = "800"
        F.TextBox_Cliente_CC_IVAN.Text = "ES12"
        F.TextBox_Cliente_CC_Cuenta.Text = "0123456789"
        F.CheckedListBox_Tipos_de_Inmuebles.Items(0).CheckState = CheckState.Unchecked
        F.CheckedListBox_Tipos_de_Inmuebles.Items(1).CheckState = CheckState.Checked
        F.ComboBox_Zona.SelectedItem = "Centro"
        F.Date_Visita_Fecha.EditValue = New Date(2027, 3, 3)
        Pulsar(F.Button_Grabar_Cliente)

        Dim Guardado = Leer_Registro(Of Estructura_Clientes01)("Clientes01.dat", 1)
        Assert.Equal("00000001", Guardado.REFERENCIA)
        Assert.Equal("Interesado en Alquilar", Guardado.SITUACION_CLIENTE.Trim)
        ' The IBAN takes a 14-character slot ahead of the account: "ES12" plus 10 spaces, then the
        ' number. Reloading splits them back into their two boxes.
        Assert.Equal("ES12" & Space(10) & "0123456789", Guardado.Cuenta_Corriente.Trim)
        Assert.Equal("Pi", Guardado.TipoInmueble_Interesado.Trim)
        Assert.Equal({"Centro", "SI", "03/03/2027"}, {Guardado.Preferencia_Zona.Trim, Guardado.Aviso_SiNo, Guardado.Aviso_Fecha})
        Assert.Contains(">GARCIA LOPEZ, ANA</Nombre_Apellidos>", En_el_Servicio(PEDIDO, "Clientes01", 1))
        ' G2.CLIENTE_NUEVO_GUARDADO is true after a new client is saved.
        Assert.True(G2.CLIENTE_NUEVO_GUARDADO)
        Cerrar(F)

        Dim E As New Ficha_Cliente With {.Numero_de_Cliente_al_Abrir = 1}
        E.Show()
        ' The combo shows "Alquiler" again, though the record keeps the situation text.
        Assert.Equal({"GARCIA LOPEZ, ANA", "Alquiler", "500", "ES12", "0123456789", "Centro"}, {E.TextBox_Nombre_Cliente.Text, E.Combo_Interesado_en.Text, E.TextBox_Entre.Text, E.TextBox_Cliente_CC_IVAN.Text, E.TextBox_Cliente_CC_Cuenta.Text, E.ComboBox_Zona.Text})
        Assert.Equal(New CheckState() {CheckState.Unchecked, CheckState.Checked, CheckState.Unchecked}, E.CheckedListBox_Tipos_de_Inmuebles.Items.Cast(Of DevExpress.XtraEditors.Controls.CheckedListBoxItem).Select(Function(i) i.CheckState).ToArray())
        Assert.Equal({"1"}, Textos(E.GridControl_Lista_Visitas, "NumRegVis"))
        Assert.Equal({"Realizada"}, Textos(E.GridControl_Lista_Visitas, "Situacion_Visita"))
    End Sub

    ' A change asks on closing; saved, the card stays open.
    <Fact>
    Public Sub Cerrar_la_ficha_cambiada_pregunta_y_guarda()
        Preparar("002_cliente_cerrar")
        Dim F As New Ficha_Cliente
        F.Show()
        F.TextBox_Movil.Text = "611222333"
        Using D As New Dialogos(DialogResult.Yes)
            ' With a change pending, closing asks whether to save. Yes saves record 1 and leaves
            ' the card open; the second close disposes it.
            Pulsar(F.Button_CerrarBusqueda)
            Assert.Equal({"La ficha del Cliente se ha modificado ¿Desea Guardar el Cliente?"}, D.Mensajes)
        End Using
        Assert.False(F.IsDisposed)
        Assert.Equal("611222333", Leer_Registro(Of Estructura_Clientes01)("Clientes01.dat", 1).Movil.Trim)
        Pulsar(F.Button_CerrarBusqueda)
        Assert.True(F.IsDisposed)
    End Sub

    <Fact>
    Public Sub Borrar_desde_la_ficha_del_cliente()
        Preparar("002_cliente_borrar")
        Escribir_Registros("Clientes01.dat", 1, {Cliente("GARCIA LOPEZ, ANA", "Venta", "Interesado en Comprar")})
        ' A client the service never had is not deleted.
        Dim F As New Ficha_Cliente With {.Numero_de_Cliente_al_Abrir = 1}
        F.Show()
        ' The first deletion fails with a message and the card stays open. After a save through
        ' the card, the deletion succeeds, and the card closes.
        Using D As New Dialogos(DialogResult.Yes)
            Pulsar(F.SimpleButton3)
            Assert.Equal("Este Cliente no se ha podido Borrar", D.Mensajes.Last)
        End Using
        Assert.False(F.IsDisposed)

        Pulsar(F.Button_Grabar_Cliente)
        Using D As New Dialogos(DialogResult.Yes)
            Pulsar(F.SimpleButton3)
            Assert.Equal("El Cliente ha sido BORRADO con EXITO", D.Mensajes.Last)
        End Using
        Assert.True(F.IsDisposed)
        ' Both the file and the service copy hold "S" after the deletion.
        Assert.Equal("S", Leer_Registro(Of Estructura_Clientes01)("Clientes01.dat", 1).Borrado)
        Assert.Contains(">S</Borrado>", En_el_Servicio(PEDIDO, "Clientes01", 1))
        Dim G As New Gestión_Clientes
        G.Show()
        Pulsar(G.Button_BuscarTodos)
        ' Deleted clients are left out of the full list, so it has no rows.
        Assert.Equal(0, G.GridView1.RowCount)
    End Sub

    <Fact>
    Public Sub La_lista_de_clientes_por_estado_y_su_busqueda()
        Preparar("002_clientes_lista")
        Dim Clientes() = {Cliente("GARCIA LOPEZ, ANA", "Venta", "Interesado en Comprar"), Cliente("PEREZ RUIZ, JUAN", "Finalizo Compra", "Compra Inmueble"),
                          Cliente("ALONSO DIAZ, EVA", "Alquiler", "Interesado en Alquilar"), Cliente("BORRADA", "Venta", "Interesado en Comprar")}
        Clientes(0).TipoInmueble_Interesado = "Lo" : Clientes(0).presupuesto_Desde = "100000" : Clientes(0).presupuesto_Hasta = "200000"
        Clientes(2).TipoInmueble_Interesado = "Pi|Lo" : Clientes(2).Preferencia_Zona = "Centro" : Clientes(2).presupuesto_Desde = "500" : Clientes(2).presupuesto_Hasta = "800"
        Clientes(3).Borrado = "S"
        ' The third client is in a finished state that is not checked by default, and the fourth
        ' is deleted, so the first full list has two clients.
        Escribir_Registros("Clientes01.dat", 1, Clientes)
        Dim G As New Gestión_Clientes
        G.Show()
        Pulsar(G.Button_BuscarTodos)
        Assert.Equal({"ALONSO DIAZ, EVA", "GARCIA LOPEZ, ANA"}, Textos(G.GridControl_Lista_Clientes, "GridColumn1"))
        Assert.Equal("2", G.Label1_Numero_Clientes.Text)
        ' Checking state item 1 adds the finished buyer, which gives three clients.
        G.CheckedListBox_EstadoCliente.Items(1).CheckState = CheckState.Checked
        Pulsar(G.Button_BuscarTodos)
        Assert.Equal({"ALONSO DIAZ, EVA", "PEREZ RUIZ, JUAN", "GARCIA LOPEZ, ANA"}, Textos(G.GridControl_Lista_Clientes, "GridColumn1"))

        ' The search: the text in the chosen field, then the other fields each narrowing it.
        G.TextBox_Filtro.Text = "ez"
        ' "ez" matches two names without regard to case and drops the third client.
        Pulsar(G.Button_Aplicar_Filtro)
        Assert.Equal({"PEREZ RUIZ, JUAN", "GARCIA LOPEZ, ANA"}, Textos(G.GridControl_Lista_Clientes, "GridColumn1"))
        G.TextBox_Filtro.Text = ""
        ' "1.000" is read with a thousands dot as 1000. The renter's range of 500 to 800 falls
        ' below it and is dropped, while the client with no budget stays.
        G.TextBox_Entre1.Text = "1.000"
        Pulsar(G.Button_Aplicar_Filtro)
        Assert.Equal({"PEREZ RUIZ, JUAN", "GARCIA LOPEZ, ANA"}, Textos(G.GridControl_Lista_Clientes, "GridColumn1"))
        G.TextBox_Entre1.Text = ""
        G.Combo_Tipo_Operacion.SelectedItem = "Alquiler"
        Pulsar(G.Button_Aplicar_Filtro)
        Assert.Equal({"ALONSO DIAZ, EVA"}, Textos(G.GridControl_Lista_Clientes, "GridColumn1"))
        G.Combo_Tipo_Operacion.SelectedItem = ""
        G.ComboBox_Zona.SelectedItem = "Centro"
        Pulsar(G.Button_Aplicar_Filtro)
        Assert.Equal({"ALONSO DIAZ, EVA"}, Textos(G.GridControl_Lista_Clientes, "GridColumn1"))
        G.ComboBox_Zona.SelectedItem = ""
        ' Types are stored joined by "|", so "Pi|Lo" matches Piso and "Lo" alone does not.
        G.CheckedListBox_Tipos_de_Inmuebles.Items(1).CheckState = CheckState.Checked
        Pulsar(G.Button_Aplicar_Filtro)
        Assert.Equal({"ALONSO DIAZ, EVA"}, Textos(G.GridControl_Lista_Clientes, "GridColumn1"))
    End Sub

    ' The caption clicked offers the other fields; the one chosen fills the column.
    <Fact>
    Public Sub Cambiar_el_campo_de_una_columna()
        Preparar("002_clientes_columna")
        Dim C = Cliente("GARCIA LOPEZ, ANA", "Venta", "Interesado en Comprar")
        C.Nif = "111A"
        Escribir_Registros("Clientes01.dat", 1, {C})
        Dim G As New Gestión_Clientes
        G.Show()
        Pulsar(G.Button_BuscarTodos)
        Dim X = G.GridColumn1.VisibleWidth + 5
        ' The click lands 5 pixels past GridColumn1's width, at a height of 10, and this shows
        ' Button_ModificarColumna. The combo first shows the column's current field, "Le
        ' interesa"; choosing "N.I.F." retitles GridColumn2 and fills it with the NIF.
        Evento(G.GridControl_Lista_Clientes, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, X, 10, 0))
        Assert.True(G.Button_ModificarColumna.Visible)
        Pulsar(G.Button_ModificarColumna)
        Assert.Equal("Le interesa", G.comboCamposGenerico.Text)
        G.comboCamposGenerico.SelectedItem = "N.I.F."
        Assert.Equal("N.I.F.", G.GridColumn2.Caption)
        Assert.Equal({"111A"}, Textos(G.GridControl_Lista_Clientes, "GridColumn2"))
    End Sub

    <Fact>
    Public Sub Editar_un_cliente_espera_mientras_esta_en_uso()
        Preparar("002_clientes_editar")
        Dim F As New Ficha_Cliente
        F.Show()
        F.TextBox_Nombre_Cliente.Text = "GARCIA LOPEZ, ANA"
        Pulsar(F.Button_Grabar_Cliente)
        Cerrar(F)
        Dim G As New Gestión_Clientes
        G.Show()
        Pulsar(G.Button_BuscarTodos)
        ' Changed in the registry after the position known here: in use, about six seconds.
        Dim Reloj = Stopwatch.StartNew()
        ' Until Registro_al_Dia runs, the client saved above counts as changed, so editing takes
        ' 5.5 to 9 seconds and still opens the card.
        Pulsar(G.Button_Editar_Seleccionado)
        Assert.InRange(Reloj.ElapsedMilliseconds, 5500, 9000)
        Assert.Equal("GARCIA LOPEZ, ANA", Abierto(Of Ficha_Cliente).TextBox_Nombre_Cliente.Text)
        Registro_al_Dia(PEDIDO)
        Reloj.Restart()
        Pulsar(G.Button_Editar_Seleccionado)
        ' Once the registry matches the service's change count, editing opens the card within 3
        ' seconds.
        Assert.InRange(Reloj.ElapsedMilliseconds, 0, 3000)
        Assert.Equal(2, Application.OpenForms.OfType(Of Ficha_Cliente).Count)
    End Sub

    ' Picked as tenant or buyer of a property, or for a visit (a new one too).
    <Fact>
    Public Sub Elegir_un_cliente_como_inquilino_comprador_o_para_una_visita()
        Preparar("002_clientes_elegir")
        Escribir_Registros("Clientes01.dat", 1, {Cliente("GARCIA LOPEZ, ANA", "Venta", "Interesado en Comprar"), Cliente("PEREZ RUIZ, JUAN", "Alquiler", "Interesado en Alquilar")})
        Escribir_Registros("Inmuebles01.dat", 1, {Inmueble("Alquiler", alquilan:="00000009")})
        Registro_al_Dia(PEDIDO)
        ' Property record 1 takes the tenant. The first row, client 2, is appended after the
        ' existing 00000009, stored in G2.Numero_Inquilino_Nuevo, and the list closes.
        Dim Inquilino As New Gestión_Clientes With {.Numero_Inmueble_para_Inquilino = 1}
        Inquilino.Button_SeleccionarcomoInquilion.Visible = True
        Inquilino.Show()
        Pulsar(Inquilino.Button_BuscarTodos)
        Pulsar(Inquilino.Button_SeleccionarcomoInquilion)
        Assert.Equal("0000000900000002", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 1).REFERENCIA_CLIENTES_ALQUILAN.Trim)
        Assert.Equal("00000002", G2.Numero_Inquilino_Nuevo)
        Assert.True(Inquilino.IsDisposed)

        ' Row 1 is client 1, who becomes the buyer reference of property 1 and is stored in
        ' G2.Numero_Comprador_Nuevo.
        Dim Comprador As New Gestión_Clientes With {.Numeri_Inmueble_para_Comprador = 1}
        Comprador.Show()
        Pulsar(Comprador.Button_BuscarTodos)
        Elegir(Comprador.GridControl_Lista_Clientes, 1)
        Pulsar(Comprador.Button_SeleccionarcomoComprador)
        Assert.Equal("00000001", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 1).REFERENCIA_CLIENTES_COMPRAR.Trim)
        Assert.Equal("00000001", G2.Numero_Comprador_Nuevo)

        ' Associating a client to a visit stores the chosen client's number as an integer: 2 for
        ' the first row. A new client saved from this list's card gets 3, and that card closes.
        Dim Visita As New Gestión_Clientes
        Visita.Show()
        Visita.Button_AsociarClientealaVisita.Visible = True
        Pulsar(Visita.Button_BuscarTodos)
        Pulsar(Visita.Button_AsociarClientealaVisita)
        Assert.Equal(2, G2.NumClienteAsociadoaVisita)
        Dim Nueva As New Gestión_Clientes
        Nueva.Show()
        Nueva.Button_AsociarClientealaVisita.Visible = True
        Pulsar(Nueva.Button_NuevoCliente)
        Dim F = Abierto(Of Ficha_Cliente)
        F.TextBox_Nombre_Cliente.Text = "ALONSO DIAZ, EVA"
        Pulsar(F.Button_Grabar_Cliente)
        Assert.Equal(3, G2.NumClienteAsociadoaVisita)
        Assert.True(F.IsDisposed)
    End Sub

    ' The listed clients go to the SMS program in its list, and it is started.
    <Fact>
    Public Sub Enviar_SMS_pasa_los_clientes_al_programa_de_SMS()
        Preparar("002_clientes_sms")
        Escribir_Registros("Clientes01.dat", 1, {Cliente("GARCIA LOPEZ, ANA", "Venta", "Interesado en Comprar"), Cliente("PEREZ RUIZ, JUAN", "Alquiler", "Interesado en Alquilar")})
        Dim G As New Gestión_Clientes
        G.Show()
        Pulsar(G.Button_BuscarTodos)
        ' SMS programs are found by their command line under /proc. Those already running before
        ' the click are excluded, so only the one started here is checked and killed.
        Dim Programas_SMS = Function() Process.GetProcesses().Where(Function(P) File.Exists("/proc/" & P.Id & "/cmdline") AndAlso File.ReadAllText("/proc/" & P.Id & "/cmdline").Contains("EnviodeSMSLorleTor.exe")).Select(Function(P) P.Id).ToList()
        Dim Antes = Programas_SMS()
        Pulsar(G.SimpleButton_EnviarSMS)
        Try
            Dim Lista = "C:\LorleTorCloud\Envio_SMS\Lista_SMS.Dat"
            ' The SMS list gets one fixed-length record per listed client, in the grid's order
            ' (client 2 first), each typed CLIENTE.
            Dim SMS = {1, 2}.Select(Function(n) Leer_Registro(Of Variables_SMS.Lista_SMS_Estructura)(Lista, n)).ToArray()
            Assert.Equal(2, FileLen(Lista) \ Len(SMS(0)))
            Assert.Equal({"2", "CLIENTE", "1", "CLIENTE"}, {SMS(0).Numero.Trim, SMS(0).Typo.Trim, SMS(1).Numero.Trim, SMS(1).Typo.Trim})
            Assert.True(Esperar(Function() Programas_SMS().Except(Antes).Any(), 10000))
        Finally
            For Each Nuevo In Programas_SMS().Except(Antes)
                Process.GetProcessById(Nuevo).Kill()
            Next
        End Try
    End Sub

    <Fact>
    Public Sub Imprimir_la_lista_de_clientes_y_cerrarla()
        Preparar("002_clientes_imprimir")
        Escribir_Registros("Clientes01.dat", 1, {Cliente("GARCIA LOPEZ, ANA", "Venta", "Interesado en Comprar")})
        ' Impresas is read before the print, and the print must raise it within 20 seconds.
        Dim Antes = Impresas()
        Dim G As New Gestión_Clientes
        G.Show()
        Pulsar(G.Button_BuscarTodos)
        Pulsar(G.Picture_Impresora)
        Assert.True(Esperar(Function() Impresas() > Antes, 20000))
        Pulsar(G.Button_CerrarBusqueda)
        Assert.True(G.IsDisposed)
    End Sub
#End Region

#Region "Inmuebles del cliente"
    ' The viewer of interest lists the properties within the client's budget.
    <Fact>
    Public Sub Los_inmuebles_de_interes_del_cliente()
        Preparar("002_cliente_interes")
        Dim C = Cliente("ALONSO DIAZ, EVA", "Alquiler", "Interesado en Alquilar")
        ' Against a budget of 500 to 700, only the rental at 600 fits; the sale and the rental at
        ' 900 do not. Column 3 shows the operation.
        C.presupuesto_Desde = "500" : C.presupuesto_Hasta = "700"
        Escribir_Registros("Clientes01.dat", 1, {C})
        Dim Caro = Inmueble("Alquiler")
        Caro.Alquiler_Importe_General = "900"
        Escribir_Registros("Inmuebles01.dat", 1, {Inmueble("Alquiler"), Inmueble("Venta"), Caro})
        Dim F As New Ficha_Cliente With {.Numero_de_Cliente_al_Abrir = 1}
        F.Show()
        Assert.True(F.Button_Buscar_Inmueble.Visible)
        Pulsar(F.Button_Buscar_Inmueble)
        Dim Visor = Abierto(Of frm_Visor_Inmuebles_Interes)
        Assert.Equal({"Alquiler"}, Visor.ListView_Lista_Inmuebles.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(3).Text))
        Pulsar(Visor.Button_Cerrar)
        Assert.True(Visor.IsDisposed)

        ' Interested in both: the rentals by their rent, the rest by their price.
        C.SITUACION_CLIENTE = "Interesado en Comprar o Alquilar" : C.presupuesto_Desde = "700" : C.presupuesto_Hasta = "100000"
        ' The new budget of 700 to 100000 drops the 600 rental. The 90000 sale and the 900 rental
        ' stay, in record order.
        Escribir_Registros("Clientes01.dat", 1, {C})
        Pulsar(F.Button_Buscar_Inmueble)
        Assert.Equal({"Venta", "Alquiler"}, Abierto(Of frm_Visor_Inmuebles_Interes).ListView_Lista_Inmuebles.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(3).Text))
    End Sub

    ' The viewer lists the sold properties the client bought and the rented ones he rents.
    <Fact>
    Public Sub Los_inmuebles_comprados_y_alquilados_del_cliente()
        Preparar("002_cliente_relacionados")
        Escribir_Registros("Clientes01.dat", 1, {Cliente("PEREZ RUIZ, JUAN", "Finalizo Compra", "Compra Inmueble")})
        ' Purchases match on the buyer string and rentals on the tenant string. "0000000500000001"
        ' holds client 1 second, so property 00000002 counts; the third property's buyer is client
        ' 3, so it is left out.
        Dim Comprado = Inmueble("Vendido", compran:="00000001")
        Comprado.REFERENCIA = "00000001"
        Dim Alquilado = Inmueble("Alquilado", alquilan:="0000000500000001")
        Alquilado.REFERENCIA = "00000002"
        Escribir_Registros("Inmuebles01.dat", 1, {Comprado, Alquilado, Inmueble("Vendido", compran:="00000003")})
        Dim F As New Ficha_Cliente With {.Numero_de_Cliente_al_Abrir = 1}
        F.Show()
        Assert.True(F.Label_Situacion.Visible)
        Pulsar(F.SimpleButton1)
        ' Column 4 of the viewer shows each listed property's reference.
        Assert.Equal({"00000001"}, Abierto(Of frmVisorInmueblesRelacionados).ListView_Lista_Inmuebles.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(4).Text))
        Pulsar(F.SimpleButton2)
        Dim Visor = Abierto(Of frmVisorInmueblesRelacionados)
        Assert.Equal({"00000002"}, Visor.ListView_Lista_Inmuebles.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(4).Text))
        Visor.ListView_Lista_Inmuebles.Items(0).Selected = True
        ' The item is selected and the list clicked before Ver_Seleccionado opens the card for
        ' 00000002.
        Pulsar(Visor.ListView_Lista_Inmuebles)
        Using D As New Dialogos(DialogResult.No)
            Pulsar(Visor.Button_Ver_Seleccionado)
            Assert.Equal("00000002", Abierto(Of Ficha_Inmueble).referencia_seleccionada)
        End Using
    End Sub

    ' The client's visits open in the visit card, with him as its client.
    <Fact>
    Public Sub Las_visitas_del_cliente_se_abren_y_se_crean()
        Preparar("002_cliente_visitas")
        Escribir_Registros("Clientes01.dat", 1, {Cliente("GARCIA LOPEZ, ANA", "Venta", "Interesado en Comprar")})
        Escribir_Registros("Visitas01.dat", 1, {New Estructura_Visitas01 With {.NumReg_Cliente = "00000001", .NumReg_Inmueble = "00000000", .Situación_Visita = "Prevista", .BORRADO = "NO "}})
        Dim F As New Ficha_Cliente With {.Numero_de_Cliente_al_Abrir = 1}
        F.Show()
        Pulsar(F.SimpleButton10)
        ' SimpleButton10 opens visit 1 for client 1; SimpleButton11 opens a new visit, numbered 0,
        ' for the same client.
        Assert.Equal({1, 1}, {Abierto(Of Ficha_Visita).Numero_de_la_Visita_al_Entrar, Abierto(Of Ficha_Visita).Numero_de_Cliente_al_Entrar})
        Pulsar(F.SimpleButton11)
        Assert.Equal({0, 1}, {Abierto(Of Ficha_Visita).Numero_de_la_Visita_al_Entrar, Abierto(Of Ficha_Visita).Numero_de_Cliente_al_Entrar})
    End Sub
#End Region

End Class
