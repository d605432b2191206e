' The property card's sale and rent workflows (reserve, sell or rent and undo, buyers and tenants
' picked in the clients' forms), the totals the sale and rent fields compute, the owners and
' visits panels, the sale's document templates and the fields that mark the card as changed.

Partial Public Class Ficha_Inmueble

#Region "Campos e Importes"

    ''' <summary>
    ''' Any edit to these general, sale-date, mortgage and rent controls sets GUARDAR, the same flag
    ''' the totals, owners list and reference switch set. Unlike Calcula_Importes_Venta and
    ''' Calcula_Importes_Alquiler, it does not check NoModifica, so it sets the flag even when those
    ''' handlers return early.
    ''' </summary>
    Private Sub Campo_Modificado(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_TituloExplicacionPublicidad.TextChanged, TextBox_ImporteAlquiler.TextChanged, TextBox_ImporteComunidad.TextChanged, Combo_TipoInmueble.TextChanged, ComboBox_Zona.TextChanged, Date_FechaAlta.EditValueChanged,
        TextBox_Situacion_Calle.TextChanged, TextBox_Situacion_Numero.TextChanged, TextBox_Situacion_Portal.TextChanged, TextBox_Situacion_Planta.TextChanged, TextBox_Situacion_Letra.TextChanged, TextBox_Situacion_Localidad.TextChanged, TextBox_Situacion_Provincia.TextChanged,
        TextBox_Caracteristicas_MetrosTotales.TextChanged, TextBox_Caracteristicas_MetrosUtiles.TextChanged, TextBox_Caracteristicas_MetrosConstruidos.TextChanged, TextBox_Caracteristicas_NumDormitorios.TextChanged, TextBox_Caracteristicas_NumGarages.TextChanged, TextBox_Caracteristicas_NumBaños.TextChanged, TextBox_Caracteristicas_NumAseos.TextChanged, TextBox_Caracteristicas_NumTrasteros.TextChanged, TextBox_Caracteristicas_NumAscensores.TextChanged, TextBox_Caracteristicas_AñoConstruccion.TextChanged,
        CheckBox_Caracteristicas_PisoAmueblado.CheckedChanged, CheckBox_Caracteristicas_PisoNuevo.CheckedChanged, RadioButton_Calificacion_A.CheckedChanged, RadioButton_Calificacion_B.CheckedChanged, RadioButton_Calificacion_C.CheckedChanged, RadioButton_Calificacion_D.CheckedChanged, RadioButton_Calificacion_E.CheckedChanged, RadioButton_Calificacion_F.CheckedChanged, RadioButton_Calificacion_G.CheckedChanged, TextBox_EmisionesCO2.TextChanged, TextBox_ConsumoEnergia.TextChanged,
        CheckBox_Instalaciones_Gas.CheckedChanged, CheckBox_Instalaciones_Electricidad.CheckedChanged, CheckBox_Instalaciones_Telefono.CheckedChanged, CheckBox_Instalaciones_Internet.CheckedChanged, CheckBox_Instalaciones_FibraOptica.CheckedChanged, TextBox_Instalaciones_OtrasInstalaciones.TextChanged,
        Date_Venta_FechaVenta.EditValueChanged, Date_Venta_AlContratoDEL.EditValueChanged, Date_Venta_AlContratoAL.EditValueChanged, Date_Venta_EfectosDEL.EditValueChanged, Date_Venta_EfectosAL.EditValueChanged, TextBox_Venta_CuotaHipoteca.TextChanged, TextBox_InteresAnual_Hipoteca.TextChanged, TextBox_NumeroAños_Hipoteca.TextChanged, TextBox_PagosAnuales_Hipoteca.TextChanged,
        Date_Alquiler_FechaContrato.EditValueChanged, Date_Alquiler_FechaDEL.EditValueChanged, Date_Alquiler_FechaAL.EditValueChanged, TextBox_ReservaAlquiler.TextChanged, ComboBox_Alquiler_FormaPago.TextChanged, ComboBox_Alquiler_FormaCobro.TextChanged
        GUARDAR = True
    End Sub

    ' The amount in a field, as Funciones_Globales.Importe reads it.
    Private Function Importe(ByVal Caja As TextBox) As Decimal
        ' Each total below reads its boxes through this, including the boxes this form has just
        ' filled, so every sum works on the two-decimal text already written.
        Return Funciones_Globales.Importe(Caja.Text)
    End Function

    ' The top "Importe Venta" and the sale panel's one are one amount.
    Private Sub TextBox_ImporteVenta_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_ImporteVenta.TextChanged, TextBox_Venta_ImporteVenta.TextChanged
        ' The handler serves both boxes, so the box to update is whichever one did not raise the
        ' event.
        Dim Otro As TextBox = If(sender Is TextBox_ImporteVenta, TextBox_Venta_ImporteVenta, TextBox_ImporteVenta)
        ' Writing only when the texts differ stops the echo. Writing Otro raises Otro's
        ' TextChanged, which comes back here, finds both texts equal and writes nothing, so the
        ' two handlers do not call each other without end.
        If Otro.Text <> CType(sender, TextBox).Text Then Otro.Text = CType(sender, TextBox).Text
        ' The totals are recomputed on each pass, so one edit recomputes them twice: once from the
        ' echo and once here.
        Calcula_Importes_Venta(sender, e)
    End Sub

    ' The payments "amount x instalments" give their totals, which with the reservation and the
    ' mortgage make the sum (red, with "=" at hand, while it is not the sale amount); the VAT, the
    ' total with VAT and the commission come from the sale amount.
    Private Sub Calcula_Importes_Venta(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Venta_Reserva.TextChanged, TextBox_Venta_AlContrato.TextChanged, TextBox_Venta_CuotasAlContrato.TextChanged, TextBox_Venta_Efectos.TextChanged, TextBox_Venta_CuotasEfectos.TextChanged, TextBox_Venta_Hipoteca.TextChanged, TextBox_Venta_PorcentajeIVA.TextChanged, TextBox_PorcenComisionVenta.TextChanged

        ' While NoModifica is set, neither the totals nor the GUARDAR flag change.
        If NoModifica Then Exit Sub
        GUARDAR = True

        ' The top box holds the same text as the sale panel's box because of the handler above, so
        ' either one could be read here.
        Dim Venta As Decimal = Importe(TextBox_ImporteVenta)
        Dim Cuotas As Decimal = Importe(TextBox_Venta_CuotasAlContrato)
        ' A count of zero (empty or not a number) counts as one payment. For example, AlContrato
        ' 1000 with 0 instalments gives 1000.00, and with 3 instalments gives 3000.00. The result
        ' box is not among this handler's events, so writing it does not run the handler again.
        TextBox_Venta_ImporteAlContrato.Text = Format(Importe(TextBox_Venta_AlContrato) * If(Cuotas = 0, 1, Cuotas), "0.00")
        Cuotas = Importe(TextBox_Venta_CuotasEfectos)
        TextBox_Venta_EfectosImporte.Text = Format(Importe(TextBox_Venta_Efectos) * If(Cuotas = 0, 1, Cuotas), "0.00")

        ' Reservation 500 + 3000.00 on contract + 0.00 in bills + mortgage 100000 gives 103500.00.
        ' If the sale amount is 103500, the sum shows in black and the "=" button and its label
        ' are hidden.
        Dim Suma As Decimal = Importe(TextBox_Venta_Reserva) + Importe(TextBox_Venta_ImporteAlContrato) + Importe(TextBox_Venta_EfectosImporte) + Importe(TextBox_Venta_Hipoteca)
        TextBox_Venta_SumaImportes.Text = Format(Suma, "0.00")
        TextBox_Venta_SumaImportes.ForeColor = If(Suma = Venta, Color.Black, Color.Red)
        Button_IgualarImportes.Visible = Suma <> Venta
        Label_IgualarImportes.Visible = Suma <> Venta

        ' VAT and commission come from the sale amount, not from the sum. With a sale of 100000,
        ' VAT 21 and commission 3, the VAT is 21000.00, the total with VAT 121000.00 and the
        ' commission 3000.00.
        Dim IVA As Decimal = Venta * Importe(TextBox_Venta_PorcentajeIVA) / 100
        TextBox_Venta_IVA.Text = Format(IVA, "0.00")
        TextBox_Venta_SumaImportesMasIVA.Text = Format(Venta + IVA, "0.00")
        TextBox_ComisionVenta.Text = Format(Venta * Importe(TextBox_PorcenComisionVenta) / 100, "0.00")

    End Sub

    Private Sub Button_IgualarImportes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_IgualarImportes.Click
        ' Setting the top box raises its TextChanged. That copies the value to the sale panel and
        ' recomputes, so the sum now equals the sale amount and the button hides itself, unless
        ' NoModifica is set.
        TextBox_ImporteVenta.Text = TextBox_Venta_SumaImportes.Text
    End Sub

    ' The receipt is the net rent with the community fees; the commission a share of the net rent.
    Private Sub Calcula_Importes_Alquiler(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Alquiler_ImporteNeto.TextChanged, TextBox_Alquiler_Comunidad.TextChanged, TextBox_Alquiler_InterComunidad.TextChanged, TextBox_PorcentComisionAlquiler.TextChanged

        ' Like the sale totals, this handler neither recomputes nor sets GUARDAR while NoModifica
        ' is set.
        If NoModifica Then Exit Sub
        GUARDAR = True

        ' Net 600 + community 50 + inter-community 20 gives a receipt of 670.00. At 10 percent,
        ' the commission is 60.00 of the 600 net; the fees are not part of the commission base.
        TextBox_Alquiler_TotalRecibo.Text = Format(Importe(TextBox_Alquiler_ImporteNeto) + Importe(TextBox_Alquiler_Comunidad) + Importe(TextBox_Alquiler_InterComunidad), "0.00")
        TextBox_ComisionAlquiler.Text = Format(Importe(TextBox_Alquiler_ImporteNeto) * Importe(TextBox_PorcentComisionAlquiler) / 100, "0.00")

    End Sub

    ' The agency reference is the automatic one (the record number) or the one written.
    Private Sub CheckEdit1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckEdit1.CheckedChanged
        ' Exactly one of the two reference boxes is visible at any time, and the flag is set on
        ' every switch.
        TextBox_ReferenciaAutomatica.Visible = CheckEdit1.Checked
        TextBox_ReferenciaInmobiliaria.Visible = Not CheckEdit1.Checked
        GUARDAR = True
    End Sub

#End Region

#Region "Venta y Alquiler"

    ' A sale needs its date, its amount and a buyer; a reservation a buyer and the reservation.
    Private Function Validar_Venta(ByVal Reserva As Boolean) As Boolean

        ' The result starts True and no check returns early, so every missing field is painted in
        ' one pass rather than only the first one found.
        Validar_Venta = True

        ' When there are no buyers, the message shows and the tab control moves to page index 1,
        ' where the buyers list is edited.
        If ListView_Lista_Compradores.Items.Count = 0 Then
            MsgBox("Para poder poner el Inmueble como " & If(Reserva, "Reserva de Venta", "Vendido") & ", es preciso asignarle al menos un Comprador", MsgBoxStyle.Information, "Faltan Compradores")
            TabControl1.SelectTab(1)
            Validar_Venta = False
        End If

        ' A reservation checks only the reservation amount. A sale checks the sale date and the
        ' sale panel's amount. A blank or whitespace-only Text counts as missing.
        For Each Caja As Control In If(Reserva, New Control() {TextBox_Venta_Reserva}, New Control() {Date_Venta_FechaVenta, TextBox_Venta_ImporteVenta})
            If Caja.Text.Trim = "" Then
                Validar_Venta = False
                ' Missing fields turn light coral, and filled ones go back to white, so red marks
                ' left by an earlier failed attempt are cleared once the field is filled.
                Caja.BackColor = Color.LightCoral
            Else
                Caja.BackColor = Color.White
            End If
        Next

    End Function

    Private Sub ButtonRealizarVenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRealizarVenta.Click

        Me.Cursor = Cursors.WaitCursor

        ' When validation fails, only the field colours and message change, and the cursor is
        ' restored below.
        If Validar_Venta(False) Then

            ' The reserve button is reset to "Reservar Venta" and disabled, so a sale made from a
            ' reserved state leaves no "Quitar Reserva" button behind.
            Button_Reservar_Venta.Text = "Reservar Venta"
            Button_Reservar_Venta.Enabled = False

            ComboBox_situacion_Inmueble.Text = "Vendido"
            ComboBox_situacion_Inmueble.Enabled = False

            ' The situation combo is set to "Vendido" and the clients' step runs before
            ' Guardar_Inmueble is called, so both come before the save.
            Call CambiaEstadoClientesVenta("Realiza Venta")

            Call Guardar_Inmueble()

            PictureBox_Estado.Image = My.Resources.vendido
            PictureBox_Estado.Visible = True

            ' Once sold, the property cannot be rented or sold again until the sale is undone.
            Button_Alquiler.Enabled = False
            ' The sell and undo buttons are enabled in turn, so a property can only go through
            ' sold, undone and sold again in that order.
            ButtonRealizarVenta.Enabled = False
            Button_DeshacerVenta.Enabled = True

        End If

        Me.Cursor = Cursors.Arrow

    End Sub

    Private Sub Button_DeshacerVenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DeshacerVenta.Click

        ' On Cancel nothing changes, not even the cursor.
        If MsgBox("Este procedimiento cambia el estado del inmueble a 'Venta' y el de los clientes implicados en la Venta a 'Interesado en Comprar'. ", MsgBoxStyle.OkCancel, "Confirmación de reversion de venta.") = MsgBoxResult.Ok Then

            Me.Cursor = Cursors.WaitCursor

            Button_Reservar_Venta.Text = "Reservar Venta"
            Button_Reservar_Venta.Enabled = True

            ' The state always returns to "Venta", even when the sale was made from "Venta
            ' Reservado"; any earlier reservation is not restored.
            ComboBox_situacion_Inmueble.Text = "Venta"
            ComboBox_situacion_Inmueble.Enabled = True

            Button_Alquiler.Enabled = True
            PictureBox_Estado.Visible = False
            ButtonRealizarVenta.Enabled = True

            ' The clients' step gets "Deshacer Venta", the counterpart of the "Realiza Venta"
            ' passed when selling, and it runs before the save.
            Call CambiaEstadoClientesVenta("Deshacer Venta")

            Call Guardar_Inmueble()

            ' The undo button is disabled only after the save, so it stays enabled until the save
            ' call has returned.
            Button_DeshacerVenta.Enabled = False

            Me.Cursor = Cursors.Arrow

        End If

    End Sub

    ' Reserves the sale, or takes the reservation off ("Quitar Reserva").
    Private Sub Button_Reservar_Venta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Reservar_Venta.Click
        ' The button works as a toggle keyed on the current situation text. Removing a reservation
        ' needs no validation; setting one needs Validar_Venta(True).
        If ComboBox_situacion_Inmueble.Text = "Venta Reservado" Then
            Reserva("Venta", Button_Reservar_Venta, "Reservar Venta")
        ElseIf Validar_Venta(True) Then
            Reserva("Venta Reservado", Button_Reservar_Venta, "Quitar Reserva")
        End If
    End Sub

    Private Sub Button_Reservar_Alquiler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Reservar_Alquiler.Click
        ' Same toggle for rent. Setting the reservation passes through Validar_Alquiler_Reserva;
        ' removing it does not.
        If ComboBox_situacion_Inmueble.Text = "Alquiler Reservado" Then
            Reserva("Alquiler", Button_Reservar_Alquiler, "Reservar Alquiler")
        ElseIf Validar_Alquiler_Reserva() Then
            Reserva("Alquiler Reservado", Button_Reservar_Alquiler, "Quitar Reserva")
        End If
    End Sub

    Private Sub Reserva(ByVal Situacion As String, ByVal Boton As DevExpress.XtraEditors.SimpleButton, ByVal Texto As String)
        ' The state, the button label and the status picture change together, and the property is
        ' saved at once.
        ComboBox_situacion_Inmueble.Text = Situacion
        Boton.Text = Texto
        PictureBox_Estado.Image = My.Resources.Reservado
        ' The picture always gets the reserved image but is shown only for reserved states. "Venta
        ' Reservado" shows it; "Venta" or "Alquiler" hides it.
        PictureBox_Estado.Visible = Situacion.EndsWith("Reservado")
        Call Guardar_Inmueble()
    End Sub

    ' The buyers chosen in frm_Establecer_Clientes_Venta come back in Lista_Clientes_Compradores.
    Private Sub Button_establecerIntervinientesVenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_establecerIntervinientesVenta.Click

        ' A property number of 0 means the card has no saved record yet, so no client can be
        ' linked to it.
        If Numero_de_Inmueble_al_Abrir = 0 Then
            MsgBox("Antes de poder asignar un Cliente para la compra de este inmueble es preciso que proceda a guardarlo", MsgBoxStyle.Information, "No es posible establecer un cliente comprador en un inmueble no guardado")
            Exit Sub
        End If

        ' The shared list is emptied before the timer starts, so it holds only what the buyers
        ' form writes. The form is opened with Show, not modally, so this method returns at once
        ' and the timer is what picks up the result.
        Lista_Clientes_Compradores = ""
        Timer_Compradores.Enabled = True

        Dim Establecer As New frm_Establecer_Clientes_Venta
        Establecer.StartPosition = FormStartPosition.CenterScreen
        Establecer.Numero_de_Inmueble = Numero_de_Inmueble_al_Abrir
        Establecer.Show()

    End Sub

    ' One more buyer or tenant picked in Gestión_Clientes comes back in Numero_Comprador_Nuevo or
    ' Numero_Inquilino_Nuevo.
    Private Sub Button_NuevoComprador_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NuevoComprador.Click

        If Numero_de_Inmueble_al_Abrir = 0 Then
            MsgBox("Antes de poder asignar un Cliente para la compra de este inmueble es preciso que proceda a guardarlo", MsgBoxStyle.Information, "No es posible establecer un cliente comprador en un inmueble no guardado")
            Exit Sub
        End If

        ' The shared number is cleared before the clients' form opens, so a value left from an
        ' earlier pick is not taken as this one. The timer starts after Show because the form is
        ' not modal.
        Numero_Comprador_Nuevo = ""
        Dim xGestion As New Gestión_Clientes
        xGestion.StartPosition = FormStartPosition.CenterScreen
        xGestion.Button_SeleccionarcomoComprador.Visible = True
        xGestion.Numeri_Inmueble_para_Comprador = Numero_de_Inmueble_al_Abrir
        xGestion.Show()
        Timer_CompradorNuevo.Enabled = True

    End Sub

    Private Sub Button_NuevoInquilino_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_NuevoInquilino.Click

        If Numero_de_Inmueble_al_Abrir = 0 Then
            MsgBox("Antes de poder asignar un Cliente para el alquiler de este inmueble es preciso que proceda a guardarlo", MsgBoxStyle.Information, "No es posible establecer un cliente arrendatario en un inmueble no guardado")
            Exit Sub
        End If

        ' Same steps as for a buyer, using the tenant fields and the tenant selection button.
        Numero_Inquilino_Nuevo = ""
        Dim xGestion As New Gestión_Clientes
        xGestion.StartPosition = FormStartPosition.CenterScreen
        xGestion.Button_SeleccionarcomoInquilion.Visible = True
        xGestion.Numero_Inmueble_para_Inquilino = Numero_de_Inmueble_al_Abrir
        xGestion.Show()
        Timer_InquilinoNuevo.Enabled = True

    End Sub

    ' The clients' form has written the new client into the property's record: the list is read
    ' again from it and the property saved.
    Private Sub Timer_CompradorNuevo_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_CompradorNuevo.Tick
        ' The timer polls until the clients' form writes a non-empty number. The number is used
        ' only as a signal; the list is rebuilt from the stored record.
        If Numero_Comprador_Nuevo = "" Then Exit Sub
        ' The timer stops and the shared value is cleared before the list is rebuilt and the save
        ' runs, so later ticks do nothing.
        Timer_CompradorNuevo.Enabled = False
        Numero_Comprador_Nuevo = ""
        Listar_Compradores()
        ' The save goes through the save button's handler, the same path as a manual save.
        Button_GuardarInmueble_Click(Button_GuardarInmueble, EventArgs.Empty)
    End Sub

    Private Sub Timer_InquilinoNuevo_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_InquilinoNuevo.Tick
        If Numero_Inquilino_Nuevo = "" Then Exit Sub
        Timer_InquilinoNuevo.Enabled = False
        Numero_Inquilino_Nuevo = ""
        Listar_Arrendatarios()
        Button_GuardarInmueble_Click(Button_GuardarInmueble, EventArgs.Empty)
    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        ' Removes the selected buyer.
        Quita_Cliente(ListView_Lista_Compradores)
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' Removes the selected tenant.
        Quita_Cliente(ListView_Lista_Arrendatarios)
    End Sub

    ' The selected buyer or tenant leaves the list and the property is saved without it.
    Private Sub Quita_Cliente(ByVal Lista As ListView)
        ' Nothing is selected, so nothing is removed or saved. With several items selected, only
        ' the first is removed.
        If Lista.SelectedItems.Count = 0 Then Exit Sub
        Lista.SelectedItems(0).Remove()
        Button_GuardarInmueble_Click(Button_GuardarInmueble, EventArgs.Empty)
    End Sub

#End Region

#Region "Propietarios"

    ' An existing owner picked in Gestión_Propietarios comes back in
    ' PROPIETARIO_EXISTENTE_SELECCIONADO.
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' This uses the same poll-by-timer pattern as the buyers, but adding an owner only sets
        ' GUARDAR instead of saving at once.
        PROPIETARIO_EXISTENTE_SELECCIONADO = ""
        Dim Propietarios As New Gestión_Propietarios
        Propietarios.StartPosition = FormStartPosition.CenterScreen
        Propietarios.Agregar_Propietario_a_Inmueble = True
        Propietarios.Numero_Inmueble_para_Agregar = Numero_de_Inmueble_al_Abrir
        Propietarios.Show()
        Timer_propietarioExistente.Enabled = True
    End Sub

    Private Sub Timer_propietarioExistente_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_propietarioExistente.Tick
        If PROPIETARIO_EXISTENTE_SELECCIONADO = "" Then Exit Sub
        Timer_propietarioExistente.Enabled = False
        ' Val turns the text written by the owners form into the owner's number.
        Agrega_Propietario_a_Lista(Val(PROPIETARIO_EXISTENTE_SELECCIONADO))
        PROPIETARIO_EXISTENTE_SELECCIONADO = ""
        GUARDAR = True
    End Sub

    Private Sub ListView_ListaPropietarios_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView_ListaPropietarios.SelectedIndexChanged
        ' Editing and removing work only with a selected owner.
        Button_EditarPropietario.Enabled = ListView_ListaPropietarios.SelectedItems.Count > 0
        Button_Quitar_Propietario.Enabled = ListView_ListaPropietarios.SelectedItems.Count > 0
    End Sub

    Private Sub Button_EditarPropietario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_EditarPropietario.Click
        If ListView_ListaPropietarios.SelectedItems.Count = 0 Then Exit Sub
        Dim Ficha As New Ficha_Propietario
        ' Column 2 of the owners list holds the owner number. The label shows it padded to eight
        ' digits, so "42" becomes "00000042".
        Ficha.Numero_de_Propietario_al_Abrir = Val(ListView_ListaPropietarios.SelectedItems(0).SubItems(2).Text)
        Ficha.Label_NumPropietario.Text = ListView_ListaPropietarios.SelectedItems(0).SubItems(2).Text.PadLeft(8, "0"c)
        Ficha.StartPosition = FormStartPosition.CenterScreen
        Ficha.Show()
    End Sub

    Private Sub Button_Quitar_Propietario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Quitar_Propietario.Click
        If ListView_ListaPropietarios.SelectedItems.Count = 0 Then Exit Sub
        ListView_ListaPropietarios.SelectedItems(0).Remove()
        ' The owners reference string is rebuilt from the owners still listed. The property is not
        ' saved here; only GUARDAR is set.
        CADENA_Propietarios_REFERENCIAS = Carga_Referencias_Propietarios().Trim
        GUARDAR = True
    End Sub

#End Region

#Region "Visitas"

    ' The visits of this property (Data\Visitas01.dat), with the client's name.
    Private Sub Carga_Visitas_Inmueble()

        ' Both files are fixed-length random-access files, so each record length is the Len of its
        ' structure.
        Dim Visita As New Estructura_Visitas01
        Dim Cliente As New Estructura_Clientes01
        Dim Tabla As New DataTable
        Dim Visitas As Integer = FreeFile()

        For Each Campo In {"Situacion_Visita", "FechaPrevista", "FechaRealizada", "NombreCliente", "InteresadoSINO", "LeGustoSINO", "NumRegCli", "NumRegInm", "NumRegVis"}
            Tabla.Columns.Add(Campo)
        Next

        FileClose(Visitas)
        FileOpen(Visitas, RUTA_LOCAL & "\Data\Visitas01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Visita))
        ' FreeFile is called again after the visits file is open, so the clients file gets a
        ' different file number.
        Dim Clientes As Integer = FreeFile()
        FileOpen(Clientes, RUTA_LOCAL & "\Data\Clientes01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Cliente))
        ' The record count is the file length divided by the record length, using integer
        ' division. Records are numbered from 1.
        For Registro = 1 To LOF(Visitas) \ Len(Visita)
            FileGet(Visitas, Visita, Registro)
            ' Deleted visits and visits of other properties are skipped. An unsaved card (number
            ' 0) skips every record, so the grid stays empty.
            If Visita.BORRADO = BORRADO_SI Or Numero_de_Inmueble_al_Abrir = 0 Or Val(Visita.REFERENCIA_Inmueble) <> Numero_de_Inmueble_al_Abrir Then Continue For
            Dim NumCliente As Integer = Val(Visita.REFERENCIA_Cliente)
            Dim Nombre As String = ""
            ' A client is read only when the visit's number is between 1 and the number of client
            ' records. For example, a length of 5000 with 500-byte records allows 1 to 10. Any
            ' other number leaves the name empty.
            If NumCliente > 0 And NumCliente <= LOF(Clientes) / Len(Cliente) Then
                FileGet(Clientes, Cliente, NumCliente)
                Nombre = Dato(Cliente.Nombre_Apellidos)
            End If
            ' Values go in the order of the nine columns added above. NumRegVis keeps the visit's
            ' record number, which the edit button reads back to reopen this visit.
            Tabla.Rows.Add(Dato(Visita.Situación_Visita), Dato(Visita.Fecha_Prevista), Dato(Visita.Fecha_Visita), Nombre, Dato(Visita.Interesado), Dato(Visita.Le_Gusto), NumCliente, Numero_de_Inmueble_al_Abrir, Registro)
        Next
        FileClose(Visitas)
        FileClose(Clientes)

        ' A new table is bound on each call, replacing the previous rows.
        GridControl_Lista_Visitas.DataSource = Tabla

    End Sub

    Private Sub SimpleButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton11.Click, SimpleButton12.Click
        ' Both buttons pass zero for the visit and for the client.
        Abre_Visita(0, 0)
    End Sub

    Private Sub SimpleButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton10.Click
        ' The edit button uses the first selected row and converts its NumRegVis and NumRegCli
        ' display text into numbers with Val.
        Dim Vista As DevExpress.XtraGrid.Views.Base.ColumnView = GridControl_Lista_Visitas.MainView
        If Vista.GetSelectedRows.Length = 0 Then
            MsgBox("Para editar una Visita tiene que seleccionarla en la lista", MsgBoxStyle.Information, "No tenemos ninguna Visita Seleccionada")
            Exit Sub
        End If
        Abre_Visita(Val(Vista.GetRowCellDisplayText(Vista.GetSelectedRows.First, "NumRegVis")), Val(Vista.GetRowCellDisplayText(Vista.GetSelectedRows.First, "NumRegCli")))
    End Sub

    ' The visit card of this property, with its first owner.
    Private Sub Abre_Visita(ByVal Visita As Integer, ByVal Cliente As Integer)
        Dim Ficha As New Ficha_Visita
        Ficha.Numero_de_la_Visita_al_Entrar = Visita
        Ficha.Numero_de_Inmueble_al_Entrar = Numero_de_Inmueble_al_Abrir
        Ficha.Numero_de_Cliente_al_Entrar = Cliente
        ' With no owners listed, the form's first-owner field is not set here.
        If ListView_ListaPropietarios.Items.Count > 0 Then Ficha.Numero_del_Primer_Propietario_al_Entrar = Val(ListView_ListaPropietarios.Items(0).SubItems(2).Text)
        Ficha.StartPosition = FormStartPosition.CenterScreen
        Ficha.Show()
    End Sub

#End Region

#Region "Plantillas de Venta"

    ' Index 3 is the templates page: its buyers, owners and the agency's templates.
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        ' The page is rebuilt each time it is selected, so it reflects the current buyers and
        ' owners lists.
        If TabControl1.SelectedIndex <> 3 Then Exit Sub

        ComboBox_Compradores.Properties.Items.Clear()
        For Each Comprador As ListViewItem In ListView_Lista_Compradores.Items
            ' The buyer combo shows the names from column 0, and the buyer numbers sit in column
            ' 1.
            ComboBox_Compradores.Properties.Items.Add(Comprador.SubItems(0).Text.Trim)
        Next
        If ComboBox_Compradores.Properties.Items.Count > 0 Then
            ComboBox_Compradores.SelectedIndex = 0
            ' Selecting index 0 also raises the combo's change handler. The explicit assignment
            ' sets the same first buyer directly.
            Comprador_Seleccionado_para_Documentacion = Val(ListView_Lista_Compradores.Items(0).SubItems(1).Text)
        End If

        ComboBox_PropietariosVent.Properties.Items.Clear()
        For Each Propietario As ListViewItem In ListView_ListaPropietarios.Items
            ComboBox_PropietariosVent.Properties.Items.Add(Propietario.SubItems(0).Text.Trim)
        Next
        If ComboBox_PropietariosVent.Properties.Items.Count > 0 Then
            ComboBox_PropietariosVent.SelectedIndex = 0
            ' Owner numbers are read from column 2, unlike buyer numbers, which are in column 1.
            Propietario_Seleccionado_para_Documentacion = Val(ListView_ListaPropietarios.Items(0).SubItems(2).Text)
        End If

        Dim Servicio As New Servicio_LorleTor.Service1
        Servicio.Url = URL_Servicios
        ListView_ModelosDocumentosInmobiliaria.Items.Clear()
        ' The service returns the template names in one "|"-separated string. Each name goes into
        ' the second column of an item with empty text and image 0.
        For Each Modelo In Split(Servicio.Devuelve_Lista_Modelos_Documentos_Inmobiliaria(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D"), "|")
            ListView_ModelosDocumentosInmobiliaria.Items.Add("", 0).SubItems.Add(Modelo)
        Next

    End Sub

    Private Sub ComboBox_Compradores_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Compradores.SelectedIndexChanged
        For Each Comprador As ListViewItem In ListView_Lista_Compradores.Items
            ' Matching is by trimmed name. With two buyers of the same name, the first one in the
            ' list is chosen.
            If Comprador.SubItems(0).Text.Trim = ComboBox_Compradores.Text.Trim Then
                Comprador_Seleccionado_para_Documentacion = Val(Comprador.SubItems(1).Text)
                Exit For
            End If
        Next
    End Sub

    ' The sale template chosen, with its buyer and owner, in the document editor.
    Private Sub SimpleButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton13.Click
        ' Nothing happens until Docu02 holds a template name.
        If Docu02 = "" Then Exit Sub
        Cursor = Cursors.WaitCursor
        ' The template is downloaded before the editor opens, and the wait cursor is shown only
        ' during the download.
        Descarga_TipoDocumento_Inmobiliaria(Docu02)
        Cursor = Cursors.Default

        Dim myEdita As New EditaDocumento
        myEdita.StartPosition = FormStartPosition.CenterScreen
        With myEdita
            .Nombre_Documento = Docu02
            .Ruta_de_la_Plantilla = Ruta & "Contratos_Documentos_Inmobiliaria\"
            .Es_Plantilla = False
            ' The editor gets the buyer and owner chosen on the templates page, this property, and
            ' a visit of 0.
            .Numero_de_Cliente_al_Abrir = Comprador_Seleccionado_para_Documentacion
            .Numero_de_Inmueble_al_Abrir = Numero_de_Inmueble_al_Abrir
            .Numero_de_Propietario_al_Abrir = Propietario_Seleccionado_para_Documentacion
            .Numero_de_Visita_al_Abrir = 0
            .Titulo_Documento_Visita_a_Inmueble_Cliente = ""
            .Numero_Registro_Documento = Numero_Registro_Documento
            .Tipo_Registro_Documento = Tipo_Registro_Documento
            .Impresion_Directa = False
        End With
        myEdita.Show()
    End Sub

#End Region

End Class
