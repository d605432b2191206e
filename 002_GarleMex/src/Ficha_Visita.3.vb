' Ficha_Visita's members that its code calls and no file held: the loads of the client, the
' property, its owners and the visit (Data\Visitas01.dat), the save, the client and property
' associated by picking them in their lists, the documents of the visit (list, add, open,
' download, delete, scan) and the fields' handlers.
Imports System.IO
Imports Rebex.Net
Imports Rebex.IO.Compression

Partial Public Class Ficha_Visita

    ''' <summary>
    ''' When True, Decarga_el_Documento leaves the file unopened once it is downloaded. Timer5 sets
    ''' it for the whole "download all" run and clears it at the end. The open button clears it
    ''' before a single download.
    ''' </summary>
    Dim NoAbrirDocumento As Boolean
    ' The scan is of the visit's document signed by the client (operations tab), which also goes
    ' to the cards its marks say.
    Dim Escaneo_Firmado As Boolean

    ' The documents' record (number and type, globals that every card sets) is the visit's again
    ' when its card is back in front.
    Private Sub Ficha_Visita_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' An unsaved visit has number 0. For it, the document globals stay as the last card that
        ' set them left them.
        If Numero_de_la_Visita_al_Entrar = 0 Then Exit Sub
        ' Visit 42 gives "00000042". With "VI", this forms the prefix of every document file of
        ' the visit, e.g. "00000042VIplano.pdf".
        Numero_Registro_Documento = Numero_de_la_Visita_al_Entrar.ToString.PadLeft(8, "0"c)
        Tipo_Registro_Documento = "VI"
    End Sub

    ' A "dd/MM/yyyy" date of the records as a date, Nothing when blank.
    Private Function Fecha_de_Texto(ByVal Texto As String) As Object
        ' The return type is Object so that a blank or unparsable text gives Nothing, which leaves
        ' the date editor empty. A Date return would turn Nothing into the minimum date instead.
        Dim Fecha As Date
        ' Only an exact two-digit day, two-digit month and four-digit year, separated by "/",
        ' parses. Any other form also gives Nothing.
        If Date.TryParseExact(Trim(Texto), "dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, Fecha) Then Return Fecha
        Return Nothing
    End Function

    ' The value of the checked item of a list, "" when none is checked.
    Private Function Marcado(ByVal Lista As DevExpress.XtraEditors.CheckedListBoxControl) As String
        ' Lista_ItemCheck keeps at most one item checked, so the first checked item found is the
        ' answer. The value is the item's Value as text, which is what Marcar compares against on
        ' load.
        For Each Elemento As DevExpress.XtraEditors.Controls.CheckedListBoxItem In Lista.Items
            If Elemento.CheckState = CheckState.Checked Then Return Elemento.Value.ToString
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Marcar only checks; it never unchecks. An empty or unmatched stored value leaves the list as
    ''' it was. The stored value is trimmed because record fields come padded to their fixed length.
    ''' </summary>
    Private Sub Marcar(ByVal Lista As DevExpress.XtraEditors.CheckedListBoxControl, ByVal Valor As String)
        For Each Elemento As DevExpress.XtraEditors.Controls.CheckedListBoxItem In Lista.Items
            If Elemento.Value.ToString = Valor.Trim Then Elemento.CheckState = CheckState.Checked
        Next
    End Sub

    Private Sub Carga_Clientes()
        Dim Cliente As Estructura_Clientes01
        Dim Fichero As Integer = FreeFile()

        ' The boxes are cleared first, so a client number that is 0 or past the end of the file
        ' leaves them blank rather than showing the previous client.
        TextBox_Cliente_Nombre.Text = ""
        TextBox_Cliente_Nif.Text = ""
        TextBox_Cliente_Telefono.Text = ""
        TextBox_Cliente_Movil.Text = ""
        TextBox_Cliente_Email.Text = ""

        ' Clientes01.dat is a random-access file of fixed-size records of Len(Cliente) bytes, and
        ' record numbers start at 1.
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Clientes01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Cliente))
        ' LOF divided by the record size is the record count. For example, 12000 bytes with
        ' 400-byte records gives 30 records, so only numbers 1 to 30 are read.
        If Numero_de_Cliente_al_Entrar > 0 And Numero_de_Cliente_al_Entrar <= LOF(Fichero) / Len(Cliente) Then
            FileGet(Fichero, Cliente, Numero_de_Cliente_al_Entrar)
            ' Each fixed-length field goes through LimpiaCaracteres and is trimmed of its padding
            ' before it is shown.
            TextBox_Cliente_Nombre.Text = LimpiaCaracteres(Cliente.Nombre_Apellidos).Trim
            TextBox_Cliente_Nif.Text = LimpiaCaracteres(Cliente.Nif).Trim
            TextBox_Cliente_Telefono.Text = LimpiaCaracteres(Cliente.Teléfono).Trim
            TextBox_Cliente_Movil.Text = LimpiaCaracteres(Cliente.Movil).Trim
            TextBox_Cliente_Email.Text = LimpiaCaracteres(Cliente.E_Mail).Trim
        End If
        FileClose(Fichero)
    End Sub

    Private Sub Carga_Inmueble()
        Dim Inmueble As Estructura_Inmueble01
        Dim Fichero As Integer = FreeFile()

        ' All eight property boxes are cleared first, so an out-of-range property number leaves
        ' them blank instead of keeping the previous property.
        For Each Caja In {TextBox_Inmueble_ReferenciaInmobiliaria, TextBox_Inmueble_ReferenciaCatastral, TextBox_Inmueble__ImporteAlquiler, TextBox_Inmueble__ImporteVenta, TextBox_Inmueble__ImporteComunidad, TextBox_Inmueble_FechaAlta, TextBox_Inmueble_TipoInmueble, TextBox_Inmueble_SituacionInmueble}
            Caja.Text = ""
        Next

        FileOpen(Fichero, RUTA_LOCAL & "\Data\Inmuebles01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble))
        ' The same bounds test as for clients applies: the record must lie between 1 and the
        ' record count of Inmuebles01.dat.
        If Numero_de_Inmueble_al_Entrar > 0 And Numero_de_Inmueble_al_Entrar <= LOF(Fichero) / Len(Inmueble) Then
            FileGet(Fichero, Inmueble, Numero_de_Inmueble_al_Entrar)
            TextBox_Inmueble_ReferenciaInmobiliaria.Text = LimpiaCaracteres(Inmueble.REFERENCIA_INMOBILIARIA).Trim
            TextBox_Inmueble_ReferenciaCatastral.Text = LimpiaCaracteres(Inmueble.Referencia_Catastral).Trim
            ' Amounts and the registration date are shown exactly as the record stores them, as
            ' text, without conversion.
            TextBox_Inmueble__ImporteAlquiler.Text = LimpiaCaracteres(Inmueble.Alquiler_TotalRecibo).Trim
            TextBox_Inmueble__ImporteVenta.Text = LimpiaCaracteres(Inmueble.Ventas_Precio_Venta).Trim
            TextBox_Inmueble__ImporteComunidad.Text = LimpiaCaracteres(Inmueble.GASTOS_Comunidad_Mensual).Trim
            TextBox_Inmueble_FechaAlta.Text = LimpiaCaracteres(Inmueble.Fecha_de_Alta_Inmueble).Trim
            TextBox_Inmueble_TipoInmueble.Text = LimpiaCaracteres(Inmueble.Tipo_Inmueble).Trim
            TextBox_Inmueble_SituacionInmueble.Text = LimpiaCaracteres(Inmueble.Situación_del_Inmueble).Trim
        End If
        FileClose(Fichero)
    End Sub

    ''' <summary>
    ''' The owners of the property (8-digit numbers in its REFERENCIA_PROPIETARIO): name, NIF and
    ''' number. The first is the owner the documents of the visit are made for.
    ''' </summary>
    Private Sub Carga_Propietarios()
        Dim Inmueble As Estructura_Inmueble01
        Dim Propietario As Estructura_Propietario01
        Dim Numero_Propietario As Integer
        Dim Fichero_Inmuebles As Integer = FreeFile()

        ' The owners list is rebuilt from scratch on each call, so choosing another property
        ' replaces its owners.
        ListView_ListaPropietarios.Items.Clear()
        FileOpen(Fichero_Inmuebles, RUTA_LOCAL & "\Data\Inmuebles01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble))
        ' FreeFile returns the lowest unused file number and keeps returning it until that number
        ' is opened. The second number is therefore taken only after the first file is open, so
        ' the two files get different numbers.
        Dim Fichero_Propietarios As Integer = FreeFile()
        FileOpen(Fichero_Propietarios, RUTA_LOCAL & "\Data\Propietarios01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Propietario))

        If Numero_de_Inmueble_al_Entrar > 0 And Numero_de_Inmueble_al_Entrar <= LOF(Fichero_Inmuebles) / Len(Inmueble) Then
            FileGet(Fichero_Inmuebles, Inmueble, Numero_de_Inmueble_al_Entrar)
            ' REFERENCIA_PROPIETARIO is read in 8-character slots. A 40-character field, for
            ' example, holds up to five owner numbers, at positions 1, 9, 17, 25 and 33.
            For I = 1 To Len(Inmueble.REFERENCIA_PROPIETARIO) Step 8
                ' Val of "00000017" gives 17. A blank or non-numeric slot gives 0.
                Numero_Propietario = CInt(Val(Mid(Inmueble.REFERENCIA_PROPIETARIO, I, 8)))
                ' An owner number must be a record of Propietarios01.dat. The first slot that is 0
                ' or past the end of the file ends the list, so slots after it are not read.
                If Numero_Propietario > 0 And Numero_Propietario <= LOF(Fichero_Propietarios) / Len(Propietario) Then
                    FileGet(Fichero_Propietarios, Propietario, Numero_Propietario)
                    ' The columns are name, NIF and owner number. The scan timer reads the number
                    ' column (SubItems(2)) to file a signed document under each owner.
                    Dim LI As ListViewItem = ListView_ListaPropietarios.Items.Add(LimpiaCaracteres(Propietario.Nombre_Apellidos).Trim)
                    LI.SubItems.Add(LimpiaCaracteres(Propietario.Nif).Trim)
                    LI.SubItems.Add(Numero_Propietario.ToString)
                    ' The first owner is taken only while the global is 0. Timer_InmuebleAsociado
                    ' resets it to 0 before reloading, so a newly associated property supplies its
                    ' own first owner.
                    If Numero_del_Primer_Propietario_al_Entrar = 0 Then Numero_del_Primer_Propietario_al_Entrar = Numero_Propietario
                Else
                    Exit For
                End If
            Next
        End If

        FileClose(Fichero_Propietarios)
        FileClose(Fichero_Inmuebles)
    End Sub

    Private Sub Carga_Visita()
        Dim Visita As Estructura_Visitas01
        Dim Fichero As Integer = FreeFile()

        FileOpen(Fichero, RUTA_LOCAL & "\Data\Visitas01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Visita))
        ' The visit is read only when its number is within the record count of Visitas01.dat.
        ' Otherwise the fields keep what they hold.
        If Numero_de_la_Visita_al_Entrar <= LOF(Fichero) / Len(Visita) Then
            FileGet(Fichero, Visita, Numero_de_la_Visita_al_Entrar)
            ' Dates are stored as "dd/MM/yyyy" text and become dates, or an empty editor, through
            ' Fecha_de_Texto.
            Date_FechaPrevista.EditValue = Fecha_de_Texto(Visita.Fecha_Prevista)
            Date_FechaVisita.EditValue = Fecha_de_Texto(Visita.Fecha_Visita)
            ' The hours are trimmed because the record pads them. The combo then matches its list
            ' entries.
            ComboBox_HoraPrevista.EditValue = Visita.Hora_Prevista.Trim
            ComboBox_HoraVisita.EditValue = Visita.Hora_Visita.Trim
            Marcar(CheckedListBox_InteresadoSINO, Visita.Interesado)
            Marcar(CheckedListBox_LeGustoSINO, Visita.Le_Gusto)
            Marcar(CheckedListBox_SituacionVisita, Visita.Situación_Visita)
        End If
        FileClose(Fichero)

        ' The documents of the visit, and the report's title, go under its 8-digit number.
        Numero_Registro_Documento = Numero_de_la_Visita_al_Entrar.ToString.PadLeft(8, "0"c)
        ' Numero_Registro_Documento was just set above, so the title carries the visit's 8-digit
        ' number.
        Titulo_Documento_Visita_a_Inmueble_Cliente = "Reporte de Visita " & Numero_Registro_Documento
        ' The list call needs Numero_Registro_Documento already set. It also uses
        ' Tipo_Registro_Documento as the card's activation leaves it.
        Lista_Documentos()
    End Sub

    ''' <summary>
    ''' "Guardar Visita": the visit goes into its record of Data\Visitas01.dat (a new one takes
    ''' the record after the last) and to the data service.
    ''' </summary>
    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        Dim Visita As Estructura_Visitas01
        Dim Fichero As Integer = FreeFile()
        Dim Respuesta As String

        ' A visit is saved only with both a client and a property associated. Otherwise nothing is
        ' written, neither locally nor to the server.
        If Numero_de_Cliente_al_Entrar = 0 Or Numero_de_Inmueble_al_Entrar = 0 Then
            MsgBox("Para guardar la Visita tiene que asociarle un Cliente y un Inmueble", MsgBoxStyle.Information, "Visita sin Cliente o Inmueble")
            Exit Sub
        End If

        FileOpen(Fichero, RUTA_LOCAL & "\Data\Visitas01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Visita))
        ' A new visit takes the record after the last one: a file of 10 records gives visit 11.
        ' The number then stays in Numero_de_la_Visita_al_Entrar, so later saves rewrite that same
        ' record and the document buttons stop refusing.
        If Numero_de_la_Visita_al_Entrar = 0 Then Numero_de_la_Visita_al_Entrar = CInt(LOF(Fichero) / Len(Visita)) + 1

        With Visita
            ' References are 8-digit, zero-padded numbers, the same form the document prefixes
            ' use.
            .REFERENCIA = Numero_de_la_Visita_al_Entrar.ToString.PadLeft(8, "0"c)
            ' Dates are saved as the editors' text. Carga_Visita reads them back only when that
            ' text is in "dd/MM/yyyy" form.
            .Fecha_Prevista = Date_FechaPrevista.Text
            .Fecha_Visita = Date_FechaVisita.Text
            .Hora_Prevista = ComboBox_HoraPrevista.Text
            .Hora_Visita = ComboBox_HoraVisita.Text
            .REFERENCIA_Inmueble = Numero_de_Inmueble_al_Entrar.ToString.PadLeft(8, "0"c)
            .REFERENCIA_Cliente = Numero_de_Cliente_al_Entrar.ToString.PadLeft(8, "0"c)
            ' The NumReg fields repeat the references of the property and the client.
            .NumReg_Inmueble = .REFERENCIA_Inmueble
            .NumReg_Cliente = .REFERENCIA_Cliente
            ' An unanswered list stores "", which Marcar leaves unchecked on the next load.
            .Interesado = Marcado(CheckedListBox_InteresadoSINO)
            .Le_Gusto = Marcado(CheckedListBox_LeGustoSINO)
            .Situación_Visita = Marcado(CheckedListBox_SituacionVisita)
            ' Three spaces mark the record as not deleted. Marca_Visita_Borrada writes BORRADO_SI
            ' into this field instead.
            .BORRADO = "   "
            .Vacio = ""
        End With
        ' FilePut writes record number N. Writing one past the last record appends it to the file.
        FilePut(Fichero, Visita, Numero_de_la_Visita_al_Entrar)
        FileClose(Fichero)

        ' The service uses its own visit type, so every field of the local record is copied across
        ' one by one.
        Dim Visita_Servidor As New Servicio_LorleTor.Estructura_Visitas01
        With Visita_Servidor
            .REFERENCIA = Visita.REFERENCIA
            .Fecha_Prevista = Visita.Fecha_Prevista
            .Fecha_Visita = Visita.Fecha_Visita
            .Hora_Prevista = Visita.Hora_Prevista
            .Hora_Visita = Visita.Hora_Visita
            .REFERENCIA_Inmueble = Visita.REFERENCIA_Inmueble
            .REFERENCIA_Cliente = Visita.REFERENCIA_Cliente
            .NumReg_Inmueble = Visita.NumReg_Inmueble
            .NumReg_Cliente = Visita.NumReg_Cliente
            .Interesado = Visita.Interesado
            .Le_Gusto = Visita.Le_Gusto
            .Situación_Visita = Visita.Situación_Visita
            .BORRADO = Visita.BORRADO
            .Vacio = Visita.Vacio
        End With
        Dim Servicio As New Servicio_LorleTor.Service1
        Servicio.Url = URL_Servicios
        ' The server receives the visit under its reference. Any answer other than "OK" counts as
        ' a failure.
        Respuesta = Servicio.Visitas_Put(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, Visita.REFERENCIA, Visita_Servidor, "D")
        ' The local record is already written and is kept even when the server refuses, so the two
        ' can differ until the next successful save.
        If Respuesta <> "OK" Then
            MsgBox("La Visita se ha guardado en este equipo pero no en el Servidor Cloud", MsgBoxStyle.Information, "Visita no enviada")
        End If

        ' The document globals are set here too, so a visit just created can take documents and
        ' scans right away.
        Numero_Registro_Documento = Visita.REFERENCIA
        Titulo_Documento_Visita_a_Inmueble_Cliente = "Reporte de Visita " & Visita.REFERENCIA
        ' GUARDAR False marks the card as having no pending changes.
        GUARDAR = False
    End Sub

    ' A visit the server has deleted is marked deleted in its local record too, so that the lists
    ' and the agenda leave it out.
    Private Sub Marca_Visita_Borrada()
        Dim Visita As Estructura_Visitas01
        Dim Fichero As Integer = FreeFile()

        FileOpen(Fichero, RUTA_LOCAL & "\Data\Visitas01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Visita))
        ' The whole record is read and only BORRADO is changed, so the rewrite keeps every other
        ' field as it was.
        FileGet(Fichero, Visita, Numero_de_la_Visita_al_Entrar)
        Visita.BORRADO = BORRADO_SI
        FilePut(Fichero, Visita, Numero_de_la_Visita_al_Entrar)
        FileClose(Fichero)
        GUARDAR = False
    End Sub

    ' "Salir sin Guardar".
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' The pending-change mark is cleared before Close, since this button leaves without
        ' saving.
        GUARDAR = False
        Close()
    End Sub

#Region "Cliente e Inmueble asociados"
    ' The client list opens in its pick mode; its button leaves the client picked in
    ' NumClienteAsociadoaVisita, which the timer waits for.
    Private Sub Button_AsociarCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AsociarCliente01.Click, Button_AsociarCliente02.Click
        ' The shared pick is reset first, so the timer can't take a client picked in an earlier
        ' round.
        NumClienteAsociadoaVisita = 0
        Dim Lista_Clientes As New Gestión_Clientes
        Lista_Clientes.Button_AsociarClientealaVisita.Visible = True
        Lista_Clientes.StartPosition = FormStartPosition.CenterScreen
        ' The list opens with Show, not as a dialog, so this method returns at once. The timer
        ' then polls for the pick.
        Lista_Clientes.Show()
        Timer_ClienteAsociado.Enabled = True
    End Sub

    Private Sub Timer_ClienteAsociado_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_ClienteAsociado.Tick
        ' The timer keeps ticking until the list's button leaves a client number above 0. Only
        ' then does it stop, load the client and mark the visit as changed.
        If NumClienteAsociadoaVisita > 0 Then
            Timer_ClienteAsociado.Enabled = False
            Numero_de_Cliente_al_Entrar = NumClienteAsociadoaVisita
            Carga_Clientes()
            GUARDAR = True
        End If
    End Sub

    Private Sub Button_AsociarInmueble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AsociarInmueble01.Click, Button_AsociarInmueble02.Click
        ' The shared pick is reset first, so the timer waits for a new property rather than an
        ' earlier one.
        NumInmuebleAsociadoaVisita = 0
        Dim Lista_Inmuebles As New Gestion_Inmuebles
        Lista_Inmuebles.Button_AsociarInmueblealaVisita.Visible = True
        Lista_Inmuebles.StartPosition = FormStartPosition.CenterScreen
        Lista_Inmuebles.Show()
        Timer_InmuebleAsociado.Enabled = True
    End Sub

    Private Sub Timer_InmuebleAsociado_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_InmuebleAsociado.Tick
        If NumInmuebleAsociadoaVisita > 0 Then
            Timer_InmuebleAsociado.Enabled = False
            Numero_de_Inmueble_al_Entrar = NumInmuebleAsociadoaVisita
            ' The first owner is reset so that Carga_Propietarios takes it from the newly picked
            ' property.
            Numero_del_Primer_Propietario_al_Entrar = 0
            Carga_Inmueble()
            Carga_Propietarios()
            GUARDAR = True
        End If
    End Sub
#End Region

    ' "Editar Propietario Seleccionado" and "Editar Reporte de Visita" on the operations tab do
    ' what the owners tab's and the report's own buttons do.
    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click
        SimpleButton4_Click(SimpleButton4, System.EventArgs.Empty)
    End Sub

    Private Sub SimpleButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton10.Click
        SimpleButton11_Click_1(SimpleButton11, System.EventArgs.Empty)
    End Sub

#Region "Documentos de la Visita"
    ''' <summary>
    ''' The documents of the visit on the server ("name|&amp;|yyyyMMddHHmmss" joined by "|#|",
    ''' each name behind the visit's number and "VI"), green when there is a local copy.
    ''' </summary>
    Private Sub Lista_Documentos()
        Dim Servicio_Documentos As New Servicio_LorleTor_Documentos.Service_Documentos
        Dim Lista As String
        Dim Cadena() As String

        ListView1.Items.Clear()
        ' An unsaved visit has no documents, so the list is just left empty, with no call to the
        ' service.
        If Numero_de_la_Visita_al_Entrar = 0 Then Exit Sub

        Servicio_Documentos.Url = URL_Servicios_Documentos
        ' The answer is one string of entries, each holding a prefixed name and a timestamp. An
        ' empty answer means the visit has no documents.
        Lista = Servicio_Documentos.Listado_Documentos_C2_SinRegistro_ConFecha(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Numero_Registro_Documento, Tipo_Registro_Documento)

        If Trim(Lista) <> "" Then
            For Each Documento In Split(Lista, "|#|")
                Cadena = Split(Documento, "|&|")
                ' Items have empty text and image 0. The name goes in the second column, which
                ' Documento_Seleccionado and Timer5 read.
                Dim LvItm = ListView1.Items.Add("", 0)
                ' Mid from position 11 drops the 8-digit number and the 2-letter type:
                ' "00000042VIplano.pdf" is shown as "plano.pdf".
                LvItm.SubItems.Add(Mid(Cadena(0), 11))
                ' The "yyyyMMddHHmmss" stamp is rearranged by position into "dd/MM/yyyy HH:mm":
                ' characters 7–8 are the day, 5–6 the month, 1–4 the year, 9–10 the hour and 11–12
                ' the minutes. The seconds are dropped. An entry with no stamp gets no date
                ' column.
                If Cadena.Length > 1 Then LvItm.SubItems.Add(Mid(Cadena(1), 7, 2) & "/" & Mid(Cadena(1), 5, 2) & "/" & Mid(Cadena(1), 1, 4) & " " & Mid(Cadena(1), 9, 2) & ":" & Mid(Cadena(1), 11, 2))
                ' Dark green means the prefixed file is already in the local documents folder, so
                ' opening it needs no download.
                If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Mid(Cadena(0), 11)) Then
                    LvItm.ForeColor = Color.DarkGreen
                End If
            Next
        End If
        ListView1.Columns(1).Text = "Documentos de la Visita = " & ListView1.Items.Count
    End Sub

    Private Function Documento_Seleccionado() As String
        For Each Elemento As ListViewItem In ListView1.Items
            ' The name comes from the second column. The first selected item wins, and "" means
            ' nothing is selected.
            If Elemento.Selected Then Return Trim(Limpia(Elemento.SubItems(1).Text))
        Next
        Return ""
    End Function

    Private Sub Button_AñadirNuevosDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AñadirNuevosDocumentos.Click
        ' Documents hang on the visit's number, which exists only after the first save.
        If Numero_de_la_Visita_al_Entrar = 0 Then
            MsgBox("Antes de poder añadir Documentos a esta Visita es necesario que se guarde", MsgBoxStyle.Information, "Ficha de Visita no Guardada")
            Exit Sub
        End If
        OpenFileDialog2.Multiselect = True
        ' The file dialog only records the choice. The copying and uploading run in the timer's
        ' tick.
        If OpenFileDialog2.ShowDialog() = DialogResult.OK Then Timer_OpenFile2.Enabled = True
    End Sub

    ' Each file chosen goes zipped, under the visit's number and type, to the documents folder of
    ' the server; a local copy stays.
    Private Sub Timer_OpenFile2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_OpenFile2.Tick
        Dim Fichero As String

        ' The timer is disabled first, so it runs only once per choice of files.
        Timer_OpenFile2.Enabled = False
        If Not Directory.Exists(RUTA_LOCAL_Documentos_Scan) Then Directory.CreateDirectory(RUTA_LOCAL_Documentos_Scan)

        For Each Elegido In OpenFileDialog2.FileNames
            ' The chosen file is renamed with the visit's prefix. For visit 42, "plano.pdf"
            ' becomes "00000042VIplano.pdf".
            Fichero = Numero_Registro_Documento & Tipo_Registro_Documento & Path.GetFileName(Elegido)
            File.Copy(Elegido, RUTA_LOCAL_Documentos_Scan & "\" & Fichero, True)
            ' The copy in the documents folder is made only when the upload answers "OK". A failed
            ' upload therefore leaves no local copy and no green entry.
            If Comprime_y_Sube_Documento(Fichero, RUTA_LOCAL_Documentos_Scan) = "OK" Then
                File.Copy(RUTA_LOCAL_Documentos_Scan & "\" & Fichero, RUTA_LOCAL_Documentos & "\" & Fichero, True)
            End If
            ' The staged copy in the scan folder is removed whether or not the upload succeeded.
            File.Delete(RUTA_LOCAL_Documentos_Scan & "\" & Fichero)
        Next

        Lista_Documentos()
    End Sub

    Private Function Comprime_y_Sube_Documento(ByVal Fichero As String, ByVal Carpeta As String) As String
        Dim ftp As New Ftp()

        Label_Informacion.Text = "Subiendo el Documento " & Mid(Fichero, 11) & " al Servidor Cloud ..... "
        Label_Informacion.Refresh()
        ' Any earlier zip of the same name is deleted, so the new archive holds only the file
        ' being sent.
        If File.Exists(Carpeta & "\" & Fichero & ".zip") Then File.Delete(Carpeta & "\" & Fichero & ".zip")
        ' The zip takes the file's full name plus ".zip", e.g. "00000042VIplano.pdf.zip".
        Using archive As New ZipArchive(Carpeta & "\" & Fichero & ".zip")
            archive.Add(Carpeta & "\" & Fichero)
        End Using
        Try
            ftp.Connect(DOMINIO_FTP)
            ftp.Login("usuario_ftp", "<FTP_PASSWORD>")
            ftp.TransferType = FtpTransferType.Binary
            ' The remote path is "/" plus the order number, then "/Documentos/" and the zip's
            ' name. Decarga_el_Documento fetches from this same path.
            ftp.PutFile(Carpeta & "\" & Fichero & ".zip", "/" & PEDIDO_NUMERO & "/Documentos/" & Fichero & ".zip")
        Catch ex As FtpException
            MsgBox("No se ha podido subir el Documento. Error al conectar con el Servidor para subir, posible causa, el servidor esta apagado o sin conexión", MsgBoxStyle.Information, "NO CONECTADO")
            Return "ERROR"
        Finally
            ftp.Disconnect()
            File.Delete(Carpeta & "\" & Fichero & ".zip")
            Label_Informacion.Text = ""
        End Try
        Return "OK"
    End Function

    ' Brings the zip of a document from the server and unpacks it among the local documents.
    Private Sub Decarga_el_Documento(ByVal Fichero01 As String)
        Dim client As New Ftp()
        ' The zip is downloaded into the documents folder itself and deleted there after it is
        ' unpacked.
        Dim Local As String = RUTA_LOCAL_Documentos & "\" & Fichero01

        ' Nombre_Fichero_Corto must already hold the unprefixed name. Both callers set it just
        ' before the call.
        Label_Informacion.Text = "Bajando el Documento " & Nombre_Fichero_Corto & " del Servidor Cloud .... "
        Label_Informacion.Refresh()
        Try
            client.Connect(DOMINIO_FTP)
            client.Login("FTP_USER", "FTP_PASSWORD")
            client.TransferType = FtpTransferType.Binary
            client.GetFile("/" & PEDIDO_NUMERO & "/Documentos/" & Fichero01, Local)
            Using archive As New ZipArchive(Local)
                ' Existing files are overwritten, so a download replaces an older local copy of
                ' the same document.
                archive.ExtractAll(RUTA_LOCAL_Documentos, ArchiveActionOnExistingFile.OverwriteAll)
            End Using
            File.Delete(Local)
        Catch ex As FtpException
            MsgBox("No se ha podido descargar el Documento " & Nombre_Fichero_Corto, MsgBoxStyle.Information, "Documento no Descargado")
        End Try
        client.Disconnect()
        Label_Informacion.Text = ""

        ' The file is opened only when not part of the "download all" run. After a failed download
        ' the open finds no file and does nothing.
        If NoAbrirDocumento = False Then Abre_Documento_Local(Nombre_Fichero_Corto)
    End Sub

    ' A text document opens in the document editor; any other in the program the system has
    ' for it.
    Private Sub Abre_Documento_Local(ByVal Documento As String)
        ' A missing local file, such as after a failed download, makes this method return without
        ' any message.
        If Not File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Documento) Then Exit Sub
        ' The extension is compared in upper case, so ".Docx" or ".rtf" open in the editor too.
        If Documento.ToUpper.EndsWith(".DOC") Or Documento.ToUpper.EndsWith(".RTF") Or Documento.ToUpper.EndsWith(".DOCX") Then
            Dim Edita_Documento As New EditaDocumento
            With Edita_Documento
                .StartPosition = FormStartPosition.CenterScreen
                ' The editor gets the prefixed file name and the visit's document number and type,
                ' so what it saves stays among this visit's documents.
                .Nombre_Documento = Numero_Registro_Documento & Tipo_Registro_Documento & Documento
                .Ruta_de_la_Plantilla = RUTA_LOCAL_Documentos & "\"
                .Es_Plantilla = False
                .Numero_de_Visita_al_Abrir = 0
                .Titulo_Documento_Visita_a_Inmueble_Cliente = Documento
                .Numero_Registro_Documento = Numero_Registro_Documento
                .Tipo_Registro_Documento = Tipo_Registro_Documento
                .Impresion_Directa = False
                .Show()
            End With
            Exit Sub
        End If
        Try
            ' Process.Start on a file path opens it with the program associated with its
            ' extension. Any failure is shown as a message.
            Process.Start(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Documento)
        Catch ex As Exception
            MsgBox("No se ha podido abrir el fichero", MsgBoxStyle.Information, "Sin Acceso al Fichero")
        End Try
    End Sub

    Private Sub Button_AbrirDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AbrirDocumento.Click
        Dim Documento As String = Documento_Seleccionado()

        If Documento = "" Then Exit Sub
        NoAbrirDocumento = False
        ' The local copy is used when it exists. Otherwise the zip is downloaded and opened, and
        ' the list is refreshed so the entry turns green.
        If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Documento) Then
            Abre_Documento_Local(Documento)
        Else
            Nombre_Fichero_Corto = Documento
            Decarga_el_Documento(Numero_Registro_Documento & Tipo_Registro_Documento & Documento & ".zip")
            Lista_Documentos()
        End If
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Button_AbrirDocumento_Click(Button_AbrirDocumento, System.EventArgs.Empty)
    End Sub

    Private Sub Button_DescargarTodosDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DescargarTodosDocumentos.Click
        ' An empty list means there is nothing to fetch, so the timer is never started.
        If ListView1.Items.Count = 0 Then
            MsgBox("NO existen Documentos a Descargar", MsgBoxStyle.Information, "Sin Documentos")
            Exit Sub
        End If
        Timer5.Enabled = True
    End Sub

    ' Brings every document that has no local copy.
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Dim Documento As String

        Timer5.Enabled = False
        ' Each download here leaves its file unopened. The flag is cleared after the loop so that
        ' single opens open their file again.
        NoAbrirDocumento = True
        For Each Elemento As ListViewItem In ListView1.Items
            Documento = Trim(Limpia(Elemento.SubItems(1).Text))
            If Not File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Documento) Then
                ' Red marks an entry while it is being fetched. The final refresh repaints
                ' downloaded entries green and the others in the default colour.
                Elemento.ForeColor = Color.Red
                Nombre_Fichero_Corto = Documento
                Decarga_el_Documento(Numero_Registro_Documento & Tipo_Registro_Documento & Documento & ".zip")
            End If
        Next
        NoAbrirDocumento = False
        Lista_Documentos()
    End Sub

    Private Sub Button_EliminarDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_EliminarDocumento.Click
        Dim Documento As String = Documento_Seleccionado()
        Dim Servicio_Documentos As New Servicio_LorleTor_Documentos.Service_Documentos
        Dim Resultado As String

        If Documento = "" Then Exit Sub
        ' No is the default button, so pressing Enter does not delete.
        If MsgBox("¿Está seguro de querer eliminar este Documento?" & vbCr & "Documento : " & Documento, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Eliminar Documento") = MsgBoxResult.No Then Exit Sub

        ' The local copy is deleted before the server is asked. If the server refuses, the
        ' document stays on the server without a local copy.
        If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Documento) Then
            File.Delete(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Documento)
        End If

        Servicio_Documentos.Url = URL_Servicios_Documentos
        ' The SinRegistro global decides which of the two service calls deletes the document. Both
        ' receive the full prefixed name.
        If SinRegistro = False Then
            Resultado = Servicio_Documentos.Borra_Documento_C2(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Numero_Registro_Documento & Tipo_Registro_Documento & Documento)
        Else
            Resultado = Servicio_Documentos.Borra_Documento_C2_SinRegistro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Numero_Registro_Documento & Tipo_Registro_Documento & Documento)
        End If
        If Resultado <> "OK" Then
            MsgBox("No se ha podido borrar el Documento, recomendamos regenerar el Registro de Documentos", MsgBoxStyle.Information, "No es posible Borrar")
        End If

        Lista_Documentos()
    End Sub

    ' The rename box shows the name without its extension; Enter renames.
    Private Sub Button_ModificarNombreDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ModificarNombreDocumento.Click
        Dim Documento As String = Documento_Seleccionado()

        ' The name needs at least one character before its last four, which are kept apart as the
        ' extension.
        If Len(Documento) < 5 Then Exit Sub
        NombreInicialDocumento = Documento
        ' The last four characters are hidden: "plano.pdf" is shown as "plano", and ".pdf" is
        ' added back on Enter.
        TextBox_Rename_Docu.Text = Mid(Documento, 1, Len(Documento) - 4)
        TextBox_Rename_Docu.Visible = True
        TextBox_Rename_Docu.Focus()
    End Sub

    Private Sub TextBox_Rename_Docu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Rename_Docu.KeyPress
        If e.KeyChar = vbCr Then
            ' The new name is the edited text plus the held-back last four characters.
            ' Renombra_un_Documento works from this and NombreInicialDocumento.
            Nombre_Fichero_Renombrado = TextBox_Rename_Docu.Text & Microsoft.VisualBasic.Right(NombreInicialDocumento, 4)
            Renombra_un_Documento()
        End If
    End Sub

    ' A scanned document of the visit: the scanner program leaves the file's name in its marker
    ' file, which the timer waits for.
    Private Sub Button__EscanearDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button__EscanearDocumento.Click, SimpleButton1.Click
        If Numero_de_la_Visita_al_Entrar = 0 Then
            MsgBox("Antes de poder escanear un Documento para esta Visita es necesario que se guarde", MsgBoxStyle.Information, "Ficha de Visita no Guardada")
            Exit Sub
        End If
        ' The scanner program is looked for beside this one.
        If File.Exists(Path.Combine(My.Application.Info.DirectoryPath, "EscanearDocumentos.exe")) = False Then
            MsgBox("La aplicación para utilizar el Scaner no está instalada, por favor contacte con el departamento técnico en el 900 00 00 00", MsgBoxStyle.Information, "Falta Aplicación de Scan")
            Exit Sub
        End If
        ' Any marker left by an earlier scan is deleted, so the timer can't act before the new
        ' scan finishes.
        If File.Exists("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\FIN_Documento_ESCANEADO.dat") Then
            File.Delete("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\FIN_Documento_ESCANEADO.dat")
        End If
        ' CreateDirectory does nothing when the folder already exists.
        Directory.CreateDirectory("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado")

        ' Only SimpleButton1 starts a signed scan. It is also the only kind whose document is
        ' copied to the other cards.
        Escaneo_Firmado = (sender Is SimpleButton1)
        Process.Start(Path.Combine(My.Application.Info.DirectoryPath, "EscanearDocumentos.exe"))
        Timer_EsperandoDocumentoScaneado.Enabled = True
    End Sub

    Private Sub Timer_EsperandoDocumentoScaneado_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_EsperandoDocumentoScaneado.Tick
        Dim Marca As Estructura_A100
        Dim Documento As String
        Dim Carpeta As String = "C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado"

        ' The timer keeps polling until the scanner program writes the marker file.
        If Not File.Exists(Carpeta & "\FIN_Documento_ESCANEADO.dat") Then Exit Sub
        Timer_EsperandoDocumentoScaneado.Enabled = False

        Dim Fichero As Integer = FreeFile()
        ' The marker holds one Estructura_A100 record, and its A100 field carries the scanned
        ' file's name.
        FileOpen(Fichero, Carpeta & "\FIN_Documento_ESCANEADO.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Marca))
        FileGet(Fichero, Marca, 1)
        FileClose(Fichero)
        ' The marker is deleted once read, so the next scan starts without it.
        File.Delete(Carpeta & "\FIN_Documento_ESCANEADO.dat")
        Documento = Limpia(Marca.A100).Trim
        If Documento = "" Then Exit Sub

        ' The unprefixed name is kept, because the copies for other cards take their own prefix in
        ' place of the visit's.
        Dim Escaneado As String = Documento
        Rename(Carpeta & "\" & Documento, Carpeta & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Documento)
        Documento = Numero_Registro_Documento & Tipo_Registro_Documento & Documento
        ' As with added files, the copy in the documents folder is made only when the upload
        ' answers "OK".
        If Comprime_y_Sube_Documento(Documento, Carpeta) = "OK" Then
            File.Copy(Carpeta & "\" & Documento, RUTA_LOCAL_Documentos & "\" & Documento, True)
        End If

        ' The signed document also goes among the documents of the client, the property and its
        ' owners, as marked.
        If Escaneo_Firmado Then
            Dim Fichas As New List(Of String)
            ' Each card's prefix is its 8-digit number plus its type: client 7 gives "00000007CL",
            ' and a property gives "IN".
            If CheckEdit1.Checked And Numero_de_Cliente_al_Entrar > 0 Then Fichas.Add(Numero_de_Cliente_al_Entrar.ToString.PadLeft(8, "0"c) & "CL")
            If CheckEdit2.Checked And Numero_de_Inmueble_al_Entrar > 0 Then Fichas.Add(Numero_de_Inmueble_al_Entrar.ToString.PadLeft(8, "0"c) & "IN")
            If CheckEdit3.Checked Then
                For Each Propietario As ListViewItem In ListView_ListaPropietarios.Items
                    ' Every owner in the list gets a copy, numbered from its third column and
                    ' typed "PR".
                    Fichas.Add(Propietario.SubItems(2).Text.PadLeft(8, "0"c) & "PR")
                Next
            End If
            For Each Ficha In Fichas
                ' Each copy is uploaded under its card's prefix and then deleted. The upload
                ' result is not checked, and these copies are not kept locally.
                File.Copy(Carpeta & "\" & Documento, Carpeta & "\" & Ficha & Escaneado, True)
                Comprime_y_Sube_Documento(Ficha & Escaneado, Carpeta)
                File.Delete(Carpeta & "\" & Ficha & Escaneado)
            Next
        End If
        ' The prefixed scan is removed from the scan folder whatever the uploads returned.
        File.Delete(Carpeta & "\" & Documento)
        Lista_Documentos()
    End Sub
#End Region

#Region "Campos de la Visita"
    ' A change of a date, an hour or a mark is a change of the visit, to save.
    Private Sub Campo_Modificado(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date_FechaPrevista.EditValueChanged, Date_FechaVisita.EditValueChanged, ComboBox_HoraPrevista.SelectedIndexChanged, ComboBox_HoraVisita.SelectedIndexChanged
        GUARDAR = True
    End Sub

    ' Each list holds one answer: checking an item unchecks the others.
    Private Sub Lista_ItemCheck(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles CheckedListBox_InteresadoSINO.ItemCheck, CheckedListBox_LeGustoSINO.ItemCheck, CheckedListBox_SituacionVisita.ItemCheck
        Dim Lista As DevExpress.XtraEditors.CheckedListBoxControl = CType(sender, DevExpress.XtraEditors.CheckedListBoxControl)

        GUARDAR = True
        ' Only a check goes on to clear the others. An uncheck does no more than mark the change.
        If e.State <> CheckState.Checked Then Exit Sub
        For I = 0 To Lista.Items.Count - 1
            ' Checking item 2 of three unchecks items 0 and 1 and leaves item 2 checked.
            If I <> e.Index Then Lista.Items(I).CheckState = CheckState.Unchecked
        Next
    End Sub

    Private Sub Hora_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_HoraPrevista.KeyPress, ComboBox_HoraVisita.KeyPress
        ' Every typed key is swallowed, so an hour can only be picked from the combo's list.
        e.KeyChar = Chr(0)
    End Sub

    Private Sub Campo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Date_FechaPrevista.GotFocus, Date_FechaVisita.GotFocus, ComboBox_HoraPrevista.GotFocus, ComboBox_HoraVisita.GotFocus
        ' Beige marks the field that has the focus, and losing the focus turns it back to white.
        CType(sender, Control).BackColor = Color.Beige
    End Sub

    Private Sub Campo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Date_FechaPrevista.LostFocus, Date_FechaVisita.LostFocus, ComboBox_HoraPrevista.LostFocus, ComboBox_HoraVisita.LostFocus
        CType(sender, Control).BackColor = Color.White
    End Sub
#End Region

End Class
