' Fills a toolbar combo box on the document-editing form with tokens the user can pick, each
' written as a name between "<||" and "||>". Carga_Datos_BD reads the current text of the
' BarEditItem_BasesdeDatos selector and rebuilds the list in BarEditItem_Datos_BD. Each token
' group belongs to one selector text, and "Todas las BD" adds every group in turn. The only state
' involved is the two bar items, so the selector must hold a value before the method runs.
Imports DevExpress.XtraEditors.Repository

Partial Public Class EditaDocumento
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selector whose EditValue text decides which token groups Carga_Datos_BD puts in the combo.
    ''' Its value is read with ToString, so it must not be Nothing when the list is rebuilt.
    ''' </summary>
    Friend WithEvents BarEditItem_BasesdeDatos As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' Bar item whose Edit repository is cast to RepositoryItemComboBox on every add. If its editor
    ''' is any other repository type, the first cast throws InvalidCastException, just after the
    ''' Items of the earlier clear were reached, so nothing is added.
    ''' </summary>
    Friend WithEvents BarEditItem_Datos_BD As DevExpress.XtraBars.BarEditItem

#Region " COMBOS DE OBJETOS / CLIENTE "


    ''' <summary>
    ''' Rebuilds the token list from scratch on each call, in a fixed order: client, owner,
    ''' property, visit and then general tokens. Groups whose selector text does not match are
    ''' skipped. A selector value that matches none of the six texts leaves the combo empty. For
    ''' example, "BD de Propietarios" gives 11 entries, while "Todas las BD" gives 27 + 11 + 83 + 11
    ''' + 12 = 144 entries.
    ''' </summary>
    Private Sub Carga_Datos_BD()
        ' Clearing first is what makes the method safe to call each time the selector changes.
        ' Without it, items from an earlier selection would stay in the list. Picking the same
        ' database twice would then show every token twice.
        CType(BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Clear()

        ' Each group test compares the selector text with "Todas las BD" and with the name of that
        ' group, so the all-databases choice passes every one of the five tests. VB's Or does not
        ' short-circuit, so both ToString calls run. If EditValue is Nothing, the first ToString
        ' throws NullReferenceException after the clear above, and the combo is left empty.
        If BarEditItem_BasesdeDatos.EditValue.ToString = "Todas las BD" Or BarEditItem_BasesdeDatos.EditValue.ToString = "BD de Clientes" Then
            ' Client tokens all carry the "Cli_" prefix, which keeps them distinct from owner
            ' tokens with similar fields such as Nif or Teléfono. This group adds 27 entries,
            ' running through Cli_Grupo_Cliente.
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_REFERENCIA_PROPIA||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Nombre_Apellidos||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Nif||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Dirección||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Población||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Provincia||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Codigo_Postal||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Teléfono||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Fax||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Movil||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_E_Mail||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Cuenta_Corriente||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_SITUACION_CLIENTE||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_presupuesto_Desde||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_presupuesto_Hasta||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Visita_Fecha_Primera_Visita||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Visita_Fecha_Ultima_Visita||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_TipoInmueble_Interesado||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Interesado_En||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Expendiente_numero||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Referencia_Unica_Inmueble||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Contrato_Alquiler_Desde||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Contrato_Alquiler_Hasta||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Fecha_Primer_Vencimiento_Alquiler||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Fecha_de_Compra||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Preferencia_Zona||>")
            ' Last client token. With "BD de Clientes" selected, execution now passes through the
            ' remaining four tests without adding anything more, so the list ends here with 27
            ' items.
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Cli_Grupo_Cliente||>")
        End If


        ' Owner group, reached on its own for "BD de Propietarios" or after the client group for
        ' "Todas las BD". Because Items.Add appends, the owner tokens follow the client tokens in
        ' the all-databases list rather than replacing them.
        If BarEditItem_BasesdeDatos.EditValue.ToString = "Todas las BD" Or BarEditItem_BasesdeDatos.EditValue.ToString = "BD de Propietarios" Then
            ' The 11 owner tokens use the "Pro_" prefix. The bank-account entry here is
            ' Pro_Cuenta_Corriente_con_IBAN, which differs from the client group's
            ' Cli_Cuenta_Corriente. Anything that matches these strings has to use the exact text
            ' added here.
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Pro_Nombre_Apellidos||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Pro_Nif||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Pro_Dirección||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Pro_Población||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Pro_Provincia||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Pro_Codigo_Postal||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Pro_Teléfono||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Pro_Fax||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Pro_Movil||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Pro_E_Mail||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Pro_Cuenta_Corriente_con_IBAN||>")
        End If

        ' Property group, the largest block, with 83 entries in total. With "Todas las BD"
        ' selected, these entries take positions 39 to 121 of the list, after the 27 client and 11
        ' owner tokens.
        If BarEditItem_BasesdeDatos.EditValue.ToString = "Todas las BD" Or BarEditItem_BasesdeDatos.EditValue.ToString = "BD de Inmuebles" Then
            ' Property tokens share the "Inm_" prefix. Sub-prefixes such as Situ_, Carac_, Inst_,
            ' Vent_ and Alquiler_ group related fields, and entries inside each sub-prefix are
            ' added next to each other, so they stay together in the dropdown.
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_REFERENCIA_INMOBILIARIA||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Referencia_Catastral||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Fecha_de_Alta_Inmueble||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Tipo_Inmueble||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Situación_del_Inmueble||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_GASTOS_Comunidad_Mensual||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_GASTOS_Inter_Comunidad_Mensual||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_FOLLETO_Titulo_Explicacion_General||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_FOLLETO_Explicacion_General||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Situ_Calle||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Situ_Número||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Situ_Portal||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Situ_Planta||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Situ_Letra||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Situ_Localidad||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Situ_Provincia||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Situ_Zona||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_Metros_Totales||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_Metros_Utiles||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_Metros_Costruidos||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_Numero_Dormitorios||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_Numero_Garajes||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_Numero_Baños||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_Numero_Aseos||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_Numero_Trasteros||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_Numero_Ascensores||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_Piso_Amueblado||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_Cocina_Amueblada||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_Piso_Nuevo||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_Año_Construcción||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_Calificacion_Energetica||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_EmisionesCO2||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Carac_ConsumoEnergia||>")


            ' The property block continues here after a blank gap, with no change of condition.
            ' These 50 entries, from installations down to rental data, belong to the same If as
            ' the 33 above.
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Inst_de_Gas||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Inst_de_Electricidad||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Inst_de_Teléfono||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Inst_de_Internet||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Disponibilidad_FibraOptica||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Inst_Otras||>")
            ' Sale-related tokens (Vent_) come in repeated sets for the contract, the bill and the
            ' mortgage stages. Each set has the same sequence of fields: amount, instalments,
            ' from, to, payment type and total. Keep that pattern if a stage is added, so the
            ' dropdown stays in parallel order.
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Precio_Venta||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Fecha_Venta||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Fecha_Venta_Texto||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Reserva||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Al_Contrato||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Cuotas_Contrato||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Desde_el_Contrato||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Hasta_el_Contrato||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Tipo_de_Pago_Contrato||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Importe_Total_al_Contrato||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Al_Efecto||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Cuotas_Efecto||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Desde_el_Efecto||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Hasta_el_Efecto||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Tipo_de_Pago_Efecto||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Importe_Total_al_Efecto||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Al_realizar_Hipoteca||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Cuotas_Hipoteca||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Desde_la_Hipoteca||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Hasta_la_Hipoteca||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Tipo_de_Pago_Hipoteca||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Importe_Total_de_la_Hipoteca||>")
            ' VAT, total price and commission tokens follow the mortgage set. The percentage and
            ' amount versions of VAT and commission are separate entries, each added on its own
            ' line.
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Porcentaje_IVA_Venta||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Importe_IVA_Venta||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Precio_Total_Venta||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Importe_Total||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Comision_Venta||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Porcentaje_Comision_Venta||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Interes_Anual_Hipoteca||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Numero_Años_Hipoteca||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Vent_Pagos_Anuales_Hipoteca||>")
            ' Rental tokens (Alquiler_) close the property group. Some rental concepts also appear
            ' under the client prefix, such as contract dates and first due date. Those are
            ' separate strings in a different group, so both can appear when "Todas las BD" is
            ' chosen.
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Alquiler_TotalRecibo||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Alquiler_Importe_Neto||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Alquiler_Comunidad||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Alquiler_InterComunidad||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Alquiler_Forma_de_Pago||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Alquiler_Forma_de_Cobro||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Alquiler_Comision_Alquiler||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Alquiler_Porcentaje_Comision||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Alquiler_Fecha_Contrado_Desde||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Alquiler_Fecha_Contrato_Hasta||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Alquiler_Fecha_Primer_Vencimiento||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Alquiler_Importe_General||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Inm_Alquiler_Reserva_Alquiler||>")
        End If


        ' Visit group, 11 entries, shown for "BD de Visitas" or for the all-databases choice. In
        ' the all-databases list it starts at position 122, after the 121 client, owner and
        ' property tokens.
        If BarEditItem_BasesdeDatos.EditValue.ToString = "Todas las BD" Or BarEditItem_BasesdeDatos.EditValue.ToString = "BD de Visitas" Then
            ' Visit tokens do not share one prefix. Date and time fields start with "Visita_",
            ' while the day, month and year parts begin with Dia_, Mes_ and Año_. Someone scanning
            ' the list by prefix should expect both forms in this group.
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Visita_Fecha_Prevista||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Visita_Fecha_Visita||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Visita_Hora_Prevista||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Visita_Hora_Visita||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Visita_Situación_Visita||>")
            ' Day, month and year each come in two versions. The plain form comes first, followed
            ' by a "_Prevista" form for the planned date.
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Dia_Visita||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Mes_Visita||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Año_Visita||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Dia_Visita_Prevista||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Mes_Visita_Prevista||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Año_Visita_Prevista||>")
        End If

        ' Final group, selected by "Otros Datos" rather than by a "BD de ..." text. It adds 12
        ' general tokens, which with "Todas las BD" fill positions 133 to 144. This is the last
        ' test, so any other selector text has already fallen through all five groups.
        If BarEditItem_BasesdeDatos.EditValue.ToString = "Todas las BD" Or BarEditItem_BasesdeDatos.EditValue.ToString = "Otros Datos" Then
            ' Company tokens are padded with underscores to similar widths, for example
            ' Email__Empresa and Fax____Empresa. The exact number of underscores is part of the
            ' string as added, so it must be kept when the text is matched or changed.
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Nombre_Empresa||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||CIF_Empresa||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Poblac_Empresa||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Direci_Empresa||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||CodPos_Empresa||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Provin_Empresa||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Email__Empresa||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Fax____Empresa||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Movil__Empresa||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Telefo_Empresa||>")
            ' The list ends with two entries for today's date. They are the last items added in
            ' the method, so they sit at the bottom of the dropdown whenever this group is
            ' included.
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Fecha_De_Hoy||>")
            CType(Me.BarEditItem_Datos_BD.Edit, RepositoryItemComboBox).Items.Add("<||Fecha_De_Hoy_Texto||>")
        End If

    End Sub

#End Region

End Class
