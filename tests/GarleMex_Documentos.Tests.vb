' Part 002 (GarleMex): the document editor (EditaDocumento) opened as its callers open it: a
' template filled with the records' data, saved and uploaded (its direct print: GarleMex_Visitas),
' and the agency's own template edited with the field lists and the logo.
Imports System.IO
Imports GarleMex
Imports GarleMex.Modulo_Clientes
Imports GarleMex.Modulo_Herramientas
Imports GarleMex.Modulo_Inmuebles
Imports GarleMex.Modulo_OtrosDatos
Imports GarleMex.Modulo_Propietarios

''' <summary>
''' Tests the document editor in its two modes. In fill mode, each test writes client, owner,
''' property, visit and agency records and copies the templates into the local template folder. It
''' then sets the editor's opening properties and checks that tags are replaced by record data, that
''' the file is saved, and that a zip is uploaded. In template mode the tags stay and the toolbar
''' offers the field lists. A field, the logo and a picture file are inserted, and the template is
''' uploaded under its own name. Each test polls with Esperar until the expected text appears before
''' asserting on it.
''' </summary>
Public Class GarleMex_Documentos
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit disposes the test class after every test, so Cerrar_Formularios runs once per test
        ' with the main menu's type.
        Cerrar_Formularios(GetType(Menu_Principal))
    End Sub

    ' The records of a visit (1) of client 2 to property 1 of owner 1, the agency, and the visit
    ' report template where the callers download it.
    Private Sub Datos(carpeta As String)
        ' The records are written with the same numbers the editor is told to open: client 2,
        ' owner 1, property 1, visit 1 and the agency's record 1.
        Pedido_GarleMex(carpeta, "00000209")
        Escribir_Registros("Clientes01.dat", 2, New Estructura_Clientes01 With {.Nombre_Apellidos = "Ana Ruiz"})
        Escribir_Registros("Propietarios01.dat", 1, New Estructura_Propietario01 With {.Nombre_Apellidos = "Luis Gil"})
        Escribir_Registros("Inmuebles01.dat", 1, New Estructura_Inmueble01 With {.Instalaciones_de_Internet = "NO", .Disponibilidad_FibraOptica = "SI", .Tipo_Inmueble = "Piso",
                                                                               .SituacionInmueble_Calle = "Mayor", .SituacionInmueble_Numero = "5", .SituacionInmueble_Localidad = "Madrid", .Alquiler_Importe_General = "650"})
        Escribir_Registros("Visitas01.dat", 1, New Estructura_Visitas01 With {.Fecha_Visita = "05/03/2026"})
        Escribir_Registros("DatosInmobiliaria.dat", 1, New Estructura_Inmobiliaria_Datos With {.Nombre = "Casas Sol"})
        ' Both templates go into the local folder that Ruta_de_la_Plantilla points to, which is
        ' where the editor reads them.
        For Each Plantilla In {"1_REPORTE_DE_VISITA.doc", "CONTRATO_ALQUILER.doc"}
            File.Copy(Path.Combine(Raiz, "tests", "Datos", Plantilla), "C:\LorleTorCloud\Contratos_Documentos_Inmobiliaria\" & Plantilla)
        Next
    End Sub

    ' The editor as Ficha_Visita opens the visit report.
    Private Function Abrir_Reporte() As EditaDocumento
        Dim E As New EditaDocumento
        With E
            .Nombre_Documento = "1_REPORTE_DE_VISITA.doc"
            .Ruta_de_la_Plantilla = G2_Ruta() & "Contratos_Documentos_Inmobiliaria\"
            ' False selects fill mode, in which the tags are replaced with record data and Bar1
            ' stays hidden, as the test asserts.
            .Es_Plantilla = False
            .Numero_de_Cliente_al_Abrir = 2
            .Numero_de_Inmueble_al_Abrir = 1
            .Numero_de_Propietario_al_Abrir = 1
            .Numero_de_Visita_al_Abrir = 1
            ' Record number, type and title together make the saved name: 00000001, then VI, then
            ' the title, then .doc.
            .Numero_Registro_Documento = "00000001"
            .Tipo_Registro_Documento = "VI"
            .Titulo_Documento_Visita_a_Inmueble_Cliente = "Visita Ana Ruiz"
        End With
        E.Show()
        Return E
    End Function

    Private Shared Function G2_Ruta() As String
        Return GarleMex.Modulo_Variables_Globales.Ruta
    End Function

    <Fact>
    Public Sub El_reporte_de_visita_se_rellena_se_guarda_y_se_sube_comprimido()
        Datos("002_documento")
        Dim Destino = Carpeta_FTP("00000209", "Documentos")
        ' A zip left by an earlier run is deleted first, so only this save's upload can satisfy
        ' the check below.
        File.Delete(Path.Combine(Destino, "00000001VIVisita Ana Ruiz.doc.zip"))
        Dim E = Abrir_Reporte()
        ' The client's name appearing in the text is the sign that the tags have been filled.
        Assert.True(Esperar(Function() E.RichEditControl1.Text.Contains("Ana Ruiz")))

        Dim Texto = E.RichEditControl1.Text
        Assert.Contains("Propietario: Luis Gil", Texto)
        Assert.Contains("Fibra: SI", Texto)
        Assert.Contains("Visita: 05/03/2026", Texto)
        Assert.Contains("Agencia: Casas Sol", Texto)
        Assert.False(E.Bar1.Visible)
        Assert.Equal("Visita Ana Ruiz", E.Titulo_Documento.EditValue)

        E.FileSaveItem1.PerformClick()
        ' The saved document goes to the local Documentos folder under the name built from record
        ' number, type and title.
        Assert.Contains("Luis Gil", File.ReadAllText("C:\LorleTorCloud\Documentos\00000001VIVisita Ana Ruiz.doc"))
        ' The zip holds the document under its name.
        Dim Zip = File.ReadAllBytes(Path.Combine(Destino, "00000001VIVisita Ana Ruiz.doc.zip"))
        ' A zip entry's name is stored uncompressed in its header, so the ASCII text of the
        ' archive contains the document name.
        Assert.Contains("00000001VIVisita Ana Ruiz.doc", Text.Encoding.ASCII.GetString(Zip))
    End Sub

    ' The rent contract as Ficha_Inmueble opens it, here with no tenant chosen: only the groups
    ' whose record was chosen are filled, the others stay as tags.
    <Fact>
    Public Sub El_contrato_de_alquiler_sin_inquilino_deja_sus_etiquetas()
        Datos("002_contrato")
        Dim E As New EditaDocumento With {.Nombre_Documento = "CONTRATO_ALQUILER.doc", .Es_Plantilla = False,
                                          .Ruta_de_la_Plantilla = G2_Ruta() & "Contratos_Documentos_Inmobiliaria\",
                                          .Numero_de_Inmueble_al_Abrir = 1, .Numero_de_Propietario_al_Abrir = 1,
                                          .Titulo_Documento_Visita_a_Inmueble_Cliente = "", .Numero_Registro_Documento = "00000001", .Tipo_Registro_Documento = "IN"}
        E.Show()
        Assert.True(Esperar(Function() E.RichEditControl1.Text.Contains("Luis Gil")))
        Dim Texto = E.RichEditControl1.Text
        ' No client number was set, so the client tag stays as written while the property, owner
        ' and agency tags are filled.
        Assert.Contains("Arrendatario: <||Cli_Nombre_Apellidos||>", Texto)
        Assert.Contains("Vivienda: Piso Mayor nº 5 - Madrid, referencia", Texto)
        Assert.Contains("Renta mensual: 650 euros", Texto)
        Assert.Contains("Gestiona: Casas Sol", Texto)
        Assert.Equal("", E.Titulo_Documento.EditValue)
    End Sub

    <Fact>
    Public Sub La_plantilla_de_la_agencia_se_edita_con_los_campos_y_el_logo_y_se_sube_con_su_nombre()
        Datos("002_plantilla")
        Dim Destino = Carpeta_FTP("00000209", "Contratos_Documentos")
        File.Delete(Path.Combine(Destino, "1_REPORTE_DE_VISITA.doc"))
        Using Logo As New Bitmap(4, 4)
            ' A 4x4 JPEG is written where the logo is read, so the logo button has a picture to
            ' insert.
            Logo.Save("C:\LorleTorCloud\LOGOTIPO.JPG", Imaging.ImageFormat.Jpeg)
        End Using
        ' True opens the template as it stands, without replacing tags, and shows Bar1 with the
        ' field lists.
        Dim E As New EditaDocumento With {.Nombre_Documento = "1_REPORTE_DE_VISITA.doc", .Es_Plantilla = True,
                                          .Ruta_de_la_Plantilla = G2_Ruta() & "Contratos_Documentos_Inmobiliaria\",
                                          .Numero_de_Cliente_al_Abrir = 2, .Numero_Registro_Documento = "00000001", .Tipo_Registro_Documento = "VI"}
        E.Show()
        Assert.True(Esperar(Function() E.RichEditControl1.Text.Contains("Cliente")))
        Assert.True(E.Bar1.Visible)
        ' Lista is read once, before the database changes; its count moving from 144 to 12 shows
        ' that the editor refills this same Items collection.
        Dim Lista = CType(E.BarEditItem_Datos_BD.Edit, DevExpress.XtraEditors.Repository.RepositoryItemComboBox).Items
        Assert.Equal(144, Lista.Count)
        E.BarEditItem_BasesdeDatos.EditValue = "Otros Datos"
        Assert.Equal(12, Lista.Count)

        ' With the caret at 0, the field is inserted first and the logo right after it, which
        ' gives the order checked below.
        E.RichEditControl1.Select(0, 0)
        E.BarEditItem_Datos_BD.EditValue = "<||Fecha_De_Hoy||>"
        E.BarButtonItem23.PerformClick()
        E.BarButtonItem28.PerformClick()
        Esperar(Function() E.RichEditControl1.Text.Contains("[Imagen 1]"))
        Assert.StartsWith("<||Fecha_De_Hoy||>[Imagen 1]Cliente: <||Cli_Nombre_Apellidos||>", E.RichEditControl1.Text)
        ' SimpleButton2 colours the tags. The field tag is 18 characters long, at positions 0 to
        ' 17, so positions 0 and 17 must be blue and position 18, the logo, must not.
        Pulsar(E.SimpleButton2)
        For Each Letra In {0, 17, 18}
            E.RichEditControl1.Select(Letra, 1)
            Assert.Equal(Letra < 18, E.RichEditControl1.SelectionColor = Color.Blue)
        Next

        Dim Png = Path.GetFullPath("Plano.png")
        File.Copy(Path.Combine(Raiz, "art", "blank.png"), Png)
        E.OpenFileDialog1.InitialDirectory = Directory.CreateDirectory("Elegir").FullName
        E.RichEditControl1.Select(0, 0)
        Using D As New Dialogos()
            ' Dialogos answers the open-file dialog with the PNG, so BarButtonItem27 inserts it at
            ' the caret with no user input.
            D.Otro = Elegir_Fichero(E.OpenFileDialog1, Png)
            E.BarButtonItem27.PerformClick()
        End Using
        Assert.StartsWith("[Imagen 2]", E.RichEditControl1.Text)
        Assert.True(File.Exists(Png))

        E.FileSaveItem1.PerformClick()
        ' In template mode the save uploads to the agency's Contratos_Documentos folder under the
        ' template's own name.
        Dim Subida = File.ReadAllText(Path.Combine(Destino, "1_REPORTE_DE_VISITA.doc"))
        ' \pngblip marks a PNG picture stored in the RTF, and the field tag must survive
        ' unreplaced.
        Assert.Contains("\pngblip", Subida)
        Assert.Contains("<||Fecha_De_Hoy||>", Subida)
    End Sub

End Class
