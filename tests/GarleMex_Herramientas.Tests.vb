' Part 002 (GarleMex): the tools (Gestion_Herramientas) as the menu opens them: property types,
' zones and client groups (and the cards that use them), contract types and the agency's
' templates, the agency's card, the e-mail account, the mortgage calculator and the alerts.
Imports System.IO
Imports GarleMex
Imports GarleMex.Modulo_Clientes
Imports GarleMex.Modulo_Herramientas
Imports GarleMex.Modulo_OtrosDatos
Imports G2 = GarleMex.Modulo_Variables_Globales

''' <summary>
''' Tests the tools form, opened for a fixed order number, one section per test. Each test enters
''' data through the form's buttons, with Dialogos answering prompts and message boxes. It then
''' checks the record file and the copy on the service or FTP folder. It also checks the other cards
''' that read the same data: the client card lists new property types, zones and groups, and the
''' agency card reloads its saved fields. Global flags are checked where a save sets them, and one
''' is set back at the end of its test.
''' </summary>
Public Class GarleMex_Herramientas
    Implements IDisposable

    ''' <summary>
    ''' Every test opens the tools with this order, so the service and FTP checks use the same
    ''' folder.
    ''' </summary>
    Private Const PEDIDO As String = "00000208"

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Any question asked while the forms close is answered No.
        Using D As New Dialogos(DialogResult.No)
            Cerrar_Formularios(GetType(Menu_Principal))
        End Using
    End Sub

    Private Function Abrir(carpeta As String) As Gestion_Herramientas
        Pedido_GarleMex(carpeta, PEDIDO)
        Dim H As New Gestion_Herramientas
        H.Show()
        Return H
    End Function

    ' The program's types start the file; one of the agency's is added, listed by the client
    ' list, and deleted; the program's own are not.
    <Fact>
    Public Sub Los_tipos_de_inmuebles_se_anaden_y_se_borran()
        Dim H = Abrir("002_herr_tipos")
        Assert.Equal(20, H.GridView3.RowCount)
        Assert.Equal("Todos", H.GridView3.GetRowCellDisplayText(0, "Tipo_Inmueble"))

        Using D As New Dialogos()
            ' The queued text answers the name prompt that SimpleButton3 raises.
            D.Textos.Enqueue("Loft")
            Pulsar(H.SimpleButton3)
        End Using
        ' The new type is record 21, after the 20 program types. Its abbreviation is the record
        ' number in three digits, so 21 gives 021, and it is saved as not of the system and
        ' visible.
        Dim Tipo = Leer_Registro(Of Estructura_Tipos_de_Inmuebles)("Tipos_de_Inmuebles.dat", 21)
        Assert.Equal("Loft", Tipo.Tipo_Inmueble.Trim)
        Assert.Equal("021", Tipo.Tipo_Inmueble_Abreviatura)
        Assert.Equal("NO", Tipo.DE_SISTEMA)
        Assert.Equal("SI", Tipo.Visible)
        ' En_el_Servicio returns the service's copy of record 21, which must hold the new name.
        Assert.Contains(">Loft</Tipo_Inmueble>", En_el_Servicio(PEDIDO, "Tipos_de_Inmuebles", 21))
        Dim C As New Gestión_Clientes
        C.Show()
        Assert.Contains("Loft", C.CheckedListBox_Tipos_de_Inmuebles.Items.Cast(Of Object).Select(Function(i) i.ToString()))

        ' Row 0 is a program type, so deleting it is refused with a message.
        Elegir(H.GridView3.GridControl, 0)
        Using D As New Dialogos()
            Pulsar(H.Button_BorrarTipoInmueble)
            Assert.Equal({"Los Tipos de Inmuebles del Sistema no se pueden borrar"}, D.Mensajes)
        End Using
        ' Row 20 is the new type, and Yes confirms its deletion.
        Elegir(H.GridView3.GridControl, 20)
        Using D As New Dialogos(DialogResult.Yes)
            Pulsar(H.Button_BorrarTipoInmueble)
        End Using
        ' Deletion only marks the record: BORRADO becomes SI padded to three characters, and the
        ' grid hides the row and is back to 20. Record 1 keeps three blanks.
        Assert.Equal("SI ", Leer_Registro(Of Estructura_Tipos_de_Inmuebles)("Tipos_de_Inmuebles.dat", 21).BORRADO)
        Assert.Equal(20, H.GridView3.RowCount)
        Assert.Equal("   ", Leer_Registro(Of Estructura_Tipos_de_Inmuebles)("Tipos_de_Inmuebles.dat", 1).BORRADO)
    End Sub

    <Fact>
    Public Sub Las_zonas_y_los_grupos_se_anaden_y_los_usan_las_fichas()
        Dim H = Abrir("002_herr_zonas")
        Using D As New Dialogos()
            ' The answers are queued in order, so the first names the zone and the second the
            ' group. The zone becomes record 1 and the group record 2.
            D.Textos.Enqueue("Centro")
            D.Textos.Enqueue("Inversores")
            Pulsar(H.Button_NuevaZona)
            Pulsar(H.Button_NuevoGrupo)
        End Using
        Assert.Equal("Centro", Leer_Registro(Of Estructura_Zonas_GruposClientes)("Zonas_GruposClientes.dat", 1).Zonas.Trim)
        ' New zones are saved as visible.
        Assert.Equal("SI", Leer_Registro(Of Estructura_Zonas_GruposClientes)("Zonas_GruposClientes.dat", 1).Zonas_Visible)
        Assert.Equal("Inversores", Leer_Registro(Of Estructura_Zonas_GruposClientes)("Zonas_GruposClientes.dat", 2).Grupos_Clientes.Trim)
        Assert.Contains(">Inversores", En_el_Servicio(PEDIDO, "Zonas_GruposClientes", 2))
        Assert.Equal(1, H.GridView4.RowCount)

        ' A client card opened afterwards must offer both in its combos.
        Dim C As New Gestión_Clientes
        C.Show()
        Assert.Contains("Centro", C.ComboBox_Zona.Items.Cast(Of Object).Select(Function(i) i.ToString()))
        Assert.Contains("Inversores", C.ComboBox_GrupoCliente.Items.Cast(Of Object).Select(Function(i) i.ToString()))
    End Sub

    ' A contract model of the server becomes a template of the agency, which is renamed, opened
    ' to edit, deleted, and uploaded from a file of the computer.
    <Fact>
    Public Sub Los_documentos_de_la_inmobiliaria_desde_los_tipos_de_contratos()
        ' Modelos is the server's contract models folder and Agencia is the agency's own folder.
        ' Files left by earlier runs are deleted so each check sees only this run's files.
        Dim Modelos = Carpeta_FTP("Contratos_Documentos")
        Dim Agencia = Carpeta_FTP(PEDIDO, "Contratos_Documentos")
        File.WriteAllText(Path.Combine(Modelos, "CONTRATO_ARRAS.doc"), "{\rtf1\ansi Arras\par}")
        For Each Nombre In {"CONTRATO_ARRAS.doc", "CONTRATO_SENAL.doc", "Anexo.txt"}
            File.Delete(Path.Combine(Agencia, Nombre))
        Next
        ' The only question is the delete's, answered Yes.
        Using D As New Dialogos(DialogResult.Yes)
            Dim H = Abrir("002_herr_documentos")
            ' Both lambdas go by the second column, which holds the file name.
            Dim Nombres = Function(L As ListView) L.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToList()
            Dim Elegir = Sub(L As ListView, Nombre As String) L.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = Nombre).Selected = True

            Elegir(H.ListView_TiposContratos, "CONTRATO_ARRAS.doc")
            ' SimpleButton2 copies the chosen model into the agency's folder and adds it to the
            ' agency list.
            Pulsar(H.SimpleButton2)
            Assert.True(File.Exists(Path.Combine(Agencia, "CONTRATO_ARRAS.doc")), "subido")
            Assert.Contains("CONTRATO_ARRAS.doc", Nombres(H.ListView_ModelosDocumentosInmobiliaria))

            Elegir(H.ListView_ModelosDocumentosInmobiliaria, "CONTRATO_ARRAS.doc")
            Pulsar(H.Button_ModificarNombreDocumento)
            ' The rename box shows the name without its extension. Pressing Enter (character 13)
            ' saves the new name with .doc added back and moves the file.
            Assert.Equal("CONTRATO_ARRAS", H.TextBox1.Text)
            H.TextBox1.Text = "CONTRATO_SENAL"
            Evento(H.TextBox1, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
            Assert.True(File.Exists(Path.Combine(Agencia, "CONTRATO_SENAL.doc")))
            Assert.False(File.Exists(Path.Combine(Agencia, "CONTRATO_ARRAS.doc")))

            Elegir(H.ListView_ModelosDocumentosInmobiliaria, "CONTRATO_SENAL.doc")
            Pulsar(H.Button_AbrirDocumento)
            ' Opening a template starts the editor in template mode and downloads the file into
            ' the local template folder.
            Dim E = Application.OpenForms.OfType(Of EditaDocumento).Single()
            Assert.True(E.Es_Plantilla)
            Assert.True(File.Exists("C:\LorleTorCloud\Contratos_Documentos_Inmobiliaria\CONTRATO_SENAL.doc"))

            Elegir(H.ListView_ModelosDocumentosInmobiliaria, "CONTRATO_SENAL.doc")
            Pulsar(H.Button_EliminarDocumento)
            Assert.False(File.Exists(Path.Combine(Agencia, "CONTRATO_SENAL.doc")))
            Assert.DoesNotContain("CONTRATO_SENAL.doc", Nombres(H.ListView_ModelosDocumentosInmobiliaria))

            File.WriteAllText("Anexo.txt", "anexo")
            H.OpenFileDialog2.FileName = Path.GetFullPath("Anexo.txt")
            ' Enabling the timer runs the upload of the file already set in OpenFileDialog2
            ' without showing the dialog, and the test waits for the file to reach the agency
            ' folder.
            H.Timer_OpenFile2.Enabled = True
            Assert.True(Esperar(Function() File.Exists(Path.Combine(Agencia, "Anexo.txt"))))
            ' The recorded prompt holds the document's name after a carriage return.
            Assert.Equal({"¿Está seguro de querer eliminar este Documento?" & vbCr & "Documento : CONTRATO_SENAL.doc"}, D.Mensajes)
        End Using
    End Sub

    ' The agency's card keeps its data where the menu and the documents read them.
    <Fact>
    Public Sub Los_datos_de_la_inmobiliaria_se_guardan_en_su_ficha()
        Dim H = Abrir("002_herr_inmobiliaria")
        Pulsar(H.Button_DatosInmobiliaria)
        Dim F = Application.OpenForms.OfType(Of Ficha_Inmobiliaria).Single()
        F.TextBox_Nombre.Text = "Casas Sol"
        F.TextBox_CIF.Text = "B12345678"
        F.CheckBox_ReferenciaAutomatica.Checked = True
        ' Saving closes the card, writes record 1 and applies the reference option.
        Pulsar(F.Button_Guardar)
        Assert.True(F.IsDisposed)
        Dim Datos = Leer_Registro(Of Estructura_Inmobiliaria_Datos)("DatosInmobiliaria.dat", 1)
        Assert.Equal("Casas Sol", Datos.Nombre.Trim)
        Assert.Equal("B12345678", Datos.CIF.Trim)
        ' The check box is stored as SI and also sets the global automatic-reference flag.
        Assert.Equal("SI", Datos.Referencia_Inmobiliaria_Automática)
        Assert.True(G2.Utiliza_REFERENCIA_INMOBILIARIA_Automatica)
        ' A new card shows the saved name, read back from the file.
        Dim F2 As New Ficha_Inmobiliaria
        F2.Show()
        Assert.Equal("Casas Sol", F2.TextBox_Nombre.Text)
    End Sub

    ' The user's own account is kept for the user; an account without its server is not.
    <Fact>
    Public Sub La_cuenta_de_correo_del_usuario()
        Dim H = Abrir("002_herr_correo")
        ' RadioButton2 selects the user's own account instead of the default one.
        H.RadioButton2.Checked = True
        Using D As New Dialogos()
            Pulsar(H.Button_GuardarEMail)
            ' With server and account empty, the save stops with this message and writes no file.
            Assert.Equal({"Indique el Servidor de correo y la Cuenta de correo"}, D.Mensajes)
        End Using
        Assert.False(File.Exists("C:\LorleTorCloud\Data\ConfiguracionEmailsana08.dat"))
        H.TextBox_EMail_Dominio.Text = "localhost"
        H.TextBox_EMail_Cuenta.Text = "ana@casassol.es"
        Using D As New Dialogos()
            Pulsar(H.Button_GuardarEMail)
        End Using
        ' The account is saved as record 1 of this user's file, marked as not the default and in
        ' use.
        Dim Cuenta = Leer_Registro(Of Estructura_ConfiguracionEMail)("ConfiguracionEmailsana08.dat", 1)
        Assert.Equal("localhost", Cuenta.Dominio.Trim)
        Assert.Equal("ana@casassol.es", Cuenta.Cuenta.Trim)
        Assert.Equal("NO", Cuenta.PorDefecto)
        Assert.Equal("SI", Cuenta.Utilizar)
        ' Saving a user account turns the global default-account flag off, and the last line of
        ' the test turns it back on.
        Assert.False(EMail_Por_Defecto)
        H.Close()
        Dim H2 As New Gestion_Herramientas
        H2.Show()
        ' Reopened, the tools show the user's account selected.
        Assert.True(H2.RadioButton2.Checked)
        EMail_Por_Defecto = True
    End Sub

    ' The payment of a loan repaid in equal payments; without interest, the capital shared out.
    <Fact>
    Public Sub El_calculo_de_la_hipoteca()
        Dim H = Abrir("002_herr_hipoteca")
        Pulsar(H.SimpleButton5)
        Dim C = Application.OpenForms.OfType(Of Calculo_Hipoteca).Single()
        C.Text_Capital.Text = "200000"
        C.Text_InteresAnua.Text = "5"
        C.Text_NumeroAños.Text = "30"
        C.Combo_PagosAnuales.SelectedItem = "12"
        Pulsar(C.SimpleButton_Calcular)
        ' For equal payments, r = 5/100/12 and n = 30×12 = 360, so payment =
        ' 200000×r/(1−(1+r)^−360) ≈ 1073.64. Interest = unrounded payment × 360 − 200000 ≈
        ' 186511.57. Format makes the expected text use the current culture's separators.
        Assert.Equal(Format(1073.64, "#,##0.00"), C.Text_Cuota.Text)
        Assert.Equal(Format(186511.57, "#,##0.00"), C.Text_TotalIntereses.Text)
        C.Text_InteresAnua.Text = "0"
        C.Text_NumeroAños.Text = "10"
        Pulsar(C.SimpleButton_Calcular)
        ' With zero interest the payment is the capital shared over the payments: 200000 / (10×12)
        ' = 1666.67.
        Assert.Equal(Format(1666.67, "#,##0.00"), C.Text_Cuota.Text)
        C.Text_Capital.Text = ""
        Using D As New Dialogos()
            Pulsar(C.SimpleButton_Calcular)
            ' An empty capital must raise exactly one message.
            Assert.Single(D.Mensajes)
        End Using
    End Sub

    <Fact>
    Public Sub Los_avisos_del_dia_desde_las_herramientas()
        Dim H = Abrir("002_herr_avisos")
        ' The flag is cleared first, so the assertion shows that SimpleButton6 set it.
        G2.Abre_los_Avisos_del_Dia = False
        ' A client warning dated today, written in the dd/MM/yyyy form, is the one the list must
        ' show.
        Escribir_Registros("Clientes01.dat", 1, New Estructura_Clientes01 With {.Nombre_Apellidos = "Ana Ruiz", .Aviso_SiNo = "SI", .Aviso_Fecha = Today.ToString("dd/MM/yyyy"), .Aviso_Texto = "Enviar contrato"})
        Pulsar(H.SimpleButton6)
        Assert.True(G2.Abre_los_Avisos_del_Dia)
        Dim L = Application.OpenForms.OfType(Of Avisos_Lista).Single()
        Assert.Equal("Enviar contrato", L.GridView1.GetRowCellDisplayText(0, "Texto"))
    End Sub

End Class
