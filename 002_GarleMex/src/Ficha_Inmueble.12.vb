' The property card's load and save: the combos, the record of Data\Inmuebles01.dat shown in every
' panel (owners, tenants, buyers and the sale or rent state), and "Guardar Inmueble", which writes
' the record at its number or a new one and mirrors it to the data service with its cadastral
' index.
Imports System.IO

Partial Public Class Ficha_Inmueble

    ' The documents' record is the property's again when its card is back in front.
    Private Sub Ficha_Inmueble_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each time the card comes back to the front, the document key is rebuilt from the open
        ' record's number, padded to eight digits (42 gives "00000042"). After a save this matches
        ' the REFERENCIA that Guardar_Inmueble writes, because that reference is the same number
        ' padded the same way.
        Numero_Registro_Documento = Numero_de_Inmueble_al_Abrir.ToString.PadLeft(8, "0"c)
        Tipo_Registro_Documento = "IN"
    End Sub

    ''' <summary>
    ''' Fills the type, situation and zone combos before any record is shown, so that a loaded
    ''' record's texts find their items. It then sets the status picture and buttons from whatever
    ''' the situation combo holds at that moment.
    ''' </summary>
    Private Sub cargarCombos()

        Dim Tipo As New Estructura_Tipos_de_Inmuebles
        Dim Zona As New Estructura_Zonas_GruposClientes
        ' The same file number serves both lookup files in turn, so each one is closed before the
        ' next is opened.
        Dim Fichero As Integer = FreeFile()

        ' The agency's property types, but "Todos", which only the lists use.
        Combo_TipoInmueble.Items.Clear()
        FileClose(Fichero)
        ' The lookup files are read under RUTA_LOCAL, while the property file below is opened
        ' under Ruta.
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Tipos_de_Inmuebles.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Tipo))
        ' Integer division counts only whole records, so a partial tail is never read. With 250
        ' bytes and 100-byte records, records 1 and 2 are read.
        For Registro = 1 To LOF(Fichero) \ Len(Tipo)
            FileGet(Fichero, Tipo, Registro)
            ' A type is listed only if it is not marked deleted and its Visible field is exactly
            ' "SI". A blank Visible hides the type.
            If Tipo.BORRADO <> BORRADO_SI And Tipo.Visible = "SI" And Tipo.Tipo_Inmueble.Trim <> "Todos" Then
                Combo_TipoInmueble.Items.Add(Tipo.Tipo_Inmueble.Trim)
            End If
        Next
        FileClose(Fichero)

        ' The situations but the first, " Todos ", which only the lists use.
        ComboBox_situacion_Inmueble.Items.Clear()
        ' Skip(1) drops whatever comes before the first "|". "A|B|C" gives B and C, and a string
        ' with no "|" leaves the combo empty.
        For Each Situacion In Split(Situacion_Inmueble_Venta_o_Alquiler(), "|").Skip(1)
            ComboBox_situacion_Inmueble.Items.Add(Situacion)
        Next

        ComboBox_Zona.Items.Clear()
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Zonas_GruposClientes.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Zona))
        For Registro = 1 To LOF(Fichero) \ Len(Zona)
            FileGet(Fichero, Zona, Registro)
            ' Zones work the other way from types: a zone shows unless Visible is exactly "NO", so
            ' a blank Visible still lists it. Zones whose cleaned name is empty are skipped.
            If LimpiaCaracteres(Zona.Zonas).Trim <> "" And Zona.Zonas_BORRADO <> BORRADO_SI And Zona.Zonas_Visible <> "NO" Then
                ComboBox_Zona.Items.Add(LimpiaCaracteres(Zona.Zonas).Trim)
            End If
        Next
        FileClose(Fichero)

        ' Loading a record calls this again later, once the situation text is known.
        Estado_de_Venta_y_Alquiler()

    End Sub

    ' A date the record keeps as dd/MM/yyyy, or Nothing.
    Private Function Fecha_del_Registro(ByVal Texto As String) As Object
        ' The exact pattern rejects single-digit days or months and any other separator, so such a
        ' stored date leaves the editor empty.
        Dim Fecha As Date
        If Date.TryParseExact(LimpiaCaracteres(Texto).Trim, "dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, Fecha) Then Return Fecha
        ' The return type is Object so that a failed parse gives Nothing to EditValue, clearing
        ' the editor. A Date result would have become the zero date instead.
        Return Nothing
    End Function

    ''' <summary>
    ''' Every text read from a record goes through LimpiaCaracteres and Trim here before it reaches
    ''' a control.
    ''' </summary>
    Private Function Dato(ByVal Campo As String) As String
        Return LimpiaCaracteres(Campo).Trim
    End Function

    ''' <summary>
    ''' Yes/no fields are written as "SI" or "NO". Loading checks only for "SI", so any other stored
    ''' value unchecks the box.
    ''' </summary>
    Private Function SI_NO(ByVal Marcado As Boolean) As String
        Return If(Marcado, "SI", "NO")
    End Function

    ''' <summary>
    ''' Grades A to G in order. Load and save both match the grade by the last character of the
    ''' button name, so each name must end in "_" followed by its grade letter.
    ''' </summary>
    Private Function Calificaciones() As RadioButton()
        Return {RadioButton_Calificacion_A, RadioButton_Calificacion_B, RadioButton_Calificacion_C, RadioButton_Calificacion_D, RadioButton_Calificacion_E, RadioButton_Calificacion_F, RadioButton_Calificacion_G}
    End Function

    ' The property whose record number is Referencia ("00000042" or "42") into every panel.
    Private Sub cargaInmuebleEdiatar(ByVal Referencia As String)

        Dim Inmueble As New Estructura_Inmueble01
        Dim Fichero As Integer = FreeFile()

        ' Val reads the leading digits, so "00000042" and "42" both give 42. Text that is not a
        ' number gives 0, which the range check refuses.
        Numero_de_Inmueble_al_Abrir = Val(Referencia)
        FileClose(Fichero)
        FileOpen(Fichero, Ruta & "Data\Inmuebles01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble))
        ' The number must point inside the file. With 2.5 records' worth of bytes, 3 > 2.5 is
        ' refused. A refused number is left at 0, and Guardar_Inmueble treats 0 as a new record to
        ' append.
        If Numero_de_Inmueble_al_Abrir < 1 Or Numero_de_Inmueble_al_Abrir > LOF(Fichero) / Len(Inmueble) Then
            FileClose(Fichero)
            Numero_de_Inmueble_al_Abrir = 0
            ' On a refused number the panels keep whatever they held before.
            Exit Sub
        End If
        FileGet(Fichero, Inmueble, Numero_de_Inmueble_al_Abrir)
        FileClose(Fichero)

        With Inmueble
            Numero_de_REFERENCIA_al_Abrir = Dato(.REFERENCIA)
            ' Photos, documents and videos are keyed by the stored reference padded to eight
            ' digits, with type "IN".
            Numero_Registro_Foto = Numero_de_REFERENCIA_al_Abrir.PadLeft(8, "0"c)
            Tipo_Registro_Foto = "IN"
            Numero_Registro_Documento = Numero_Registro_Foto
            Tipo_Registro_Documento = "IN"
            Numero_Registro_Video = Numero_Registro_Foto
            Tipo_Registro_Video = "IN"

            TextBox_ReferenciaAutomatica.Text = Numero_de_REFERENCIA_al_Abrir
            TextBox_ReferenciaInmobiliaria.Text = Dato(.REFERENCIA_INMOBILIARIA)
            ' The reference strings go into shared fields; the Listar_ calls at the end build the
            ' lists from them.
            CADENA_Propietarios_REFERENCIAS = Dato(.REFERENCIA_PROPIETARIO)
            CADENA_Clientes_ALQUILER_REFERENCIAS = Dato(.REFERENCIA_CLIENTES_ALQUILAN)
            CADENA_Clientes_VENTAS_REFERENCIAS = Dato(.REFERENCIA_CLIENTES_COMPRAR)
            CADENA_Clientes_INTERESADOS_REFERENCIAS = Dato(.REFERENCIA_CLIENTES_INTERESADOS)
            TextBox_ReferenciaCatastral.Text = Dato(.Referencia_Catastral)
            Date_FechaAlta.EditValue = Fecha_del_Registro(.Fecha_de_Alta_Inmueble)
            Combo_TipoInmueble.Text = Dato(.Tipo_Inmueble)
            ComboBox_situacion_Inmueble.Text = Dato(.Situación_del_Inmueble)
            ' Venta_o_Alquiler takes the combo's text after assignment, not the raw field.
            Venta_o_Alquiler = ComboBox_situacion_Inmueble.Text
            ' The sale price fills both this box and the sale panel's box. On save only this box
            ' writes it back.
            TextBox_ImporteVenta.Text = Dato(.Ventas_Precio_Venta)
            TextBox_ImporteAlquiler.Text = Dato(.Alquiler_Importe_General)
            TextBox_ImporteComunidad.Text = Dato(.GASTOS_Comunidad_Mensual)
            TextBox_TituloExplicacionPublicidad.Text = Dato(.FOLLETO_Titulo_Explicacion_General)
            TextBox_ExplicacionPublicidad.Text = Dato(.FOLLETO_Explicacion_General)

            TextBox_Situacion_Calle.Text = Dato(.SituacionInmueble_Calle)
            TextBox_Situacion_Numero.Text = Dato(.SituacionInmueble_Numero)
            TextBox_Situacion_Portal.Text = Dato(.SituacionInmueble_Portal)
            TextBox_Situacion_Planta.Text = Dato(.SituacionInmueble_Planta)
            TextBox_Situacion_Letra.Text = Dato(.SituacionInmueble_Letra)
            TextBox_Situacion_Localidad.Text = Dato(.SituacionInmueble_Localidad)
            TextBox_Situacion_Provincia.Text = Dato(.SituacionInmueble_Provincia)
            ComboBox_Zona.Text = Dato(.SituacionInmueble_Zona)

            TextBox_Caracteristicas_MetrosTotales.Text = Dato(.Caracteristicas_Metros_Totales)
            TextBox_Caracteristicas_MetrosUtiles.Text = Dato(.Caracteristicas_Metros_Utiles)
            TextBox_Caracteristicas_MetrosConstruidos.Text = Dato(.Caracteristicas_Metros_Costruidos)
            TextBox_Caracteristicas_NumDormitorios.Text = Dato(.Caracteristicas_Numero_Dormitorios)
            TextBox_Caracteristicas_NumGarages.Text = Dato(.Caracteristicas_Numero_Garajes)
            TextBox_Caracteristicas_NumBaños.Text = Dato(.Caracteristicas_Numero_Baños)
            TextBox_Caracteristicas_NumAseos.Text = Dato(.Caracteristicas_Numero_Aseos)
            TextBox_Caracteristicas_NumTrasteros.Text = Dato(.Caracteristicas_Numero_Trasteros)
            TextBox_Caracteristicas_NumAscensores.Text = Dato(.Caracteristicas_Numero_Ascensores)
            CheckBox_Caracteristicas_PisoAmueblado.Checked = Dato(.Caracteristicas_Piso_Amueblado) = "SI"
            CheckBox_Caracteristicas_CocinaAmueblada.Checked = Dato(.Caracteristicas_Cocina_Amueblada) = "SI"
            CheckBox_Caracteristicas_PisoNuevo.Checked = Dato(.Caracteristicas_Piso_Nuevo) = "SI"
            TextBox_Caracteristicas_AñoConstruccion.Text = Dato(.Caracteristicas_Año_Construcción)
            For Each Calificacion As RadioButton In Calificaciones()
                ' With grade "C" stored, only the button ending "_C" is checked. With nothing
                ' stored, every name is tested against "_", which none ends with, so all are
                ' cleared.
                Calificacion.Checked = Calificacion.Name.EndsWith("_" & Dato(.Caracteristicas_Calificacion_Energetica))
            Next
            TextBox_EmisionesCO2.Text = Dato(.Caracteristicas_EmisionesCO2)
            TextBox_ConsumoEnergia.Text = Dato(.Caracteristicas_ConsumoEnergia)

            CheckBox_Instalaciones_Gas.Checked = Dato(.Instalaciones_de_Gas) = "SI"
            CheckBox_Instalaciones_Electricidad.Checked = Dato(.Instalaciones_de_Electricidad) = "SI"
            CheckBox_Instalaciones_Telefono.Checked = Dato(.Instalaciones_de_Teléfono) = "SI"
            CheckBox_Instalaciones_Internet.Checked = Dato(.Instalaciones_de_Internet) = "SI"
            CheckBox_Instalaciones_FibraOptica.Checked = Dato(.Disponibilidad_FibraOptica) = "SI"
            TextBox_Instalaciones_OtrasInstalaciones.Text = Dato(.Instalaciones_Otras)

            Date_Visita_Fecha.EditValue = Fecha_del_Registro(.Aviso_Fecha)
            ComboBox_Visita_Hora.Text = Dato(.Aviso_Hora)
            TextBox_Visita_Texto.Text = Dato(.Aviso_Texto)

            Date_Venta_FechaVenta.EditValue = Fecha_del_Registro(.Ventas_Fecha_de_Venta)
            TextBox_Venta_ImporteVenta.Text = Dato(.Ventas_Precio_Venta)
            TextBox_Venta_Reserva.Text = Dato(.Ventas_Reserva)
            TextBox_Venta_AlContrato.Text = Dato(.Ventas_Al_Contrato)
            TextBox_Venta_CuotasAlContrato.Text = Dato(.Ventas_Cuotas_Contrato)
            Date_Venta_AlContratoDEL.EditValue = Fecha_del_Registro(.Ventas_Desde_el_Contrato)
            Date_Venta_AlContratoAL.EditValue = Fecha_del_Registro(.Ventas_Hasta_el_Contrato)
            TextBox_Venta_ImporteAlContrato.Text = Dato(.Ventas_Importe_Total_al_Contrato)
            TextBox_Venta_Efectos.Text = Dato(.Ventas_Al_Efecto)
            TextBox_Venta_CuotasEfectos.Text = Dato(.Ventas_Cuotas_Efecto)
            Date_Venta_EfectosDEL.EditValue = Fecha_del_Registro(.Ventas_Desde_el_Efecto)
            Date_Venta_EfectosAL.EditValue = Fecha_del_Registro(.Ventas_Hasta_el_Efecto)
            TextBox_Venta_EfectosImporte.Text = Dato(.Ventas_Importe_Total_al_Efecto)
            TextBox_Venta_Hipoteca.Text = Dato(.Ventas_Al_realizar_Hipoteca)
            TextBox_Venta_CuotaHipoteca.Text = Dato(.Ventas_Cuotas_Hipoteca)
            TextBox_InteresAnual_Hipoteca.Text = Dato(.Ventas_Interes_Anual_Hipoteca)
            TextBox_NumeroAños_Hipoteca.Text = Dato(.Ventas_Numero_Años_Hipoteca)
            TextBox_PagosAnuales_Hipoteca.Text = Dato(.Ventas_Pagos_Anuales_Hipoteca)
            TextBox_Venta_SumaImportes.Text = Dato(.Ventas_Importe_Total)
            TextBox_Venta_PorcentajeIVA.Text = Dato(.Ventas_Porcentaje_IVA_Venta)
            TextBox_Venta_IVA.Text = Dato(.Ventas_Importe_IVA_Venta)
            TextBox_Venta_SumaImportesMasIVA.Text = Dato(.Ventas_Precio_Total_Venta)
            TextBox_ComisionVenta.Text = Dato(.Ventas_Comision_Venta)
            TextBox_PorcenComisionVenta.Text = Dato(.Ventas_Porcentaje_Comision_Venta)

            TextBox_Alquiler_TotalRecibo.Text = Dato(.Alquiler_TotalRecibo)
            TextBox_Alquiler_ImporteNeto.Text = Dato(.Alquiler_Importe_Neto)
            TextBox_Alquiler_Comunidad.Text = Dato(.Alquiler_Comunidad)
            TextBox_Alquiler_InterComunidad.Text = Dato(.Alquiler_InterComunidad)
            ComboBox_Alquiler_FormaPago.Text = Dato(.Alquiler_Forma_de_Pago)
            ComboBox_Alquiler_FormaCobro.Text = Dato(.Alquiler_Forma_de_Cobro)
            TextBox_ComisionAlquiler.Text = Dato(.Alquiler_Comision_Alquiler)
            TextBox_PorcentComisionAlquiler.Text = Dato(.Alquiler_Porcentaje_Comision)
            Date_Alquiler_FechaDEL.EditValue = Fecha_del_Registro(.Alquiler_Fecha_Contrado_Desde)
            Date_Alquiler_FechaAL.EditValue = Fecha_del_Registro(.Alquiler_Fecha_Contrato_Hasta)
            Date_Alquiler_FechaContrato.EditValue = Fecha_del_Registro(.Alquiler_Fecha_Primer_Vencimiento)
            TextBox_ReservaAlquiler.Text = Dato(.Alquiler_Reserva_Alquiler)
        End With

        ' Runs after the shared reference strings are set, which these list calls work from.
        Listar_Propietarios()
        Listar_Arrendatarios()
        Listar_Compradores()
        ' Last, because it reads the situation combo filled above.
        Estado_de_Venta_y_Alquiler()

    End Sub

    ' A sold or rented property shows its mark and only its undo is at hand; a reserved one shows
    ' its mark, and its reserve button takes the reservation off.
    Private Sub Estado_de_Venta_y_Alquiler()

        ' Only the two undo buttons and the picture are reset before the case. The buttons a case
        ' disables and the "Quitar Reserva" labels keep that state on a later call.
        Button_DeshacerVenta.Enabled = False
        Button_Deshacer_Alquiler.Enabled = False
        PictureBox_Estado.Visible = True

        ' The comparison is exact and case-sensitive, so a situation spelled differently from
        ' these four hides the picture.
        Select Case ComboBox_situacion_Inmueble.Text
            Case "Vendido"
                PictureBox_Estado.Image = My.Resources.vendido
                ComboBox_situacion_Inmueble.Enabled = False
                Button_Reservar_Venta.Enabled = False
                ButtonRealizarVenta.Enabled = False
                Button_DeshacerVenta.Enabled = True
                Button_Alquiler.Enabled = False
            Case "Alquilado"
                PictureBox_Estado.Image = My.Resources.Alquilado
                ComboBox_situacion_Inmueble.Enabled = False
                Button_Reservar_Alquiler.Enabled = False
                Button_Realizar_Alquiler.Enabled = False
                Button_Deshacer_Alquiler.Enabled = True
                Button_Venta.Enabled = False
            Case "Venta Reservado"
                PictureBox_Estado.Image = My.Resources.Reservado
                Button_Reservar_Venta.Text = "Quitar Reserva"
            Case "Alquiler Reservado"
                PictureBox_Estado.Image = My.Resources.Reservado
                Button_Reservar_Alquiler.Text = "Quitar Reserva"
            Case Else
                PictureBox_Estado.Visible = False
        End Select

    End Sub

    ' The new property of an owner (Gestión_Propietarios) starts with that owner.
    Private Sub Carga_Propietario_Inicial()
        ' Val of the owner reference. Zero or text that is not a number is refused by the range
        ' check in Agrega_Propietario_a_Lista.
        Agrega_Propietario_a_Lista(Val(Inmueble_de_un_Propietario))
    End Sub

    ' The owner of record Numero into the owners' list (name, NIF, number), once.
    Private Sub Agrega_Propietario_a_Lista(ByVal Numero As Integer)

        Dim Propietario As New Estructura_Propietario01
        Dim Fichero As Integer = FreeFile()

        ' Column 2 holds the owner number. If the number is already there, the method leaves
        ' before opening the file, so an owner appears once.
        For Each Elemento As ListViewItem In ListView_ListaPropietarios.Items
            If Val(Elemento.SubItems(2).Text) = Numero Then Exit Sub
        Next

        FileClose(Fichero)
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Propietarios01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Propietario))
        ' Numbers outside the file add nothing and leave the references as they were.
        If Numero > 0 And Numero <= LOF(Fichero) / Len(Propietario) Then
            FileGet(Fichero, Propietario, Numero)
            Dim LI As ListViewItem = ListView_ListaPropietarios.Items.Add(Dato(Propietario.Nombre_Apellidos))
            LI.SubItems.Add(Dato(Propietario.Nif))
            LI.SubItems.Add(Numero.ToString)
            ' Called after the new row is in the list, so the rebuilt owner references include it.
            CADENA_Propietarios_REFERENCIAS = Carga_Referencias_Propietarios().Trim
        End If
        FileClose(Fichero)

    End Sub

    ' The clients of the 8-character record numbers in Referencias into a list (name, number).
    Private Sub Carga_Clientes_en_Lista(ByVal Lista As ListView, ByVal Referencias As String)

        Dim Cliente As New Estructura_Clientes01
        Dim Fichero As Integer = FreeFile()

        ' The list is cleared first, so reloading it does not double the rows.
        Lista.Items.Clear()
        FileClose(Fichero)
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Clientes01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Cliente))
        Referencias = LimpiaCaracteres(Referencias).Trim
        ' The references are fixed-width chunks of eight characters: "0000004200000007" gives
        ' clients 42 and 7. A shorter final chunk is still read by Val.
        For Posicion = 1 To Len(Referencias) Step 8
            Dim Numero As Integer = Val(Mid(Referencias, Posicion, 8))
            ' Chunks that give 0 or point past the file are skipped. Duplicates are not checked,
            ' so a number that appears twice shows twice.
            If Numero > 0 And Numero <= LOF(Fichero) / Len(Cliente) Then
                FileGet(Fichero, Cliente, Numero)
                ' Items.Add returns the new row, and its first subitem, the client number, becomes
                ' column 1.
                Lista.Items.Add(Dato(Cliente.Nombre_Apellidos)).SubItems.Add(Numero.ToString)
            End If
        Next
        FileClose(Fichero)

    End Sub

    Private Sub Carga_Arrendatarios_en_Lista(ByVal Referencias As String)
        Carga_Clientes_en_Lista(ListView_Lista_Arrendatarios, Referencias)
    End Sub

    Private Sub Carga_Compradores_en_Lista(ByVal Referencias As String)
        Carga_Clientes_en_Lista(ListView_Lista_Compradores, Referencias)
    End Sub

    Private Sub Button_GuardarInmueble_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GuardarInmueble.Click
        ' The wait cursor covers the file write and the two service calls, which all run on this
        ' thread.
        Me.Cursor = Cursors.WaitCursor
        Guardar_Inmueble()
        Me.Cursor = Cursors.Default
    End Sub

    ' Every panel into the record (read first, so that the fields no panel shows stay), written at
    ' the property's number or after the last record, then sent to the data service, which
    ' indexes its cadastral reference.
    Private Sub Guardar_Inmueble()

        Dim Inmueble As New Estructura_Inmueble01
        Dim Fichero As Integer = FreeFile()
        Dim Numero As Integer

        FileClose(Fichero)
        FileOpen(Fichero, Ruta & "Data\Inmuebles01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble))
        ' An open record inside the file is read before being overwritten, so any field no panel
        ' writes keeps its stored value.
        If Numero_de_Inmueble_al_Abrir > 0 And Numero_de_Inmueble_al_Abrir <= LOF(Fichero) / Len(Inmueble) Then
            Numero = Numero_de_Inmueble_al_Abrir
            FileGet(Fichero, Inmueble, Numero)
        Else
            ' Otherwise the record goes right after the last whole record: with 10 records, Numero
            ' is 11. INMUEBLE_NUEVO_GUARDADO is set only on this path and is not cleared in this
            ' method.
            Numero = LOF(Fichero) \ Len(Inmueble) + 1
            INMUEBLE_NUEVO_GUARDADO = True
        End If

        With Inmueble
            ' The reference is rebuilt from the record number on every save, so 42 is always
            ' stored as "00000042".
            .REFERENCIA = Numero.ToString.PadLeft(8, "0"c)
            ' With CheckEdit1 checked, the agency reference copies the automatic one, and the text
            ' box is ignored.
            .REFERENCIA_INMOBILIARIA = If(CheckEdit1.Checked, .REFERENCIA, TextBox_ReferenciaInmobiliaria.Text.Trim)
            ' The owner, tenant and buyer references are rebuilt here;
            ' REFERENCIA_CLIENTES_INTERESADOS is not written, so it keeps its stored value.
            .REFERENCIA_PROPIETARIO = Carga_Referencias_Propietarios()
            .REFERENCIA_CLIENTES_ALQUILAN = Carga_Referencias_ClientesAlquilaron()
            .REFERENCIA_CLIENTES_COMPRAR = Carga_Referencias_ClientesCompraron()
            .Referencia_Catastral = TextBox_ReferenciaCatastral.Text.Trim
            ' Dates are stored as the editor's display text. Loading accepts only dd/MM/yyyy, so a
            ' date the editor shows in another format is lost on the next load.
            .Fecha_de_Alta_Inmueble = Date_FechaAlta.Text
            .Tipo_Inmueble = Combo_TipoInmueble.Text
            .Situación_del_Inmueble = ComboBox_situacion_Inmueble.Text
            .Ventas_Precio_Venta = TextBox_ImporteVenta.Text
            .Alquiler_Importe_General = TextBox_ImporteAlquiler.Text
            .GASTOS_Comunidad_Mensual = TextBox_ImporteComunidad.Text
            .FOLLETO_Titulo_Explicacion_General = TextBox_TituloExplicacionPublicidad.Text
            .FOLLETO_Explicacion_General = TextBox_ExplicacionPublicidad.Text

            .SituacionInmueble_Calle = TextBox_Situacion_Calle.Text
            .SituacionInmueble_Numero = TextBox_Situacion_Numero.Text
            .SituacionInmueble_Portal = TextBox_Situacion_Portal.Text
            .SituacionInmueble_Planta = TextBox_Situacion_Planta.Text
            .SituacionInmueble_Letra = TextBox_Situacion_Letra.Text
            .SituacionInmueble_Localidad = TextBox_Situacion_Localidad.Text
            .SituacionInmueble_Provincia = TextBox_Situacion_Provincia.Text
            .SituacionInmueble_Zona = ComboBox_Zona.Text

            .Caracteristicas_Metros_Totales = TextBox_Caracteristicas_MetrosTotales.Text
            .Caracteristicas_Metros_Utiles = TextBox_Caracteristicas_MetrosUtiles.Text
            .Caracteristicas_Metros_Costruidos = TextBox_Caracteristicas_MetrosConstruidos.Text
            .Caracteristicas_Numero_Dormitorios = TextBox_Caracteristicas_NumDormitorios.Text
            .Caracteristicas_Numero_Garajes = TextBox_Caracteristicas_NumGarages.Text
            .Caracteristicas_Numero_Baños = TextBox_Caracteristicas_NumBaños.Text
            .Caracteristicas_Numero_Aseos = TextBox_Caracteristicas_NumAseos.Text
            .Caracteristicas_Numero_Trasteros = TextBox_Caracteristicas_NumTrasteros.Text
            .Caracteristicas_Numero_Ascensores = TextBox_Caracteristicas_NumAscensores.Text
            .Caracteristicas_Piso_Amueblado = SI_NO(CheckBox_Caracteristicas_PisoAmueblado.Checked)
            .Caracteristicas_Cocina_Amueblada = SI_NO(CheckBox_Caracteristicas_CocinaAmueblada.Checked)
            .Caracteristicas_Piso_Nuevo = SI_NO(CheckBox_Caracteristicas_PisoNuevo.Checked)
            .Caracteristicas_Año_Construcción = TextBox_Caracteristicas_AñoConstruccion.Text
            ' Cleared first, so with no grade checked the field is saved empty.
            .Caracteristicas_Calificacion_Energetica = ""
            For Each Calificacion As RadioButton In Calificaciones()
                ' The last character of the checked button's name is saved;
                ' RadioButton_Calificacion_F gives "F".
                If Calificacion.Checked Then .Caracteristicas_Calificacion_Energetica = Calificacion.Name.Substring(Calificacion.Name.Length - 1)
            Next
            .Caracteristicas_EmisionesCO2 = TextBox_EmisionesCO2.Text
            .Caracteristicas_ConsumoEnergia = TextBox_ConsumoEnergia.Text

            .Instalaciones_de_Gas = SI_NO(CheckBox_Instalaciones_Gas.Checked)
            .Instalaciones_de_Electricidad = SI_NO(CheckBox_Instalaciones_Electricidad.Checked)
            .Instalaciones_de_Teléfono = SI_NO(CheckBox_Instalaciones_Telefono.Checked)
            .Instalaciones_de_Internet = SI_NO(CheckBox_Instalaciones_Internet.Checked)
            .Disponibilidad_FibraOptica = SI_NO(CheckBox_Instalaciones_FibraOptica.Checked)
            .Instalaciones_Otras = TextBox_Instalaciones_OtrasInstalaciones.Text

            ' The reminder flag follows the visit date alone: an empty date editor saves "NO" even
            ' when an hour or text is filled in.
            .Aviso_SiNo = If(Date_Visita_Fecha.Text = "", "NO", "SI")
            .Aviso_Fecha = Date_Visita_Fecha.Text
            .Aviso_Hora = ComboBox_Visita_Hora.Text
            .Aviso_Texto = TextBox_Visita_Texto.Text

            .Ventas_Fecha_de_Venta = Date_Venta_FechaVenta.Text
            .Ventas_Reserva = TextBox_Venta_Reserva.Text
            .Ventas_Al_Contrato = TextBox_Venta_AlContrato.Text
            .Ventas_Cuotas_Contrato = TextBox_Venta_CuotasAlContrato.Text
            .Ventas_Desde_el_Contrato = Date_Venta_AlContratoDEL.Text
            .Ventas_Hasta_el_Contrato = Date_Venta_AlContratoAL.Text
            .Ventas_Importe_Total_al_Contrato = TextBox_Venta_ImporteAlContrato.Text
            .Ventas_Al_Efecto = TextBox_Venta_Efectos.Text
            .Ventas_Cuotas_Efecto = TextBox_Venta_CuotasEfectos.Text
            .Ventas_Desde_el_Efecto = Date_Venta_EfectosDEL.Text
            .Ventas_Hasta_el_Efecto = Date_Venta_EfectosAL.Text
            .Ventas_Importe_Total_al_Efecto = TextBox_Venta_EfectosImporte.Text
            .Ventas_Al_realizar_Hipoteca = TextBox_Venta_Hipoteca.Text
            .Ventas_Cuotas_Hipoteca = TextBox_Venta_CuotaHipoteca.Text
            .Ventas_Interes_Anual_Hipoteca = TextBox_InteresAnual_Hipoteca.Text
            .Ventas_Numero_Años_Hipoteca = TextBox_NumeroAños_Hipoteca.Text
            .Ventas_Pagos_Anuales_Hipoteca = TextBox_PagosAnuales_Hipoteca.Text
            .Ventas_Importe_Total = TextBox_Venta_SumaImportes.Text
            .Ventas_Porcentaje_IVA_Venta = TextBox_Venta_PorcentajeIVA.Text
            .Ventas_Importe_IVA_Venta = TextBox_Venta_IVA.Text
            .Ventas_Precio_Total_Venta = TextBox_Venta_SumaImportesMasIVA.Text
            .Ventas_Comision_Venta = TextBox_ComisionVenta.Text
            .Ventas_Porcentaje_Comision_Venta = TextBox_PorcenComisionVenta.Text

            .Alquiler_TotalRecibo = TextBox_Alquiler_TotalRecibo.Text
            .Alquiler_Importe_Neto = TextBox_Alquiler_ImporteNeto.Text
            .Alquiler_Comunidad = TextBox_Alquiler_Comunidad.Text
            .Alquiler_InterComunidad = TextBox_Alquiler_InterComunidad.Text
            .Alquiler_Forma_de_Pago = ComboBox_Alquiler_FormaPago.Text
            .Alquiler_Forma_de_Cobro = ComboBox_Alquiler_FormaCobro.Text
            .Alquiler_Comision_Alquiler = TextBox_ComisionAlquiler.Text
            .Alquiler_Porcentaje_Comision = TextBox_PorcentComisionAlquiler.Text
            .Alquiler_Fecha_Contrado_Desde = Date_Alquiler_FechaDEL.Text
            .Alquiler_Fecha_Contrato_Hasta = Date_Alquiler_FechaAL.Text
            .Alquiler_Fecha_Primer_Vencimiento = Date_Alquiler_FechaContrato.Text
            .Alquiler_Reserva_Alquiler = TextBox_ReservaAlquiler.Text
        End With

        ' FilePut at Numero overwrites the open record, or at count + 1 extends the file by one
        ' record.
        FilePut(Fichero, Inmueble, Numero)
        FileClose(Fichero)

        ' The form now points at the saved record, so a second save overwrites it instead of
        ' appending again.
        Numero_de_Inmueble_al_Abrir = Numero
        Numero_de_REFERENCIA_al_Abrir = Inmueble.REFERENCIA
        TextBox_ReferenciaAutomatica.Text = Inmueble.REFERENCIA
        ' Media keys switch to the saved reference, which for a new record did not exist before.
        Numero_Registro_Foto = Inmueble.REFERENCIA
        Tipo_Registro_Foto = "IN"
        Numero_Registro_Documento = Inmueble.REFERENCIA
        Tipo_Registro_Documento = "IN"
        Numero_Registro_Video = Inmueble.REFERENCIA
        Tipo_Registro_Video = "IN"

        ' The server's copy takes the fields by name, trimmed; only the sale's reservation is
        ' named otherwise there.
        Dim Copia As New Servicio_LorleTor.Estructura_Inmuebles01
        ' Each public field of the record must have a property of the same name on the service
        ' type, except Ventas_Reserva. Otherwise GetProperty returns Nothing and SetValue fails.
        For Each Campo In GetType(Estructura_Inmueble01).GetFields()
            Dim Propiedad = GetType(Servicio_LorleTor.Estructura_Inmuebles01).GetProperty(If(Campo.Name = "Ventas_Reserva", "Ventas_Reserva_Venta", Campo.Name))
            ' CStr expects every field to hold text. The copy is made after FilePut, so the local
            ' record is already written if the service calls fail.
            Propiedad.SetValue(Copia, LimpiaCaracteres(CStr(Campo.GetValue(Inmueble))).Trim, Nothing)
        Next

        Dim Servicio As New Servicio_LorleTor.Service1
        Servicio.Url = URL_Servicios
        ' The record is sent under its eight-digit reference before the index call, which uses the
        ' same reference.
        Servicio.Inmuebles01_Put(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, Inmueble.REFERENCIA, Copia, "D")
        Servicio.Agregar_Indice(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "Inmueble_Referencia_Catastral", Inmueble.REFERENCIA, "D")

        ' Reached only when both service calls return without an exception.
        GUARDAR = False

    End Sub

End Class
