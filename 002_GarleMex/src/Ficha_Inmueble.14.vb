' The property card's photos, documents and videos: the lists the Fotos, Documentos and Videos
' services give for the property ("<8-digit number>IN<name>"), the thumbnails and their pages, the
' files chosen zipped and sent by FTP to /<order>/Fotos|Documentos|Videos/, a scanned document,
' the deletes, the progress bars, the agency templates brought by FTP and the enlarged map.
Imports System.IO
Imports Rebex.Net
Imports Rebex.IO.Compression

Partial Public Class Ficha_Inmueble

#Region "Fotos"

    ''' <summary>
    ''' The nine thumbnail boxes in page order. Index 0 to 8 here is box number 1 to 9 in
    ''' Selecciona_Foto and Foto_que_Tocas, so this order must match the PictureBox click handlers
    ''' below.
    ''' </summary>
    Private Function Cajas_de_Fotos() As PictureBox()
        Return {PictureBox1, PictureBox2, PictureBox3, PictureBox4, PictureBox5, PictureBox6, PictureBox7, PictureBox8, PictureBox9}
    End Function

    ' The property's photos on the server, by name.
    Private Function Fotos_del_Inmueble() As List(Of String)
        Dim Servicio As New Servicio_LorleTor_Fotos.Service_Fotos
        Dim Fotos As New List(Of String)
        Servicio.Url = URL_Servicios_Fotos
        ' A property not yet saved (number 0) gets an empty list, and the service is not called.
        If Numero_de_Inmueble_al_Abrir > 0 Then
            ' The service answers blocks joined by "|#|", each "name|&|date", and only the name
            ' before "|&|" is kept. Blank blocks are skipped, so "a.jpg|&|x|#|b.jpg|&|y|#|" gives
            ' a.jpg and b.jpg, in the service's order.
            For Each Foto In Split(Servicio.Listado_Fotos_C2_SinRegistro_ConFecha(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Numero_Registro_Foto, Tipo_Registro_Foto), "|#|")
                If Foto.Trim <> "" Then Fotos.Add(Split(Foto, "|&|")(0).Trim)
            Next
        End If
        Return Fotos
    End Function

    ' The nine photos of page Pagina_Fotos: each box gets its name (Tag) and thumbnail.
    Private Sub Lista_Fotos_Miniatura()
        Dim Fotos As List(Of String) = Fotos_del_Inmueble()
        For Indice = 0 To 8
            Dim Caja As PictureBox = Cajas_de_Fotos()(Indice)
            ' This is the photo's place in the full list. Page 2, box index 3 gives (2 - 1) * 9 +
            ' 3 = 12, the thirteenth photo. Boxes past the end of the list get no Tag and no
            ' image, which the delete button checks.
            Dim Posicion As Integer = (Pagina_Fotos - 1) * 9 + Indice
            Caja.BorderStyle = BorderStyle.None
            Caja.Tag = If(Posicion < Fotos.Count, Fotos(Posicion), Nothing)
            Caja.Image = If(Caja.Tag Is Nothing, Nothing, Miniatura(Caja.Tag))
        Next
        ' The selection is cleared because the boxes now hold other photos, so the delete button
        ' does nothing until a box is clicked again.
        Foto_que_Tocas = 0
    End Sub

    ' The thumbnail of a photo (Fotos\Miniaturas), made from the photo when there is a local copy.
    Private Function Miniatura(ByVal Foto As String) As Image
        ' The local copy sits in a folder named by the first 10 characters of the name, the
        ' 8-digit number and the two-letter type: "00000042INcasa.jpg" lives in "00000042IN". All
        ' thumbnails share one Miniaturas folder, keyed by the full name.
        Dim Original As String = RUTA_LOCAL_Fotos & "\" & Mid(Foto, 1, 10) & "\" & Foto
        Dim Pequeña As String = RUTA_LOCAL_Fotos & "\Miniaturas\" & Foto
        Try
            ' A thumbnail is made only once and reused while it exists. With no local original and
            ' no thumbnail, the box stays blank.
            If Not File.Exists(Pequeña) AndAlso File.Exists(Original) Then
                ' The bytes are read into memory first, so no handle stays open on the photo file
                ' and it can be deleted while its image is shown.
                Using Imagen As Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(Original)))
                    ' The thumbnail is 134 x 101 pixels and is saved as JPEG whatever the
                    ' original's format.
                    Imagen.GetThumbnailImage(134, 101, Nothing, IntPtr.Zero).Save(Pequeña, Imaging.ImageFormat.Jpeg)
                End Using
            End If
            If File.Exists(Pequeña) Then Return Image.FromStream(New MemoryStream(File.ReadAllBytes(Pequeña)))
        Catch ex As ArgumentException
            ' Not a picture: the box stays blank.
        End Try
        Return Nothing
    End Function

    Private Sub Timer_ListaFotos_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_ListaFotos.Tick
        ' The timer is disabled first, so each time it is enabled the photos are listed only once.
        Timer_ListaFotos.Enabled = False
        Lista_Fotos_Miniatura()
    End Sub

    ' A box clicked is the photo chosen; when all are being downloaded, it is downloaded.
    Private Sub Selecciona_Foto(ByVal Numero As Integer)
        For Indice = 0 To 8
            ' Numero runs from 1 to 9. Only the chosen box gets a border, and Foto_que_Tocas keeps
            ' its number, with 0 meaning no box is chosen.
            Cajas_de_Fotos()(Indice).BorderStyle = If(Indice = Numero - 1, BorderStyle.FixedSingle, BorderStyle.None)
        Next
        Foto_que_Tocas = Numero
        If NoAbrirDocumento Then SimpleButton_AbreFoto_Click(SimpleButton_AbreFoto, EventArgs.Empty)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Selecciona_Foto(1)
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Selecciona_Foto(2)
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Selecciona_Foto(3)
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Selecciona_Foto(4)
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Selecciona_Foto(5)
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        Selecciona_Foto(6)
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        Selecciona_Foto(7)
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        Selecciona_Foto(8)
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        Selecciona_Foto(9)
    End Sub

    Private Sub SimpleButton_SubirFoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton_SubirFoto.Click
        ' Uploads need the property's number, which a new card only has after it is saved.
        If Numero_de_Inmueble_al_Abrir = 0 Then
            MsgBox("Antes de poder subir una Foto es necesario que se guarde el Nuevo Inmueble ", MsgBoxStyle.Information, "Ficha de Inmueble no creada")
            Exit Sub
        End If
        OpenFileDialog1.Title = "Agregar Fotos"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Imágenes|*.jpg;*.jpeg;*.png;*.bmp;*.gif"
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' The work is left to Timer_OpenFile, so it runs after this handler returns and the dialog
        ' has closed, not inside the dialog's event.
        Timer_OpenFile.Enabled = True
    End Sub

    ' Each photo chosen is kept in the local folder of the property's photos with its thumbnail,
    ' zipped and sent to the server.
    Private Sub Timer_OpenFile_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_OpenFile.Tick

        Timer_OpenFile.Enabled = False
        Cursor = Cursors.WaitCursor

        ' This is the folder of the property's local photos. It must already exist for File.Copy
        ' below, and its name must be the same 10 characters that Miniatura takes from the photo
        ' name.
        Dim Carpeta As String = RUTA_LOCAL_Fotos & "\" & Numero_Registro_Foto & Tipo_Registro_Foto

        For Each Origen In OpenFileDialog1.FileNames
            ' The stored name is the record prefix plus the file's own name: with prefix
            ' "00000042IN", "casa.jpg" becomes "00000042INcasa.jpg". Choosing a file with the same
            ' name overwrites the local copy.
            Dim Foto As String = Numero_Registro_Foto & Tipo_Registro_Foto & Path.GetFileName(Origen)
            File.Copy(Origen, Carpeta & "\" & Foto, True)
            ' This is called for its side effect: the thumbnail is written now and the returned
            ' image is dropped.
            Miniatura(Foto)
            Label_SubirFoto.Text = "Subiendo la foto " & Path.GetFileName(Origen) & " .... "
            Label_SubirFoto.Refresh()
            ' An old zip with the same name is removed, so the archive holds just this photo.
            If File.Exists(Carpeta & "\" & Foto & ".zip") Then File.Delete(Carpeta & "\" & Foto & ".zip")
            Using Archivo As New ZipArchive(Carpeta & "\" & Foto & ".zip")
                AddHandler Archivo.ProgressChanged, AddressOf archive_ProgressChanged
                Archivo.Add(Carpeta & "\" & Foto)
            End Using
            ' Sube_por_FTP sets Tamaño_Fichero before sending, and client_TransferProgress divides
            ' by it. The zip is removed afterwards either way, while the copied photo stays in the
            ' folder.
            Sube_por_FTP(Foto & ".zip", Carpeta & "\" & Foto & ".zip", "Fotos", AddressOf client_TransferProgress)
            File.Delete(Carpeta & "\" & Foto & ".zip")
        Next

        Label_SubirFoto.Text = " "
        ProgressBar_SubeFoto.Position = 0
        ' The thumbnails are reloaded from the service's list, so new photos show once the server
        ' lists them.
        Lista_Fotos_Miniatura()
        Cursor = Cursors.Arrow

    End Sub

    ' The photo on the server, its local copy and its thumbnail.
    Private Function Borra_Foto(ByVal Foto As String) As Boolean
        Dim Servicio As New Servicio_LorleTor_Fotos.Service_Fotos
        Servicio.Url = URL_Servicios_Fotos
        ' SinRegistro picks which service call deletes the photo. Any answer but "OK" keeps the
        ' local files and returns False.
        If If(SinRegistro, Servicio.Borra_Foto_C2_SinRegistro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Foto), Servicio.Borra_Foto_C2(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Foto)) <> "OK" Then
            MsgBox("No se ha podido borrar la Foto " & Mid(Foto, 11) & ", Intentelo mas tarde", MsgBoxStyle.Information, "No es posible Borrar")
            Return False
        End If
        ' Only after the server delete succeeds are the local photo and its thumbnail removed,
        ' using the same two paths Miniatura builds.
        For Each Copia In {RUTA_LOCAL_Fotos & "\" & Mid(Foto, 1, 10) & "\" & Foto, RUTA_LOCAL_Fotos & "\Miniaturas\" & Foto}
            If File.Exists(Copia) Then File.Delete(Copia)
        Next
        Return True
    End Function

    Private Sub SimpleButton_EliminaFoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton_EliminaFoto.Click
        ' Nothing happens when no box is chosen, or when the chosen box is empty on a short last
        ' page.
        If Foto_que_Tocas = 0 OrElse Cajas_de_Fotos()(Foto_que_Tocas - 1).Tag Is Nothing Then Exit Sub
        Dim Foto As String = Cajas_de_Fotos()(Foto_que_Tocas - 1).Tag
        If MsgBox("¿Está seguro de querer eliminar esta Foto?" & Chr(13) & "Foto : " & Mid(Foto, 11), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Eliminar Foto") = MsgBoxResult.No Then Exit Sub
        Borra_Foto(Foto)
        Lista_Fotos_Miniatura()
    End Sub

    Private Sub SimpleButton_EliminarTodas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton_EliminarTodas.Click
        Dim Fotos As List(Of String) = Fotos_del_Inmueble()
        If Fotos.Count = 0 Then Exit Sub
        If MsgBox("¿Está seguro de querer eliminar todas las Fotos de este Inmueble?" & Chr(13) & "Fotos : " & Fotos.Count, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Eliminar Fotos") = MsgBoxResult.No Then Exit Sub
        For Each Foto In Fotos
            ' The loop stops at the first photo the server refuses: those before it are gone and
            ' the rest stay.
            If Not Borra_Foto(Foto) Then Exit For
        Next
        ' The view goes back to page 1, since the current page may no longer hold any photos.
        Pagina_Fotos = 1
        Lista_Fotos_Miniatura()
    End Sub

#End Region

#Region "Documentos y Videos"

    Private Sub Lista_Documentos()
        Dim Servicio As New Servicio_LorleTor_Documentos.Service_Documentos
        Servicio.Url = URL_Servicios_Documentos
        Me.Cursor = Cursors.WaitCursor
        ' A property not yet saved passes an empty list, and the service is not called.
        Lista_C2_ConFecha(If(Numero_de_Inmueble_al_Abrir = 0, "", Servicio.Listado_Documentos_C2_SinRegistro_ConFecha(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Numero_Registro_Documento, Tipo_Registro_Documento)))
    End Sub

    Private Sub Lista_Videos()
        Dim Servicio As New Servicio_LorleTor_Videos.Service_Videos
        Servicio.Url = URL_Servicios_Videos
        Me.Cursor = Cursors.WaitCursor
        Lista_C2_ConFecha_Video(If(Numero_de_Inmueble_al_Abrir = 0, "", Servicio.Listado_Videos_C2_SinRegistro_ConFecha(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Numero_Registro_Video, Tipo_Registro_Video)))
    End Sub

    Private Sub Button_AñadirNuevosDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AñadirNuevosDocumentos.Click
        If Numero_de_Inmueble_al_Abrir = 0 Then
            MsgBox("Antes de poder subir un Documento es necesario que se guarde el Nuevo Inmueble ", MsgBoxStyle.Information, "Ficha de Inmueble no creada")
            Exit Sub
        End If
        ' This is the record prefix that the zip and the upload use: property 42 gives "00000042",
        ' and with "IN" the names begin "00000042IN".
        Numero_Registro_Documento = Numero_de_Inmueble_al_Abrir.ToString.PadLeft(8, "0"c)
        Tipo_Registro_Documento = "IN"
        OpenFileDialog2.Title = "Agregar Documentos"
        OpenFileDialog2.FileName = ""
        OpenFileDialog2.Multiselect = True
        OpenFileDialog2.Filter = "Todos los Documentos|*.*"
        OpenFileDialog2.ShowDialog()
    End Sub

    Private Sub OpenFileDialog2_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        ' The work is deferred to Timer_OpenFile2, as with photos, so it runs once the dialog has
        ' closed.
        Timer_OpenFile2.Enabled = True
    End Sub

    ' The name a new document or video takes: its own, or with "_1", "_2"... before its extension
    ' when the property already has one so named.
    Private Function Chequea_si_existe_el_Nombre_2(ByVal Nombre As String) As String
        Dim Usados As New List(Of String)
        ' Names in use come from the second column of both the documents list and the videos list,
        ' so a document cannot take a video's name either.
        For Each Elemento As ListViewItem In ListView1.Items.Cast(Of ListViewItem).Concat(ListView1_Video.Items.Cast(Of ListViewItem))
            Usados.Add(Limpia(Elemento.SubItems(1).Text).Trim.ToUpper)
        Next
        Dim Nuevo As String = Nombre
        Dim Numero As Integer = 0
        ' The check ignores case, and each try builds on the original name: with "plano.pdf" and
        ' "plano_1.pdf" taken, "plano.pdf" becomes "plano_2.pdf".
        While Usados.Contains(Nuevo.ToUpper)
            Numero += 1
            Nuevo = Path.GetFileNameWithoutExtension(Nombre) & "_" & Numero & Path.GetExtension(Nombre)
        End While
        Return Nuevo
    End Function

    ' The file NombreFichero of the folder of RutayNombreFichero takes the record's prefix and is
    ' zipped beside it as "<prefix><name>.zip".
    Private Function Comprime_Nuevo(ByVal NombreFichero As String, ByVal RutayNombreFichero As String, ByVal Avance As EventHandler(Of ZipProgressChangedEventArgs)) As String
        ' RutayNombreFichero must end with NombreFichero. "C:\Scan\acta.pdf" minus "acta.pdf"
        ' leaves "C:\Scan\", with its trailing separator included.
        Dim Carpeta As String = Mid(RutayNombreFichero, 1, Len(RutayNombreFichero) - Len(NombreFichero))
        ' Numero_Registro_Documento and Tipo_Registro_Documento must be set before the call, as
        ' the scan handler does.
        Dim Prefijado As String = Carpeta & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero
        Try
            If File.Exists(Prefijado) Then File.Delete(Prefijado)
            ' The file is renamed, not copied, so afterwards it exists only under the prefixed
            ' name. The caller must use that name for the zip and for any cleanup.
            Rename(RutayNombreFichero, Prefijado)
            If File.Exists(Prefijado & ".zip") Then File.Delete(Prefijado & ".zip")
            Using Archivo As New ZipArchive(Prefijado & ".zip")
                AddHandler Archivo.ProgressChanged, Avance
                Archivo.Add(Prefijado)
            End Using
        Catch ex As Exception
            MsgBox("No se ha podido comprimir el Documento nuevo, consulte con nuestro departamento técnico", MsgBoxStyle.Information, "NO COMPRIMIDO")
            Return "ERROR"
        End Try
        Return "OK"
    End Function

    Private Function Comprime_Documento_Nuevo(ByVal NombreFichero As String, ByVal RutayNombreFichero As String) As String
        Return Comprime_Nuevo(NombreFichero, RutayNombreFichero, AddressOf archive_ProgressChanged_Descomprime)
    End Function

    Private Function Comprime_Video_Nuevo(ByVal NombreFichero As String, ByVal RutayNombreFichero As String) As String
        Return Comprime_Nuevo(NombreFichero, RutayNombreFichero, AddressOf archive_ProgressChanged_Descomprime_Video)
    End Function

    ' The zip RutayNombreFichero to /<order>/<Carpeta>/NombreFichero.
    Private Function Sube_por_FTP(ByVal NombreFichero As String, ByVal RutayNombreFichero As String, ByVal Carpeta As String, ByVal Avance As EventHandler(Of FtpTransferProgressEventArgs)) As String
        Dim ftp As New Ftp
        ' The timeout is in milliseconds: 60000 is one minute.
        ftp.Timeout = 60000
        Try
            ftp.Connect(DOMINIO_FTP)
            ftp.Login("usuario_ftp", "<FTP_PASSWORD>")
            ftp.TransferType = FtpTransferType.Binary
            ' Binary type with Zlib mode compresses the data on the wire, on top of the zip.
            ftp.TransferMode = FtpTransferMode.Zlib
            AddHandler ftp.TransferProgress, Avance
            ' The size is set before PutFile so the progress handlers have something to divide by.
            Tamaño_Fichero = FileLen(RutayNombreFichero)
            ftp.PutFile(RutayNombreFichero, "/" & PEDIDO_NUMERO & "/" & Carpeta & "/" & NombreFichero)
        Catch ex As FtpException
            MsgBox("No se ha podido subir el fichero " & NombreFichero & ". Error al conectar con el Servidor para subir, posible causa, el servidor esta apagado o sin conexión", MsgBoxStyle.Information, "NO CONECTADO")
            Return "ERROR"
        End Try
        ftp.Disconnect()
        Return "OK"
    End Function

    Private Function Sube_Documento_Nuevo(ByVal NombreFichero As String, ByVal RutayNombreFichero As String) As String
        ' Mid drops the 10-character prefix and the 4-character ".zip". "00000042INplano.pdf.zip"
        ' has 23 characters, so it takes 9 characters from the 11th, giving "plano.pdf".
        Label_Informacion.Text = "Subiendo el Documento " & Mid(NombreFichero, 11, Len(NombreFichero) - 14) & " al Servidor Cloud ..... "
        Label_Informacion.Refresh()
        Sube_Documento_Nuevo = Sube_por_FTP(NombreFichero, RutayNombreFichero, "Documentos", AddressOf client_TransferProgress_DescargaDocu)
        Label_Informacion.Text = " "
    End Function

    Private Function Sube_Video_Nuevo(ByVal NombreFichero As String, ByVal RutayNombreFichero As String) As String
        Label_Video.Text = "Subiendo el Video " & Mid(NombreFichero, 11, Len(NombreFichero) - 14) & " al Servidor Cloud ..... "
        Label_Video.Refresh()
        Sube_Video_Nuevo = Sube_por_FTP(NombreFichero, RutayNombreFichero, "Videos", AddressOf client_TransferProgress_Video)
        Label_Video.Text = " "
    End Function

    ' The scanner's page (its name in the mark it leaves) goes up as a document of the property.
    Private Sub Timer_EsperandoDocumentoScaneado_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_EsperandoDocumentoScaneado.Tick

        Dim Carpeta As String = "C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado"
        Dim Marca As New Estructura_A100
        Dim Fichero As Integer = FreeFile()

        ' The timer polls until the scanner leaves its mark file and stays on until then.
        If Not File.Exists(Carpeta & "\FIN_Documento_ESCANEADO.dat") Then Exit Sub
        ' The timer is stopped once the mark is found, and nothing here starts it again.
        Timer_EsperandoDocumentoScaneado.Enabled = False

        FileClose(Fichero)
        ' The mark is record 1 of a random-access file whose record length is that of
        ' Estructura_A100. Its A100 field holds the scanned file's name.
        FileOpen(Fichero, Carpeta & "\FIN_Documento_ESCANEADO.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Marca))
        FileGet(Fichero, Marca, 1)
        FileClose(Fichero)
        ' The mark is deleted once read, so it is not taken twice.
        File.Delete(Carpeta & "\FIN_Documento_ESCANEADO.dat")

        Dim Nombre As String = Limpia(Marca.A100).Trim
        If Nombre = "" Then Exit Sub
        Numero_Registro_Documento = Numero_de_Inmueble_al_Abrir.ToString.PadLeft(8, "0"c)
        Tipo_Registro_Documento = "IN"
        ' Comprime_Documento_Nuevo renames the scan to the prefixed name, so from here on Nombre
        ' must carry the prefix too.
        If Comprime_Documento_Nuevo(Nombre, Carpeta & "\" & Nombre) = "OK" Then
            Nombre = Numero_Registro_Documento & Tipo_Registro_Documento & Nombre
            Sube_Documento_Nuevo(Nombre & ".zip", Carpeta & "\" & Nombre & ".zip")
            ' Both the zip and the renamed scan are removed from the scan folder after the upload.
            File.Delete(Carpeta & "\" & Nombre & ".zip")
            File.Delete(Carpeta & "\" & Nombre)
        End If

        Lista_Documentos()

    End Sub

    ' An agency template (FTP /<order>/Contratos_Documentos/) into Contratos_Documentos_Inmobiliaria,
    ' where the document editor opens it.
    Private Sub Descarga_TipoDocumento_Inmobiliaria(ByVal Nombre_Documento As String)
        Dim ftp As New Ftp
        Try
            ftp.Connect(DOMINIO_FTP)
            ftp.Login("usuario_ftp", "<FTP_PASSWORD>")
            ftp.TransferType = FtpTransferType.Binary
            ' Ruta is joined without a separator, so it must end with a backslash.
            ftp.GetFile("/" & PEDIDO_NUMERO & "/Contratos_Documentos/" & Nombre_Documento, Ruta & "Contratos_Documentos_Inmobiliaria\" & Nombre_Documento)
        Catch ex As FtpException
            MsgBox("No se ha podido descargar el Documento " & Nombre_Documento & " del Servidor Cloud", MsgBoxStyle.Information, "Documento no Descargado")
        End Try
        ftp.Disconnect()
    End Sub

#End Region

#Region "Progreso"

    Public Sub client_TransferProgress(ByVal sender As Object, ByVal e As Rebex.Net.FtpTransferProgressEventArgs)
        ' The bar shows a percentage of the Tamaño_Fichero set by Sube_por_FTP: 512000 of 2048000
        ' bytes gives 25.
        ProgressBar_SubeFoto.Position = CInt(e.BytesTransferred / Tamaño_Fichero * 100)
        ProgressBar_SubeFoto.Refresh()
        ' DoEvents lets the form repaint while the transfer holds the UI thread.
        Application.DoEvents()
    End Sub

    Public Sub client_TransferProgress_Video(ByVal sender As Object, ByVal e As Rebex.Net.FtpTransferProgressEventArgs)
        ' The video bar is made visible on the first progress event.
        ProgressBarControl2.Visible = True
        ProgressBarControl2.Position = CInt(e.BytesTransferred / Tamaño_Fichero * 100)
        ProgressBarControl2.Refresh()
        Application.DoEvents()
    End Sub

    Public Sub archive_ProgressChanged(ByVal sender As Object, ByVal e As Rebex.IO.Compression.ZipProgressChangedEventArgs)
        ' The zip step drives the same bar as the photo upload, which then restarts from the FTP
        ' progress.
        ProgressBar_SubeFoto.Position = e.ProgressPercentage
        Application.DoEvents()
    End Sub

#End Region

    ' The map of the property's address, larger.
    Private Sub Button_Situacion_Refrescar_Mapa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Situacion_Refrescar_Mapa.Click
        Dim Mapa As New Mapa_WebSituacion
        Mapa.StartPosition = FormStartPosition.CenterScreen
        ' This builds "street, number, town, province, Spain". An empty box leaves an empty
        ' segment, as in "Mayor, , Sevilla, Sevilla, Spain".
        Mapa.Datos_Dirección = TextBox_Situacion_Calle.Text & ", " & TextBox_Situacion_Numero.Text & ", " & TextBox_Situacion_Localidad.Text & ", " & TextBox_Situacion_Provincia.Text & ", " & "Spain"
        Mapa.Show()
    End Sub

End Class
