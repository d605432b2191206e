' Part 002 (GarleMex): the property's leaflet (Pagina_Publicitaria) as Ficha_Inmueble opens it:
' laid out, saved, read back from the server, its models, its PDF and its print; and the free
' leaflet designer (EditorPublicidad) behind the menu's hidden button.
Imports System.IO
Imports GarleMex
Imports GarleMex.Modulo_Inmuebles
Imports G2 = GarleMex.Modulo_Variables_Globales

Public Class GarleMex_Publicidad
    Implements IDisposable

    Private Const Foto As String = "C:\LorleTorCloud\Fotos\00000001IN\00000001INsalon.jpg"

    Public Sub Dispose() Implements IDisposable.Dispose
        Cerrar_Formularios(GetType(Menu_Principal))
    End Sub

    ' Property 1 to rent, with a photo, as Ficha_Inmueble leaves it before opening the leaflet.
    Private Sub Datos(carpeta As String)
        Pedido_GarleMex(carpeta, "00000209")
        G2.Numero_Registro_Foto = "00000001"
        G2.Tipo_Registro_Foto = "IN"
        Escribir_Registros("Inmuebles01.dat", 1, New Estructura_Inmueble01 With {.Tipo_Inmueble = "Piso", .Ventas_Precio_Venta = "150000", .Alquiler_Importe_General = "650"})
        Using Imagen As New Bitmap(8, 6)
            Imagen.Save(Foto, Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    Private Function Abrir_Folleto() As Pagina_Publicitaria
        GarleMex.Modulo_PaginasPublicitarias.NumeroModelo_PaginaPublicitaria = 1
        Dim P As New Pagina_Publicitaria With {.Venta_o_Alquiler = "Alquiler"}
        P.Show()
        ' Its timer has looked for the property's saved leaflet.
        Esperar(Function() Not P.Timer1.Enabled)
        Return P
    End Function

    <Fact>
    Public Sub El_folleto_se_maqueta_se_guarda_y_se_recupera_del_servidor()
        Datos("002_folleto")
        Dim Servidor = Path.Combine(Carpeta_FTP("00000209", "ModeloPublicitarios"), "00000001INModelos.dat")
        File.Delete(Servidor)
        Dim D As New Dialogos()
        Dim P = Abrir_Folleto()
        Assert.Equal("Piso :  650 €.", P.Label_TipoInmuebleImporte.Text)
        Assert.Equal(Foto, P.Picture_01.Tag)

        Pulsar(P.Label_TipoInmuebleImporte)
        Assert.Equal(Cursors.Hand, P.Label_TipoInmuebleImporte.Cursor)
        P.ColorEdit1.EditValue = Color.Red
        P.Combo_TamañoFuente.SelectedItem = "20"
        Pulsar(P.SimpleButton2)
        P.Label_TipoInmuebleImporte.Left = 123

        Pulsar(P.SimpleButton5)
        Pulsar(P.Picture_Foto01)
        Pulsar(P.Picture_01)
        Pulsar(P.Button_CerrarInmueble)
        Pulsar(P.Picture_VentaAlquiler)
        P.Combo_ColorBarraVenta.SelectedItem = "Azul"
        Assert.Same(P.Picture_Barra_AzulAlquiler.Image, P.Picture_VentaAlquiler.Image)
        Pulsar(P.SimpleButton1)
        Pulsar(P.SimpleButton3)
        Assert.True(File.Exists(Servidor))
        P.Close()

        File.Delete("C:\LorleTorCloud\ModeloPublicitarios\00000001INModelos.dat")
        P = Abrir_Folleto()
        Assert.True(Esperar(Function() P.Label_TipoInmuebleImporte.Left = 123))
        Assert.Equal(Color.Red.ToArgb(), P.Label_TipoInmuebleImporte.ForeColor.ToArgb())
        Assert.Equal(20, P.Label_TipoInmuebleImporte.Font.Size)
        Assert.True(P.Picture_Foto01.Visible)
        Assert.Equal(Foto, P.Picture_Foto01.Tag)
        Assert.Equal("Azul", P.Combo_ColorBarraVenta.Text)
        D.Dispose()
        Assert.Empty(D.Mensajes)
    End Sub

    ' Load_ModeloPublicitario reads back what Save_ModeloPublicitario wrote.
    <Fact>
    Public Sub El_modelo_guardado_se_lee_igual()
        Datos("002_modelo")
        ' A property with no leaflet saved, which would take the model's place.
        G2.Numero_Registro_Foto = "00000002"
        Dim P = Abrir_Folleto()
        P.Label_Zona.SetBounds(77, 88, 99, 22)
        P.Label_NombreInmobiliaria.Text = "Inmobiliaria Sol"
        P.Picture_Foto02.Visible = True
        Pulsar(P.Button1)
        P.Close()

        P = Abrir_Folleto()
        Assert.Equal(New Rectangle(77, 88, 99, 22), P.Label_Zona.Bounds)
        Assert.Equal("Inmobiliaria Sol", P.Label_NombreInmobiliaria.Text)
        Assert.True(P.Picture_Foto02.Visible)
    End Sub

    <Fact>
    Public Sub El_folleto_se_exporta_a_PDF_y_se_imprime()
        Datos("002_folleto_pdf")
        Dim Pdf = Path.GetFullPath("Folleto.pdf")
        Dim P = Abrir_Folleto()
        ' The dialog opens in a folder without pictures: Mono's dialog, closed while it draws their
        ' thumbnails, waits forever for its drawing thread.
        P.SaveFileDialog1.InitialDirectory = Directory.CreateDirectory("Guardar").FullName
        Using D As New Dialogos()
            D.Otro = Elegir_Fichero(P.SaveFileDialog1, Pdf)
            Pulsar(P.SimpleButton6)
        End Using
        Assert.StartsWith("%PDF", File.ReadAllText(Pdf))
        ' The page holds the leaflet's controls, not a white picture.
        Diagnostics.Process.Start("pdftoppm", "-png -r 20 -singlefile """ & Pdf & """ Folleto").WaitForExit()
        Using Pagina As New Bitmap("Folleto.png")
            Assert.True(Enumerable.Range(0, Pagina.Width * Pagina.Height).Any(Function(i) Pagina.GetPixel(i Mod Pagina.Width, i \ Pagina.Width).GetBrightness() < 0.5))
        End Using
        ' The picture is fitted to the page, in the PDF and in the print: placed at its resolution on
        ' the page (as pdfimages lists it), it is no wider and no taller than A4's 595 x 842 points.
        Dim Encaja = Sub(Fichero As String)
                         Dim Lista = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("pdfimages", "-list """ & Fichero & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                         Dim Imagen = Lista.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)(2).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                         Assert.InRange(CDbl(Imagen(3)) * 72 / CDbl(Imagen(12)), 500, 596)
                         Assert.InRange(CDbl(Imagen(4)) * 72 / CDbl(Imagen(13)), 1, 843)
                     End Sub
        Encaja(Pdf)

        Dim Antes = Impresas()
        Pulsar(P.SimpleButton4)
        Assert.True(Esperar(Function() Impresas() > Antes, 20000))
        Dim Impreso = Ultima_Impresa()
        Assert.True(Esperar(Function() File.ReadAllText(Impreso).TrimEnd().EndsWith("%%EOF"), 20000))
        Encaja(Impreso)
    End Sub

    <Fact>
    Public Sub En_el_editor_libre_un_campo_se_suelta_con_su_dato_se_quita_y_vuelve_con_el_modelo_y_el_logo_se_estira()
        Carpeta_de_Prueba("002_editor_publicidad")
        G2.INMUEBLE_PUBLICIDAD = New Estructura_Inmueble01 With {.Ventas_Precio_Venta = "150000"}
        Dim E As New EditorPublicidad
        E.Show()
        Dim Campo = E.Label_Ventas_Precio_Venta
        Dim Fichero As New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {"foto.jpg"}), 0, 300, 300, DragDropEffects.All, DragDropEffects.None)
        Evento(E.Panel1, "OnDragEnter", Fichero)
        Assert.Equal(DragDropEffects.None, Fichero.Effect)
        ' The field, dragged as the editor drags it, is taken.
        Dim Soltar As New DragEventArgs(New DataObject(GetType(Control).FullName, Campo), 0, 300, 300, DragDropEffects.Copy, DragDropEffects.None)
        Evento(E.Panel1, "OnDragEnter", Soltar)
        Assert.Equal(DragDropEffects.Copy, Soltar.Effect)
        Evento(E.Panel1, "OnDragDrop", Soltar)
        Assert.Same(E.Panel1, Campo.Parent)
        Assert.Equal("150000", Campo.Text)
        Dim Titulo = E.Panel1.Controls("Label_Ventas_Precio_Venta_lb")
        Dim Sitio = Campo.Location
        Using D As New Dialogos()
            Pulsar(E.Button_GuardarModelo)
            Assert.Equal({"Modelo guardado correctamente"}, D.Mensajes)
        End Using

        ' Deleting the caption, then the field, which goes back to the tool panel.
        For Each Etiqueta In {Titulo, Campo}
            Evento(Etiqueta, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, 1, 1, 0))
            Etiqueta.ContextMenu.MenuItems(0).PerformClick()
        Next
        Assert.True(Titulo.IsDisposed)
        Assert.Same(E.PanelHerramientas, Campo.Parent)
        Assert.Equal("Precio_Venta", Campo.Text)
        ' The element last chosen is gone from the page: colour, style and text change nothing.
        Pulsar(E.Button_CerrarBusqueda)
        Pulsar(E.SimpleButton_Estilo)
        Evento(E.TextBox_Texto, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Enter)))
        Assert.Equal("Precio_Venta", Campo.Text)

        ' The saved model puts both back.
        Pulsar(E.Button_CargarModelo)
        Assert.Same(E.Panel1, Campo.Parent)
        Assert.Equal(Sitio, Campo.Location)
        Assert.Equal("150000", Campo.Text)
        Assert.Equal("Label_Ventas_Precio_Venta", E.Panel1.Controls("Label_Ventas_Precio_Venta_lb").Text)

        ' The logo, selected, is stretched by its bottom-right square.
        Dim Logo = E.PictureBox1
        Dim Tamaño = Logo.Size
        Evento(Logo, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 50, 50, 0))
        Evento(Logo, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, Logo.Width - 2, Logo.Height - 2, 0))
        Evento(Logo, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, Logo.Width - 12, Logo.Height - 22, 0))
        Evento(Logo, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, Logo.Width - 12, Logo.Height - 22, 0))
        Assert.Equal(New Size(Tamaño.Width - 10, Tamaño.Height - 20), Logo.Size)
        Evento(Logo, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 60, 60, 0))
        Assert.Equal(New Size(Tamaño.Width - 10, Tamaño.Height - 20), Logo.Size)
    End Sub

End Class
