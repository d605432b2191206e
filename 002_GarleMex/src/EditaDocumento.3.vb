' Fills a template open in RichEditControl1 by replacing placeholder tokens of the form <||Name||>
' with data from four record structures, a company data file and the current date. Each record
' section runs only when the matching form field Numero_de_Cliente_al_Abrir,
' Numero_de_Propietario_al_Abrir, Numero_de_Inmueble_al_Abrir or Numero_de_Visita_al_Abrir is
' above zero. When a section is skipped, its tokens stay in the document as literal text. Nearly
' every value passes through Limpia and then Trim before it is written. The company block and the
' date tokens are always processed, whatever the record numbers are. Data moves only from the
' structures and the file into the document text.
Imports DevExpress.XtraEditors
Imports Rebex.IO.Compression
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraScheduler
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports DevExpress.XtraRichEdit.Model.ParagraphListItemInfo
Imports DevExpress.XtraBars


Partial Public Class EditaDocumento
    Inherits System.Windows.Forms.Form

    
    ''' <summary>
    ''' Works through the document in fixed order: client, owner, property and visit data, then
    ''' company details, then today's date. Each ReplaceAll searches the whole document, so every
    ''' occurrence of a token is filled, and a token absent from the template costs nothing. A
    ''' structure whose gating number is zero or below is never read, so the caller may pass an
    ''' empty one for a record that is not open.
    ''' </summary>
    Private Sub TRASPASA_Datos(ByVal Clientes01 As Modulo_Clientes.Estructura_Clientes01, ByVal Inmueble01 As Modulo_Inmuebles.Estructura_Inmueble01, ByVal Propietario01 As Modulo_Propietarios.Estructura_Propietario01, ByVal Visitas01 As Modulo_OtrosDatos.Estructura_Visitas01)


        ' The client block depends only on Numero_de_Cliente_al_Abrir, not on the contents of
        ' Clientes01. If the number is zero or negative, every <||Cli_...||> token is left
        ' untouched, even when the structure holds data.
        If Numero_de_Cliente_al_Abrir > 0 Then

            'CLIENTES

            RichEditControl1.Document.ReplaceAll("<||Cli_REFERENCIA_PROPIA||>", Limpia(Clientes01.REFERENCIA_PROPIA).Trim, SearchOptions.WholeWord)
            ' The same pattern repeats for every field: the structure member is passed to Limpia,
            ' the result is trimmed at both ends, and that text replaces the token. Tokens are
            ' matched as exact strings, including case, accents and the <|| and ||> delimiters, so
            ' a template has to spell each token exactly as it appears here.
            RichEditControl1.Document.ReplaceAll("<||Cli_Nombre_Apellidos||>", Limpia(Clientes01.Nombre_Apellidos).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Nif||>", Limpia(Clientes01.Nif).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Dirección||>", Limpia(Clientes01.Dirección).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Población||>", Limpia(Clientes01.Población).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Provincia||>", Limpia(Clientes01.Provincia).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Codigo_Postal||>", Limpia(Clientes01.Codigo_Postal).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Teléfono||>", Limpia(Clientes01.Teléfono).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Fax||>", Limpia(Clientes01.Fax).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Movil||>", Limpia(Clientes01.Movil).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_E_Mail||>", Limpia(Clientes01.E_Mail).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Cuenta_Corriente||>", Limpia(Clientes01.Cuenta_Corriente).Trim, SearchOptions.WholeWord)

            ' The client status is written as stored text. No mapping to another wording happens
            ' here.
            RichEditControl1.Document.ReplaceAll("<||Cli_SITUACION_CLIENTE||>", Limpia(Clientes01.SITUACION_CLIENTE).Trim, SearchOptions.WholeWord)

            ' The budget bounds are inserted as the stored text. No number formatting or currency
            ' symbol is added, so the template supplies any units around the token.
            RichEditControl1.Document.ReplaceAll("<||Cli_presupuesto_Desde||>", Limpia(Clientes01.presupuesto_Desde).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_presupuesto_Hasta||>", Limpia(Clientes01.presupuesto_Hasta).Trim, SearchOptions.WholeWord)
            ' Visit and contract dates are copied as text in whatever layout the structure holds.
            ' Unlike the visit block further down, nothing here splits them into day, month and
            ' year.
            RichEditControl1.Document.ReplaceAll("<||Cli_Visita_Fecha_Primera_Visita||>", Limpia(Clientes01.Visita_Fecha_Primera_Visita).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Visita_Fecha_Ultima_Visita||>", Limpia(Clientes01.Visita_Fecha_Ultima_Visita).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_TipoInmueble_Interesado||>", Limpia(Clientes01.TipoInmueble_Interesado).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Interesado_En||>", Limpia(Clientes01.Interesado_En).Trim, SearchOptions.WholeWord)
            ' The token and the member share the spelling "Expendiente". A template written with
            ' another spelling would keep its token unreplaced.
            RichEditControl1.Document.ReplaceAll("<||Cli_Expendiente_numero||>", Limpia(Clientes01.Expendiente_numero).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Referencia_Unica_Inmueble||>", Limpia(Clientes01.Referencia_Unica_Inmueble).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Contrato_Alquiler_Desde||>", Limpia(Clientes01.Contrato_Alquiler_Desde).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Contrato_Alquiler_Hasta||>", Limpia(Clientes01.Contrato_Alquiler_Hasta).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Fecha_Primer_Vencimiento_Alquiler||>", Limpia(Clientes01.Fecha_Primer_Vencimiento_Alquiler).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Fecha_de_Compra||>", Limpia(Clientes01.Fecha_de_Compra).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Preferencia_Zona||>", Limpia(Clientes01.Preferencia_Zona).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Cli_Grupo_Cliente||>", Limpia(Clientes01.Grupo_Cliente).Trim, SearchOptions.WholeWord)
        End If


        'PROPIETARIOS

        If Numero_de_Propietario_al_Abrir > 0 Then
            ' The owner block is gated on its own number, so owner tokens can be filled while
            ' client tokens stay empty, or the other way round. Each field follows the same
            ' Limpia-then-Trim pattern as the client block.
            RichEditControl1.Document.ReplaceAll("<||Pro_Nombre_Apellidos||>", Limpia(Propietario01.Nombre_Apellidos).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Pro_Nif||>", Limpia(Propietario01.Nif).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Pro_Dirección||>", Limpia(Propietario01.Dirección).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Pro_Población||>", Limpia(Propietario01.Población).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Pro_Provincia||>", Limpia(Propietario01.Provincia).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Pro_Codigo_Postal||>", Limpia(Propietario01.Codigo_Postal).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Pro_Teléfono||>", Limpia(Propietario01.Teléfono).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Pro_Fax||>", Limpia(Propietario01.Fax).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Pro_Movil||>", Limpia(Propietario01.Movil).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Pro_E_Mail||>", Limpia(Propietario01.E_Mail).Trim, SearchOptions.WholeWord)
            ' Five bank-account parts are trimmed one by one and joined with "-". Parts ES12,
            ' 1234, 5678, 90 and 1234567890 give "ES12-1234-5678-90-1234567890". Empty parts are
            ' not skipped, so an owner with no account data produces "----" rather than an empty
            ' string.
            RichEditControl1.Document.ReplaceAll("<||Pro_Cuenta_Corriente_con_IBAN||>", Limpia(Propietario01.Cuenta_Corriente_IVAN).Trim & "-" & Limpia(Propietario01.Cuenta_Corriente_Entidad).Trim & "-" & Limpia(Propietario01.Cuenta_Corriente_Sucursal).Trim & "-" & Limpia(Propietario01.Cuenta_Corriente_DC).Trim & "-" & Limpia(Propietario01.Cuenta_Corriente_Cuenta).Trim, SearchOptions.WholeWord)

        End If


        'INMUEBLES

        Dim cadena As String

        ' The property block is the largest. It is gated on Numero_de_Inmueble_al_Abrir, and it
        ' reuses the variable cadena, declared just above, to build the address pieces that carry
        ' a prefix.
        If Numero_de_Inmueble_al_Abrir > 0 Then

            ' Real-estate reference, cadastral reference, registration date, type, status and
            ' community charges are written as plain trimmed text.
            RichEditControl1.Document.ReplaceAll("<||Inm_REFERENCIA_INMOBILIARIA||>", Limpia(Inmueble01.REFERENCIA_INMOBILIARIA).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Referencia_Catastral||>", Limpia(Inmueble01.Referencia_Catastral).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Fecha_de_Alta_Inmueble||>", Limpia(Inmueble01.Fecha_de_Alta_Inmueble).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Tipo_Inmueble||>", Limpia(Inmueble01.Tipo_Inmueble).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Situación_del_Inmueble||>", Limpia(Inmueble01.Situación_del_Inmueble).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_GASTOS_Comunidad_Mensual||>", Limpia(Inmueble01.GASTOS_Comunidad_Mensual).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_GASTOS_Inter_Comunidad_Mensual||>", Limpia(Inmueble01.GASTOS_Inter_Comunidad_Mensual).Trim, SearchOptions.WholeWord)

            ' The brochure title and body are inserted as single strings. Any line breaks they
            ' contain come from the stored value, not from this code.
            RichEditControl1.Document.ReplaceAll("<||Inm_FOLLETO_Titulo_Explicacion_General||>", Limpia(Inmueble01.FOLLETO_Titulo_Explicacion_General).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_FOLLETO_Explicacion_General||>", Limpia(Inmueble01.FOLLETO_Explicacion_General).Trim, SearchOptions.WholeWord)

            ' Each address part gets a leading label only when it is not blank, and otherwise
            ' becomes an empty string. This lets a template put the tokens side by side without
            ' stray labels. For example, Calle "Mayor", Numero "5", Portal "", Planta "2" and
            ' Letra "B" give " Mayor", " nº 5", "", " Planta 2" and " Letra B". Joined, that reads
            ' " Mayor nº 5 Planta 2 Letra B". Limpia is called twice per part, once for the test
            ' and once for the value.
            If Limpia(Inmueble01.SituacionInmueble_Calle).Trim <> "" Then cadena = " " & Limpia(Inmueble01.SituacionInmueble_Calle).Trim Else cadena = ""
            RichEditControl1.Document.ReplaceAll("<||Inm_Situ_Calle||>", cadena, SearchOptions.WholeWord)

            ' The street number gets the prefix " nº ", and a blank number leaves no trace of that
            ' label.
            If Limpia(Inmueble01.SituacionInmueble_Numero).Trim <> "" Then cadena = " nº " & Limpia(Inmueble01.SituacionInmueble_Numero).Trim Else cadena = ""
            RichEditControl1.Document.ReplaceAll("<||Inm_Situ_Número||>", cadena, SearchOptions.WholeWord)

            If Limpia(Inmueble01.SituacionInmueble_Portal).Trim <> "" Then cadena = " Portal " & Limpia(Inmueble01.SituacionInmueble_Portal).Trim Else cadena = ""
            RichEditControl1.Document.ReplaceAll("<||Inm_Situ_Portal||>", cadena, SearchOptions.WholeWord)

            If Limpia(Inmueble01.SituacionInmueble_Planta).Trim <> "" Then cadena = " Planta " & Limpia(Inmueble01.SituacionInmueble_Planta).Trim Else cadena = ""
            RichEditControl1.Document.ReplaceAll("<||Inm_Situ_Planta||>", cadena, SearchOptions.WholeWord)

            If Limpia(Inmueble01.SituacionInmueble_Letra).Trim <> "" Then cadena = " Letra " & Limpia(Inmueble01.SituacionInmueble_Letra).Trim Else cadena = ""
            RichEditControl1.Document.ReplaceAll("<||Inm_Situ_Letra||>", cadena, SearchOptions.WholeWord)

            ' Locality and province use " - " as their separator, so "Madrid" and "Madrid" become
            ' " - Madrid - Madrid" when both tokens follow the street in the template.
            If Limpia(Inmueble01.SituacionInmueble_Localidad).Trim <> "" Then cadena = " - " & Limpia(Inmueble01.SituacionInmueble_Localidad).Trim Else cadena = ""
            RichEditControl1.Document.ReplaceAll("<||Inm_Situ_Localidad||>", cadena, SearchOptions.WholeWord)

            If Limpia(Inmueble01.SituacionInmueble_Provincia).Trim <> "" Then cadena = " - " & Limpia(Inmueble01.SituacionInmueble_Provincia).Trim Else cadena = ""
            RichEditControl1.Document.ReplaceAll("<||Inm_Situ_Provincia||>", cadena, SearchOptions.WholeWord)

            ' The zone gets the label " Zona " under the same rule of blank-to-empty.
            If Limpia(Inmueble01.SituacionInmueble_Zona).Trim <> "" Then cadena = " Zona " & Limpia(Inmueble01.SituacionInmueble_Zona).Trim Else cadena = ""
            RichEditControl1.Document.ReplaceAll("<||Inm_Situ_Zona||>", cadena, SearchOptions.WholeWord)

            ' Surface figures are written exactly as stored. Total, useful and built area are not
            ' converted or compared, and the "Costruidos" spelling in the token must be matched by
            ' the template.
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_Metros_Totales||>", Limpia(Inmueble01.Caracteristicas_Metros_Totales).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_Metros_Utiles||>", Limpia(Inmueble01.Caracteristicas_Metros_Utiles).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_Metros_Costruidos||>", Limpia(Inmueble01.Caracteristicas_Metros_Costruidos).Trim, SearchOptions.WholeWord)
            ' The room and facility counts are stored text, so a count of zero appears as whatever
            ' text the structure holds for it.
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_Numero_Dormitorios||>", Limpia(Inmueble01.Caracteristicas_Numero_Dormitorios).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_Numero_Garajes||>", Limpia(Inmueble01.Caracteristicas_Numero_Garajes).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_Numero_Baños||>", Limpia(Inmueble01.Caracteristicas_Numero_Baños).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_Numero_Aseos||>", Limpia(Inmueble01.Caracteristicas_Numero_Aseos).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_Numero_Trasteros||>", Limpia(Inmueble01.Caracteristicas_Numero_Trasteros).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_Numero_Ascensores||>", Limpia(Inmueble01.Caracteristicas_Numero_Ascensores).Trim, SearchOptions.WholeWord)
            ' The furnished, kitchen and new-build flags are written as their stored text, with no
            ' translation to yes or no here.
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_Piso_Amueblado||>", Limpia(Inmueble01.Caracteristicas_Piso_Amueblado).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_Cocina_Amueblada||>", Limpia(Inmueble01.Caracteristicas_Cocina_Amueblada).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_Piso_Nuevo||>", Limpia(Inmueble01.Caracteristicas_Piso_Nuevo).Trim, SearchOptions.WholeWord)
            ' Year of construction and energy-certificate values follow the same plain copy
            ' pattern.
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_Año_Construcción||>", Limpia(Inmueble01.Caracteristicas_Año_Construcción).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_Calificacion_Energetica||>", Limpia(Inmueble01.Caracteristicas_Calificacion_Energetica).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_EmisionesCO2||>", Limpia(Inmueble01.Caracteristicas_EmisionesCO2).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Carac_ConsumoEnergia||>", Limpia(Inmueble01.Caracteristicas_ConsumoEnergia).Trim, SearchOptions.WholeWord)
            ' The installation fields, such as gas, electricity, phone, internet, fibre and other,
            ' are copied verbatim.
            RichEditControl1.Document.ReplaceAll("<||Inm_Inst_de_Gas||>", Limpia(Inmueble01.Instalaciones_de_Gas).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Inst_de_Electricidad||>", Limpia(Inmueble01.Instalaciones_de_Electricidad).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Inst_de_Teléfono||>", Limpia(Inmueble01.Instalaciones_de_Teléfono).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Inst_de_Internet||>", Limpia(Inmueble01.Instalaciones_de_Internet).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Disponibilidad_FibraOptica||>", Limpia(Inmueble01.Disponibilidad_FibraOptica).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Inst_Otras||>", Limpia(Inmueble01.Instalaciones_Otras).Trim, SearchOptions.WholeWord)
            ' Sale figures are inserted as stored text. Amounts are not recalculated here, so a
            ' total token shows the stored total even if its parts would add up differently.
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Precio_Venta||>", Limpia(Inmueble01.Ventas_Precio_Venta).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Fecha_Venta||>", Limpia(Inmueble01.Ventas_Fecha_de_Venta).Trim, SearchOptions.WholeWord)
            ' This token receives the same stored sale date as the one above, with no conversion.
            ' The two do not interfere, because the full strings differ at the closing delimiter:
            ' "<||Inm_Vent_Fecha_Venta||>" does not occur inside
            ' "<||Inm_Vent_Fecha_Venta_Texto||>".
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Fecha_Venta_Texto||>", Limpia(Inmueble01.Ventas_Fecha_de_Venta).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Reserva||>", Limpia(Inmueble01.Ventas_Reserva).Trim, SearchOptions.WholeWord)
            ' The contract payment schedule is written as stored: initial amount, number of
            ' instalments, start and end, payment type and total.
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Al_Contrato||>", Limpia(Inmueble01.Ventas_Al_Contrato).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Cuotas_Contrato||>", Limpia(Inmueble01.Ventas_Cuotas_Contrato).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Desde_el_Contrato||>", Limpia(Inmueble01.Ventas_Desde_el_Contrato).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Hasta_el_Contrato||>", Limpia(Inmueble01.Ventas_Hasta_el_Contrato).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Tipo_de_Pago_Contrato||>", Limpia(Inmueble01.Ventas_Tipo_de_Pago_Contrato).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Importe_Total_al_Contrato||>", Limpia(Inmueble01.Ventas_Importe_Total_al_Contrato).Trim, SearchOptions.WholeWord)
            ' The bill-of-exchange schedule follows the same six-field layout as the contract
            ' schedule above.
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Al_Efecto||>", Limpia(Inmueble01.Ventas_Al_Efecto).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Cuotas_Efecto||>", Limpia(Inmueble01.Ventas_Cuotas_Efecto).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Desde_el_Efecto||>", Limpia(Inmueble01.Ventas_Desde_el_Efecto).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Hasta_el_Efecto||>", Limpia(Inmueble01.Ventas_Hasta_el_Efecto).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Tipo_de_Pago_Efecto||>", Limpia(Inmueble01.Ventas_Tipo_de_Pago_Efecto).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Importe_Total_al_Efecto||>", Limpia(Inmueble01.Ventas_Importe_Total_al_Efecto).Trim, SearchOptions.WholeWord)
            ' The mortgage schedule uses the same six-field layout. Its rate, years and payments
            ' per year further down are also copied as text, with no computation from them.
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Al_realizar_Hipoteca||>", Limpia(Inmueble01.Ventas_Al_realizar_Hipoteca).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Cuotas_Hipoteca||>", Limpia(Inmueble01.Ventas_Cuotas_Hipoteca).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Desde_la_Hipoteca||>", Limpia(Inmueble01.Ventas_Desde_la_Hipoteca).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Hasta_la_Hipoteca||>", Limpia(Inmueble01.Ventas_Hasta_la_Hipoteca).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Tipo_de_Pago_Hipoteca||>", Limpia(Inmueble01.Ventas_Tipo_de_Pago_Hipoteca).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Importe_Total_de_la_Hipoteca||>", Limpia(Inmueble01.Ventas_Importe_Total_de_la_Hipoteca).Trim, SearchOptions.WholeWord)
            ' The VAT percentage, VAT amount and totals are inserted independently. Nothing here
            ' checks that the percentage and the amount agree.
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Porcentaje_IVA_Venta||>", Limpia(Inmueble01.Ventas_Porcentaje_IVA_Venta).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Importe_IVA_Venta||>", Limpia(Inmueble01.Ventas_Importe_IVA_Venta).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Precio_Total_Venta||>", Limpia(Inmueble01.Ventas_Precio_Total_Venta).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Importe_Total||>", Limpia(Inmueble01.Ventas_Importe_Total).Trim, SearchOptions.WholeWord)
            ' Sale commission and commission percentage are separate stored values, written
            ' without deriving one from the other.
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Comision_Venta||>", Limpia(Inmueble01.Ventas_Comision_Venta).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Porcentaje_Comision_Venta||>", Limpia(Inmueble01.Ventas_Porcentaje_Comision_Venta).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Interes_Anual_Hipoteca||>", Limpia(Inmueble01.Ventas_Interes_Anual_Hipoteca).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Numero_Años_Hipoteca||>", Limpia(Inmueble01.Ventas_Numero_Años_Hipoteca).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Vent_Pagos_Anuales_Hipoteca||>", Limpia(Inmueble01.Ventas_Pagos_Anuales_Hipoteca).Trim, SearchOptions.WholeWord)
            ' Rental figures, payment and collection methods, commission, contract dates, first
            ' due date, general amount and deposit are copied as stored.
            RichEditControl1.Document.ReplaceAll("<||Inm_Alquiler_TotalRecibo||>", Limpia(Inmueble01.Alquiler_TotalRecibo).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Alquiler_Importe_Neto||>", Limpia(Inmueble01.Alquiler_Importe_Neto).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Alquiler_Comunidad||>", Limpia(Inmueble01.Alquiler_Comunidad).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Alquiler_InterComunidad||>", Limpia(Inmueble01.Alquiler_InterComunidad).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Alquiler_Forma_de_Pago||>", Limpia(Inmueble01.Alquiler_Forma_de_Pago).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Alquiler_Forma_de_Cobro||>", Limpia(Inmueble01.Alquiler_Forma_de_Cobro).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Alquiler_Comision_Alquiler||>", Limpia(Inmueble01.Alquiler_Comision_Alquiler).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Alquiler_Porcentaje_Comision||>", Limpia(Inmueble01.Alquiler_Porcentaje_Comision).Trim, SearchOptions.WholeWord)
            ' The member and token spell "Contrado" in the start-date name and "Contrato" in the
            ' end-date name. Each template token must match its own spelling.
            RichEditControl1.Document.ReplaceAll("<||Inm_Alquiler_Fecha_Contrado_Desde||>", Limpia(Inmueble01.Alquiler_Fecha_Contrado_Desde).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Alquiler_Fecha_Contrato_Hasta||>", Limpia(Inmueble01.Alquiler_Fecha_Contrato_Hasta).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Alquiler_Fecha_Primer_Vencimiento||>", Limpia(Inmueble01.Alquiler_Fecha_Primer_Vencimiento).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Alquiler_Importe_General||>", Limpia(Inmueble01.Alquiler_Importe_General).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Inm_Alquiler_Reserva_Alquiler||>", Limpia(Inmueble01.Alquiler_Reserva_Alquiler).Trim, SearchOptions.WholeWord)
        End If

        'VISITAS

        If Numero_de_Visita_al_Abrir > 0 Then

            ' The visit block is gated on Numero_de_Visita_al_Abrir. It first writes the dates,
            ' times and status as trimmed text.
            RichEditControl1.Document.ReplaceAll("<||Visita_Fecha_Prevista||>", Limpia(Visitas01.Fecha_Prevista).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Visita_Fecha_Visita||>", Limpia(Visitas01.Fecha_Visita).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Visita_Hora_Prevista||>", Limpia(Visitas01.Hora_Prevista).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Visita_Hora_Visita||>", Limpia(Visitas01.Hora_Visita).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Visita_Situación_Visita||>", Limpia(Visitas01.Situación_Visita).Trim, SearchOptions.WholeWord)
            ' Day, month and year are cut by fixed position. The code assumes the stored date is
            ' laid out as dd/mm/yyyy, with day at 1–2, month at 4–5 and year at 7–10, using VB's
            ' 1-based Mid. PadRight(10) keeps each piece at full width, so "05/03/2024" gives
            ' "05", "03" and "2024", while an empty date gives runs of spaces. These pieces skip
            ' Limpia and Trim, so such spaces stay in the document.
            RichEditControl1.Document.ReplaceAll("<||Dia_Visita||>", Mid(Visitas01.Fecha_Visita.PadRight(10, " "c), 1, 2), SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Mes_Visita||>", Mid(Visitas01.Fecha_Visita.PadRight(10, " "c), 4, 2), SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Año_Visita||>", Mid(Visitas01.Fecha_Visita.PadRight(10, " "c), 7, 4), SearchOptions.WholeWord)
            ' The expected visit date is split by the same fixed positions. A date stored as
            ' "5/3/2024" would not fit that layout and would give "5/", "/2" and "024 ".
            RichEditControl1.Document.ReplaceAll("<||Dia_Visita_Prevista||>", Mid(Visitas01.Fecha_Prevista.PadRight(10, " "c), 1, 2), SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Mes_Visita_Prevista||>", Mid(Visitas01.Fecha_Prevista.PadRight(10, " "c), 4, 2), SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Año_Visita_Prevista||>", Mid(Visitas01.Fecha_Prevista.PadRight(10, " "c), 7, 4), SearchOptions.WholeWord)

        End If

        'de la inmobiliaria

        Dim Estructura01 As New Modulo_Herramientas.Estructura_Inmobiliaria_Datos
        ' The company details come from a random-access file under RUTA_LOCAL\Data. They are read
        ' as a single Estructura_Inmobiliaria_Datos record.
        Dim PPath As String = RUTA_LOCAL & "\Data\DatosInmobiliaria.dat"
        Dim Archivo_DatosIn As Integer
        ' FreeFile returns a file number that is not in use at that moment. The same number is
        ' used for the open, the read and the final close below.
        Archivo_DatosIn = FreeFile()
        FileClose(Archivo_DatosIn)
        ' The record length is the size of the structure, so each record in the file is one whole
        ' Estructura_Inmobiliaria_Datos. In Random mode FileOpen creates the file if it does not
        ' exist yet, and the check below then finds it empty.
        FileOpen(Archivo_DatosIn, PPath, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Estructura01))
        ' The length of the file divided by the record length gives the record count as a Double.
        ' Any non-empty file gives a value above zero, so an empty or new file skips the company
        ' tokens and leaves them as literal text.
        If LOF(Archivo_DatosIn) / Len(Estructura01) > 0 Then
            ' Only record 1 is read. In FileGet, record numbers start at 1.
            FileGet(Archivo_DatosIn, Estructura01, 1)
            ' The company tokens use padded names such as Email__Empresa and Fax____Empresa. The
            ' underscores are part of the token, so a template must reproduce them exactly.
            RichEditControl1.Document.ReplaceAll("<||Nombre_Empresa||>", Limpia(Estructura01.Nombre).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||CIF_Empresa||>", Limpia(Estructura01.CIF).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Poblac_Empresa||>", Limpia(Estructura01.Poblacion).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Direci_Empresa||>", Limpia(Estructura01.Direccion).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||CodPos_Empresa||>", Limpia(Estructura01.CodigoPostal).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Provin_Empresa||>", Limpia(Estructura01.Provincia).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Email__Empresa||>", Limpia(Estructura01.Email).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Fax____Empresa||>", Limpia(Estructura01.Fax).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Movil__Empresa||>", Limpia(Estructura01.Movil).Trim, SearchOptions.WholeWord)
            RichEditControl1.Document.ReplaceAll("<||Telefo_Empresa||>", Limpia(Estructura01.Telefonos).Trim, SearchOptions.WholeWord)
        End If
        ' The file is closed whether or not a record was read, which releases the number taken
        ' from FreeFile.
        FileClose(Archivo_DatosIn)

        'para la fecha de hoy

        RichEditControl1.Document.ReplaceAll("<||Fecha_De_Hoy||>", Now.ToShortDateString.Trim, SearchOptions.WholeWord)
        ' The line above writes only the date part of Now, in the current culture's short date
        ' format, so no part of the time enters the result.
        ' The written form here is day, " de ", the month name passed through Primera_Letra_Mayuscula,
        ' then the year. The day has no leading zero, so day 5 gives "5 de ". MonthName follows
        ' the current culture, so the month's language depends on the machine's culture settings.
        cadena = Now.Day.ToString & " de " & Primera_Letra_Mayuscula(MonthName(Month(Now), False)) & " " & Now.Year.ToString
        ' This runs after <||Fecha_De_Hoy||> has been replaced. Because the two tokens differ
        ' before their closing ||>, the first replacement does not touch this one, and each token
        ' gets its own form of the date.
        RichEditControl1.Document.ReplaceAll("<||Fecha_De_Hoy_Texto||>", cadena, SearchOptions.WholeWord)

    End Sub


End Class
