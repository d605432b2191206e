' Members of Pagina_Publicitaria that its code uses and no file held, written from their callers:
' the form's load, the model and leaflet records read back (the inverse of their saving), the
' leaflet's files on the server, the property's photos, the tool panels' controls, and the
' handlers of the photos, the logo and the sale/rent bar.
Imports System.IO

Partial Public Class Pagina_Publicitaria
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The logo or the sale/rent bar, the element the "other" tool panel acts on.
    ''' </summary>
    Dim Control_Otro_Seleccionado As PictureBox
    ''' <summary>
    ''' The property's photos, and the first of them in the four thumbnails.
    ''' </summary>
    Dim Fotos_del_Inmueble As New List(Of String)
    Dim Primera_Foto As Integer

    Private Sub Pagina_Publicitaria_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The leaflet is that of the property whose photos Ficha_Inmueble shows: its reference is
        ' its record number.
        NumeroInmueble_PaginaPublicitaria = CInt(Val(Numero_Registro_Foto))
        For Tamaño As Integer = 8 To 72 Step 2
            Combo_TamañoFuente.Items.Add(Tamaño.ToString)
        Next
        FontEdit1.Items.AddRange(FontFamily.Families.Select(Function(f) f.Name).ToArray())
        Combo_ColorBarraVenta.Items.AddRange(New Object() {"Rojo", "Azul", "Verde", "Amarillo", "Naranja", "Violeta"})
        Combo_ColorBarraVenta.Text = "Rojo"

        Load_ModeloPublicitario(NumeroModelo_PaginaPublicitaria)
        Load_Carga_Datos_Inmueble_en_Modelo_Publicitario(NumeroModelo_PaginaPublicitaria, NumeroInmueble_PaginaPublicitaria)
        Carga_Lista_de_Imagenes_del_Inmueble()
        ' The leaflet saved for this property (here or on the server) replaces the model.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' The leaflet's elements: the prefix of their fields in the model and leaflet records, and
    ''' their control.
    ''' </summary>
    Private Function Elementos() As Dictionary(Of String, Control)
        Return New Dictionary(Of String, Control) From {
            {"Logo", Picture_LogoCliente}, {"NombreInmobiliaria", Label_NombreInmobiliaria},
            {"DireccionInmobiliaria", Label_DireccionInmobiliaria}, {"TelefonoInmobiliaria", Label_TelefonoEmail},
            {"CodigoPostalInmobiliaria", Label_CodigoPoblacion}, {"CuadroVentaAlquiler", Picture_VentaAlquiler},
            {"TipoeImporte", Label_TipoInmuebleImporte}, {"ReferenciaInmobiliaria", Label_ReferenciaInmobiliaria},
            {"Caracteristicas", Label_Caracteristicas}, {"Zona", Label_Zona}, {"ZonaValue", Label_Zona_Value},
            {"Metros", Label_MetrosConstruidos}, {"MetrosValue", Label_MetrosConstruidos_Value},
            {"Habitaciones", Label_Habitaciones}, {"HabitacionesValue", Label_Habitaciones_Value},
            {"CuartosBaño", Label_CuartosdeBaño}, {"CuartosBañoValue", Label_CuartosdeBaño_Value},
            {"CuartosAseo", Label_CuartosdeAseo}, {"CuartosAseoValue", Label_CuartosdeAseo_Value},
            {"PictureScalaEnergetica", PictureBox_EscalaEnergetica}, {"Calificacion", Label_Calificacion},
            {"Emisiones", Label_Emisiones}, {"Consumo", Labe_Consumo},
            {"Foto01", Picture_Foto01}, {"Foto02", Picture_Foto02}, {"Foto03", Picture_Foto03},
            {"Foto04", Picture_Foto04}, {"Foto05", Picture_Foto05}, {"Foto06", Picture_Foto06},
            {"Publicidad_Titulo_Folleto", LabelControl_TituloExplicacion},
            {"Publicidad_Esplicacion_Folleto", LabelControl_ExplicacionGeneral}}
    End Function

    ''' <summary>
    ''' Puts on each element the values that a model or leaflet record holds for it: position,
    ''' size and visibility, colours (Color or R-G-B bytes), font, stacking order, text and picture.
    ''' </summary>
    Private Sub Poner_Elementos(ByVal Registro As Object)
        For Each Elemento In Elementos()
            Dim Prefijo = Elemento.Key & "_"
            Dim Control = Elemento.Value
            Dim Campo = Function(Nombre As String) Registro.GetType().GetField(Prefijo & Nombre)
            Dim Valor = Function(Nombre As String) Campo(Nombre).GetValue(Registro)
            If Campo("X") Is Nothing Then Continue For
            Control.SetBounds(Valor("X"), Valor("Y"), Valor("W"), Valor("H"))
            Control.Visible = Valor("Visible")
            If Campo("ForeColor") IsNot Nothing Then
                Control.ForeColor = Valor("ForeColor")
                Control.BackColor = Valor("BackColor")
            End If
            If Campo("ForeColor_R") IsNot Nothing Then
                Control.ForeColor = Color.FromArgb(Valor("ForeColor_R"), Valor("ForeColor_G"), Valor("ForeColor_B"))
                Control.BackColor = Color.FromArgb(Valor("BackColor_R"), Valor("BackColor_G"), Valor("BackColor_B"))
                If Valor("FontSize") > 0 Then Control.Font = New Font(Trim(Valor("FontName")), CSng(Valor("FontSize")))
                Panel2.Controls.SetChildIndex(Control, Valor("Z"))
            End If
            If Campo("Text") IsNot Nothing Then Control.Text = Trim(Valor("Text"))
            For Each Fichero In {"RutayFichero", "RutaFicheroInmueble"}
                If Campo(Fichero) IsNot Nothing AndAlso File.Exists(Trim(Valor(Fichero))) Then
                    CType(Control, PictureBox).Image = Image.FromFile(Trim(Valor(Fichero)))
                    Control.Tag = Trim(Valor(Fichero))
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' The inverse of Poner_Elementos for a leaflet record (boxed as a ValueType, which is changed
    ''' in place, where an Object would be copied): the elements' values go into the fields it has.
    ''' </summary>
    Private Sub Tomar_Elementos(ByVal Registro As ValueType)
        For Each Elemento In Elementos()
            Dim Prefijo = Elemento.Key & "_"
            Dim Control = Elemento.Value
            Dim Poner = Sub(Nombre As String, Valor As Object)
                            Dim Campo = Registro.GetType().GetField(Prefijo & Nombre)
                            If Campo IsNot Nothing Then Campo.SetValue(Registro, Convert.ChangeType(Valor, Campo.FieldType))
                        End Sub
            If Registro.GetType().GetField(Prefijo & "X") Is Nothing Then Continue For
            Poner("X", Control.Left) : Poner("Y", Control.Top) : Poner("W", Control.Width) : Poner("H", Control.Height)
            Poner("Visible", Control.Visible)
            Poner("ForeColor_R", Control.ForeColor.R) : Poner("ForeColor_G", Control.ForeColor.G) : Poner("ForeColor_B", Control.ForeColor.B)
            Poner("BackColor_R", Control.BackColor.R) : Poner("BackColor_G", Control.BackColor.G) : Poner("BackColor_B", Control.BackColor.B)
            Poner("FontSize", Control.Font.Size) : Poner("FontName", Control.Font.Name)
            Poner("Z", Panel2.Controls.GetChildIndex(Control))
            If TypeOf Control Is PictureBox Then
                Poner("RutayFichero", If(Control.Tag, "")) : Poner("RutaFicheroInmueble", If(Control.Tag, ""))
            Else
                Poner("Text", Control.Text)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Reads layout record n1 of Modelos_New.dat into the leaflet: the inverse of
    ''' Save_ModeloPublicitario. A record the file does not hold leaves the layout as it is.
    ''' </summary>
    Private Sub Load_ModeloPublicitario(ByVal n1 As Integer)
        Dim Modelo01 As Estructura_PaginaPublicitaria_NEW
        Dim mNumArchivo As Integer = FreeFile()
        FileClose(mNumArchivo)
        FileOpen(mNumArchivo, "C:\LorleTorCloud\ModeloPublicitarios\Modelos_New.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Modelo01))
        If n1 > 0 And n1 <= LOF(mNumArchivo) / Len(Modelo01) Then
            FileGet(mNumArchivo, Modelo01, n1)
            Poner_Elementos(Modelo01)
        End If
        FileClose(mNumArchivo)
    End Sub

    ''' <summary>
    ''' GUARDAR: the property's leaflet as it is laid out, in Modelos.dat (record 1, with the
    ''' stacking log) and Modelos2.dat (the title and explanation), both then uploaded.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Dim Folleto As ValueType = New Estructura_PaginaPublicitaria_INMUEBLE
        Dim Ampliacion As ValueType = New Estructura_PaginaPublicitaria_INMUEBLE_Ampliacion
        Tomar_Elementos(Folleto)
        Tomar_Elementos(Ampliacion)
        Dim Registro As Estructura_PaginaPublicitaria_INMUEBLE = CType(Folleto, Estructura_PaginaPublicitaria_INMUEBLE)
        Dim Registro2 As Estructura_PaginaPublicitaria_INMUEBLE_Ampliacion = CType(Ampliacion, Estructura_PaginaPublicitaria_INMUEBLE_Ampliacion)
        Registro.CuadroVentaAlquiler_Color = Combo_ColorBarraVenta.Text
        Registro.Cadena_Orden_Z = Cadena_Orden_Z

        If Not Directory.Exists(Ruta + "ModeloPublicitarios") Then Directory.CreateDirectory(Ruta + "ModeloPublicitarios")
        Dim Fichero As Integer = FreeFile()
        FileOpen(Fichero, Ruta + "ModeloPublicitarios\" + Numero_Registro_Foto + Tipo_Registro_Foto + "Modelos.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro))
        FilePut(Fichero, Registro, 1)
        FileClose(Fichero)
        FileOpen(Fichero, Ruta + "ModeloPublicitarios\" + Numero_Registro_Foto + Tipo_Registro_Foto + "Modelos2.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro2))
        FilePut(Fichero, Registro2, 1)
        FileClose(Fichero)

        Sube_el_Fichero_del_folelto_Publicitario()
        Sube_el_Fichero_del_folelto_Publicitario_Ampliacion()
    End Sub

    ''' <summary>
    ''' The saved leaflet of the property, read back as GUARDAR wrote it.
    ''' </summary>
    Private Sub LOAD_Folleto_Publicitario_del_Inmueble()
        Dim Registro As Estructura_PaginaPublicitaria_INMUEBLE
        Dim Registro2 As Estructura_PaginaPublicitaria_INMUEBLE_Ampliacion
        Dim Nombre As String = Ruta + "ModeloPublicitarios\" + Numero_Registro_Foto + Tipo_Registro_Foto
        Dim Fichero As Integer = FreeFile()
        FileOpen(Fichero, Nombre + "Modelos.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro))
        FileGet(Fichero, Registro, 1)
        FileClose(Fichero)
        Poner_Elementos(Registro)
        Cadena_Orden_Z = Trim(Registro.Cadena_Orden_Z)
        If Trim(Registro.CuadroVentaAlquiler_Color) <> "" Then Combo_ColorBarraVenta.Text = Trim(Registro.CuadroVentaAlquiler_Color)
        If File.Exists(Nombre + "Modelos2.dat") Then
            FileOpen(Fichero, Nombre + "Modelos2.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Registro2))
            FileGet(Fichero, Registro2, 1)
            FileClose(Fichero)
            Poner_Elementos(Registro2)
        End If
    End Sub

    Private Sub Chequear_si_existe_en_el_Servidor_Cloud_el_Folleto_Publicitario_del_Inmueble()
        Descarga_el_Fichero_del_Folleto_Publicitario("Modelos.dat")
    End Sub

    Private Sub Chequear_si_existe_en_el_Servidor_Cloud_el_Folleto_Publicitario_del_Inmueble_Ampliacion()
        Descarga_el_Fichero_del_Folleto_Publicitario("Modelos2.dat")
    End Sub

    ''' <summary>
    ''' The mirror of the uploads: the leaflet's file, when the server has it, replaces the local
    ''' copy. A file the server lacks (or a server out of reach) leaves the local copy.
    ''' </summary>
    Private Sub Descarga_el_Fichero_del_Folleto_Publicitario(ByVal Fichero As String)
        Dim client As New Rebex.Net.Ftp
        Dim remotePath As String = "/" + PEDIDO_NUMERO + "/" + "ModeloPublicitarios" + "/" + Numero_Registro_Foto + Tipo_Registro_Foto + Fichero
        client.Timeout = 60000
        Try
            client.Connect(DOMINIO_FTP)
            client.Login("FTP_USER", "FTP_PASSWORD")
            client.TransferType = Rebex.Net.FtpTransferType.Binary
            AddHandler client.TransferProgress, AddressOf client_TransferProgress
            Tamaño_Fichero = client.GetFileLength(remotePath)
            If Not Directory.Exists(Ruta + "ModeloPublicitarios") Then Directory.CreateDirectory(Ruta + "ModeloPublicitarios")
            client.GetFile(remotePath, Ruta + "ModeloPublicitarios\" + Numero_Registro_Foto + Tipo_Registro_Foto + Fichero)
        Catch ex As Rebex.Net.FtpException
        End Try
        client.Disconnect()
    End Sub

    Public Sub client_TransferProgress(ByVal sender As Object, ByVal e As Rebex.Net.FtpTransferProgressEventArgs)
        If Tamaño_Fichero = 0 Then Exit Sub
        ProgressBarControl1.Visible = True
        ProgressBarControl1.Position = CInt(e.BytesTransferred / Tamaño_Fichero * 100)
        ProgressBarControl1.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The property's photos, from its folder of the local photo copies, in the four thumbnails
    ''' (their Tag keeps the file).
    ''' </summary>
    Private Sub Carga_Lista_de_Imagenes_del_Inmueble()
        Dim Carpeta As String = RUTA_LOCAL_Fotos & "\" & Numero_Registro_Foto & Tipo_Registro_Foto
        Fotos_del_Inmueble.Clear()
        Primera_Foto = 0
        If Directory.Exists(Carpeta) Then Fotos_del_Inmueble.AddRange(Directory.GetFiles(Carpeta))
        ' Under Mono a file written "into" a Windows-named folder is a file of the whole name here.
        If Path.DirectorySeparatorChar <> "\"c Then Fotos_del_Inmueble.AddRange(Directory.GetFiles(".", Carpeta & "\*").Select(Function(f) Path.GetFileName(f)))
        Muestra_Miniaturas()
    End Sub

    Private Sub Muestra_Miniaturas()
        Dim Miniaturas() As PictureBox = {Picture_01, Picture_02, Picture_03, Picture_04}
        For i As Integer = 0 To Miniaturas.Length - 1
            Dim n As Integer = Primera_Foto + i
            Miniaturas(i).Image = If(n < Fotos_del_Inmueble.Count, Image.FromFile(Fotos_del_Inmueble(n)), Nothing)
            Miniaturas(i).Tag = If(n < Fotos_del_Inmueble.Count, Fotos_del_Inmueble(n), Nothing)
        Next
    End Sub

    ''' <summary>
    ''' The arrows above and below the thumbnails move them along the property's photos.
    ''' </summary>
    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.Click, PictureBox1.Click
        Primera_Foto = Math.Max(0, Math.Min(Primera_Foto + If(sender Is PictureBox5, -1, 1), Fotos_del_Inmueble.Count - 4))
        Muestra_Miniaturas()
    End Sub

    ''' <summary>
    ''' A thumbnail's photo goes into the photo whose image panel is open.
    ''' </summary>
    Private Sub Picture_Miniatura_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture_01.Click, Picture_02.Click, Picture_03.Click, Picture_04.Click
        ImagenTraspasada = CType(sender, PictureBox).Tag
        If ImagenTraspasada = "" Or Control_Imagen_Seleccionada Is Nothing Or Group_HerramientasImagenes.Visible = False Then Exit Sub
        Control_Imagen_Seleccionada.Image = CType(sender, PictureBox).Image
        Control_Imagen_Seleccionada.Tag = ImagenTraspasada
    End Sub

#Region " Paneles de herramientas "

    Private Sub RadioButton9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged, RadioButton5.CheckedChanged
        If Control_Texto_Seleccionado Is Nothing Or CType(sender, RadioButton).Checked = False Then Exit Sub
        Control_Texto_Seleccionado.Cursor = If(sender Is RadioButton9, Cursors.Hand, Cursors.PanSE)
        ' The panel shows the label's colours, size and font.
        ColorEdit1.EditValue = Control_Texto_Seleccionado.ForeColor
        ColorEdit2.EditValue = Control_Texto_Seleccionado.BackColor
        Combo_TamañoFuente.Text = CInt(Control_Texto_Seleccionado.Font.Size).ToString
        FontEdit1.Text = Control_Texto_Seleccionado.Font.Name
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged, RadioButton3.CheckedChanged
        If Control_Imagen_Seleccionada Is Nothing Or CType(sender, RadioButton).Checked = False Then Exit Sub
        Control_Imagen_Seleccionada.Cursor = If(sender Is RadioButton2, Cursors.Hand, Cursors.PanSE)
        Control_Imagen_Seleccionada.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged, RadioButton6.CheckedChanged
        If Control_Otro_Seleccionado Is Nothing Or CType(sender, RadioButton).Checked = False Then Exit Sub
        Control_Otro_Seleccionado.Cursor = If(sender Is RadioButton7, Cursors.Hand, Cursors.PanSE)
        Control_Otro_Seleccionado.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub ColorEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorEdit1.EditValueChanged
        If Control_Texto_Seleccionado IsNot Nothing Then Control_Texto_Seleccionado.ForeColor = ColorEdit1.Color
    End Sub

    Private Sub ColorEdit2_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorEdit2.EditValueChanged
        If Control_Texto_Seleccionado IsNot Nothing Then Control_Texto_Seleccionado.BackColor = ColorEdit2.Color
    End Sub

    Private Sub Combo_TamañoFuente_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo_TamañoFuente.SelectedIndexChanged, FontEdit1.SelectedIndexChanged
        If Control_Texto_Seleccionado Is Nothing Or Val(Combo_TamañoFuente.Text) = 0 Or FontEdit1.Text = "" Then Exit Sub
        Control_Texto_Seleccionado.Font = New Font(FontEdit1.Text, CSng(Val(Combo_TamañoFuente.Text)), Control_Texto_Seleccionado.Font.Style)
    End Sub

    ''' <summary>
    ''' The sale/rent bar in the chosen colour, the sale or the rent one after the property's
    ''' situation.
    ''' </summary>
    Private Sub Combo_ColorBarraVenta_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo_ColorBarraVenta.SelectedIndexChanged
        Dim Barra = Me.Controls.Find("Picture_Barra_" & Combo_ColorBarraVenta.Text & If(Strings.Left(Venta_o_Alquiler, 6) = "Alquil", "Alquiler", "Venta"), False)
        If Barra.Length > 0 Then Picture_VentaAlquiler.Image = CType(Barra(0), PictureBox).Image
    End Sub

    ''' <summary>
    ''' The three "Cerrar": the panel goes and its element is left unselected, so the next one can
    ''' be chosen.
    ''' </summary>
    Private Sub Cerrar_Herramientas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CerrarInmueble.Click, SimpleButton1.Click, SimpleButton2.Click
        CType(sender, Control).Parent.Visible = False
        For Each Elemento As Control In {Control_Texto_Seleccionado, Control_Imagen_Seleccionada, Control_Otro_Seleccionado}
            If Elemento IsNot Nothing AndAlso Elemento.Parent Is Panel2 Then Elemento.Cursor = Cursors.Default
        Next
        If Control_Imagen_Seleccionada IsNot Nothing Then Control_Imagen_Seleccionada.BorderStyle = BorderStyle.None
        If Control_Otro_Seleccionado IsNot Nothing Then Control_Otro_Seleccionado.BorderStyle = BorderStyle.None
        If Control_Texto_Seleccionado IsNot Nothing Then Control_Texto_Seleccionado.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click
        Save_ModeloPublicitario(CInt(Val(Microsoft.VisualBasic.Right(CType(sender, Button).Text, 2))))
    End Sub

#End Region

#Region " Fotos 01 a 04, logotipo y barra de venta o alquiler "

    ''' <summary>
    ''' As the clicks of Foto05 and Foto06: the photos open the image panel, the logo and the bar
    ''' the "other" panel; one panel at a time.
    ''' </summary>
    Private Sub Picture_Foto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture_Foto01.Click, Picture_Foto02.Click, Picture_Foto03.Click, Picture_Foto04.Click, Picture_LogoCliente.Click, Picture_VentaAlquiler.Click
        Dim Foto = sender Is Picture_Foto01 Or sender Is Picture_Foto02 Or sender Is Picture_Foto03 Or sender Is Picture_Foto04
        Dim Grupo As GroupBox = If(Foto, Group_HerramientasImagenes, Group_HerramientasOtras)
        If Grupo.Visible = True Or Group_HerramientasTexto.Visible = True Or Group_HerramientasImagenes.Visible = True Or Group_HerramientasOtras.Visible = True Then Exit Sub
        If Foto Then Control_Imagen_Seleccionada = sender Else Control_Otro_Seleccionado = sender
        Grupo.Left = 768
        Grupo.Top = 391
        Grupo.Visible = True
        Dim Mover As RadioButton = If(Foto, RadioButton2, RadioButton7)
        Mover.Checked = False
        Application.DoEvents()
        Mover.Checked = True
        Application.DoEvents()
    End Sub

    Private Sub Picture_Foto_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture_Foto01.MouseDown, Picture_Foto02.MouseDown, Picture_Foto03.MouseDown, Picture_Foto04.MouseDown, Picture_LogoCliente.MouseDown, Picture_VentaAlquiler.MouseDown
        Dim Foto As PictureBox = sender
        Select Case Foto.Cursor
            Case Cursors.Hand, Cursors.PanSE
                Foto.BringToFront()
                Cadena_Orden_Z = Foto.Name.Replace("Picture_Foto", "PF").Replace("Picture_", "P") + "|" + Cadena_Orden_Z
                Foto.BorderStyle = BorderStyle.FixedSingle
                x1 = If(Foto.Cursor = Cursors.Hand, e.X, Foto.Width - e.X)
                y1 = If(Foto.Cursor = Cursors.Hand, e.Y, Foto.Height - e.Y)
                Pulsado = True
            Case Cursors.No
                Foto.Visible = False
                Group_HerramientasImagenes.Visible = False
            Case Else
                Foto.BorderStyle = BorderStyle.None
        End Select
    End Sub

    Private Sub Picture_Foto_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture_Foto01.MouseMove, Picture_Foto02.MouseMove, Picture_Foto03.MouseMove, Picture_Foto04.MouseMove, Picture_LogoCliente.MouseMove, Picture_VentaAlquiler.MouseMove
        Dim Foto As PictureBox = sender
        If Not Pulsado Then Exit Sub
        Select Case Foto.Cursor
            Case Cursors.Hand
                Foto.Left = Foto.Left - (x1 - e.X)
                Foto.Top = Foto.Top - (y1 - e.Y)
            Case Cursors.PanSE
                Foto.Width = x1 + e.X
                Foto.Height = y1 + e.Y
        End Select
    End Sub

    Private Sub Picture_Foto_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Picture_Foto01.MouseUp, Picture_Foto02.MouseUp, Picture_Foto03.MouseUp, Picture_Foto04.MouseUp, Picture_LogoCliente.MouseUp, Picture_VentaAlquiler.MouseUp
        Pulsado = False
    End Sub

#End Region

End Class
