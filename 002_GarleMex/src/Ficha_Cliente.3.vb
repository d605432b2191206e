' Ficha_Cliente's members that its controls and code call and no file held: the load of the
' client (combos, property types, record, visits), "Guardar Cliente" (guardaCliente), "Cerrar",
' the properties of interest, the bought and rented properties, the visits, the documents tab
' (list, open, download all, add, scan's compress and upload, progress) and the fields' focus
' colours and change mark.
Imports System.IO
Imports Rebex.Net
Imports Rebex.IO.Compression

Partial Public Class Ficha_Cliente

    ' The documents' record is the client's again when his card is back in front.
    Private Sub Ficha_Cliente_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' This number and type are the prefix that Lista_Documentos, the download and the upload
        ' put on file names: the zero-padded 8-digit number plus "CL". For example, client 42
        ' gives "00000042CL".
        Numero_Registro_Documento = Numero_de_Cliente_al_Abrir.ToString.PadLeft(8, "0"c)
        Tipo_Registro_Documento = "CL"
    End Sub

    Private Sub Carga_Tipos_de_Inmuebles()
        Dim Dat_Tipos_de_Inmuebles As New Modulo_OtrosDatos.Estructura_Tipos_de_Inmuebles
        Dim FicheroEntrada As Integer = FreeFile()
        ' Tipos_de_Inmuebles.dat is read as a random-access file of fixed-length records, so the
        ' record count is its length divided by the record length.
        FileOpen(FicheroEntrada, RUTA_LOCAL & "\Data\Tipos_de_Inmuebles.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Dat_Tipos_de_Inmuebles))
        CheckedListBox_Tipos_de_Inmuebles.Items.Clear()
        ' Records are numbered from 1. Deleted records and those whose Visible is not "SI" are
        ' skipped, so positions in the list do not match record numbers.
        For Q_Tipos As Long = 1 To LOF(FicheroEntrada) \ Len(Dat_Tipos_de_Inmuebles)
            FileGet(FicheroEntrada, Dat_Tipos_de_Inmuebles, Q_Tipos)
            If Dat_Tipos_de_Inmuebles.BORRADO <> BORRADO_SI And Dat_Tipos_de_Inmuebles.Visible = "SI" Then
                ' Each item's value is the abbreviation, which guardaCliente joins with "|" and
                ' cargaClienteEditar matches. The full type name is the text that shows.
                CheckedListBox_Tipos_de_Inmuebles.Items.Add(Dat_Tipos_de_Inmuebles.Tipo_Inmueble_Abreviatura.Trim, Dat_Tipos_de_Inmuebles.Tipo_Inmueble.Trim, CheckState.Unchecked, True)
            End If
        Next Q_Tipos
        FileClose(FicheroEntrada)
        ' Item 0 is the "all types" entry, checked for a new client.
        CheckedListBox_Tipos_de_Inmuebles.Items(0).CheckState = CheckState.Checked
    End Sub

    Private Sub cargaCombos()
        ' These three texts are also the cases of guardaCliente's Select Case that set
        ' SITUACION_CLIENTE, so both places must change together.
        Combo_Interesado_en.Items.Clear()
        Combo_Interesado_en.Items.AddRange(New Object() {"Venta", "Alquiler", "Venta o Alquiler"})
        Carga_Zonas_y_Grupos(ComboBox_Zona, ComboBox_GrupoClientes)
    End Sub

    ''' <summary>
    ''' Shows the client's record of Clientes01.dat: his data, the account in its five parts, the
    ''' property types he wants (abbreviations joined by "|"), the alert, and his documents.
    ''' </summary>
    Private Sub cargaClienteEditar(ByVal Numero_Cliente As Long)
        Dim Cliente As New Estructura_Clientes01
        Dim Fichero As Integer = FreeFile()
        ' Numero_Cliente is the record position in Clientes01.dat, and the record is read directly
        ' at that position.
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Clientes01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Cliente))
        FileGet(Fichero, Cliente, Numero_Cliente)
        FileClose(Fichero)
        With Cliente
            ' LimpiaCaracteres turns the NULs of never-written fixed-length fields into spaces, so
            ' the Trim after it removes them too.
            TextBox_Nombre_Cliente.Text = LimpiaCaracteres(.Nombre_Apellidos).Trim
            TextBox_Nif.Text = LimpiaCaracteres(.Nif).Trim
            TextBox_Domicilio.Text = LimpiaCaracteres(.Dirección).Trim
            TextBox_Poblacion.Text = LimpiaCaracteres(.Población).Trim
            TextBox_Provincia.Text = LimpiaCaracteres(.Provincia).Trim
            TextBox_CP.Text = LimpiaCaracteres(.Codigo_Postal).Trim
            TextBox_Telefono.Text = LimpiaCaracteres(.Teléfono).Trim
            TextBox_Movil.Text = LimpiaCaracteres(.Movil).Trim
            TextBox_Email.Text = LimpiaCaracteres(.E_Mail).Trim
            ' The account is one string laid out 4+4+4+2+10, at characters 1–4, 5–8, 9–12, 13–14
            ' and 15–24. guardaCliente pads each part to rebuild the same layout.
            Dim Cuenta As String = LimpiaCaracteres(.Cuenta_Corriente)
            TextBox_Cliente_CC_IVAN.Text = Mid(Cuenta, 1, 4).Trim
            TextBox_Cliente_CC_Entidad.Text = Mid(Cuenta, 5, 4).Trim
            TextBox_Cliente_CC_Sucursal.Text = Mid(Cuenta, 9, 4).Trim
            TextBox_Cliente_CC_DC.Text = Mid(Cuenta, 13, 2).Trim
            TextBox_Cliente_CC_Cuenta.Text = Mid(Cuenta, 15, 10).Trim
            Combo_Interesado_en.Text = LimpiaCaracteres(.Interesado_En).Trim
            TextBox_Entre.Text = LimpiaCaracteres(.presupuesto_Desde).Trim
            TextBox_Hasta.Text = LimpiaCaracteres(.presupuesto_Hasta).Trim
            ' Only "S" checks the box, and guardaCliente writes back "S" or "N".
            CheckBox_Avisar.Checked = (.avisar = "S")
            Date_Fecha1Visita.EditValue = Fecha_Guardada(.Visita_Fecha_Primera_Visita)
            Date_UltimaVisita.EditValue = Fecha_Guardada(.Visita_Fecha_Ultima_Visita)
            ComboBox_Zona.Text = LimpiaCaracteres(.Preferencia_Zona).Trim
            ComboBox_GrupoClientes.Text = LimpiaCaracteres(.Grupo_Cliente).Trim
            ' Each item is checked only if its abbreviation is among the stored ones. For example,
            ' "PI|CH" checks the items with values PI and CH. An empty field splits into one empty
            ' string, which matches no item, so every item, item 0 included, ends unchecked.
            Dim Tipos() As String = Split(LimpiaCaracteres(.TipoInmueble_Interesado).Trim, "|")
            For i As Integer = 0 To CheckedListBox_Tipos_de_Inmuebles.Items.Count - 1
                CheckedListBox_Tipos_de_Inmuebles.Items(i).CheckState = If(Tipos.Contains(CheckedListBox_Tipos_de_Inmuebles.Items(i).Value.ToString), CheckState.Checked, CheckState.Unchecked)
            Next
            Date_Visita_Fecha.EditValue = Fecha_Guardada(.Aviso_Fecha)
            ComboBox_Visita_Hora.EditValue = LimpiaCaracteres(.Aviso_Hora).Trim
            TextBox_Visita_Texto.Text = LimpiaCaracteres(.Aviso_Texto).Trim
            ' A client who bought or rented shows it.
            Label_Situacion.Visible = (.SITUACION_CLIENTE.Trim = "Compra Inmueble" Or .SITUACION_CLIENTE.Trim = "Alquila Inmueble")
        End With
        ' The document number is set before Lista_Documentos, which passes it to the service.
        Numero_Registro_Documento = Numero_Cliente.ToString.PadLeft(8, "0")
        ' The property search reads the client's record, so its button shows once there is a
        ' record to read.
        Button_Buscar_Inmueble.Visible = True
        Lista_Documentos()
    End Sub

    ''' <summary>
    ''' Writes the client at his record of Clientes01.dat (a new client takes the record after the
    ''' last one; the fields the card does not show keep their values) and sends it to the data
    ''' service.
    ''' </summary>
    Private Sub guardaCliente()
        Dim Cliente As New Estructura_Clientes01
        Dim Fichero As Integer = FreeFile()
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Clientes01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Cliente))
        ' An existing client is read first so that the fields the card does not edit keep their
        ' stored values. A new client takes the record after the last one (a 10-record file gives
        ' 11). Numero_de_Cliente_al_Abrir keeps that number, so later saves overwrite the same
        ' record.
        If Numero_de_Cliente_al_Abrir > 0 Then
            FileGet(Fichero, Cliente, Numero_de_Cliente_al_Abrir)
        Else
            Numero_de_Cliente_al_Abrir = LOF(Fichero) \ Len(Cliente) + 1
        End If
        ' Abbreviations of the checked types are joined with "|" and no leading bar. For example,
        ' checking PI and CH gives "PI|CH".
        Dim Tipos As String = ""
        For i As Integer = 0 To CheckedListBox_Tipos_de_Inmuebles.Items.Count - 1
            If CheckedListBox_Tipos_de_Inmuebles.Items(i).CheckState = CheckState.Checked Then Tipos &= If(Tipos = "", "", "|") & CheckedListBox_Tipos_de_Inmuebles.Items(i).Value.ToString
        Next
        With Cliente
            ' The reference is the zero-padded record number (record 11 gives "00000011"). It
            ' later becomes the document number and the key sent to the service.
            .REFERENCIA = Numero_de_Cliente_al_Abrir.ToString.PadLeft(8, "0")
            .Nombre_Apellidos = TextBox_Nombre_Cliente.Text.Trim
            .Nif = TextBox_Nif.Text.Trim
            .Dirección = TextBox_Domicilio.Text.Trim
            .Población = TextBox_Poblacion.Text.Trim
            .Provincia = TextBox_Provincia.Text.Trim
            .Codigo_Postal = TextBox_CP.Text.Trim
            .Teléfono = TextBox_Telefono.Text.Trim
            .Movil = TextBox_Movil.Text.Trim
            .E_Mail = TextBox_Email.Text.Trim
            ' Each part is padded to its width so that cargaClienteEditar's fixed Mid positions
            ' find it. An empty bank part would otherwise shift every part after it.
            .Cuenta_Corriente = TextBox_Cliente_CC_IVAN.Text.Trim.PadRight(4) & TextBox_Cliente_CC_Entidad.Text.Trim.PadRight(4) & TextBox_Cliente_CC_Sucursal.Text.Trim.PadRight(4) & TextBox_Cliente_CC_DC.Text.Trim.PadRight(2) & TextBox_Cliente_CC_Cuenta.Text.Trim
            .Interesado_En = Combo_Interesado_en.Text.Trim
            ' The state the lists and the viewer of interest read: a client who has not bought or
            ' rented is interested in what the card says.
            If .SITUACION_CLIENTE Is Nothing OrElse (.SITUACION_CLIENTE.Trim <> "Compra Inmueble" And .SITUACION_CLIENTE.Trim <> "Alquila Inmueble") Then
                Select Case .Interesado_En
                    Case "Venta" : .SITUACION_CLIENTE = "Interesado en Comprar"
                    Case "Alquiler" : .SITUACION_CLIENTE = "Interesado en Alquilar"
                    Case "Venta o Alquiler" : .SITUACION_CLIENTE = "Interesado en Comprar o Alquilar"
                End Select
            End If
            .presupuesto_Desde = TextBox_Entre.Text.Trim
            .presupuesto_Hasta = TextBox_Hasta.Text.Trim
            .avisar = If(CheckBox_Avisar.Checked, "S", "N")
            ' The visit dates are stored as the editors' display text, which cargaClienteEditar
            ' reads back through Fecha_Guardada.
            .Visita_Fecha_Primera_Visita = Date_Fecha1Visita.Text
            .Visita_Fecha_Ultima_Visita = Date_UltimaVisita.Text
            .TipoInmueble_Interesado = Tipos
            .Preferencia_Zona = ComboBox_Zona.Text.Trim
            .Grupo_Cliente = ComboBox_GrupoClientes.Text.Trim
            ' The alert of the panel: "SI" while it has a date.
            .Aviso_SiNo = If(Date_Visita_Fecha.Text = "", "NO", "SI")
            ' The alert's date, hour and text are stored as typed. The alerts list picks them up
            ' through Citas_de_Visitas_y_Avisos.
            .Aviso_Fecha = Date_Visita_Fecha.Text
            .Aviso_Hora = ComboBox_Visita_Hora.Text
            .Aviso_Texto = TextBox_Visita_Texto.Text.Trim
        End With
        Cliente = Sin_Campos_Vacios(Cliente)
        ' The record is written at the number read or assigned above, so a new client is appended
        ' at the end of the file.
        FilePut(Fichero, Cliente, Numero_de_Cliente_al_Abrir)
        FileClose(Fichero)

        ' The service has its own copy of the record type. Every field, including those the card
        ' does not show, passes through LimpiaCaracteres so that no NUL padding is sent.
        Dim xCliente02 As New Servicio_LorleTor.Estructura_Clientes01
        With xCliente02
            .REFERENCIA = LimpiaCaracteres(Cliente.REFERENCIA)
            .REFERENCIA_PROPIA = LimpiaCaracteres(Cliente.REFERENCIA_PROPIA)
            .Nombre_Apellidos = LimpiaCaracteres(Cliente.Nombre_Apellidos)
            .Nif = LimpiaCaracteres(Cliente.Nif)
            .Dirección = LimpiaCaracteres(Cliente.Dirección)
            .Población = LimpiaCaracteres(Cliente.Población)
            .Provincia = LimpiaCaracteres(Cliente.Provincia)
            .Codigo_Postal = LimpiaCaracteres(Cliente.Codigo_Postal)
            .Teléfono = LimpiaCaracteres(Cliente.Teléfono)
            .Fax = LimpiaCaracteres(Cliente.Fax)
            .Movil = LimpiaCaracteres(Cliente.Movil)
            .E_Mail = LimpiaCaracteres(Cliente.E_Mail)
            .Cuenta_Corriente = LimpiaCaracteres(Cliente.Cuenta_Corriente)
            .Borrado = LimpiaCaracteres(Cliente.Borrado)
            .SITUACION_CLIENTE = LimpiaCaracteres(Cliente.SITUACION_CLIENTE)
            .presupuesto_Desde = LimpiaCaracteres(Cliente.presupuesto_Desde)
            .presupuesto_Hasta = LimpiaCaracteres(Cliente.presupuesto_Hasta)
            .NO_UTILIZADO = LimpiaCaracteres(Cliente.NO_UTILIZADO)
            .Visita_Fecha_Primera_Visita = LimpiaCaracteres(Cliente.Visita_Fecha_Primera_Visita)
            .Visita_Fecha_Ultima_Visita = LimpiaCaracteres(Cliente.Visita_Fecha_Ultima_Visita)
            .avisar = LimpiaCaracteres(Cliente.avisar)
            .NOTAS = LimpiaCaracteres(Cliente.NOTAS)
            .TipoInmueble_Interesado = LimpiaCaracteres(Cliente.TipoInmueble_Interesado)
            .Interesado_En = LimpiaCaracteres(Cliente.Interesado_En)
            .Cliente_CONFIRMADO_Situacion = LimpiaCaracteres(Cliente.Cliente_CONFIRMADO_Situacion)
            .Expendiente_numero = LimpiaCaracteres(Cliente.Expendiente_numero)
            .Referencia_Unica_Inmueble = LimpiaCaracteres(Cliente.Referencia_Unica_Inmueble)
            .Alquilo_o_Compro = LimpiaCaracteres(Cliente.Alquilo_o_Compro)
            .Contrato_Alquiler_Desde = LimpiaCaracteres(Cliente.Contrato_Alquiler_Desde)
            .Contrato_Alquiler_Hasta = LimpiaCaracteres(Cliente.Contrato_Alquiler_Hasta)
            .Fecha_Primer_Vencimiento_Alquiler = LimpiaCaracteres(Cliente.Fecha_Primer_Vencimiento_Alquiler)
            .Fecha_de_Compra = LimpiaCaracteres(Cliente.Fecha_de_Compra)
            .Preferencia_Zona = LimpiaCaracteres(Cliente.Preferencia_Zona)
            .Grupo_Cliente = LimpiaCaracteres(Cliente.Grupo_Cliente)
            .Aviso_SiNo = LimpiaCaracteres(Cliente.Aviso_SiNo)
            .Aviso_Fecha = LimpiaCaracteres(Cliente.Aviso_Fecha)
            .Aviso_Hora = LimpiaCaracteres(Cliente.Aviso_Hora)
            .Aviso_Texto = LimpiaCaracteres(Cliente.Aviso_Texto)
            .Vacio = LimpiaCaracteres(Cliente.Vacio)
        End With
        Dim Servicio As New Servicio_LorleTor.Service1
        Servicio.Url = URL_Servicios
        ' The record's REFERENCIA keys the row on the service. The local file has already been
        ' written and closed before this call.
        Servicio.Clientes01_Put(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, Cliente.REFERENCIA, xCliente02, "D")

        ' From now on the documents belong to the saved client's number, even for a new client.
        ' GUARDAR is cleared because the fields now match the stored record.
        Numero_Registro_Documento = Cliente.REFERENCIA
        Tipo_Registro_Documento = "CL"
        Button_Buscar_Inmueble.Visible = True
        CLIENTE_NUEVO_GUARDADO = True
        GUARDAR = False
    End Sub

    Private Sub Button_Grabar_Cliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Grabar_Cliente.Click
        guardaCliente()
        ' Saved for a visit, the client's number goes back to it and the card closes.
        If Asociando_Cliente_a_Visita = True Then
            ' The Long record number is narrowed with CInt for the visit's field.
            NumClienteAsociadoaVisita = CInt(Numero_de_Cliente_al_Abrir)
            Me.Close()
        End If
    End Sub

    Private Sub Button_CerrarBusqueda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CerrarBusqueda.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The properties that suit the saved client, in the viewer of properties of interest.
    ''' </summary>
    Private Sub Button_Buscar_Inmueble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Buscar_Inmueble.Click
        Dim Fichero As Integer = FreeFile()
        ' The client's record is read into the shared CLIENTE_PARA_INTERES before the viewer is
        ' created and shown.
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Clientes01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(CLIENTE_PARA_INTERES))
        FileGet(Fichero, CLIENTE_PARA_INTERES, Numero_de_Cliente_al_Abrir)
        FileClose(Fichero)
        Dim Visor As New frm_Visor_Inmuebles_Interes
        Visor.StartPosition = FormStartPosition.CenterScreen
        Visor.Show()
    End Sub

    ''' <summary>
    ''' The properties the client bought (tab "Inmuebles Comprados") or rented (tab "Inmuebles
    ''' Alquilados"), in the viewer of related properties.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click, SimpleButton2.Click
        Dim Visor As New frmVisorInmueblesRelacionados
        ' Mode 1 is for SimpleButton1 and mode 2 for SimpleButton2. Both modes pass the same
        ' padded reference and the name as typed on the card.
        Visor.modo = If(sender Is SimpleButton1, 1, 2)
        Visor.referenciaCliente = Numero_de_Cliente_al_Abrir.ToString.PadLeft(8, "0")
        Visor.nombreCliente = TextBox_Nombre_Cliente.Text
        Visor.StartPosition = FormStartPosition.CenterScreen
        Visor.Show()
    End Sub

#Region "Visitas del Cliente"
    ''' <summary>
    ''' The client's visits of Visitas01.dat (those not deleted whose client is this one), last
    ''' first.
    ''' </summary>
    Private Sub Carga_Visitas()
        Dim Visita As New Estructura_Visitas01
        Dim Tabla As New DataTable
        ' Each row gets a new Guid as its key, so rows stay distinct even when two visits show the
        ' same data. The visit's own record number travels in NumRegVis.
        Tabla.PrimaryKey = New DataColumn() {Tabla.Columns.Add("ID", GetType(System.Guid))}
        For Each Columna As String In {"Situacion_Visita", "FechaPrevista", "FechaRealizada", "NombreCliente", "InteresadoSINO", "LeGustoSINO", "NumRegCli", "NumRegInm", "NumRegVis"}
            Tabla.Columns.Add(Columna, GetType(System.String))
        Next
        Dim Fichero As Integer = FreeFile()
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Visitas01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Visita))
        ' The loop counts down from the record count to 1, and with an empty file it does not run
        ' at all.
        For Registro As Long = LOF(Fichero) \ Len(Visita) To 1 Step -1
            FileGet(Fichero, Visita, Registro)
            ' A new client (number 0) lists no visits. Val reads the stored number regardless of
            ' padding, so "00000042" equals 42.
            If Numero_de_Cliente_al_Abrir > 0 AndAlso Visita.BORRADO <> BORRADO_SI AndAlso Val(Visita.NumReg_Cliente) = Numero_de_Cliente_al_Abrir Then
                ' The client name shown is the one on the card, not one read from the visit.
                Tabla.Rows.Add(Guid.NewGuid, Visita.Situación_Visita.Trim, Visita.Fecha_Prevista.Trim, Visita.Fecha_Visita.Trim, TextBox_Nombre_Cliente.Text, _
                               Visita.Interesado.Trim, Visita.Le_Gusto.Trim, Visita.NumReg_Cliente.Trim, Visita.NumReg_Inmueble.Trim, Registro.ToString)
            End If
        Next
        FileClose(Fichero)
        GridControl_Lista_Visitas.DataSource = Tabla
    End Sub

    ''' <summary>
    ''' The button and a double click on the grid share this handler.
    ''' </summary>
    Private Sub SimpleButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton10.Click, GridControl_Lista_Visitas.DoubleClick
        Dim Vista As DevExpress.XtraGrid.Views.Base.ColumnView = GridControl_Lista_Visitas.MainView
        ' With no row selected nothing opens. Otherwise the first selected row is used.
        If Vista.GetSelectedRows.Length = 0 Then Exit Sub
        Dim Fila As Integer = Vista.GetSelectedRows.First
        ' The numbers are parsed with Val from the displayed text, so an empty property number
        ' opens with 0.
        Abre_Visita(CInt(Val(Vista.GetRowCellDisplayText(Fila, "NumRegVis"))), CInt(Val(Vista.GetRowCellDisplayText(Fila, "NumRegInm"))))
    End Sub

    Private Sub SimpleButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton11.Click, SimpleButton12.Click
        ' Both new-visit buttons open the card with visit 0 and property 0, tied only to this
        ' client.
        Abre_Visita(0, 0)
    End Sub

    ' The visit card of this client: an existing visit, or a new one (number 0).
    Private Sub Abre_Visita(ByVal Numero_Visita As Integer, ByVal Numero_Inmueble As Integer)
        Dim Ficha_Visita01 As New Ficha_Visita
        ' The numbers are set before Show so that the visit card finds them when it loads.
        Ficha_Visita01.Numero_de_la_Visita_al_Entrar = Numero_Visita
        Ficha_Visita01.Numero_de_Inmueble_al_Entrar = Numero_Inmueble
        Ficha_Visita01.Numero_de_Cliente_al_Entrar = CInt(Numero_de_Cliente_al_Abrir)
        Ficha_Visita01.StartPosition = FormStartPosition.CenterScreen
        Ficha_Visita01.Show()
    End Sub
#End Region

    Private Sub Campos_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Nombre_Cliente.GotFocus, TextBox_Nif.GotFocus, TextBox_Domicilio.GotFocus, TextBox_Poblacion.GotFocus, TextBox_Provincia.GotFocus, TextBox_CP.GotFocus, TextBox_Telefono.GotFocus, TextBox_Movil.GotFocus, TextBox_Email.GotFocus, TextBox_Entre.GotFocus, TextBox_Hasta.GotFocus, TextBox_Cliente_CC_IVAN.GotFocus, TextBox_Cliente_CC_Entidad.GotFocus, TextBox_Cliente_CC_Sucursal.GotFocus, TextBox_Cliente_CC_DC.GotFocus, TextBox_Cliente_CC_Cuenta.GotFocus, Combo_Interesado_en.GotFocus, ComboBox_Zona.GotFocus, ComboBox_GrupoClientes.GotFocus
        ' The field being edited turns beige, and Campos_LostFocus sets it back to white.
        CType(sender, Control).BackColor = Color.Beige
    End Sub

    Private Sub Campos_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Nombre_Cliente.LostFocus, TextBox_Nif.LostFocus, TextBox_Domicilio.LostFocus, TextBox_Poblacion.LostFocus, TextBox_Provincia.LostFocus, TextBox_CP.LostFocus, TextBox_Telefono.LostFocus, TextBox_Movil.LostFocus, TextBox_Email.LostFocus, TextBox_Entre.LostFocus, TextBox_Hasta.LostFocus, TextBox_Cliente_CC_IVAN.LostFocus, TextBox_Cliente_CC_Entidad.LostFocus, TextBox_Cliente_CC_Sucursal.LostFocus, TextBox_Cliente_CC_DC.LostFocus, TextBox_Cliente_CC_Cuenta.LostFocus, Combo_Interesado_en.LostFocus, ComboBox_Zona.LostFocus, ComboBox_GrupoClientes.LostFocus
        CType(sender, Control).BackColor = Color.White
    End Sub

    Private Sub Campos_Cambiados(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Nombre_Cliente.TextChanged, TextBox_Nif.TextChanged, TextBox_Domicilio.TextChanged, TextBox_Poblacion.TextChanged, TextBox_Provincia.TextChanged, TextBox_CP.TextChanged, TextBox_Telefono.TextChanged, TextBox_Movil.TextChanged, TextBox_Email.TextChanged, TextBox_Entre.TextChanged, TextBox_Hasta.TextChanged, TextBox_Cliente_CC_IVAN.TextChanged, TextBox_Cliente_CC_Entidad.TextChanged, TextBox_Cliente_CC_Sucursal.TextChanged, TextBox_Cliente_CC_DC.TextChanged, TextBox_Cliente_CC_Cuenta.TextChanged, Combo_Interesado_en.SelectedIndexChanged, ComboBox_Zona.SelectedIndexChanged, ComboBox_GrupoClientes.SelectedIndexChanged, CheckBox_Avisar.CheckedChanged, Date_Fecha1Visita.EditValueChanged, Date_UltimaVisita.EditValueChanged, CheckedListBox_Tipos_de_Inmuebles.ItemCheck
        ' Any change raises this flag, including checking a type or changing a date, and
        ' guardaCliente clears it.
        GUARDAR = True
    End Sub

    Private Sub Combos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo_Interesado_en.KeyPress, ComboBox_Zona.KeyPress, ComboBox_GrupoClientes.KeyPress
        ' Chosen from the list only.
        e.KeyChar = Chr(0)
    End Sub

#Region "Documentos del Cliente"
    ''' <summary>
    ''' The client's documents in the cloud, newest first: the service answers "name|&|date" blocks
    ''' (the name after the 8-digit number and the type, the date as yyyymmddhhmmss) joined by "|#|".
    ''' Those already downloaded show in green.
    ''' </summary>
    Private Sub Lista_Documentos()
        Dim Servicio_Documentos As New Servicio_LorleTor_Documentos.Service_Documentos
        Servicio_Documentos.Url = URL_Servicios_Documentos
        ' The call passes the order, its long key, "D", and the document number and type, so it
        ' lists only this record's files.
        Dim Lista As String = Servicio_Documentos.Listado_Documentos_C2_SinRegistro_ConFecha(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Numero_Registro_Documento, Tipo_Registro_Documento)
        ListView1.Items.Clear()
        ' Empty pieces, such as the one after a trailing "|#|", are skipped.
        For Each Documento As String In Split(Lista, "|#|")
            If Trim(Documento) = "" Then Continue For
            Dim Partes() As String = Split(Documento, "|&|")
            Dim Icono As Integer
            ' The icon comes from the last four characters, so ".docx" ends in "DOCX" while ".doc"
            ' ends in ".DOC". Any other ending gets icon 3.
            Select Case UCase(Microsoft.VisualBasic.Right(Trim(Partes(0)), 4))
                Case ".BMP" : Icono = 0
                Case ".RTF" : Icono = 1
                Case ".JPG" : Icono = 2
                Case ".PDF" : Icono = 4
                Case ".TXT" : Icono = 6
                Case ".DOC" : Icono = 7
                Case "DOCX" : Icono = 8
                Case Else : Icono = 3
            End Select
            ' The first column is the yyyymmddhhmmss date, whose text order is chronological, so
            ' the descending sort below puts the newest first.
            Dim LvItm = ListView1.Items.Add("   " & Partes(1), Icono)
            ' Starting at character 11 drops the 10-character prefix, so "00000042CLcontrato.pdf"
            ' shows as "contrato.pdf".
            LvItm.SubItems.Add(Mid(Trim(Partes(0)), 11))
            ' The yyyymmddhhmmss value is rearranged into "dd/mm/yyyy/ hh:mm:ss" by fixed Mid
            ' positions.
            LvItm.SubItems.Add(Mid(Partes(1), 7, 2) & "/" & Mid(Partes(1), 5, 2) & "/" & Mid(Partes(1), 1, 4) & "/ " & Mid(Partes(1), 9, 2) & ":" & Mid(Partes(1), 11, 2) & ":" & Mid(Partes(1), 13, 2))
            ' The check uses the full prefixed name, which is how the download leaves the file in
            ' the local documents folder.
            If File.Exists(RUTA_LOCAL_Documentos & "\" & Trim(Partes(0))) Then LvItm.ForeColor = Color.DarkGreen
        Next
        ListView1.Sorting = SortOrder.Descending
        ListView1.Sort()
    End Sub

    ''' <summary>
    ''' Opens the selected document: a Word or RTF one in the document editor, any other with the
    ''' program the system gives it; one not downloaded yet is fetched first.
    ''' </summary>
    Private Sub Button_AbrirDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AbrirDocumento.Click
        Dim Fichero_Seleccionado As String = ""
        For i As Integer = 0 To ListView1.Items.Count - 1
            If ListView1.Items(i).Selected = True Then
                ' SubItems(1) holds the name without its prefix. The first selected item is the
                ' one taken.
                Fichero_Seleccionado = Trim(Limpia(ListView1.Items(i).SubItems(1).Text))
                Exit For
            End If
        Next
        If Fichero_Seleccionado = "" Then Exit Sub
        ' A single download clears DescargandoTodo, which Button_DescargarTodosDocumentos sets for
        ' the Timer5 batch.
        DescargandoTodo = False
        ' The local copy is looked for under the prefixed name. The remote zip has that name plus
        ' ".zip".
        If Not File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Fichero_Seleccionado) Then
            Nombre_Fichero_Corto = Fichero_Seleccionado
            Nombre_Fichero = Numero_Registro_Documento & Tipo_Registro_Documento & Fichero_Seleccionado & ".zip"
            Label_Informacion.Text = "Bajando el Documento " & Nombre_Fichero_Corto & " del Servidor Cloud .... "
            Label_Informacion.Refresh()
            Decarga_el_Documento(Nombre_Fichero)
            ' If no file came out of the download and unzip, nothing opens. Otherwise the list is
            ' rebuilt so the item shows green.
            If Not File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Fichero_Seleccionado) Then Exit Sub
            Lista_Documentos()
        End If

        ' The extension is taken from the last 3 or 4 characters. "DOCX" needs its own test
        ' because its last three characters are "OCX".
        If Microsoft.VisualBasic.Right(Fichero_Seleccionado, 3).ToUpper = "DOC" Or Microsoft.VisualBasic.Right(Fichero_Seleccionado, 3).ToUpper = "RTF" Or Microsoft.VisualBasic.Right(Fichero_Seleccionado, 4).ToUpper = "DOCX" Then
            Dim Edita_Documento As New EditaDocumento
            Edita_Documento.StartPosition = FormStartPosition.CenterScreen
            With Edita_Documento
                ' The editor gets the prefixed name and the folder, with this client's number and
                ' 0 for property, owner and visit.
                .Nombre_Documento = Numero_Registro_Documento & Tipo_Registro_Documento & Fichero_Seleccionado
                .Ruta_de_la_Plantilla = RUTA_LOCAL_Documentos & "\"
                .Es_Plantilla = False
                .Numero_de_Cliente_al_Abrir = CInt(Numero_de_Cliente_al_Abrir)
                .Numero_de_Inmueble_al_Abrir = 0
                .Numero_de_Propietario_al_Abrir = 0
                .Numero_de_Visita_al_Abrir = 0
                .Titulo_Documento_Visita_a_Inmueble_Cliente = Fichero_Seleccionado
                .Numero_Registro_Documento = Numero_Registro_Documento
                .Tipo_Registro_Documento = Tipo_Registro_Documento
                .Impresion_Directa = False
            End With
            Edita_Documento.Show()
            Exit Sub
        End If
        Try
            ' Any other file opens with the program associated with it. A failure shows a message
            ' instead of raising an error.
            Process.Start(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Fichero_Seleccionado)
        Catch ex As Exception
            MsgBox("No se ha podido abrir el fichero", MsgBoxStyle.Information, "Sin Acceso al Fichero")
        End Try
    End Sub

    ''' <summary>
    ''' Fetches the zipped document from the cloud's FTP folder /order/Documentos/ and unzips it into
    ''' the local documents.
    ''' </summary>
    Private Sub Decarga_el_Documento(ByVal Fichero01 As String)
        Dim Local As String = RUTA_LOCAL_Documentos & "\" & Fichero01
        ' The remote path lies under the order's folder, so order 1234 gives "/1234/Documentos/"
        ' followed by the zip name.
        Dim Remoto As String = "/" & PEDIDO_NUMERO & "/Documentos/" & Fichero01
        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.Properties.Maximum = 100
        ProgressBarControl1.Position = 0
        Dim client As New Ftp()
        AddHandler client.TransferProgress, AddressOf client_TransferProgress_Documento
        ' The timeout is 60000 ms, that is 60 s.
        client.Timeout = 60000
        Try
            client.Connect(DOMINIO_FTP)
            client.Login("usuario_ftp", "<FTP_PASSWORD>")
            client.TransferType = FtpTransferType.Binary
            client.TransferMode = FtpTransferMode.Zlib
            ' The remote length is kept so that client_TransferProgress_Documento can turn bytes
            ' into a percentage.
            Tamaño_Fichero = client.GetFileLength(Remoto)
            ' An earlier zip of the same name is deleted before the download.
            If File.Exists(Local) Then File.Delete(Local)
            client.GetFile(Remoto, Local)
        Catch ex As FtpException
            client.Abort()
            MsgBox("No se ha podido bajar el Documento. Error al conectar con el Servidor, posible causa, el servidor esta apagado o sin conexión", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "NO CONECTADO")
            Exit Sub
        End Try
        client.Disconnect()

        Label_Informacion.Text = "Descomprimiendo el Documento " & Nombre_Fichero_Corto & " del Servidor Cloud .... "
        Label_Informacion.Refresh()
        Try
            Using archive As New ZipArchive(Local)
                AddHandler archive.ProgressChanged, AddressOf archive_ProgressChanged
                ' Existing files are overwritten. The entry carries the prefixed name, so it lands
                ' where Lista_Documentos and the opener look for it.
                archive.ExtractAll(RUTA_LOCAL_Documentos, ArchiveActionOnExistingFile.OverwriteAll)
            End Using
        Catch ex As System.Exception
            MsgBox("El documento no se ha podido descomprimir, por estar dañado, Documento: " & Local, MsgBoxStyle.Information, "NO se puede Descomprimir")
        End Try
        ' The zip is deleted whether or not it unzipped.
        If File.Exists(Local) Then File.Delete(Local)
        Label_Informacion.Text = " "
        ProgressBarControl1.Position = 0
    End Sub

    Public Sub client_TransferProgress_Documento(ByVal sender As Object, ByVal e As Rebex.Net.FtpTransferProgressEventArgs)
        ' For example, 512 KB of a 1 MB file gives 50. The value is capped at 100, and nothing is
        ' computed while the size is 0.
        If Tamaño_Fichero > 0 Then ProgressBarControl1.Position = CInt(Math.Min(e.BytesTransferred / Tamaño_Fichero * 100, 100))
        ProgressBarControl1.Refresh()
        ' DoEvents keeps the form painting while the transfer runs on this thread.
        Application.DoEvents()
    End Sub

    Public Sub archive_ProgressChanged(ByVal sender As Object, ByVal e As Rebex.IO.Compression.ZipProgressChangedEventArgs)
        ProgressBarControl1.Position = e.ProgressPercentage
        Application.DoEvents()
    End Sub

    Private Sub Button_DescargarTodosDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DescargarTodosDocumentos.Click
        If ListView1.Items.Count = 0 Then
            MsgBox("NO existen Documentos a Descargar", MsgBoxStyle.Information, "Sin Documentos")
            Exit Sub
        End If
        ' The download runs on the next Timer5 tick.
        DescargandoTodo = True
        ' The batch starts from the first line of the list.
        NumLineaDocumento = 0
        Timer5.Enabled = True
    End Sub

    Private Sub Button_AñadirNuevosDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AñadirNuevosDocumentos.Click
        ' The upload runs on Timer_OpenFile2's tick, after the dialog has closed.
        If OpenFileDialog2.ShowDialog() = DialogResult.OK Then Timer_OpenFile2.Enabled = True
    End Sub

    ''' <summary>
    ''' Each chosen file goes up as a scanned one does: copied to the scan folder, zipped under the
    ''' client's prefix and sent to the cloud by FTP.
    ''' </summary>
    Private Sub Timer_OpenFile2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_OpenFile2.Tick
        ' The timer is turned off first so that the tick runs once for each choice.
        Timer_OpenFile2.Enabled = False
        For Each Elegido As String In OpenFileDialog2.FileNames
            Dim Fichero As String = Path.GetFileName(Elegido)
            ' Each file is copied into the fixed scan folder, overwriting any file of the same
            ' name. Sube_Documento_Scaneado_Proceso then takes it from there by name.
            File.Copy(Elegido, "C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\" & Fichero, True)
            Sube_Documento_Scaneado_Proceso(Fichero)
        Next
    End Sub

    ''' <summary>
    ''' Returns "SIN DOCUMENTO" for a blank name, "ERROR" after any exception, and "OK" once the
    ''' zip, named prefix + name + ".zip" in Ruta_Scan, is written.
    ''' </summary>
    Private Function Comprime_Documento_Scaneado(ByVal NombreFichero As String, ByVal RutayNombreFichero As String, ByVal Ruta_Scan As String) As String
        If Trim(NombreFichero) = "" Then Return "SIN DOCUMENTO"
        Try
            Me.Label_Informacion.Text = "Comprimiendo el Documento nuevo " & NombreFichero
            Me.Label_Informacion.Refresh()
            ' An older zip of the same name is deleted so that the archive starts empty.
            If File.Exists(Ruta_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero & ".zip") Then
                File.Delete(Ruta_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero & ".zip")
            End If
            Using archive As New ZipArchive(Ruta_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero & ".zip")
                AddHandler archive.ProgressChanged, AddressOf archive_ProgressChanged
                ' The zip entry carries the prefixed name, as the download unzips it.
                If File.Exists(Ruta_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero) = False AndAlso File.Exists(RutayNombreFichero) Then Rename(RutayNombreFichero, Ruta_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero)
                ' The prefixed file is the one added, so its entry name matches what
                ' Decarga_el_Documento extracts.
                archive.Add(Ruta_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero)
            End Using
        Catch ex As Exception
            MsgBox("No se ha podido comprimir el Documento nuevo, consulte con nuestro departamento técnico", MsgBoxStyle.Information, "NO COMPRIMIDO")
            Return "ERROR"
        End Try
        Me.Label_Informacion.Text = ""
        Me.ProgressBarControl1.Position = 0
        Return "OK"
    End Function

    ''' <summary>
    ''' Returns "ERROR" on an FTP failure and "OK" otherwise. The label drops the 10-character
    ''' prefix and the 4-character ".zip", so "00000042CLcontrato.pdf.zip" (26 characters) shows
    ''' Mid(…, 11, 12) = "contrato.pdf".
    ''' </summary>
    Private Function Sube_Documento_Scaneado(ByVal NombreFichero As String, ByVal RutayNombreFichero As String) As String
        Me.ProgressBarControl1.Properties.Minimum = 0
        Me.ProgressBarControl1.Properties.Maximum = 100
        Me.ProgressBarControl1.Position = 0
        Dim ftp As New Rebex.Net.Ftp
        ftp.Timeout = 60000
        Try
            Me.Label_Informacion.Text = "Subiendo el Documento " & Mid(NombreFichero, 11, Len(NombreFichero) - 14) & " al Servidor Cloud ..... "
            Me.Label_Informacion.Refresh()
            ftp.Connect(DOMINIO_FTP)
            ftp.Login("usuario_ftp", "<FTP_PASSWORD>")
            ftp.TransferType = FtpTransferType.Binary
            ftp.TransferMode = FtpTransferMode.Zlib
            AddHandler ftp.TransferProgress, AddressOf client_TransferProgress_Documento
            ' The local size is the base of the percentage shown by
            ' client_TransferProgress_Documento.
            Tamaño_Fichero = FileLen(RutayNombreFichero)
            ftp.PutFile(RutayNombreFichero, "/" & PEDIDO_NUMERO & "/Documentos/" & NombreFichero)
            ftp.Disconnect()
        Catch ex As Rebex.Net.FtpException
            MsgBox("No se ha podido subir el Documento. Error al conectar con el Servidor para subir, posible causa, el servidor esta apagado o sin conexión", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "NO CONECTADO")
            Return "ERROR"
        Finally
            ' The client is disposed after both success and failure. On success it has already
            ' disconnected.
            ftp.Dispose()
        End Try
        Me.Label_Informacion.Text = ""
        Return "OK"
    End Function
#End Region

    ' A double click on the client's e-mail writes to it from the user's account.
    Private Sub TextBox_Email_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Email.DoubleClick
        Dim Correo As New EnviarEmail
        ' The address is filled in before the form is shown.
        Correo.TextBox2.Text = TextBox_Email.Text.Trim
        Correo.Show()
    End Sub

End Class
