' Part 002 (GarleMex): the visits (Ficha_Visita and the visits list Gestion_Visitas) as the
' program opens them, on records written in GarleMex's own layouts, with the data service and
' FTP stand-ins.
Imports System.IO
Imports GarleMex
Imports GarleMex.Modulo_Clientes
Imports GarleMex.Modulo_Inmuebles
Imports GarleMex.Modulo_OtrosDatos
Imports GarleMex.Modulo_Propietarios
Imports G2 = GarleMex.Modulo_Variables_Globales
Imports V = GarleMex.Variables_Globales

''' <summary>
''' Drives the visit card, the visits list, the agenda, the alerts list, the sales and rentals lists
''' and the update notice through their own forms, on records written straight into the program's
''' data files before each form opens. Each test first calls the order setup with its own name and
''' PEDIDO, then seeds records, opens a form, presses its buttons through Pulsar, and checks the
''' fields, the records read back, and the XML, zip and printed files that are left behind. Dialog
''' answers are queued through Dialogos, whose recorded Mensajes are asserted. Dispose closes the
''' open forms while No is the queued answer.
''' </summary>
Public Class GarleMex_Visitas
    Implements IDisposable

    ''' <summary>
    ''' Order number passed to the setup of every test and to Carpeta_FTP, and embedded by Servidor
    ''' in the name of the XML file the server side receives.
    ''' </summary>
    Private Const PEDIDO As String = "00000208"

    Public Sub Dispose() Implements IDisposable.Dispose
        ' No is queued so that a card still holding changes, which asks whether to save when
        ' closed, is discarded instead of blocking or writing.
        Using D As New Dialogos(DialogResult.No)
            Cerrar_Formularios(GetType(Menu_Principal))
        End Using
    End Sub

    ' Client 3 (Ana Ruiz), property 2 (PISO-7, of owner 1, Luis Gil) and, when asked, their visit 1
    ' planned for 05/03/2026 at 10:30.
    Private Sub Cliente_e_Inmueble(Optional visita As Boolean = False)
        ' Each record number matches its REFERENCIA (3, 1, 2). The property names owner 00000001
        ' in REFERENCIA_PROPIETARIO, and the tests expect that owner as the first one in the
        ' card's owner list.
        Escribir_Registros("Clientes01.dat", 3, New Estructura_Clientes01 With {.REFERENCIA = "00000003", .Nombre_Apellidos = "Ana Ruiz", .Movil = "600111222"})
        Escribir_Registros("Propietarios01.dat", 1, New Estructura_Propietario01 With {.REFERENCIA = "00000001", .Nombre_Apellidos = "Luis Gil", .Nif = "12345678Z"})
        Escribir_Registros("Inmuebles01.dat", 2, New Estructura_Inmueble01 With {.REFERENCIA = "00000002", .REFERENCIA_INMOBILIARIA = "PISO-7", .REFERENCIA_PROPIETARIO = "00000001", .Situación_del_Inmueble = "Venta"})
        If visita Then
            ' The visit links its client and property by their eight-digit record numbers. BORRADO
            ' of three spaces marks a live record, while later tests write "SI " for a deleted
            ' one.
            Escribir_Registros("Visitas01.dat", 1, New Estructura_Visitas01 With {.REFERENCIA = "00000001", .Fecha_Prevista = "05/03/2026", .Hora_Prevista = "10:30",
                               .NumReg_Cliente = "00000003", .NumReg_Inmueble = "00000002", .Situación_Visita = "Pendiente", .BORRADO = "   "})
        End If
    End Sub

    ''' <summary>
    ''' Builds the server XML path for visit record numero, e.g. Servidor(1) ends in
    ''' "_00000208_Visitas01_1.xml".
    ''' </summary>
    Private Function Servidor(numero As Integer) As String
        Return Path.Combine(Datos_Stubs, "LorleTor_" & PEDIDO & "_Visitas01_" & numero & ".xml")
    End Function

    <Fact>
    Public Sub Una_visita_planificada_se_guarda_se_lista_y_se_borra()
        Pedido_GarleMex("002_visita", PEDIDO)
        Cliente_e_Inmueble()
        ' Removing any earlier XML makes the later Contains check depend only on this run's save.
        File.Delete(Servidor(1))
        ' No visit number is given, so the card opens as a new visit, with the client name,
        ' property reference and owner list loaded from the two numbers.
        Dim F As New Ficha_Visita With {.Numero_de_Cliente_al_Entrar = 3, .Numero_de_Inmueble_al_Entrar = 2}
        F.Show()
        Assert.Equal("Ana Ruiz", F.TextBox_Cliente_Nombre.Text)
        Assert.Equal("PISO-7", F.TextBox_Inmueble_ReferenciaInmobiliaria.Text)
        Assert.Equal("Luis Gil", F.ListView_ListaPropietarios.Items(0).Text)
        ' The card keeps the number of the property's first owner, which the report test later
        ' sees passed on to the editor.
        Assert.Equal(1, F.Numero_del_Primer_Propietario_al_Entrar)

        F.Date_FechaPrevista.EditValue = New Date(2026, 3, 5)
        F.ComboBox_HoraPrevista.EditValue = "10:30"
        ' Item 0 of the situation list is saved as "Pendiente". With both items of the interested
        ' list checked, the saved record still holds "NO".
        F.CheckedListBox_SituacionVisita.Items(0).CheckState = CheckState.Checked
        F.CheckedListBox_InteresadoSINO.Items(0).CheckState = CheckState.Checked
        F.CheckedListBox_InteresadoSINO.Items(1).CheckState = CheckState.Checked
        ' SimpleButton6 is the save button, as the record read back shows. The card was just
        ' saved, so the following Close needs no answer and disposes it.
        Pulsar(F.SimpleButton6)
        F.Close()
        Assert.True(F.IsDisposed)

        ' No visit was seeded, so the new visit is read back as record 1.
        Dim Visita = Leer_Registro(Of Estructura_Visitas01)("Visitas01.dat", 1)
        Assert.Equal("05/03/2026", Visita.Fecha_Prevista)
        Assert.Equal("10:30", Visita.Hora_Prevista)
        Assert.Equal("00000003", Visita.NumReg_Cliente)
        Assert.Equal("00000002", Visita.REFERENCIA_Inmueble)
        Assert.Equal("NO", Visita.Interesado)
        ' The situation comes back padded to 15 characters, the width of its fixed-length field.
        Assert.Equal("Pendiente".PadRight(15), Visita.Situación_Visita)
        ' The save also writes the visit to the server XML, with the hour as an element value.
        Assert.Contains(">10:30</Hora_Prevista>", File.ReadAllText(Servidor(1)))

        Dim L As New Gestion_Visitas
        L.Show()
        ' The list shows the client name and property reference looked up from their own files,
        ' not the numbers stored in the visit.
        Assert.Equal(1, L.GridView1.RowCount)
        Assert.Equal("Ana Ruiz", L.GridView1.GetRowCellDisplayText(0, "Cliente"))
        Assert.Equal("PISO-7", L.GridView1.GetRowCellDisplayText(0, "Inmueble"))

        Pulsar(L.Button_Editar_Seleccionada)
        ' Single also checks that the first card was closed and that only the card opened by
        ' Editar is showing.
        Dim F2 = Application.OpenForms.OfType(Of Ficha_Visita).Single()
        Assert.Equal("05/03/2026", F2.Date_FechaPrevista.Text)
        Assert.Equal("10:30", F2.ComboBox_HoraPrevista.Text)
        Assert.Equal("Ana Ruiz", F2.TextBox_Cliente_Nombre.Text)
        ' Deleting asks for confirmation and then reports the result. Yes answers the question,
        ' and OK dismisses the report, which is the last message.
        Using D As New Dialogos(DialogResult.Yes, DialogResult.OK)
            Pulsar(F2.SimpleButton2)
            Assert.Equal("La Visita ha sido BORRADA con EXITO", D.Mensajes.Last())
        End Using
        Assert.True(F2.IsDisposed)
        ' Deletion marks the server record with BORRADO "SI " instead of removing it, and the list
        ' that is still open refreshes to no rows.
        Assert.Contains(">SI </BORRADO>", File.ReadAllText(Servidor(1)))
        Assert.Equal(0, L.GridView1.RowCount)
    End Sub

    ' Closing a changed card asks; Yes saves it and keeps it open.
    <Fact>
    Public Sub Al_cerrar_una_visita_modificada_se_pregunta_y_se_guarda()
        Pedido_GarleMex("002_visita_cerrar", PEDIDO)
        Cliente_e_Inmueble(True)
        ' Opening with a visit number loads the saved visit. Changing the hour then marks the card
        ' as modified.
        Dim F As New Ficha_Visita With {.Numero_de_la_Visita_al_Entrar = 1, .Numero_de_Cliente_al_Entrar = 3, .Numero_de_Inmueble_al_Entrar = 2}
        F.Show()
        F.ComboBox_HoraPrevista.EditValue = "12:00"
        Using D As New Dialogos(DialogResult.Yes)
            ' With Yes as the answer, Close saves the card and is cancelled, so the card stays
            ' open. The second Close finds nothing changed and disposes it without asking.
            F.Close()
            Assert.Equal({"La ficha de Visita se ha modificado ¿Desea Guardar la Ficha de Visita?"}, D.Mensajes)
        End Using
        Assert.False(F.IsDisposed)
        Assert.Equal("12:00", Leer_Registro(Of Estructura_Visitas01)("Visitas01.dat", 1).Hora_Prevista)
        F.Close()
        Assert.True(F.IsDisposed)
    End Sub

    ' A visit needs its client and its property to be saved.
    <Fact>
    Public Sub Una_visita_sin_cliente_no_se_guarda()
        Pedido_GarleMex("002_visita_sin_cliente", PEDIDO)
        Cliente_e_Inmueble()
        ' Only a property is given, so the save must refuse with exactly one message and write
        ' nothing.
        Dim F As New Ficha_Visita With {.Numero_de_Inmueble_al_Entrar = 2}
        F.Show()
        Using D As New Dialogos()
            Pulsar(F.SimpleButton6)
            Assert.Equal({"Para guardar la Visita tiene que asociarle un Cliente y un Inmueble"}, D.Mensajes)
        End Using
        ' Nothing is seeded in Visits01.dat, so any byte there would have come from the refused
        ' save.
        Assert.False(File.Exists("C:\LorleTorCloud\Data\Visitas01.dat") AndAlso FileLen("C:\LorleTorCloud\Data\Visitas01.dat") > 0)
    End Sub

    ' The client list opens to pick; the one picked there comes into the card.
    <Fact>
    Public Sub El_cliente_elegido_en_su_lista_se_asocia_a_la_visita()
        Pedido_GarleMex("002_visita_asociar", PEDIDO)
        Cliente_e_Inmueble()
        Escribir_Registros("Tipos_de_Inmuebles.dat", 1, New Estructura_Tipos_de_Inmuebles With {.Tipo_Inmueble = "Todos", .Visible = "SI", .BORRADO = "   "})
        Dim F As New Ficha_Visita With {.Numero_de_Inmueble_al_Entrar = 2}
        F.Show()
        ' From the card, the client list opens in picking mode, with its associate button shown.
        Pulsar(F.Button_AsociarCliente01)
        Dim Lista = Application.OpenForms.OfType(Of Gestión_Clientes).Single()
        Assert.True(Lista.Button_AsociarClientealaVisita.Visible)
        ' Setting the shared G2.NumClienteAsociadoaVisita stands for picking client 3. The card
        ' picks it up by itself, so Esperar polls until the name appears.
        G2.NumClienteAsociadoaVisita = 3
        Assert.True(Esperar(Function() F.TextBox_Cliente_Nombre.Text = "Ana Ruiz"))
        Assert.Equal(3, F.Numero_de_Cliente_al_Entrar)
        ' No discards the unsaved association when the card closes.
        Using D As New Dialogos(DialogResult.No)
            F.Close()
        End Using
    End Sub

    ' The report of the visit: its template comes from the agency's templates on the server and
    ' the editor prints it filled, straight to the printer, its long line whole on the page.
    <Fact>
    Public Sub El_reporte_de_la_visita_se_imprime_directamente()
        Pedido_GarleMex("002_visita_reporte", PEDIDO)
        Cliente_e_Inmueble(True)
        ' The template is RTF containing a <||Cli_Nombre_Apellidos||> field, which the printout
        ' must show replaced by the client's name.
        Dim Plantillas = Carpeta_FTP(PEDIDO, "Contratos_Documentos")
        ' The long line checks that the printed text keeps the whole sentence, once its wrapped
        ' lines are joined.
        Dim Linea = " visita el inmueble con el agente, revisa cada una de las estancias, pregunta por los gastos de comunidad y por el estado de la caldera, y queda en llamar la semana que viene para dar su respuesta"
        File.WriteAllText(Path.Combine(Plantillas, "1_REPORTE_DE_VISITA.doc"), "{\rtf1\ansi Visita de <||Cli_Nombre_Apellidos||>:" & Linea & "\par}")
        ' Counting the printed files beforehand lets the later wait detect exactly one new output.
        Dim Antes = Impresas()

        Dim F As New Ficha_Visita With {.Numero_de_la_Visita_al_Entrar = 1, .Numero_de_Cliente_al_Entrar = 3, .Numero_de_Inmueble_al_Entrar = 2}
        F.Show()
        Pulsar(F.SimpleButton12)
        ' Pressing the report button copies the template from the server folder into the local
        ' agency documents folder before the editor opens.
        Assert.True(File.Exists("C:\LorleTorCloud\Contratos_Documentos_Inmobiliaria\1_REPORTE_DE_VISITA.doc"))
        Dim E = Application.OpenForms.OfType(Of EditaDocumento).Single()
        ' The editor receives visit 1 and owner 1, the property's first owner.
        Assert.Equal(1, E.Numero_de_Visita_al_Abrir)
        Assert.Equal(1, E.Numero_de_Propietario_al_Abrir)
        ' The editor closes itself after printing. Each wait gives up after 20 seconds.
        Assert.True(Esperar(Function() E.IsDisposed, 20000), "editor abierto")
        Assert.True(Esperar(Function() Impresas() > Antes, 20000), "sin pdf")
        Dim Pdf = Ultima_Impresa()
        Dim Texto = Function()
                        ' With "-" as its output, pdftotext writes the text to standard output.
                        ' Whitespace runs are collapsed to single spaces so that line wraps in the
                        ' PDF do not break the match.
                        Using P = Process.Start(New ProcessStartInfo("pdftotext", """" & Pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                            Return Text.RegularExpressions.Regex.Replace(P.StandardOutput.ReadToEnd(), "\s+", " ")
                        End Using
                    End Function
        ' Texto is run again on each poll in case the PDF is still being written. The failure
        ' message shows the latest text.
        Assert.True(Esperar(Function() Texto().Contains("Ana Ruiz:" & Linea), 10000), Texto())
    End Sub

    ' A document of a saved visit goes zipped under the visit's number to the server and is listed.
    <Fact>
    Public Sub Un_documento_se_anade_a_la_visita()
        Pedido_GarleMex("002_visita_documento", PEDIDO)
        Cliente_e_Inmueble(True)
        Dim Destino = Carpeta_FTP(PEDIDO, "Documentos")
        ' Clears earlier uploads for visit 1, whose names start with its record number followed by
        ' VI.
        For Each Viejo In Directory.GetFiles(Destino, "00000001VI*")
            File.Delete(Viejo)
        Next
        File.WriteAllText("plano.txt", "planta baja")
        Dim F As New Ficha_Visita With {.Numero_de_la_Visita_al_Entrar = 1, .Numero_de_Cliente_al_Entrar = 3, .Numero_de_Inmueble_al_Entrar = 2}
        F.Show()
        ' The full path is set as the dialog's chosen file, and enabling the timer runs the card's
        ' add step without showing the dialog.
        F.OpenFileDialog2.FileName = Path.GetFullPath("plano.txt")
        F.Timer_OpenFile2.Enabled = True
        Assert.True(Esperar(Function() F.ListView1.Items.Count = 1))
        Assert.Equal("plano.txt", F.ListView1.Items(0).SubItems(1).Text)
        ' The upload is zipped under the visit number, VI and the original name, and an unzipped
        ' local copy keeps the original content.
        Assert.True(File.Exists(Path.Combine(Destino, "00000001VIplano.txt.zip")))
        Assert.Equal("planta baja", File.ReadAllText("C:\LorleTorCloud\Documentos\00000001VIplano.txt"))
    End Sub

    ' The planned visits and the cards' alerts are the agenda's appointments; a deleted or
    ' cancelled visit is not.
    <Fact>
    Public Sub La_agenda_tiene_las_visitas_y_los_avisos()
        Pedido_GarleMex("002_agenda", PEDIDO)
        Cliente_e_Inmueble(True)
        ' Record 2 is cancelled and record 3 is deleted, so neither becomes an appointment. The
        ' expected two appointments are the owner's alert and visit 1.
        Escribir_Registros("Visitas01.dat", 2, New Estructura_Visitas01 With {.Fecha_Prevista = "06/03/2026", .Situación_Visita = "Anulada"})
        Escribir_Registros("Visitas01.dat", 3, New Estructura_Visitas01 With {.Fecha_Prevista = "07/03/2026", .BORRADO = "SI "})
        ' Rewrites owner 1 with an alert on the visit's day. It becomes an all-day appointment
        ' listed before the visit, which starts at its planned hour.
        Escribir_Registros("Propietarios01.dat", 1, New Estructura_Propietario01 With {.Nombre_Apellidos = "Luis Gil", .Aviso_SiNo = "SI", .Aviso_Fecha = "05/03/2026", .Aviso_Texto = "Llamar"})
        Dim A As New frmAgenda
        A.Show()
        Dim Citas = A.SchedulerStorage1.Appointments
        Assert.Equal(2, Citas.Count)
        Assert.Equal(New Date(2026, 3, 5), Citas(0).Start)
        Assert.True(Citas(0).AllDay)
        Assert.Equal("Llamar", Citas(0).Description)
        Assert.Equal(New Date(2026, 3, 5, 10, 30, 0), Citas(1).Start)
        Assert.Equal("Visita de Ana Ruiz al Inmueble PISO-7", Citas(1).Description)
    End Sub

    ' The alerts due by today and still on: not those of tomorrow, nor those turned off.
    <Fact>
    Public Sub Los_avisos_del_dia_son_los_vencidos_y_activos()
        Pedido_GarleMex("002_avisos_lista", PEDIDO)
        ' Alert dates use dd/MM/yyyy, like the records. The active alerts of today and yesterday
        ' appear, while tomorrow's and the one set to NO do not, which gives two rows with the
        ' owner's alert first.
        Dim Hoy = Today.ToString("dd/MM/yyyy")
        Escribir_Registros("Clientes01.dat", 1, New Estructura_Clientes01 With {.Nombre_Apellidos = "Ana Ruiz", .Aviso_SiNo = "SI", .Aviso_Fecha = Hoy, .Aviso_Hora = "09:15", .Aviso_Texto = "Enviar contrato"})
        Escribir_Registros("Clientes01.dat", 2, New Estructura_Clientes01 With {.Nombre_Apellidos = "Eva Sanz", .Aviso_SiNo = "NO", .Aviso_Fecha = Hoy, .Aviso_Texto = "Ya hecho"})
        Escribir_Registros("Propietarios01.dat", 1, New Estructura_Propietario01 With {.Nombre_Apellidos = "Luis Gil", .Aviso_SiNo = "SI", .Aviso_Fecha = Today.AddDays(-1).ToString("dd/MM/yyyy"), .Aviso_Texto = "Llamar"})
        Escribir_Registros("Inmuebles01.dat", 1, New Estructura_Inmueble01 With {.REFERENCIA_INMOBILIARIA = "PISO-7", .Aviso_SiNo = "SI", .Aviso_Fecha = Today.AddDays(1).ToString("dd/MM/yyyy"), .Aviso_Texto = "Revisar"})
        Dim L As New Avisos_Lista
        L.Show()
        Assert.Equal(2, L.GridView1.RowCount)
        Assert.Equal("Propietario", L.GridView1.GetRowCellDisplayText(0, "De"))
        Assert.Equal("Llamar", L.GridView1.GetRowCellDisplayText(0, "Texto"))
        Assert.Equal("Ana Ruiz", L.GridView1.GetRowCellDisplayText(1, "Nombre"))
        Assert.Equal("09:15", L.GridView1.GetRowCellDisplayText(1, "Hora"))
    End Sub

    ' Each list has the properties of its own states, with their buyers or tenants.
    <Fact>
    Public Sub Las_ventas_y_los_alquileres_segun_la_situacion_de_los_inmuebles()
        Pedido_GarleMex("002_ventas_alquileres", PEDIDO)
        Escribir_Registros("Clientes01.dat", 1, New Estructura_Clientes01 With {.Nombre_Apellidos = "Ana Ruiz"})
        Escribir_Registros("Clientes01.dat", 2, New Estructura_Clientes01 With {.Nombre_Apellidos = "Eva Sanz"})
        Dim N = 0
        ' Five states go on records 1 to 5, and Vendido is also marked deleted. Sales shows two
        ' rows starting with REF-1 and narrows to one under the "Venta o Alquiler" filter, while
        ' rentals shows two rows starting with REF-2.
        For Each Estado In {"Venta", "Alquilado", "Venta o Alquiler", "Retirado", "Vendido"}
            N += 1
            ' The client fields pack eight-digit numbers end to end, so "0000000100000002" means
            ' clients 1 and 2, shown as both names joined by a comma.
            Escribir_Registros("Inmuebles01.dat", N, New Estructura_Inmueble01 With {.REFERENCIA = N.ToString("00000000"), .REFERENCIA_INMOBILIARIA = "REF-" & N, .Situación_del_Inmueble = Estado,
                             .REFERENCIA_CLIENTES_COMPRAR = "00000001", .REFERENCIA_CLIENTES_ALQUILAN = "0000000100000002", .Ventas_Precio_Venta = "150000", .Alquiler_TotalRecibo = "700",
                             .BORRADO = If(Estado = "Vendido", "SI ", "   ")})
        Next
        Dim V As New Gestion_Ventas
        V.Show()
        Assert.Equal(2, V.GridView1.RowCount)
        Assert.Equal("REF-1", V.GridView1.GetRowCellDisplayText(0, "Referencia"))
        Assert.Equal("Ana Ruiz", V.GridView1.GetRowCellDisplayText(0, "Clientes"))
        Assert.Equal("150000", V.GridView1.GetRowCellDisplayText(1, "Precio"))
        V.ComboBox_Situacion.SelectedItem = "Venta o Alquiler"
        Assert.Equal(1, V.GridView1.RowCount)

        Dim A As New Gestion_Alquiler
        A.Show()
        Assert.Equal(2, A.GridView1.RowCount)
        Assert.Equal("REF-2", A.GridView1.GetRowCellDisplayText(0, "Referencia"))
        Assert.Equal("Ana Ruiz, Eva Sanz", A.GridView1.GetRowCellDisplayText(0, "Clientes"))
        Assert.Equal("700", A.GridView1.GetRowCellDisplayText(1, "Precio"))
        Assert.Equal("Inquilinos", A.Clientes_Columna.Caption)
    End Sub

    ' The scanner (stand-in) leaves the signed page; the card uploads it among the visit's documents
    ' and, as its marks say, the client's, the property's and the owners'.
    <Fact>
    Public Sub Escanear_un_documento_de_la_visita()
        Pedido_GarleMex("002_visita_escanear", PEDIDO)
        Cliente_e_Inmueble(True)
        Dim Destino = Carpeta_FTP(PEDIDO, "Documentos")
        ' Clears earlier scans, both those under the scan name and those under visit 1's prefix.
        For Each Viejo In Directory.GetFiles(Destino, "*Documento_Escaneado_*").Concat(Directory.GetFiles(Destino, "00000001VI*"))
            File.Delete(Viejo)
        Next
        Dim F As New Ficha_Visita With {.Numero_de_la_Visita_al_Entrar = 1, .Numero_de_Cliente_al_Entrar = 3, .Numero_de_Inmueble_al_Entrar = 2}
        F.Show()
        ' SimpleButton1 scans and uploads asynchronously, so the list is polled for up to 20
        ' seconds.
        Pulsar(F.SimpleButton1)
        Assert.True(Esperar(Function() F.ListView1.Items.Count = 1, 20000))
        Assert.StartsWith("Documento_Escaneado_", F.ListView1.Items(0).SubItems(1).Text)
        Assert.Single(Directory.GetFiles(Destino, "00000001VIDocumento_Escaneado_*.jpg.zip"))
        ' The same scan also goes under client 3 (CL), property 2 (IN) and owner 1 (PR), with
        ' exactly one file for each.
        For Each Ficha In {"00000003CL", "00000002IN", "00000001PR"}
            Assert.Single(Directory.GetFiles(Destino, Ficha & "Documento_Escaneado_*.jpg.zip"))
        Next
    End Sub

    ' The visit's client, property and chosen owner open in their cards.
    <Fact>
    Public Sub Desde_la_visita_se_editan_su_cliente_su_inmueble_y_su_propietario()
        Pedido_GarleMex("002_visita_editar", PEDIDO)
        Cliente_e_Inmueble(True)
        Escribir_Registros("Tipos_de_Inmuebles.dat", 1, New Estructura_Tipos_de_Inmuebles With {.Tipo_Inmueble = "Todos", .Visible = "SI", .BORRADO = "   "})
        Dim F As New Ficha_Visita With {.Numero_de_la_Visita_al_Entrar = 1, .Numero_de_Cliente_al_Entrar = 3, .Numero_de_Inmueble_al_Entrar = 2}
        F.Show()
        Pulsar(F.Button_EditarCliente)
        Assert.Equal(3, Application.OpenForms.OfType(Of Ficha_Cliente).Single().Numero_de_Cliente_al_Abrir)
        Pulsar(F.Button_EditarInmueble)
        ' The property card receives its record number as the string "2".
        Assert.Equal("2", Application.OpenForms.OfType(Of Ficha_Inmueble).Single().referencia_seleccionada)
        ' The owner button opens the owner selected in the list, so a row is selected first.
        F.ListView_ListaPropietarios.Items(0).Selected = True
        Pulsar(F.SimpleButton9)
        Assert.Equal(1, Application.OpenForms.OfType(Of Ficha_Propietario).Single().Numero_de_Propietario_al_Abrir)
        ' Each card files its documents under its own record again when it comes back in front,
        ' after the visit's card was.
        Dim Fichas As Form() = {Abierto(Of Ficha_Cliente)(), Abierto(Of Ficha_Inmueble)(), Abierto(Of Ficha_Propietario)()}
        ' Activating the visit card between the others shows that each card, when activated, sets
        ' the shared G2.Numero_Registro_Documento and Tipo_Registro_Documento to its own record
        ' again, e.g. "00000003" and "CL".
        For i = 0 To 2
            Evento(F, "OnActivated", EventArgs.Empty)
            Evento(Fichas(i), "OnActivated", EventArgs.Empty)
            Assert.Equal({"00000003CL", "00000002IN", "00000001PR"}(i), G2.Numero_Registro_Documento & G2.Tipo_Registro_Documento)
        Next
    End Sub

    ' The menu's update notice: a new version left by the upgrade program is told once.
    <Fact>
    Public Sub El_aviso_de_actualizacion_se_da_una_vez()
        Pedido_GarleMex("002_actualizacion", PEDIDO)
        ' Record 2 of the upgrade file holds "NUEVO " and a version. Aceptar rewrites it as "VISTO
        ' ", so a second notice closes itself without being shown.
        Escribir_Registros("C:\LorleTorCloud\Ultimo_Upgrade_LorleTor.dat", 2, New G2.Estructura_Ultima_Modificacion With {.Ultima_Modificacion = "NUEVO 1.029"})
        Dim A As New Actualizacion
        A.Show()
        Assert.Contains("1.029", A.Label_Version.Text)
        Pulsar(A.Button_Aceptar)
        Assert.True(A.IsDisposed)
        Assert.Equal("VISTO 1.029", Leer_Registro(Of G2.Estructura_Ultima_Modificacion)("C:\LorleTorCloud\Ultimo_Upgrade_LorleTor.dat", 2).Ultima_Modificacion.Trim)
        Dim B As New Actualizacion
        B.Show()
        Assert.True(Esperar(Function() B.IsDisposed))
    End Sub

End Class
