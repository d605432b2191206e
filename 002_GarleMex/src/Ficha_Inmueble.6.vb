' Manages the rental part of a property record form: it checks that rental or reservation data is
' complete, then updates the status of the clients listed on the form. The button handlers
' validate first, update each listed client, call Guardar_Inmueble and then switch which buttons
' are enabled. Each client update reads a fixed-length record from Clientes01.dat under Ruta,
' changes its status fields, sends a cleaned copy to the remote service at URL_Servicios and
' writes the record back. Tenants can only be assigned once Numero_de_Inmueble_al_Abrir is
' non-zero.
Imports GarleMex.Servicio_LorleTor

Partial Public Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    'para recoger el numero al abrir el inmueble

#Region "Compra Venta"
    ''' <summary>
    ''' Returns False if any rental check fails, and never exits early, so every empty field is
    ''' marked LightCoral in one pass. Fields that pass are reset to White, which clears marks from
    ''' an earlier attempt. Each failing check also selects a tab, so the last failure decides which
    ''' tab shows: with no tenants and an empty total, tab 1 is selected and then tab 0, leaving tab
    ''' 0 visible.
    ''' </summary>
    Private Function Validar_Alquiler() As Boolean

        'para validar los datos del Alquiler del inmueble

        Validar_Alquiler = True

        'Fecha del Contrato
        If Me.Date_Alquiler_FechaContrato.Text = "" Then
            ' The result starts as True and is only ever set to False afterwards, so a single
            ' failed check makes the whole result False.
            Validar_Alquiler = False
            Me.Date_Alquiler_FechaContrato.BackColor = Color.LightCoral
            Me.TabAlquiler.SelectTab(0)
        Else
            Me.Date_Alquiler_FechaContrato.BackColor = Color.White
        End If

        'Fecha entrada en vigor del contrato AL
        If Me.Date_Alquiler_FechaDEL.Text = "" Then
            Validar_Alquiler = False
            Me.Date_Alquiler_FechaDEL.BackColor = Color.LightCoral
            Me.TabAlquiler.SelectTab(0)
        Else
            Me.Date_Alquiler_FechaDEL.BackColor = Color.White
        End If

        'Fecha expiracion
        If Me.Date_Alquiler_FechaAL.Text = "" Then
            Validar_Alquiler = False
            Me.Date_Alquiler_FechaAL.BackColor = Color.LightCoral
            Me.TabAlquiler.SelectTab(0)
        Else
            Me.Date_Alquiler_FechaAL.BackColor = Color.White
        End If

        'Arrendatarios Alquiler
        If Me.ListView_Lista_Arrendatarios.Items.Count = 0 Then
            ' This check shows a message box instead of colouring a control. It counts the rows of
            ' ListView_Lista_Arrendatarios, the same list that CambiaEstadoClientesAlquiler later
            ' walks to update each tenant.
            MsgBox("Para poder poner el Inmueble como Alquilado, es preciso asignarle al menos un Inquilino", MsgBoxStyle.Information, "Faltan Arrendatarios")
            Me.TabAlquiler.SelectTab(1)
            Validar_Alquiler = False
        End If

        'total recibo mensual
        If Me.TextBox_Alquiler_TotalRecibo.Text = "" Then
            Validar_Alquiler = False
            Me.TextBox_Alquiler_TotalRecibo.BackColor = Color.LightCoral
            Me.TabAlquiler.SelectTab(0)
        Else
            ' Non-empty text that is not a number, or a total of zero, counts as missing.
            If Not IsNumeric(Me.TextBox_Alquiler_TotalRecibo.Text) OrElse CDec(Me.TextBox_Alquiler_TotalRecibo.Text) = 0 Then
                ' Reached for text like "abc", which IsNumeric rejects and OrElse keeps away from
                ' CDec, or for "0", which is numeric but converts to zero; "850" passes both tests
                ' and takes the White branch.
                Validar_Alquiler = False
                Me.TextBox_Alquiler_TotalRecibo.BackColor = Color.LightCoral
                Me.TabAlquiler.SelectTab(0)
            Else
                Me.TextBox_Alquiler_TotalRecibo.BackColor = Color.White
            End If
        End If

    End Function

    ''' <summary>
    ''' Follows the pattern of Validar_Alquiler for a rental reservation. It needs at least one
    ''' tenant, a reservation text and a non-zero numeric monthly total, and does not check the
    ''' three contract dates.
    ''' </summary>
    Private Function Validar_Alquiler_Reserva() As Boolean

        'para validar los datos del Alquiler del inmueble

        Validar_Alquiler_Reserva = True

        'Arrendatarios Alquiler
        If Me.ListView_Lista_Arrendatarios.Items.Count = 0 Then
            MsgBox("Para poder poner el Inmueble Reserva de Alquiler, es preciso asignarle al menos un Inquilino", MsgBoxStyle.Information, "Faltan Arrendatarios")
            Me.TabAlquiler.SelectTab(1)
            Validar_Alquiler_Reserva = False
        End If

        ' An empty reservation text only changes its colour and leaves the selected tab as it is.
        ' Any non-empty text passes, numeric or not.
        If Me.TextBox_ReservaAlquiler.Text = "" Then
            Validar_Alquiler_Reserva = False
            Me.TextBox_ReservaAlquiler.BackColor = Color.LightCoral
        Else
            Me.TextBox_ReservaAlquiler.BackColor = Color.White
        End If

        'total recibo mensual
        If Me.TextBox_Alquiler_TotalRecibo.Text = "" Then
            Validar_Alquiler_Reserva = False
            Me.TextBox_Alquiler_TotalRecibo.BackColor = Color.LightCoral
            Me.TabAlquiler.SelectTab(0)
        Else
            ' Same numeric rule as in Validar_Alquiler: "abc" and "0" are rejected and "850" is
            ' accepted.
            If Not IsNumeric(Me.TextBox_Alquiler_TotalRecibo.Text) OrElse CDec(Me.TextBox_Alquiler_TotalRecibo.Text) = 0 Then
                Validar_Alquiler_Reserva = False
                Me.TextBox_Alquiler_TotalRecibo.BackColor = Color.LightCoral
                Me.TabAlquiler.SelectTab(0)
            Else
                Me.TextBox_Alquiler_TotalRecibo.BackColor = Color.White
            End If
        End If

    End Function

    ''' <summary>
    ''' Sets the buyers in ListView_Lista_Compradores to a bought or back-to-interested status,
    ''' chosen by op. For each row it reads the client record from the random-access file, changes
    ''' the two status fields, pushes a cleaned copy to the service and writes the record back. Any
    ''' other op leaves the status fields as read, but each record is still sent and rewritten.
    ''' </summary>
    Private Function CambiaEstadoClientesVenta(ByVal op As String) As Boolean

        ' xCliente01 is the record read from and written to the file. xCliente02 is the copy sent
        ' to the service; it is created once and refilled for each client.
        Dim xCliente01 As Estructura_Clientes01
        Dim xCliente02 As New Servicio_LorleTor.Estructura_Clientes01
        Dim nCliente As Integer
        Dim i As Integer
        Dim FicheroEntrada As Integer
        Dim RutaBasedatos As String

        Dim Servicio As New Servicio_LorleTor.Service1
        Servicio.Url = URL_Servicios

        ' The result stays False unless the loop finishes. An exception inside the loop leaves
        ' through the Finally block without reaching the True assignment.
        CambiaEstadoClientesVenta = False

        xCliente01 = Nothing

        RutaBasedatos = Ruta & "Data\" & "Clientes01.dat"
        ' FreeFile returns a file number that is not in use, and the FileClose below runs on it
        ' before the open.
        FicheroEntrada = FreeFile() ' numero de fichero

        'realiza la apertura
        FileClose(FicheroEntrada)
        ' Len(xCliente01) serves as the record length here and as the divisor for the record count
        ' below, so FileGet and FilePut address whole records by their 1-based number.
        FileOpen(FicheroEntrada, RutaBasedatos, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(xCliente01))
        Try

        'carga la lista
        For i = 0 To Me.ListView_Lista_Compradores.Items.Count - 1

            ' Column 1 of each row holds the client number as text. Val reads its leading digits,
            ' so an empty or non-numeric cell gives 0, which the range check skips.
            nCliente = Val(ListView_Lista_Compradores.Items(i).SubItems.Item(1).Text)

            ' LOF divided by the record length is the number of records. With 5 records, client
            ' numbers 1 to 5 are processed, while 0 or 6 are skipped without any message.
            If nCliente > 0 And nCliente <= LOF(FicheroEntrada) / Len(xCliente01) Then

                'carga el Cliente
                FileGet(FicheroEntrada, xCliente01, nCliente)

                ' op must match one of these exact strings. Only the SITUACION_CLIENTE values are
                ' padded to the record field's length.
                Select Case op

                    Case "Realiza Venta"
                        xCliente01.SITUACION_CLIENTE = "Compra Inmueble".PadRight(Len(xCliente01.SITUACION_CLIENTE), " ")
                        xCliente01.Interesado_En = "Finalizo Compra"

                    Case "Deshacer Venta"
                        xCliente01.SITUACION_CLIENTE = "Interesado en Comprar".PadRight(Len(xCliente01.SITUACION_CLIENTE), " ")
                        xCliente01.Interesado_En = "Venta"

                End Select

                'actualiza en el servidor
                With xCliente02
                    ' Every field passes through LimpiaCaracteres, is trimmed and is padded to Len
                    ' of the matching xCliente02 field. The service therefore receives the whole
                    ' record, including the status just changed, and not only the two status
                    ' fields.
                    .Alquilo_o_Compro = LimpiaCaracteres(xCliente01.Alquilo_o_Compro).Trim.PadRight(Len(.Alquilo_o_Compro), " ")
                    .avisar = LimpiaCaracteres(xCliente01.avisar).Trim.PadRight(Len(.avisar), " ")
                    .Borrado = LimpiaCaracteres(xCliente01.Borrado).Trim.PadRight(Len(.Borrado), " ")
                    .Cliente_CONFIRMADO_Situacion = LimpiaCaracteres(xCliente01.Cliente_CONFIRMADO_Situacion).Trim.PadRight(Len(.Cliente_CONFIRMADO_Situacion), " ")
                    .Codigo_Postal = LimpiaCaracteres(xCliente01.Codigo_Postal).Trim.PadRight(Len(.Codigo_Postal), " ")
                    .Contrato_Alquiler_Desde = LimpiaCaracteres(xCliente01.Contrato_Alquiler_Desde).Trim.PadRight(Len(.Contrato_Alquiler_Desde), " ")
                    .Contrato_Alquiler_Hasta = LimpiaCaracteres(xCliente01.Contrato_Alquiler_Hasta).Trim.PadRight(Len(.Contrato_Alquiler_Hasta), " ")
                    .Cuenta_Corriente = LimpiaCaracteres(xCliente01.Cuenta_Corriente).Trim.PadRight(Len(.Cuenta_Corriente), " ")
                    .Dirección = LimpiaCaracteres(xCliente01.Dirección).Trim.PadRight(Len(.Dirección), " ")
                    .E_Mail = LimpiaCaracteres(xCliente01.E_Mail).Trim.PadRight(Len(.E_Mail), " ")
                    .Expendiente_numero = LimpiaCaracteres(xCliente01.Expendiente_numero).Trim.PadRight(Len(.Expendiente_numero), " ")
                    .Fax = LimpiaCaracteres(xCliente01.Fax).Trim.PadRight(Len(.Fax), " ")
                    .Fecha_de_Compra = LimpiaCaracteres(xCliente01.Fecha_de_Compra).Trim.PadRight(Len(.Fecha_de_Compra), " ")
                    .Fecha_Primer_Vencimiento_Alquiler = LimpiaCaracteres(xCliente01.Fecha_Primer_Vencimiento_Alquiler).Trim.PadRight(Len(.Fecha_Primer_Vencimiento_Alquiler), " ")
                    .Interesado_En = LimpiaCaracteres(xCliente01.Interesado_En).Trim.PadRight(Len(.Interesado_En), " ")
                    .Movil = LimpiaCaracteres(xCliente01.Movil).Trim.PadRight(Len(.Movil), " ")
                    .Nif = LimpiaCaracteres(xCliente01.Nif).Trim.PadRight(Len(.Nif), " ")
                    .NO_UTILIZADO = LimpiaCaracteres(xCliente01.NO_UTILIZADO).Trim.PadRight(Len(.NO_UTILIZADO), " ")
                    .Nombre_Apellidos = LimpiaCaracteres(xCliente01.Nombre_Apellidos).Trim.PadRight(Len(.Nombre_Apellidos), " ")
                    .NOTAS = LimpiaCaracteres(xCliente01.NOTAS).Trim.PadRight(Len(.NOTAS), " ")
                    .Población = LimpiaCaracteres(xCliente01.Población).Trim.PadRight(Len(.Población), " ")
                    .presupuesto_Desde = LimpiaCaracteres(xCliente01.presupuesto_Desde).Trim.PadRight(Len(.presupuesto_Desde), " ")
                    .presupuesto_Hasta = LimpiaCaracteres(xCliente01.presupuesto_Hasta).Trim.PadRight(Len(.presupuesto_Hasta), " ")
                    .Provincia = LimpiaCaracteres(xCliente01.Provincia).Trim.PadRight(Len(.Provincia), " ")
                    .REFERENCIA = LimpiaCaracteres(xCliente01.REFERENCIA).Trim.PadRight(Len(.REFERENCIA), " ")
                    .REFERENCIA_PROPIA = LimpiaCaracteres(xCliente01.REFERENCIA_PROPIA).Trim.PadRight(Len(.REFERENCIA_PROPIA), " ")
                    .Referencia_Unica_Inmueble = LimpiaCaracteres(xCliente01.Referencia_Unica_Inmueble).Trim.PadRight(Len(.Referencia_Unica_Inmueble), " ")
                    .SITUACION_CLIENTE = LimpiaCaracteres(xCliente01.SITUACION_CLIENTE).Trim.PadRight(Len(.SITUACION_CLIENTE), " ")
                    .Teléfono = LimpiaCaracteres(xCliente01.Teléfono).Trim.PadRight(Len(.Teléfono), " ")
                    .TipoInmueble_Interesado = LimpiaCaracteres(xCliente01.TipoInmueble_Interesado).Trim.PadRight(Len(.TipoInmueble_Interesado), " ")
                    .Vacio = LimpiaCaracteres(xCliente01.Vacio).Trim.PadRight(Len(.Vacio), " ")
                    .Visita_Fecha_Primera_Visita = LimpiaCaracteres(xCliente01.Visita_Fecha_Primera_Visita).Trim.PadRight(Len(.Visita_Fecha_Primera_Visita), " ")
                    .Visita_Fecha_Ultima_Visita = LimpiaCaracteres(xCliente01.Visita_Fecha_Ultima_Visita).Trim.PadRight(Len(.Visita_Fecha_Ultima_Visita), " ")
                    .Preferencia_Zona = LimpiaCaracteres(xCliente01.Preferencia_Zona).Trim.PadRight(Len(.Preferencia_Zona), " ")
                    .Grupo_Cliente = LimpiaCaracteres(xCliente01.Grupo_Cliente).Trim.PadRight(Len(.Grupo_Cliente), " ")
                End With

                ' The server copy is sent before the local FilePut. If the call throws, this
                ' client's local record is not rewritten, clients already handled stay changed in
                ' both places, and Finally still closes the file.
                Servicio.Clientes01_Put(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, nCliente.ToString, xCliente02, "D")

                'realiza la grabacion
                FilePut(FicheroEntrada, xCliente01, nCliente)

            End If

        Next i

        Finally
            'cierra el fichero
            FileClose(FicheroEntrada)
        End Try

        CambiaEstadoClientesVenta = True

    End Function

    ''' <summary>
    ''' Runs the same steps as CambiaEstadoClientesVenta over the tenants in
    ''' ListView_Lista_Arrendatarios. "Pone Alquilado" marks them as renters, and "Quita Alquiler"
    ''' returns them to interested in renting.
    ''' </summary>
    Private Function CambiaEstadoClientesAlquiler(ByVal op As String) As Boolean

        Dim xCliente01 As Estructura_Clientes01
        Dim xCliente02 As New Servicio_LorleTor.Estructura_Clientes01
        Dim nCliente As Integer
        Dim i As Integer
        Dim FicheroEntrada As Integer
        Dim RutaBasedatos As String

        Dim Servicio As New Servicio_LorleTor.Service1
        Servicio.Url = URL_Servicios

        CambiaEstadoClientesAlquiler = False

        xCliente01 = Nothing

        RutaBasedatos = Ruta & "Data\" & "Clientes01.dat"
        FicheroEntrada = FreeFile() ' numero de fichero

        'realiza la apertura
        FileClose(FicheroEntrada)
        FileOpen(FicheroEntrada, RutaBasedatos, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(xCliente01))
        Try

        'carga la lista
        For i = 0 To Me.ListView_Lista_Arrendatarios.Items.Count - 1

            nCliente = Val(ListView_Lista_Arrendatarios.Items(i).SubItems.Item(1).Text)

            ' Same bounds rule as in the sale version: a row numbered 0 or beyond the last record
            ' is skipped.
            If nCliente > 0 And nCliente <= LOF(FicheroEntrada) / Len(xCliente01) Then

                'carga el Cliente
                FileGet(FicheroEntrada, xCliente01, nCliente)

                Select Case op

                    Case "Pone Alquilado"
                        xCliente01.SITUACION_CLIENTE = "Alquila Inmueble".PadRight(Len(xCliente01.SITUACION_CLIENTE), " ")
                        xCliente01.Interesado_En = "Finalizo Alquiler"

                    Case "Quita Alquiler"
                        xCliente01.SITUACION_CLIENTE = "Interesado en Alquilar".PadRight(Len(xCliente01.SITUACION_CLIENTE), " ")
                        xCliente01.Interesado_En = "Alquiler"

                End Select

                'actualiza en el servidor
                With xCliente02
                    .Alquilo_o_Compro = LimpiaCaracteres(xCliente01.Alquilo_o_Compro).Trim.PadRight(Len(.Alquilo_o_Compro), " ")
                    .avisar = LimpiaCaracteres(xCliente01.avisar).Trim.PadRight(Len(.avisar), " ")
                    .Borrado = LimpiaCaracteres(xCliente01.Borrado).Trim.PadRight(Len(.Borrado), " ")
                    .Cliente_CONFIRMADO_Situacion = LimpiaCaracteres(xCliente01.Cliente_CONFIRMADO_Situacion).Trim.PadRight(Len(.Cliente_CONFIRMADO_Situacion), " ")
                    .Codigo_Postal = LimpiaCaracteres(xCliente01.Codigo_Postal).Trim.PadRight(Len(.Codigo_Postal), " ")
                    .Contrato_Alquiler_Desde = LimpiaCaracteres(xCliente01.Contrato_Alquiler_Desde).Trim.PadRight(Len(.Contrato_Alquiler_Desde), " ")
                    .Contrato_Alquiler_Hasta = LimpiaCaracteres(xCliente01.Contrato_Alquiler_Hasta).Trim.PadRight(Len(.Contrato_Alquiler_Hasta), " ")
                    .Cuenta_Corriente = LimpiaCaracteres(xCliente01.Cuenta_Corriente).Trim.PadRight(Len(.Cuenta_Corriente), " ")
                    .Dirección = LimpiaCaracteres(xCliente01.Dirección).Trim.PadRight(Len(.Dirección), " ")
                    .E_Mail = LimpiaCaracteres(xCliente01.E_Mail).Trim.PadRight(Len(.E_Mail), " ")
                    .Expendiente_numero = LimpiaCaracteres(xCliente01.Expendiente_numero).Trim.PadRight(Len(.Expendiente_numero), " ")
                    .Fax = LimpiaCaracteres(xCliente01.Fax).Trim.PadRight(Len(.Fax), " ")
                    .Fecha_de_Compra = LimpiaCaracteres(xCliente01.Fecha_de_Compra).Trim.PadRight(Len(.Fecha_de_Compra), " ")
                    .Fecha_Primer_Vencimiento_Alquiler = LimpiaCaracteres(xCliente01.Fecha_Primer_Vencimiento_Alquiler).Trim.PadRight(Len(.Fecha_Primer_Vencimiento_Alquiler), " ")
                    .Interesado_En = LimpiaCaracteres(xCliente01.Interesado_En).Trim.PadRight(Len(.Interesado_En), " ")
                    .Movil = LimpiaCaracteres(xCliente01.Movil).Trim.PadRight(Len(.Movil), " ")
                    .Nif = LimpiaCaracteres(xCliente01.Nif).Trim.PadRight(Len(.Nif), " ")
                    .NO_UTILIZADO = LimpiaCaracteres(xCliente01.NO_UTILIZADO).Trim.PadRight(Len(.NO_UTILIZADO), " ")
                    .Nombre_Apellidos = LimpiaCaracteres(xCliente01.Nombre_Apellidos).Trim.PadRight(Len(.Nombre_Apellidos), " ")
                    .NOTAS = LimpiaCaracteres(xCliente01.NOTAS).Trim.PadRight(Len(.NOTAS), " ")
                    .Población = LimpiaCaracteres(xCliente01.Población).Trim.PadRight(Len(.Población), " ")
                    .presupuesto_Desde = LimpiaCaracteres(xCliente01.presupuesto_Desde).Trim.PadRight(Len(.presupuesto_Desde), " ")
                    .presupuesto_Hasta = LimpiaCaracteres(xCliente01.presupuesto_Hasta).Trim.PadRight(Len(.presupuesto_Hasta), " ")
                    .Provincia = LimpiaCaracteres(xCliente01.Provincia).Trim.PadRight(Len(.Provincia), " ")
                    .REFERENCIA = LimpiaCaracteres(xCliente01.REFERENCIA).Trim.PadRight(Len(.REFERENCIA), " ")
                    .REFERENCIA_PROPIA = LimpiaCaracteres(xCliente01.REFERENCIA_PROPIA).Trim.PadRight(Len(.REFERENCIA_PROPIA), " ")
                    .Referencia_Unica_Inmueble = LimpiaCaracteres(xCliente01.Referencia_Unica_Inmueble).Trim.PadRight(Len(.Referencia_Unica_Inmueble), " ")
                    .SITUACION_CLIENTE = LimpiaCaracteres(xCliente01.SITUACION_CLIENTE).Trim.PadRight(Len(.SITUACION_CLIENTE), " ")
                    .Teléfono = LimpiaCaracteres(xCliente01.Teléfono).Trim.PadRight(Len(.Teléfono), " ")
                    .TipoInmueble_Interesado = LimpiaCaracteres(xCliente01.TipoInmueble_Interesado).Trim.PadRight(Len(.TipoInmueble_Interesado), " ")
                    .Vacio = LimpiaCaracteres(xCliente01.Vacio).Trim.PadRight(Len(.Vacio), " ")
                    .Visita_Fecha_Primera_Visita = LimpiaCaracteres(xCliente01.Visita_Fecha_Primera_Visita).Trim.PadRight(Len(.Visita_Fecha_Primera_Visita), " ")
                    .Visita_Fecha_Ultima_Visita = LimpiaCaracteres(xCliente01.Visita_Fecha_Ultima_Visita).Trim.PadRight(Len(.Visita_Fecha_Ultima_Visita), " ")
                    .Preferencia_Zona = LimpiaCaracteres(xCliente01.Preferencia_Zona).Trim.PadRight(Len(.Preferencia_Zona), " ")
                    .Grupo_Cliente = LimpiaCaracteres(xCliente01.Grupo_Cliente).Trim.PadRight(Len(.Grupo_Cliente), " ")
                End With

                ' As in the sale version, the server is updated first and the local file second,
                ' so a failing service call leaves this tenant's local record unchanged.
                Servicio.Clientes01_Put(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, nCliente.ToString, xCliente02, "D")

                'realiza la grabacion
                FilePut(FicheroEntrada, xCliente01, nCliente)

            End If

        Next i

        Finally
            'cierra el fichero
            FileClose(FicheroEntrada)
        End Try

        ' The rental handlers below call this with Call and ignore the result.
        CambiaEstadoClientesAlquiler = True

    End Function

    ''' <summary>
    ''' Opens client management in tenant-selection mode for this property. An unsaved property has
    ''' number 0 and is refused first, since 0 would be the number passed to the selection form.
    ''' </summary>
    Private Sub Button_establecer_Arrendatarios_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_establecer_Arrendatarios.Click

        If Me.Numero_de_Inmueble_al_Abrir = 0 Then
            MsgBox("Antes de poder asignar un Cliente para el alquiler de este inmueble es preciso que proceda a guardarlo", MsgBoxStyle.Information, "No es posible establecer un cliente arrendatario en un inmueble no guardado")
            Exit Sub
        End If

        'muestra la gestion de clientes para poder seleccionar un inquilino
        Me.Timer_Arrendatarios.Enabled = True
        ' Lista_Clientes_Arrendatarios and Numero_Inquilino_Nuevo are cleared before the selection
        ' form opens, so any value they hold later was set after this click.
        Lista_Clientes_Arrendatarios = ""

        Dim xGestion As New Gestión_Clientes
        xGestion.StartPosition = FormStartPosition.CenterScreen
        xGestion.Button_SeleccionarcomoInquilion.Visible = True
        xGestion.Numero_Inmueble_para_Inquilino = Me.Numero_de_Inmueble_al_Abrir
        ' Show returns at once, unlike ShowDialog, so this handler ends while the selection form
        ' stays open and the timers keep running.
        xGestion.Show()

        'iniciamos la variable para saber si existen nuevos arrendatarios
        Numero_Inquilino_Nuevo = ""
        Me.Timer_InquilinoNuevo.Enabled = True

    End Sub

    ''' <summary>
    ''' Completes a rental once Validar_Alquiler passes. The status is fixed to "Alquilado", each
    ''' listed tenant is updated, the property is saved, and the buttons switch so that undoing the
    ''' rental is the action left enabled.
    ''' </summary>
    Private Sub Button_Realizar_Alquiler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Realizar_Alquiler.Click

        Me.Cursor = Cursors.WaitCursor

        'para validar los datos del alquiler y si esta ok, activa los botones necesarios para poder alquilar
        If Me.Validar_Alquiler = True Then

            Me.Button_Reservar_Alquiler.Text = "Reservar Alquiler"
            Me.Button_Reservar_Alquiler.Enabled = False

            ' The status is set and the combo is refreshed before Guardar_Inmueble runs, so the
            ' form already shows "Alquilado" when it saves. Disabling the combo keeps the status
            ' from being changed while the property is rented.
            Me.ComboBox_situacion_Inmueble.Text = "Alquilado"
            Me.ComboBox_situacion_Inmueble.Enabled = False
            Me.ComboBox_situacion_Inmueble.Refresh()

            ' Tenants are updated before the property is saved. If this throws, the save and the
            ' button changes below do not happen.
            Call CambiaEstadoClientesAlquiler("Pone Alquilado")

            'grabamos el registro
            Call Guardar_Inmueble()

            Me.PictureBox_Estado.Image = My.Resources.Alquilado
            Me.PictureBox_Estado.Visible = True

            Me.Button_Venta.Enabled = False
            Me.Button_Realizar_Alquiler.Enabled = False
            Me.Button_Deshacer_Alquiler.Enabled = True

        End If

        ' The cursor is restored whether or not validation passed.
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' Reverts a completed rental after an OK/Cancel confirmation. The property goes back to
    ''' "Alquiler", its tenants go back to "Interesado en Alquilar", the record is saved, and the
    ''' buttons are reset so the rental can be made again.
    ''' </summary>
    Private Sub Button_Deshacer_Alquiler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Deshacer_Alquiler.Click

        Dim DefaultButton As MsgBoxResult

        DefaultButton = MsgBox("Este procedimiento cambia el estado del inmueble a 'Alquiler' y el de los clientes implicados en el Alquiler a 'Interesado en Alquiler'. ", MsgBoxStyle.OkCancel, "Confirmación de reversion de alquiler.")

        ' Only OK continues. Cancelling or closing the dialog leaves the form, the client file and
        ' the server unchanged.
        If DefaultButton = MsgBoxResult.Ok Then

            Me.Cursor = Cursors.WaitCursor

            Me.Button_Reservar_Alquiler.Text = "Reservar Alquiler"
            Me.Button_Reservar_Alquiler.Enabled = True

            Me.ComboBox_situacion_Inmueble.Text = "Alquiler"
            Me.ComboBox_situacion_Inmueble.Enabled = True

            Me.Button_Alquiler.Enabled = True
            Me.Button_Venta.Enabled = False

            Me.PictureBox_Estado.Visible = False

            Me.Button_Realizar_Alquiler.Enabled = True

            ' Uses the same order as Button_Realizar_Alquiler_Click: tenant statuses change before
            ' the property is saved with its new status.
            Call CambiaEstadoClientesAlquiler("Quita Alquiler")

            'grabamos el registro
            Call Guardar_Inmueble()

            Me.Button_Deshacer_Alquiler.Enabled = False

            ' The cursor is restored only inside the OK branch, because that is the only place it
            ' is changed.
            Me.Cursor = Cursors.Arrow

        End If

    End Sub

#End Region

End Class
