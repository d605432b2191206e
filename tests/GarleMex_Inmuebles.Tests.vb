' Part 002 (GarleMex): properties, through their forms as the menu opens them (Gestion_Inmuebles,
' Ficha_Inmueble and the forms they open): the local files written, and what the data, photos,
' documents and videos stand-ins keep (order 00000207).
Imports System.IO
Imports GarleMex
Imports GarleMex.Modulo_Clientes
Imports GarleMex.Modulo_Inmuebles
Imports GarleMex.Modulo_OtrosDatos
Imports GarleMex.Modulo_Propietarios
Imports G2 = GarleMex.Modulo_Variables_Globales
Imports V = GarleMex.Variables_Globales

''' <summary>
''' Every test builds its own run folder through Preparar or Ficha_Guardada, so no test reuses
''' another's records. xUnit creates a new instance of this class for each test and disposes it
''' afterwards, and that is where forms left open get closed.
''' </summary>
Public Class GarleMex_Inmuebles
    Implements IDisposable

    ''' <summary>
    ''' The order number names the upload folder below and the record files Preparar removes. It is
    ''' also the key passed to En_el_Servicio and Registro_al_Dia.
    ''' </summary>
    Private Const PEDIDO As String = "00000207"
    ''' <summary>
    ''' The tests inspect this upload folder for the zipped photos, documents and videos, and place
    ''' the templates in it. Preparar deletes it so each test starts with no files from an earlier
    ''' run.
    ''' </summary>
    Private ReadOnly Ftp As String = Path.Combine(Raiz, "run", "ftp", PEDIDO)

    ''' <summary>
    ''' xUnit calls this after every test. The forms are closed inside a Dialogos scope, the same
    ''' wrapper the tests use wherever a message box may appear, so a message raised while closing
    ''' does not hold up the run.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Using D As New Dialogos()
            Cerrar_Formularios(GetType(Menu_Principal))
        End Using
    End Sub

    ' A fresh run folder, the order's globals as the start sets them, no records or files of the
    ' order in the stand-ins, the property types (the first, "all") and the zones.
    Private Sub Preparar(carpeta As String)
        ' This call must come first, because the later steps of Preparar use the folders it sets
        ' up for the order.
        Pedido_GarleMex(carpeta, PEDIDO)
        ' With the automatic agency reference off, a saved property keeps the reference typed on
        ' the card. The save test switches it on through CheckEdit1 to see the record take its own
        ' number instead.
        G2.Utiliza_REFERENCIA_INMOBILIARIA_Automatica = False
        ' Only this order's record files are removed, matched by the order number in their names;
        ' files of other orders in the same folder stay.
        For Each F In Directory.GetFiles(Datos_Stubs, "LorleTor_" & PEDIDO & "_*")
            File.Delete(F)
        Next
        ' The delete is recursive. Without it, checks such as an empty Fotos folder after deleting
        ' all photos would see files left by earlier runs.
        If Directory.Exists(Ftp) Then Directory.Delete(Ftp, True)
        Escribir_Registros("Tipos_de_Inmuebles.dat", 1, {New Estructura_Tipos_de_Inmuebles With {.Tipo_Inmueble = "Todos", .Visible = "SI"},
                                                           New Estructura_Tipos_de_Inmuebles With {.Tipo_Inmueble = "Piso", .Visible = "SI"},
                                                           New Estructura_Tipos_de_Inmuebles With {.Tipo_Inmueble = "Local", .Visible = "SI"}})
        ' The list form puts its own " Todas" entry before these two zones.
        Escribir_Registros("Zonas_GruposClientes.dat", 1, {New Estructura_Zonas_GruposClientes With {.Zonas = "Centro", .Zonas_Visible = "SI"},
                                                             New Estructura_Zonas_GruposClientes With {.Zonas = "Playa", .Zonas_Visible = "SI"}})
    End Sub

    ' The row of a grid whose "Num" is the record number.
    Private Function Fila(rejilla As DevExpress.XtraGrid.GridControl, numero As Integer) As Integer
        ' Val reads the leading digits of each "Num" cell, so "3" matches 3. FindIndex gives the
        ' zero-based row, or -1 when no row holds that number, and that value is what Elegir
        ' receives.
        Return Array.FindIndex(Textos(rejilla, "Num"), Function(n) Val(n) = numero)
    End Function

    ''' <summary>
    ''' Column 0 is the item's own text, while 1 and 2 are its sub-items, used for file names and
    ''' owner numbers. ToArray takes a snapshot, so callers may remove list items while looping over
    ''' the result.
    ''' </summary>
    Private Function Nombres(lista As ListView, Optional columna As Integer = 0) As String()
        Return lista.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(columna).Text).ToArray()
    End Function

    Private Function Propietario(nombre As String, nif As String, Optional numero As Integer = 1) As Estructura_Propietario01
        ' The number is padded to eight digits: 2 gives "00000002" and 0 gives "00000000", the
        ' form the property records use in REFERENCIA_PROPIETARIO. BORRADO keeps three characters,
        ' "NO " with its space, just as the deletion test reads "SI " back.
        Return New Estructura_Propietario01 With {.REFERENCIA = numero.ToString.PadLeft(8, "0"c), .Nombre_Apellidos = nombre, .Nif = nif, .Población = "Madrid", .Provincia = "Madrid", .Teléfono = "911111111", .BORRADO = "NO "}
    End Function

    Private Function Cliente(nombre As String, interes As String, situacion As String) As Estructura_Clientes01
        ' Interesado_En and SITUACION_CLIENTE are the values the sale and rent tests watch change,
        ' for example "Interesado en Comprar" becoming "Compra Inmueble", and come back when the
        ' operation is undone.
        Return New Estructura_Clientes01 With {.Nombre_Apellidos = nombre, .Interesado_En = interes, .SITUACION_CLIENTE = situacion, .Borrado = " ", .Alquilo_o_Compro = ""}
    End Function

    Private Function Inmueble(numero As Integer, situacion As String, Optional propietarios As String = "", Optional compran As String = "", Optional alquilan As String = "") As Estructura_Inmueble01
        ' Every property starts as a Piso in Mayor street at 90000, so the list tests can expect
        ' "90000" in the price column and the street search has a value to compare. Owners, buyers
        ' and tenants are record numbers, padded like REFERENCIA.
        Return New Estructura_Inmueble01 With {.REFERENCIA = numero.ToString.PadLeft(8, "0"c), .Situación_del_Inmueble = situacion, .REFERENCIA_PROPIETARIO = propietarios, .REFERENCIA_CLIENTES_COMPRAR = compran,
                                               .REFERENCIA_CLIENTES_ALQUILAN = alquilan, .BORRADO = "NO ", .Tipo_Inmueble = "Piso", .Ventas_Precio_Venta = "90000", .SituacionInmueble_Calle = "Mayor"}
    End Function

    ' A saved property of the card, with its first owner.
    Private Function Ficha_Guardada(carpeta As String, situacion As String) As Ficha_Inmueble
        ' Preparar leaves no property records, so the card saved here becomes record 1 of
        ' Inmuebles01.dat. That is the record callers read back and the "00000001" prefix of every
        ' uploaded file name.
        Preparar(carpeta)
        Escribir_Registros("Propietarios01.dat", 1, {Propietario("GARCIA LOPEZ, ANA", "111A")})
        ' Opening the card for owner "00000001" lists that owner on the new property.
        Dim F As New Ficha_Inmueble With {.Inmueble_de_un_Propietario = "00000001"}
        F.Show()
        F.ComboBox_situacion_Inmueble.Text = situacion
        ' The card is returned still open after saving, so callers keep editing the same record.
        Pulsar(F.Button_GuardarInmueble)
        Return F
    End Function

#Region "Gestion_Inmuebles"
    <Fact>
    Public Sub La_lista_carga_sus_combos_tipos_y_zonas()
        Preparar("002_inmuebles_carga")
        Dim G As New Gestion_Inmuebles
        G.Show()
        Assert.Equal(" Todos ", G.ComboBox_Situacion_Inmueble.Text)
        Assert.Contains("Nombre y Apellidos Propietario", G.Combo_Tipo_Busqueda.Items.Cast(Of String))
        Assert.Equal({" Todas", "Centro", "Playa"}, G.ComboBox_Zona.Items.Cast(Of String))
        Assert.Equal({"Todos", "Piso", "Local"}, G.CheckedListBox_Tipos_de_Inmuebles.Items.Cast(Of Object).Select(Function(i) i.ToString))
        Assert.Equal(CheckState.Checked, G.CheckedListBox_Tipos_de_Inmuebles.Items(0).CheckState)
        Assert.Contains("Precio Venta", G.comboCamposGenerico.Items.Cast(Of String))
    End Sub

    ' The filters and the criterion (one longer than the field matches nothing and fails not).
    <Fact>
    Public Sub Buscar_inmuebles_por_criterio_y_filtros()
        Preparar("002_inmuebles_buscar")
        Escribir_Registros("Propietarios01.dat", 1, {Propietario("GARCIA LOPEZ, ANA", "111A"), Propietario("PEREZ RUIZ, JUAN", "222B", 2)})
        ' Record 1 is for sale, with owner 1 on floor 2. Record 2 is deleted. Record 3 is a Local
        ' in Sol street for rent, with owner 2 on floor 9. Each filter below therefore leaves a
        ' different record.
        Dim Uno = Inmueble(1, "Venta", "00000001")
        Uno.SituacionInmueble_Planta = "2"
        Dim Dos = Inmueble(2, "Alquiler", "00000002")
        Dos.BORRADO = "SI "
        Dim Tres = Inmueble(3, "Alquiler", "00000002")
        Tres.SituacionInmueble_Planta = "9"
        Tres.Tipo_Inmueble = "Local"
        Tres.SituacionInmueble_Calle = "Sol"
        Escribir_Registros("Inmuebles01.dat", 1, {Uno, Dos, Tres})
        Dim G As New Gestion_Inmuebles
        G.Show()

        G.Combo_Tipo_Busqueda.Text = "Nombre y Apellidos Propietario"
        ' The lower-case criterion matches the second owner's upper-case name, so the owner search
        ' ignores case. Record 2 has the same owner but is deleted, which leaves only record 3 and
        ' a count of 1.
        G.TextBox_Criterio.Text = "perez"
        Pulsar(G.Button_Aplicar_Filtro)
        Assert.Equal({"3"}, Textos(G.GridControl_Lista_Inmuebles, "Num"))
        Assert.Equal({"PEREZ RUIZ, JUAN"}, Textos(G.GridControl_Lista_Inmuebles, "GridColumn1"))
        Assert.Equal("1", G.Label1_Numero_Inmuebles.Text)

        G.Combo_Tipo_Busqueda.Text = "Calle"
        ' The criterion is longer than the stored street, and the search still completes with an
        ' empty list.
        G.TextBox_Criterio.Text = "Mayor y algo más largo"
        Pulsar(G.Button_Aplicar_Filtro)
        Assert.Empty(Textos(G.GridControl_Lista_Inmuebles, "Num"))

        G.TextBox_Criterio.Text = ""
        ' With the criterion cleared, checking the tenth item of CheckedListBoxControl1 keeps
        ' record 3 and drops record 1 of the two live records.
        G.CheckedListBoxControl1.Items(9).CheckState = CheckState.Checked
        Pulsar(G.Button_Aplicar_Filtro)
        Assert.Equal({"3"}, Textos(G.GridControl_Lista_Inmuebles, "Num"))
        ' Adding the first filter item and the Piso type gives record 1 instead.
        G.CheckedListBoxControl1.Items(0).CheckState = CheckState.Checked
        G.CheckedListBox_Tipos_de_Inmuebles.Items(1).CheckState = CheckState.Checked
        Pulsar(G.Button_Aplicar_Filtro)
        Assert.Equal({"1"}, Textos(G.GridControl_Lista_Inmuebles, "Num"))
        G.CheckedListBox_Tipos_de_Inmuebles.Items(0).CheckState = CheckState.Checked
        G.ComboBox_Situacion_Inmueble.SelectedItem = "Alquiler"
        Pulsar(G.Button_Aplicar_Filtro)
        Assert.Equal({"3"}, Textos(G.GridControl_Lista_Inmuebles, "Num"))

        G.ComboBox_Situacion_Inmueble.SelectedIndex = 0
        G.Combo_Tipo_Busqueda.Text = "Referencia del Ordenador"
        G.TextBox_Criterio.Text = "1"
        Pulsar(G.Button_Aplicar_Filtro)
        Assert.Equal({"1"}, Textos(G.GridControl_Lista_Inmuebles, "Num"))
    End Sub

    <Fact>
    Public Sub Listar_todos_los_inmuebles_menos_los_borrados()
        Preparar("002_inmuebles_todos")
        Escribir_Registros("Propietarios01.dat", 1, {Propietario("GARCIA LOPEZ, ANA", "111A")})
        Dim Borrado = Inmueble(2, "Venta")
        Borrado.BORRADO = "SI "
        Escribir_Registros("Inmuebles01.dat", 1, {Inmueble(1, "Venta", "00000001"), Borrado, Inmueble(3, "Alquiler")})
        Dim G As New Gestion_Inmuebles
        G.Show()
        ' Deleted record 2 is left out. The rows come out as 3 then 1, the order later tests rely
        ' on when they pick a row by index.
        Pulsar(G.Button_VerTodo)
        Assert.Equal({"3", "1"}, Textos(G.GridControl_Lista_Inmuebles, "Num"))
        ' Record 3 has no owner, so its owner cell is empty.
        Assert.Equal({"", "GARCIA LOPEZ, ANA"}, Textos(G.GridControl_Lista_Inmuebles, "GridColumn1"))
        Assert.Equal({"90000", "90000"}, Textos(G.GridControl_Lista_Inmuebles, "GridColumn2"))
    End Sub

    <Fact>
    Public Sub Nuevo_inmueble_abre_la_ficha_en_blanco()
        Preparar("002_inmuebles_nuevo")
        Escribir_Registros("Inmuebles01.dat", 1, {Inmueble(1, "Venta")})
        ' This value is set beforehand so the assertion below can see that opening a new card
        ' resets it to "00000000".
        G2.Numero_Registro_Documento = "00000099"
        Dim G As New Gestion_Inmuebles
        G.Show()
        Pulsar(G.Button_Nuevo)
        Dim F = Abierto(Of Ficha_Inmueble)()
        ' The provisional number is the one after the single record in the file. A number at
        ' opening of 0 marks the card as new.
        Assert.Equal("Provisional : 00000002", F.TextBox_ReferenciaAutomatica.Text)
        Assert.Equal(0, F.Numero_de_Inmueble_al_Abrir)
        Assert.Equal("00000000", G2.Numero_Registro_Documento)
    End Sub

    ' A property changed after the registry position known here is in use: about six seconds.
    <Fact>
    Public Sub Editar_un_inmueble_espera_mientras_esta_en_uso()
        Dim F = Ficha_Guardada("002_inmuebles_editar", "Venta")
        ' Closing the saved card leaves the property free to be opened from the list.
        F.Close()
        Dim G As New Gestion_Inmuebles
        G.Show()
        Pulsar(G.Button_VerTodo)
        ' The bounds of 5.5 to 9 seconds cover the roughly six-second wait described above.
        Dim Reloj = Stopwatch.StartNew()
        Pulsar(G.Button_Editar_Seleccionado)
        Assert.InRange(Reloj.ElapsedMilliseconds, 5500, 9000)
        Assert.Equal(1, Abierto(Of Ficha_Inmueble).Numero_de_Inmueble_al_Abrir)
        ' This brings the order's known registry position up to date, so the second opening below
        ' takes under three seconds.
        Registro_al_Dia(PEDIDO)
        Reloj.Restart()
        ' A double click on the grid opens the selected property, just as the edit button does.
        Evento(G.GridControl_Lista_Inmuebles, "OnDoubleClick", EventArgs.Empty)
        Assert.InRange(Reloj.ElapsedMilliseconds, 0, 3000)
        Assert.Equal({"GARCIA LOPEZ, ANA"}, Nombres(Abierto(Of Ficha_Inmueble).ListView_ListaPropietarios))
    End Sub

    <Fact>
    Public Sub Imprimir_la_lista_de_inmuebles()
        Preparar("002_inmuebles_imprimir")
        Escribir_Registros("Inmuebles01.dat", 1, {Inmueble(1, "Venta")})
        ' The print count is taken first, so only a job produced by this test makes it larger.
        ' Esperar polls for up to 20 seconds.
        Dim Antes = Impresas()
        Dim G As New Gestion_Inmuebles
        G.Show()
        Pulsar(G.Button_VerTodo)
        Pulsar(G.Picture_Impresora)
        Assert.True(Esperar(Function() Impresas() > Antes, 20000))
    End Sub

    ' The caption clicked offers the fields; the one chosen fills the column; the button goes.
    <Fact>
    Public Sub Cambiar_el_campo_de_una_columna()
        Preparar("002_inmuebles_columna")
        Dim Uno = Inmueble(1, "Venta")
        Uno.SituacionInmueble_Zona = "Centro"
        Escribir_Registros("Inmuebles01.dat", 1, {Uno})
        Dim G As New Gestion_Inmuebles
        G.Show()
        Pulsar(G.Button_VerTodo)
        ' VisibleWidth plus 5 pixels puts the click just past GridColumn1's width, 10 pixels down,
        ' in the header of the column the test then changes, GridColumn2.
        Dim X = G.GridColumn1.VisibleWidth + 5
        Evento(G.GridControl_Lista_Inmuebles, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, X, 10, 0))
        Assert.True(G.Button_ModificarColumna.Visible)
        Pulsar(G.Button_ModificarColumna)
        Assert.True(G.comboCamposGenerico.Visible)
        ' The field offered starts as the column's current one, the sale price.
        Assert.Equal("Precio Venta", G.comboCamposGenerico.Text)
        ' Choosing an item applies at once, with no button: the caption, the cells (zone "Centro"
        ' of record 1) and the hidden combo all follow.
        G.comboCamposGenerico.SelectedItem = "Zona"
        Assert.Equal("Zona", G.GridColumn2.Caption)
        Assert.Equal({"Centro"}, Textos(G.GridControl_Lista_Inmuebles, "GridColumn2"))
        Assert.False(G.comboCamposGenerico.Visible)

        ' A second click shows the button again, and one tick of its timer is what hides it.
        Evento(G.GridControl_Lista_Inmuebles, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, X, 10, 0))
        Tic(G.Timer_ModificarColumna)
        Assert.False(G.Button_ModificarColumna.Visible)
    End Sub

    <Fact>
    Public Sub Asociar_el_inmueble_elegido_a_una_visita()
        Preparar("002_inmuebles_visita")
        Escribir_Registros("Inmuebles01.dat", 1, {Inmueble(1, "Venta"), Inmueble(2, "Alquiler")})
        Registro_al_Dia(PEDIDO)
        Dim G As New Gestion_Inmuebles
        G.Show()
        ' The test makes the association button visible itself before using it.
        G.Button_AsociarInmueblealaVisita.Visible = True
        Pulsar(G.Button_VerTodo)
        ' Rows are listed as 2 then 1, so zero-based row 1 is record 1, the number the global
        ' receives. The list form is disposed once the property is associated.
        Elegir(G.GridControl_Lista_Inmuebles, 1)
        Pulsar(G.Button_AsociarInmueblealaVisita)
        Assert.Equal(1, G2.NumInmuebleAsociadoaVisita)
        Assert.True(G.IsDisposed)
    End Sub

    ' The hidden buttons copy the properties with a situation and the owners with a number.
    <Fact>
    Public Sub Compactar_inmuebles_y_propietarios()
        Preparar("002_inmuebles_compactar")
        ' Record 2 has an empty situation and owner "00000000" has no number. The copied files
        ' should therefore hold records 1 and 3, and only the owner numbered 2.
        Escribir_Registros("Inmuebles01.dat", 1, {Inmueble(1, "Venta"), Inmueble(2, ""), Inmueble(3, "Alquiler")})
        Dim Sin_Numero = Propietario("PEREZ RUIZ, JUAN", "222B", 0)
        Dim Con_Numero = Propietario("GARCIA LOPEZ, ANA", "111A", 2)
        Escribir_Registros("Propietarios01.dat", 1, {Sin_Numero, Con_Numero})
        Dim G As New Gestion_Inmuebles
        G.Show()
        Pulsar(G.Button1)
        Pulsar(G.Button2)
        ' Records have a fixed length, so file size divided by Len of one structure gives the
        ' record count, 2 here.
        Assert.Equal(2, FileLen("C:\LorleTorCloud\Data\Inmuebles01_2.dat") \ Len(New Estructura_Inmueble01))
        Assert.Equal("00000003", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01_2.dat", 2).REFERENCIA)
        Assert.Equal(1, FileLen("C:\LorleTorCloud\Data\Propietarios01_2.dat") \ Len(New Estructura_Propietario01))
        Assert.Equal("GARCIA LOPEZ, ANA", Leer_Registro(Of Estructura_Propietario01)("Propietarios01_2.dat", 1).Nombre_Apellidos.Trim)
    End Sub
#End Region

#Region "Ficha_Inmueble: carga y guardado"
    <Fact>
    Public Sub La_ficha_carga_el_inmueble_sus_propietarios_clientes_y_estado()
        Preparar("002_ficha_carga")
        Escribir_Registros("Propietarios01.dat", 1, {Propietario("GARCIA LOPEZ, ANA", "111A")})
        ' Client 1 wants to buy and client 2 to rent. The property names client 1 as buyer and
        ' client 2 as tenant.
        Escribir_Registros("Clientes01.dat", 1, {Cliente("PEREZ RUIZ, JUAN", "Venta", "Compra Inmueble"), Cliente("DIAZ SANZ, EVA", "Alquiler", "Interesado en Alquilar")})
        ' "Vendido" is the sold state, so the card shows the state picture and enables undoing the
        ' sale rather than making it.
        Dim Uno = Inmueble(1, "Vendido", "00000001", "00000001", "00000002")
        Uno.Caracteristicas_Calificacion_Energetica = "C"
        Uno.Instalaciones_de_Gas = "SI"
        Uno.Ventas_Fecha_de_Venta = "15/03/2024"
        Uno.Aviso_Texto = "Llamar"
        Escribir_Registros("Inmuebles01.dat", 1, {Uno})
        ' referencia_seleccionada takes the record number as plain text, without padding.
        Dim F As New Ficha_Inmueble With {.referencia_seleccionada = "1"}
        F.Show()
        Assert.Equal("Mayor", F.TextBox_Situacion_Calle.Text)
        Assert.Equal("Piso", F.Combo_TipoInmueble.Text)
        Assert.Equal({"Piso", "Local"}, F.Combo_TipoInmueble.Items.Cast(Of String))
        Assert.True(F.RadioButton_Calificacion_C.Checked)
        Assert.True(F.CheckBox_Instalaciones_Gas.Checked)
        Assert.Equal("15/03/2024", F.Date_Venta_FechaVenta.Text)
        Assert.Equal("Llamar", F.TextBox_Visita_Texto.Text)
        Assert.Equal({"GARCIA LOPEZ, ANA"}, Nombres(F.ListView_ListaPropietarios))
        Assert.Equal({"PEREZ RUIZ, JUAN"}, Nombres(F.ListView_Lista_Compradores))
        Assert.Equal({"DIAZ SANZ, EVA"}, Nombres(F.ListView_Lista_Arrendatarios))
        Assert.True(F.PictureBox_Estado.Visible)
        Assert.True(F.Button_DeshacerVenta.Enabled)
        Assert.False(F.ButtonRealizarVenta.Enabled)
        ' Filling the fields on load does not mark the card as changed.
        Assert.False(F.GUARDAR)
        ' Opening a property also sets the padded number used for its photos.
        Assert.Equal("00000001", G2.Numero_Registro_Foto)
    End Sub

    ' A new property takes the next number, its owner, the agency reference written (or the
    ' automatic one), and goes to the data service with its cadastral index.
    <Fact>
    Public Sub Guardar_un_inmueble_nuevo_y_cambiarlo()
        Preparar("002_ficha_guardar")
        Escribir_Registros("Propietarios01.dat", 1, {Propietario("GARCIA LOPEZ, ANA", "111A")})
        Escribir_Registros("Inmuebles01.dat", 1, {Inmueble(1, "Venta")})
        Dim F As New Ficha_Inmueble With {.Inmueble_de_un_Propietario = "00000001"}
        F.Show()
        ' Its low save button shows its white caption on its black face.
        Dim Cara As New Bitmap(F.Button_GuardarInmueble.Width, F.Button_GuardarInmueble.Height)
        F.Button_GuardarInmueble.DrawToBitmap(Cara, New Rectangle(Point.Empty, Cara.Size))
        ' A three-pixel margin is skipped so the border does not count. GetBrightness runs from 0
        ' to 1, so one value under 0.2 and one over 0.8 show both a dark face and a light caption.
        Dim Tonos = (From x In Enumerable.Range(3, Cara.Width - 6) From y In Enumerable.Range(3, Cara.Height - 6) Select Cara.GetPixel(x, y).GetBrightness()).ToList()
        Assert.True(Tonos.Any(Function(t) t < 0.2) AndAlso Tonos.Any(Function(t) t > 0.8))
        ' With one record in the file, the new property is provisionally 00000002.
        Assert.Equal("Provisional : 00000002", F.TextBox_ReferenciaAutomatica.Text)
        F.TextBox_ReferenciaInmobiliaria.Text = "AG-7"
        F.TextBox_ReferenciaCatastral.Text = "9872023VH5797S"
        F.Combo_TipoInmueble.Text = "Local"
        F.ComboBox_situacion_Inmueble.Text = "Alquiler"
        F.TextBox_Situacion_Localidad.Text = "Toledo"
        F.CheckBox_Caracteristicas_PisoNuevo.Checked = True
        ' Editing the fields marks the card as changed.
        Assert.True(F.GUARDAR)
        Pulsar(F.Button_GuardarInmueble)
        ' The property is saved as the second record, with the typed agency reference and the
        ' first owner.
        Dim Guardado = Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 2)
        Assert.Equal("00000002", Guardado.REFERENCIA)
        Assert.Equal("AG-7", Guardado.REFERENCIA_INMOBILIARIA.Trim)
        Assert.Equal("00000001", Guardado.REFERENCIA_PROPIETARIO.Trim)
        Assert.Equal("Toledo", Guardado.SituacionInmueble_Localidad.Trim)
        Assert.Equal("SI", Guardado.Caracteristicas_Piso_Nuevo)
        ' The record sent to the service carries its fields as XML elements, and the check looks
        ' for record 2's locality element.
        Assert.Contains(">Toledo</SituacionInmueble_Localidad>", En_el_Servicio(PEDIDO, "Inmuebles01", 2))
        ' After saving, the provisional caption becomes the plain number and the card is no longer
        ' marked as changed.
        Assert.Equal("00000002", F.TextBox_ReferenciaAutomatica.Text)
        Assert.False(F.GUARDAR)

        ' Changed and saved again: the same record; with the automatic reference, its number.
        F.CheckEdit1.Checked = True
        ' Checking CheckEdit1 switches to the automatic reference and shows its box.
        Assert.True(F.TextBox_ReferenciaAutomatica.Visible)
        F.TextBox_Situacion_Localidad.Text = "Avila"
        ' Closing with pending changes is answered Yes. The changes are saved, and this close does
        ' not dispose the card.
        Using D As New Dialogos(DialogResult.Yes)
            F.Close()
        End Using
        Assert.False(F.IsDisposed)
        ' The file still holds two records, so the second save rewrote record 2 instead of
        ' appending. With the automatic reference on, the agency reference became the record's own
        ' number.
        Assert.Equal(2, FileLen("C:\LorleTorCloud\Data\Inmuebles01.dat") \ Len(Guardado))
        Assert.Equal("Avila", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 2).SituacionInmueble_Localidad.Trim)
        Assert.Equal("00000002", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 2).REFERENCIA_INMOBILIARIA.Trim)
        ' The card kept open is still that property's.
        Pulsar(F.Button_GuardarInmueble)
        ' Saving once more still does not append a record.
        Assert.Equal(2, FileLen("C:\LorleTorCloud\Data\Inmuebles01.dat") \ Len(Guardado))
        F.Close()
        ' With nothing pending, closing disposes the card.
        Assert.True(F.IsDisposed)
    End Sub

    ' The index finds the property holding a cadastral reference: another's is repeated, its own
    ' is not, and a reference changed frees the old one.
    <Fact>
    Public Sub La_referencia_catastral_repetida_se_avisa()
        Dim F = Ficha_Guardada("002_ficha_catastral", "Venta")
        ' Saving this reference on record 1 puts it in the index.
        F.TextBox_ReferenciaCatastral.Text = "1111111AA"
        Pulsar(F.Button_GuardarInmueble)
        Dim Otra As New Ficha_Inmueble
        Otra.Show()
        ' Lower case against the saved upper-case value still counts as repeated.
        Otra.TextBox_ReferenciaCatastral.Text = "1111111aa"
        Using D As New Dialogos()
            Evento(Otra.TextBox_ReferenciaCatastral, "OnLostFocus", EventArgs.Empty)
            ' The saved card's own reference is not treated as repeated, so the two focus losses
            ' give exactly one message.
            Evento(F.TextBox_ReferenciaCatastral, "OnLostFocus", EventArgs.Empty)
            Assert.Equal({"La Referencia Catastral ya existe, por favor sustituya la referencia por otra"}, D.Mensajes)
        End Using
        ' The repeated reference is also marked by the box's colour.
        Assert.Equal(Color.Salmon, Otra.TextBox_ReferenciaCatastral.BackColor)
        ' Saving a new reference frees the old one, so the other card's identical text no longer
        ' warns.
        F.TextBox_ReferenciaCatastral.Text = "2222222BB"
        Pulsar(F.Button_GuardarInmueble)
        Using D As New Dialogos()
            Evento(Otra.TextBox_ReferenciaCatastral, "OnLostFocus", EventArgs.Empty)
            Assert.Empty(D.Mensajes)
        End Using
    End Sub

    ' Each button of the left shows its panel only; the situation's writes the map page.
    <Fact>
    Public Sub Los_paneles_de_la_ficha()
        Preparar("002_ficha_paneles")
        Dim F As New Ficha_Inmueble
        F.Show()
        F.TextBox_Situacion_Calle.Text = "Mayor"
        ' Ten pairs of button and panel are tried in this order. The situation panel comes just
        ' before the last, so the map page exists before the file check.
        For Each Par In {({F.Button_Caracteresticas, F.Panel_Caracteristicas}), ({F.Button_Instalaciones, F.Panel_Instalaciones}), ({F.Button_Alquiler, F.Panel_Alquiler}), ({F.Button_Venta, F.Panel_Ventas}),
                         ({F.Button_Propietarios, F.Panel_Propietarios}), ({F.Button_Documentos, F.Panel_Documentos}), ({F.Button_Videos, F.Panel_Videos}), ({F.Button_Interesados, F.Panel_Visitas}), ({F.Button_Situacion, F.Panel_Situacion}), ({F.Button_Fotos, F.Panel_Fotos})}
            Pulsar(CType(Par(0), Control))
            Assert.True(CType(Par(1), Control).Visible)
            ' After each click, exactly one of the ten panels is visible.
            Assert.Equal(1, {F.Panel_Caracteristicas, F.Panel_Instalaciones, F.Panel_Alquiler, F.Panel_Ventas, F.Panel_Propietarios, F.Panel_Documentos, F.Panel_Videos, F.Panel_Visitas, F.Panel_Situacion, F.Panel_Fotos}.Count(Function(p) p.Visible))
        Next
        ' The situation panel writes the map page into the local folder.
        Assert.Contains("maps.google.com", File.ReadAllText(G2.RUTA_LOCAL & "\googlemaps.html"))
        Pulsar(F.Button_Situacion_Refrescar_Mapa)
        ' The address passed is the typed street, then four empty parts, then the country, joined
        ' by ", ".
        Assert.Equal("Mayor, , , , Spain", Abierto(Of Mapa_WebSituacion).Datos_Dirección)
    End Sub
#End Region

#Region "Ficha_Inmueble: venta y alquiler"
    ' Buyers set in frm_Establecer_Clientes_Venta, the sale made (buyer's state) and undone, the
    ' reservation put and taken off, a buyer added from the clients' list and one removed.
    <Fact>
    Public Sub Vender_y_deshacer_la_venta()
        Dim F = Ficha_Guardada("002_ficha_venta", "Venta")
        Escribir_Registros("Clientes01.dat", 1, {Cliente("PEREZ RUIZ, JUAN", "Venta", "Interesado en Comprar"), Cliente("DIAZ SANZ, EVA", "Venta", "Interesado en Comprar")})
        Using D As New Dialogos()
            ' With no buyer, the sale is refused with this single message.
            Pulsar(F.ButtonRealizarVenta)
            Assert.Equal({"Para poder poner el Inmueble como Vendido, es preciso asignarle al menos un Comprador"}, D.Mensajes)
        End Using

        Pulsar(F.Button_establecerIntervinientesVenta)
        Dim Establecer = Abierto(Of frm_Establecer_Clientes_Venta)()
        Establecer.TextBox_Busqueda.Text = "DIAZ"
        Pulsar(Establecer.button_VerTodo)
        ' The buyer is chosen by record number through Fila, so the row picked is client 1
        ' whatever the "DIAZ" text leaves listed. The accepted choice reaches the card on the next
        ' tick of Timer_Compradores.
        Elegir(Establecer.GridControl_Lista_Clientes, Fila(Establecer.GridControl_Lista_Clientes, 1))
        Pulsar(Establecer.Button_Aceptar)
        Tic(F.Timer_Compradores)
        Assert.Equal({"PEREZ RUIZ, JUAN"}, Nombres(F.ListView_Lista_Compradores))

        F.Date_Venta_FechaVenta.EditValue = New Date(2024, 3, 15)
        F.TextBox_Venta_ImporteVenta.Text = "90000"
        ' With a buyer, a date and an amount set, making the sale writes "Vendido" to property 1
        ' and "Compra Inmueble" to client 1, and disables the rent button.
        Pulsar(F.ButtonRealizarVenta)
        Assert.Equal("Vendido", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 1).Situación_del_Inmueble.Trim)
        Assert.Equal("Compra Inmueble", Leer_Registro(Of Estructura_Clientes01)("Clientes01.dat", 1).SITUACION_CLIENTE.Trim)
        Assert.True(F.Button_DeshacerVenta.Enabled)
        Assert.False(F.Button_Alquiler.Enabled)
        ' The undo asks first. OK puts both states back and hides the state picture.
        Using D As New Dialogos(DialogResult.OK)
            Pulsar(F.Button_DeshacerVenta)
        End Using
        Assert.Equal("Venta", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 1).Situación_del_Inmueble.Trim)
        Assert.Equal("Interesado en Comprar", Leer_Registro(Of Estructura_Clientes01)("Clientes01.dat", 1).SITUACION_CLIENTE.Trim)
        Assert.False(F.PictureBox_Estado.Visible)

        F.TextBox_Venta_Reserva.Text = "3000"
        ' A reserve amount turns the situation into "Venta Reservado" and the button caption into
        ' "Quitar Reserva". A second press restores "Venta".
        Pulsar(F.Button_Reservar_Venta)
        Assert.Equal("Venta Reservado", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 1).Situación_del_Inmueble.Trim)
        Assert.Equal("Quitar Reserva", F.Button_Reservar_Venta.Text)
        Pulsar(F.Button_Reservar_Venta)
        Assert.Equal("Venta", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 1).Situación_del_Inmueble.Trim)

        Pulsar(F.Button_NuevoComprador)
        Dim Clientes = Abierto(Of Gestión_Clientes)()
        Pulsar(Clientes.Button_BuscarTodos)
        ' Client 2 is added from the clients' list, and the card picks it up after client 1 on a
        ' tick of Timer_CompradorNuevo.
        Elegir(Clientes.GridControl_Lista_Clientes, Fila(Clientes.GridControl_Lista_Clientes, 2))
        Pulsar(Clientes.Button_SeleccionarcomoComprador)
        Tic(F.Timer_CompradorNuevo)
        Assert.Equal({"PEREZ RUIZ, JUAN", "DIAZ SANZ, EVA"}, Nombres(F.ListView_Lista_Compradores))
        Pulsar(F.Button_Venta)
        ' Tab 1 of the sale panel holds the buyers. Removing the first one, client 1, writes the
        ' record at once and leaves only "00000002".
        F.TabControl1.SelectedIndex = 1
        F.ListView_Lista_Compradores.Items(0).Selected = True
        Pulsar(F.SimpleButton5)
        Assert.Equal("00000002", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 1).REFERENCIA_CLIENTES_COMPRAR.Trim)
    End Sub

    ' The tenants picked in Gestión_Clientes, the rent checked, made (tenant's state) and undone,
    ' the reservation, a tenant removed.
    <Fact>
    Public Sub Alquilar_y_deshacer_el_alquiler()
        Dim F = Ficha_Guardada("002_ficha_alquiler", "Alquiler")
        Escribir_Registros("Clientes01.dat", 1, {Cliente("PEREZ RUIZ, JUAN", "Alquiler", "Interesado en Alquilar")})
        ' With one client in the file, listing all and pressing the tenant button picks that
        ' client without choosing a row.
        Pulsar(F.Button_NuevoInquilino)
        Dim Clientes = Abierto(Of Gestión_Clientes)()
        Pulsar(Clientes.Button_BuscarTodos)
        Pulsar(Clientes.Button_SeleccionarcomoInquilion)
        Tic(F.Timer_InquilinoNuevo)
        Assert.Equal({"PEREZ RUIZ, JUAN"}, Nombres(F.ListView_Lista_Arrendatarios))

        Using D As New Dialogos()
            ' Without dates or an amount, the rent is not made and no message appears; the receipt
            ' total turns LightCoral instead.
            Pulsar(F.Button_Realizar_Alquiler)
            Assert.Empty(D.Mensajes)
        End Using
        Assert.Equal(Color.LightCoral, F.TextBox_Alquiler_TotalRecibo.BackColor)
        F.Date_Alquiler_FechaContrato.EditValue = New Date(2024, 1, 1)
        F.Date_Alquiler_FechaDEL.EditValue = New Date(2024, 1, 1)
        F.Date_Alquiler_FechaAL.EditValue = New Date(2025, 1, 1)
        F.TextBox_Alquiler_ImporteNeto.Text = "600"
        ' Contract and period dates plus the net amount are enough. The property becomes
        ' "Alquilado", the client "Alquila Inmueble", and the sale button is disabled.
        Pulsar(F.Button_Realizar_Alquiler)
        Assert.Equal("Alquilado", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 1).Situación_del_Inmueble.Trim)
        Assert.Equal("Alquila Inmueble", Leer_Registro(Of Estructura_Clientes01)("Clientes01.dat", 1).SITUACION_CLIENTE.Trim)
        Assert.False(F.Button_Venta.Enabled)
        Using D As New Dialogos(DialogResult.OK)
            ' The undo asks first, and OK restores "Alquiler" and the client's interest.
            Pulsar(F.Button_Deshacer_Alquiler)
        End Using
        Assert.Equal("Alquiler", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 1).Situación_del_Inmueble.Trim)
        Assert.Equal("Interesado en Alquilar", Leer_Registro(Of Estructura_Clientes01)("Clientes01.dat", 1).SITUACION_CLIENTE.Trim)

        F.TextBox_ReservaAlquiler.Text = "600"
        ' A rent reserve sets "Alquiler Reservado" and shows the state picture.
        Pulsar(F.Button_Reservar_Alquiler)
        Assert.Equal("Alquiler Reservado", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 1).Situación_del_Inmueble.Trim)
        Assert.True(F.PictureBox_Estado.Visible)

        Pulsar(F.Button_Alquiler)
        ' Tab 1 of the rent panel holds the tenants. Removing the only one empties the tenants
        ' field in the record.
        F.TabAlquiler.SelectedIndex = 1
        F.ListView_Lista_Arrendatarios.Items(0).Selected = True
        Pulsar(F.SimpleButton3)
        Assert.Equal("", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 1).REFERENCIA_CLIENTES_ALQUILAN.Trim)
    End Sub

    ' The payments give the sum, red and with "=" while not the sale amount; VAT, total and
    ' commissions; the rent's receipt.
    <Fact>
    Public Sub Los_importes_de_la_venta_y_del_alquiler()
        Preparar("002_ficha_importes")
        Dim F As New Ficha_Inmueble
        F.Show()
        Pulsar(F.Button_Venta)
        ' Typing the sale price on the card copies it to the sale panel's amount.
        F.TextBox_ImporteVenta.Text = "100000"
        Assert.Equal("100000", F.TextBox_Venta_ImporteVenta.Text)
        F.TextBox_Venta_Reserva.Text = "10000"
        F.TextBox_Venta_AlContrato.Text = "5000"
        F.TextBox_Venta_CuotasAlContrato.Text = "2"
        F.TextBox_Venta_Efectos.Text = "10000"
        F.TextBox_Venta_Hipoteca.Text = "70000"
        F.TextBox_Venta_PorcentajeIVA.Text = "10"
        F.TextBox_PorcenComisionVenta.Text = "3"
        ' Two instalments of 5000 at signing make 10000. Adding reserve 10000, bills 10000 and
        ' mortgage 70000 gives 100000, equal to the price, so the equalise button stays hidden.
        ' VAT at 10 % is 10000, the total is 110000, and a 3 % commission is 3000.
        Assert.Equal(CDec(10000), CDec(F.TextBox_Venta_ImporteAlContrato.Text))
        Assert.Equal(CDec(10000), CDec(F.TextBox_Venta_EfectosImporte.Text))
        Assert.Equal(CDec(100000), CDec(F.TextBox_Venta_SumaImportes.Text))
        Assert.Equal(CDec(10000), CDec(F.TextBox_Venta_IVA.Text))
        Assert.Equal(CDec(110000), CDec(F.TextBox_Venta_SumaImportesMasIVA.Text))
        Assert.Equal(CDec(3000), CDec(F.TextBox_ComisionVenta.Text))
        Assert.False(F.Button_IgualarImportes.Visible)

        ' An 80000 mortgage raises the sum to 110000, which no longer equals the 100000 price. The
        ' sum turns red and the equalise button appears; pressing it sets the price to the sum and
        ' the colour back to black.
        F.TextBox_Venta_Hipoteca.Text = "80000"
        Assert.Equal(Color.Red, F.TextBox_Venta_SumaImportes.ForeColor)
        Assert.True(F.Button_IgualarImportes.Visible)
        Pulsar(F.Button_IgualarImportes)
        Assert.Equal(CDec(110000), CDec(F.TextBox_ImporteVenta.Text))
        Assert.Equal(Color.Black, F.TextBox_Venta_SumaImportes.ForeColor)

        ' The receipt adds net 600, community 50 and 10, giving 660. The 50 % commission is taken
        ' on the net alone, giving 300.
        F.TextBox_Alquiler_ImporteNeto.Text = "600"
        F.TextBox_Alquiler_Comunidad.Text = "50"
        F.TextBox_Alquiler_InterComunidad.Text = "10"
        F.TextBox_PorcentComisionAlquiler.Text = "50"
        Assert.Equal(CDec(660), CDec(F.TextBox_Alquiler_TotalRecibo.Text))
        Assert.Equal(CDec(300), CDec(F.TextBox_ComisionAlquiler.Text))
    End Sub
#End Region

#Region "Ficha_Inmueble: propietarios, visitas, plantillas y otros"
    <Fact>
    Public Sub Anadir_editar_y_quitar_propietarios()
        Preparar("002_ficha_propietarios")
        Escribir_Registros("Propietarios01.dat", 1, {Propietario("GARCIA LOPEZ, ANA", "111A"), Propietario("PEREZ RUIZ, JUAN", "222B", 2)})
        Dim F As New Ficha_Inmueble
        F.Show()
        Pulsar(F.Button_Propietarios)
        ' SimpleButton1 opens the owners' list. The chosen owner reaches the card on a tick of
        ' Timer_propietarioExistente.
        Pulsar(F.SimpleButton1)
        Dim Propietarios = Abierto(Of Gestión_Propietarios)()
        Elegir(Propietarios.GridControl_Lista_Propietarios, Fila(Propietarios.GridControl_Lista_Propietarios, 2))
        Pulsar(Propietarios.Button_Agergar_a_Inmueble)
        Tic(F.Timer_propietarioExistente)
        Assert.Equal({"PEREZ RUIZ, JUAN"}, Nombres(F.ListView_ListaPropietarios))
        ' Column 2 holds the owner number without padding.
        Assert.Equal({"2"}, Nombres(F.ListView_ListaPropietarios, 2))
        ' Adding an owner marks the card as changed.
        Assert.True(F.GUARDAR)

        ' The edit button is enabled only once an owner is selected.
        F.ListView_ListaPropietarios.Items(0).Selected = True
        Assert.True(F.Button_EditarPropietario.Enabled)
        Pulsar(F.Button_EditarPropietario)
        Assert.Equal(2, Abierto(Of Ficha_Propietario).Numero_de_Propietario_al_Abrir)
        ' Remove acts on the selected owner.
        Pulsar(F.Button_Quitar_Propietario)
        Assert.Empty(Nombres(F.ListView_ListaPropietarios))
    End Sub

    <Fact>
    Public Sub Las_visitas_del_inmueble_se_listan_abren_y_crean()
        Dim F = Ficha_Guardada("002_ficha_visitas", "Venta")
        Escribir_Registros("Clientes01.dat", 1, {Cliente("PEREZ RUIZ, JUAN", "Venta", "Interesado en Comprar")})
        ' Visit 2 belongs to property 5, so only visit 1 is listed.
        Escribir_Registros("Visitas01.dat", 1, {New Estructura_Visitas01 With {.REFERENCIA = "00000001", .REFERENCIA_Inmueble = "00000001", .REFERENCIA_Cliente = "00000001", .Fecha_Prevista = "20/03/2024", .Interesado = "SI", .BORRADO = "NO "},
                               New Estructura_Visitas01 With {.REFERENCIA = "00000002", .REFERENCIA_Inmueble = "00000005", .REFERENCIA_Cliente = "00000001", .BORRADO = "NO "}})
        Pulsar(F.Button_Interesados)
        Assert.Equal({"PEREZ RUIZ, JUAN"}, Textos(F.GridControl_Lista_Visitas, "NombreCliente"))
        Assert.Equal({"SI"}, Textos(F.GridControl_Lista_Visitas, "InteresadoSINO"))
        ' SimpleButton10 opens the listed visit with its number and client. SimpleButton11 opens a
        ' new visit, number 0, for property 1 and its first owner.
        Pulsar(F.SimpleButton10)
        Dim Visita = Abierto(Of Ficha_Visita)()
        Assert.Equal(1, Visita.Numero_de_la_Visita_al_Entrar)
        Assert.Equal(1, Visita.Numero_de_Cliente_al_Entrar)
        Pulsar(F.SimpleButton11)
        Visita = Abierto(Of Ficha_Visita)()
        Assert.Equal(0, Visita.Numero_de_la_Visita_al_Entrar)
        Assert.Equal(1, Visita.Numero_de_Inmueble_al_Entrar)
        Assert.Equal(1, Visita.Numero_del_Primer_Propietario_al_Entrar)
    End Sub

    ' The agency's templates listed for the rent and the sale, brought by FTP and opened in the
    ' editor with the tenant or buyer and the owner.
    <Fact>
    Public Sub Las_plantillas_de_alquiler_y_venta_se_abren_en_el_editor()
        ' The saved property is for sale or rent, and the template lists of both panels are
        ' checked below.
        Dim F = Ficha_Guardada("002_ficha_plantillas", "Venta o Alquiler")
        Escribir_Registros("Clientes01.dat", 1, {Cliente("PEREZ RUIZ, JUAN", "Alquiler", "Interesado en Alquilar")})
        ' The template is placed in the upload folder's Contratos_Documentos folder, which both
        ' lists read.
        Directory.CreateDirectory(Path.Combine(Ftp, "Contratos_Documentos"))
        File.WriteAllText(Path.Combine(Ftp, "Contratos_Documentos", "CONTRATO.rtf"), "{\rtf1 Contrato}")
        ' The tenant and buyer are added straight to the lists, with client number 1 as the
        ' sub-item. These are the numbers the editor receives.
        F.ListView_Lista_Arrendatarios.Items.Add("PEREZ RUIZ, JUAN").SubItems.Add("1")
        F.ListView_Lista_Compradores.Items.Add("PEREZ RUIZ, JUAN").SubItems.Add("1")

        Pulsar(F.Button_Alquiler)
        ' Tab 3 of the rent panel lists the templates, with the file name in column 1.
        F.TabAlquiler.SelectedIndex = 3
        Assert.Equal({"CONTRATO.rtf"}, Nombres(F.ListView_ModelosDocumentosInmobiliariaAlq, 1))
        F.ListView_ModelosDocumentosInmobiliariaAlq.Items(0).Selected = True
        ' The list is clicked with the item selected before the open button, SimpleButton14, is
        ' pressed.
        Pulsar(F.ListView_ModelosDocumentosInmobiliariaAlq)
        Pulsar(F.SimpleButton14)
        ' The template is brought down unchanged to the local templates folder before the editor
        ' opens it.
        Assert.Equal("{\rtf1 Contrato}", File.ReadAllText("C:\LorleTorCloud\Contratos_Documentos_Inmobiliaria\CONTRATO.rtf"))
        Dim Editor = Abierto(Of EditaDocumento)()
        Assert.Equal("CONTRATO.rtf", Editor.Nombre_Documento)
        Assert.Equal(1, Editor.Numero_de_Cliente_al_Abrir)
        Assert.Equal(1, Editor.Numero_de_Propietario_al_Abrir)

        Pulsar(F.Button_Venta)
        ' Tab 3 of the sale panel lists the same templates. SimpleButton13 opens the editor with
        ' the buyer and the property number.
        F.TabControl1.SelectedIndex = 3
        Assert.Equal({"CONTRATO.rtf"}, Nombres(F.ListView_ModelosDocumentosInmobiliaria, 1))
        F.ListView_ModelosDocumentosInmobiliaria.Items(0).Selected = True
        Pulsar(F.ListView_ModelosDocumentosInmobiliaria)
        Pulsar(F.SimpleButton13)
        Editor = Abierto(Of EditaDocumento)()
        Assert.Equal(1, Editor.Numero_de_Cliente_al_Abrir)
        Assert.Equal(1, Editor.Numero_de_Inmueble_al_Abrir)
    End Sub

    <Fact>
    Public Sub Hipoteca_y_folleto_se_abren_con_los_datos_del_inmueble()
        Dim F = Ficha_Guardada("002_ficha_hipoteca", "Venta")
        F.TextBox_Venta_Hipoteca.Text = "120000"
        F.TextBox_InteresAnual_Hipoteca.Text = "3"
        ' SimpleButton4 hands the mortgage amount and yearly interest, as typed, to the
        ' calculator. PictureBox16 opens the advertising page for the sale.
        Pulsar(F.SimpleButton4)
        Dim Hipoteca = Abierto(Of Calculo_Hipoteca)()
        Assert.Equal("120000", Hipoteca.Text_Capital.Text)
        Assert.Equal("3", Hipoteca.Text_InteresAnua.Text)
        Pulsar(F.PictureBox16)
        Assert.Equal("Venta", Abierto(Of Pagina_Publicitaria).Venta_o_Alquiler)
    End Sub

    ' Deleted on the service and marked in the local file: the list no longer shows it.
    <Fact>
    Public Sub Borrar_el_inmueble()
        Dim F = Ficha_Guardada("002_ficha_borrar", "Venta")
        ' Yes answers the confirmation. The messages come in order: the question, then the success
        ' notice.
        Using D As New Dialogos(DialogResult.Yes)
            Pulsar(F.Button_BorrarInmueble)
            Assert.Equal({"¿Desea Realmente borrar este Inmueble?", "El Inmueble ha sido BORRADO con EXITO"}, D.Mensajes)
        End Using
        Assert.True(F.IsDisposed)
        ' The local record now holds "SI " and the card is closed, so the list's show-all has
        ' nothing to show.
        Assert.Equal("SI ", Leer_Registro(Of Estructura_Inmueble01)("Inmuebles01.dat", 1).BORRADO)
        Assert.Contains(">SI </BORRADO>", En_el_Servicio(PEDIDO, "Inmuebles01", 1))
        Dim G As New Gestion_Inmuebles
        G.Show()
        Pulsar(G.Button_VerTodo)
        Assert.Empty(Textos(G.GridControl_Lista_Inmuebles, "Num"))
    End Sub
#End Region

#Region "Ficha_Inmueble: fotos, documentos y vídeos"
    ''' <summary>
    ''' This writes a blank 40 by 30 JPEG in the working folder. The name chosen decides the
    ''' uploaded file's name.
    ''' </summary>
    Private Function Foto_de_Prueba(nombre As String) As String
        Dim Ruta_Foto = Path.Combine(Environment.CurrentDirectory, nombre)
        Using Imagen As New Bitmap(40, 30)
            Imagen.Save(Ruta_Foto, Imaging.ImageFormat.Jpeg)
        End Using
        Return Ruta_Foto
    End Function

    ' Ten photos go up zipped with their thumbnails, nine a page; one and then all deleted.
    <Fact>
    Public Sub Subir_ver_por_paginas_y_borrar_fotos()
        Dim F = Ficha_Guardada("002_ficha_fotos", "Venta")
        ' A first tick loads the still empty photo list before any upload.
        Tic(F.Timer_ListaFotos)
        Dim Fotos = Enumerable.Range(1, 10).Select(Function(i) Foto_de_Prueba("foto" & i.ToString("00") & ".jpg")).ToArray()
        ' Setting FileName and ticking Timer_OpenFile uploads without showing the dialog. The file
        ' goes up zipped and named as the property number, "IN", the file name, then ".zip".
        F.OpenFileDialog1.FileName = Fotos(0)
        Tic(F.Timer_OpenFile)
        Assert.True(File.Exists(Path.Combine(Ftp, "Fotos", "00000001INfoto01.jpg.zip")))
        Assert.Equal("00000001INfoto01.jpg", F.PictureBox1.Tag)
        Assert.NotNull(F.PictureBox1.Image)
        ' Nine photos fill boxes 1 to 9. The tenth goes to box 1 of page 2, and box 2 stays empty.
        For Each Otra In Fotos.Skip(1)
            F.OpenFileDialog1.FileName = Otra
            Tic(F.Timer_OpenFile)
        Next
        Assert.Equal("00000001INfoto09.jpg", F.PictureBox9.Tag)
        Pulsar(F.Label_Pagina2)
        Assert.Equal("00000001INfoto10.jpg", F.PictureBox1.Tag)
        Assert.Null(F.PictureBox2.Tag)

        ' Clicking marks the photo as chosen with a single border. Deleting it removes its zip and
        ' empties the box.
        Pulsar(F.PictureBox1)
        Assert.Equal(BorderStyle.FixedSingle, F.PictureBox1.BorderStyle)
        Using D As New Dialogos(DialogResult.Yes)
            Pulsar(F.SimpleButton_EliminaFoto)
        End Using
        Assert.False(File.Exists(Path.Combine(Ftp, "Fotos", "00000001INfoto10.jpg.zip")))
        Assert.Null(F.PictureBox1.Tag)

        ' Downloaded again when the local copy is gone.
        Pulsar(F.Label_Pagina1)
        ' The first photo's local copy in the property's folder is removed, so download all has to
        ' fetch it again.
        File.Delete(G2.RUTA_LOCAL_Fotos & "\00000001IN\00000001INfoto01.jpg")
        Using D As New Dialogos()
            Pulsar(F.SimpleButton_DescargarTodas)
        End Using
        Assert.True(File.Exists(G2.RUTA_LOCAL_Fotos & "\00000001IN\00000001INfoto01.jpg"))

        Using D As New Dialogos(DialogResult.Yes)
            ' Deleting all photos leaves the upload folder empty.
            Pulsar(F.SimpleButton_EliminarTodas)
        End Using
        Assert.Empty(Directory.GetFiles(Path.Combine(Ftp, "Fotos")))
        Assert.Null(F.PictureBox1.Tag)

        ' The card opened again shows the property's photo.
        F.OpenFileDialog1.FileName = Fotos(0)
        ' One photo is uploaded again before closing, so the reopened card has a photo to show in
        ' its first box after the list tick.
        Tic(F.Timer_OpenFile)
        Using D As New Dialogos()
            F.Close()
        End Using
        Dim Otra_Vez As New Ficha_Inmueble With {.referencia_seleccionada = "1"}
        Otra_Vez.Show()
        Tic(Otra_Vez.Timer_ListaFotos)
        Assert.Equal("00000001INfoto01.jpg", Otra_Vez.PictureBox1.Tag)
        Assert.NotNull(Otra_Vez.PictureBox1.Image)
    End Sub

    ' A document goes up; one of the same name takes another; downloaded, renamed, deleted.
    <Fact>
    Public Sub Anadir_bajar_renombrar_y_borrar_documentos()
        Dim F = Ficha_Guardada("002_ficha_documentos", "Venta")
        Dim Original = Path.Combine(Environment.CurrentDirectory, "nota.txt")
        File.WriteAllText(Original, "Nota")
        Pulsar(F.Button_Documentos)
        F.OpenFileDialog2.FileName = Original
        ' The same file is uploaded twice, and the second copy takes "_1" before the extension.
        Tic(F.Timer_OpenFile2)
        Tic(F.Timer_OpenFile2)
        Assert.Equal({"nota.txt", "nota_1.txt"}, Nombres(F.ListView1, 1).OrderBy(Function(n) n))
        Assert.True(File.Exists(Path.Combine(Ftp, "Documentos", "00000001INnota_1.txt.zip")))

        ' With the local copy gone, opening the document downloads it again with its text.
        File.Delete(G2.RUTA_LOCAL_Documentos & "\00000001INnota.txt")
        Dim Nota = F.ListView1.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = "nota.txt")
        Nota.Selected = True
        Using D As New Dialogos()
            Pulsar(F.Button_AbrirDocumento)
        End Using
        Assert.Equal("Nota", File.ReadAllText(G2.RUTA_LOCAL_Documentos & "\00000001INnota.txt"))

        F.ListView1.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = "nota.txt").Selected = True
        ' Renaming keeps the extension: "aviso" becomes aviso.txt once Enter (character 13) is
        ' pressed and Yes is answered.
        Pulsar(F.Button_ModificarNombreDocumento)
        F.TextBox_Rename_Docu.Text = "aviso"
        Using D As New Dialogos(DialogResult.Yes)
            Evento(F.TextBox_Rename_Docu, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        End Using
        Assert.Equal({"aviso.txt", "nota_1.txt"}, Nombres(F.ListView1, 1).OrderBy(Function(n) n))

        ' The loop walks a snapshot of the names, so deleting items inside it is fine. Each
        ' confirmed deletion removes the document's zip.
        For Each Documento In Nombres(F.ListView1, 1)
            F.ListView1.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = Documento).Selected = True
            Using D As New Dialogos(DialogResult.Yes)
                Pulsar(F.Button_EliminarDocumento)
            End Using
        Next
        Assert.Empty(Directory.GetFiles(Path.Combine(Ftp, "Documentos")))
    End Sub

    <Fact>
    Public Sub Anadir_renombrar_y_borrar_videos()
        Dim F = Ficha_Guardada("002_ficha_videos", "Venta")
        Dim Original = Path.Combine(Environment.CurrentDirectory, "visita.mp4")
        ' Three bytes are enough here. The video is stored zipped under the property number and
        ' "IN", keeping its name.
        File.WriteAllBytes(Original, {1, 2, 3})
        Pulsar(F.Button_Videos)
        F.OpenFileDialog3.FileName = Original
        Tic(F.Timer_OpenFile3)
        Assert.Equal({"visita.mp4"}, Nombres(F.ListView1_Video, 1))
        Assert.True(File.Exists(Path.Combine(Ftp, "Videos", "00000001INvisita.mp4.zip")))

        F.ListView1_Video.Items(0).Selected = True
        ' SimpleButton6 opens the rename box, and SimpleButton2 deletes the selected video.
        Pulsar(F.SimpleButton6)
        F.TextBox_Rename.Text = "salon"
        Using D As New Dialogos(DialogResult.Yes)
            Evento(F.TextBox_Rename, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        End Using
        Assert.Equal({"salon.mp4"}, Nombres(F.ListView1_Video, 1))
        F.ListView1_Video.Items(0).Selected = True
        Using D As New Dialogos(DialogResult.Yes)
            Pulsar(F.SimpleButton2)
        End Using
        Assert.Empty(Directory.GetFiles(Path.Combine(Ftp, "Videos")))
        Assert.Equal(0, F.ListView1_Video.Items.Count)
    End Sub

    ' The scanner (stand-in) writes its page and mark; the card uploads the page.
    <Fact>
    Public Sub Escanear_un_documento_del_inmueble()
        Dim F = Ficha_Guardada("002_ficha_escanear", "Venta")
        Pulsar(F.Button_Documentos)
        ' The test waits up to 20 seconds for the scanned document to be listed. Exactly one
        ' zipped JPEG with the scan prefix must then be in the upload folder.
        Pulsar(F.Button__EscanearDocumento)
        Assert.True(Esperar(Function() F.ListView1.Items.Count = 1, 20000))
        Assert.StartsWith("Documento_Escaneado_", F.ListView1.Items(0).SubItems(1).Text)
        Assert.Single(Directory.GetFiles(Path.Combine(Ftp, "Documentos"), "00000001INDocumento_Escaneado_*.jpg.zip"))
    End Sub
#End Region

End Class
