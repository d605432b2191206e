' Manages the lists of documents and videos for a property record: opening, deleting, downloading
' all, uploading and renaming entries. Each action takes the file name from column 1 of the
' selected ListView row and cleans it with Limpia and Trim. The local file name is that name with
' the register number and register type in front; the server name adds ".zip", and the web service
' calls get the server name without those four characters. Bulk downloads and uploads run from
' one-shot timers, so the click or dialog handler returns before the loop starts. Shared fields
' such as Nombre_Fichero, Nombre_Fichero_Corto, DescargandoTodo and NoAbrirDocumento/NoAbrirVideo
' carry state to the download and listing routines, and Lista_Documentos or Lista_Videos rebuilds
' the list after each change.
Imports System.IO
Partial Public Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebex zip progress handler that moves ProgressBarControl2 to the reported percentage.
    ''' DoEvents lets the form repaint and respond while the archive operation is still in progress.
    ''' EntryFinished is matched but does nothing.
    ''' </summary>
    Public Sub archive_ProgressChanged_Descomprime_Video(ByVal sender As Object, ByVal e As Rebex.IO.Compression.ZipProgressChangedEventArgs)

        ' Display the current operation progress. 

        ProgressBarControl2.Position = e.ProgressPercentage


        Application.DoEvents()

        Select Case e.OperationStep

            Case Rebex.IO.Compression.ArchiveOperationStep.EntryExtracting

                ' Adds one on top of the percentage while an entry is extracting. For example, 40%
                ' reported during EntryExtracting shows 41 until the next event sets the bar back
                ' to the reported value.
                ProgressBarControl2.Position = ProgressBarControl2.Position + 1
                Application.DoEvents()

            Case Rebex.IO.Compression.ArchiveOperationStep.EntryFinished

        End Select

    End Sub

    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click

        ' A click on a document row works like pressing the open button, with that button passed
        ' as sender.
        Button_AbrirDocumento_Click(Button_AbrirDocumento, System.EventArgs.Empty)

    End Sub

    ''' <summary>
    ''' Deletes the selected document after the user confirms. It removes the local copy, asks the
    ''' web service to delete the server copy, and rebuilds the list whatever the service answers.
    ''' </summary>
    Private Sub Button_EliminarDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_EliminarDocumento.Click

        Dim nombre_documento_a_borrar As String
        Dim i As Integer
        Dim resultado As String

        Dim respuesta As Integer


        Dim klass_documentos As New Servicio_LorleTor_Documentos.Service_Documentos


        klass_documentos.Url = URL_Servicios_Documentos

        nombre_documento_a_borrar = ""
        ' Only the first selected row counts. With no selection the name stays empty and the
        ' method leaves without any prompt.
        For i = 0 To ListView1.Items.Count - 1
            If ListView1.Items(i).Selected = True Then
                nombre_documento_a_borrar = ListView1.Items(i).SubItems(1).Text
                Exit For
            End If
        Next
        If nombre_documento_a_borrar = "" Then
            Exit Sub
        End If

        nombre_documento_a_borrar = Limpia(nombre_documento_a_borrar)
        nombre_documento_a_borrar = Trim(nombre_documento_a_borrar)

        ' Chr(13) puts the name on a second line. DefaultButton2 makes No the default, so pressing
        ' Enter does not delete; any answer other than No goes on.
        respuesta = MsgBox("¿Está seguro de querer eliminar este Documento?" & Chr(13) & "Documento : " & nombre_documento_a_borrar, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Eliminar Documento")
        If respuesta = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The local file name is register number, type and name with no separator, e.g. "00001234"
        ' & "IN" & "plano.pdf" gives "00001234INplano.pdf".
        If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & nombre_documento_a_borrar) Then
            File.Delete(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & nombre_documento_a_borrar)
        End If

        Nombre_Fichero_Corto = nombre_documento_a_borrar
        ' Nombre_Fichero and Nombre_Fichero_Corto are shared fields, set here so later code in the
        ' class sees the file being handled.
        nombre_documento_a_borrar = Numero_Registro_Documento & Tipo_Registro_Documento & nombre_documento_a_borrar & ".zip"
        Nombre_Fichero = nombre_documento_a_borrar

        ' SinRegistro picks which of the two service methods is called. Only the reply "OK" counts
        ' as success.
        If SinRegistro = False Then
            ' Mid with Len minus 4 strips the ".zip" just added: "00001234INplano.pdf.zip" becomes
            ' "00001234INplano.pdf".
            resultado = klass_documentos.Borra_Documento_C2(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Mid(nombre_documento_a_borrar, 1, Len(nombre_documento_a_borrar) - 4))
        Else
            resultado = klass_documentos.Borra_Documento_C2_SinRegistro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Mid(nombre_documento_a_borrar, 1, Len(nombre_documento_a_borrar) - 4))
        End If

        If resultado = "OK" Then
            If File.Exists(RUTA_LOCAL_Documentos & "\" & Mid(nombre_documento_a_borrar, 1, Len(nombre_documento_a_borrar) - 4)) Then
                File.Delete(RUTA_LOCAL_Documentos & "\" & Mid(nombre_documento_a_borrar, 1, Len(nombre_documento_a_borrar) - 4))
            End If

        Else
            MsgBox("No se ha podido borrar el Documento, recomendamos regenerar el Registro de Documentos", MsgBoxStyle.Information, "No es posible Borrar")
        End If

        Lista_Documentos()


    End Sub

    ''' <summary>
    ''' Does no download itself. It sets the bulk flags and starts Timer5, so the loop runs on the
    ''' next tick after this click returns. An empty list shows a message and the timer is not
    ''' started.
    ''' </summary>
    Private Sub Button_DescargarTodosDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DescargarTodosDocumentos.Click


        If ListView1.Items.Count = 0 Then
            MsgBox("NO existen Documentos a Descargar", MsgBoxStyle.Information, "Sin Documentos")
            Exit Sub
        End If

        DescargandoTodo = True
        NumLineaDocumento = 0
        Timer5.Enabled = True


    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick


        ' The timer is switched off at once, so each button press gives exactly one pass over the
        ' list.
        Timer5.Enabled = False


        Dim nombre_documento_a_ver As String
        Dim i As Integer



        Dim klass_documentos As New Servicio_LorleTor_Documentos.Service_Documentos
        klass_documentos.Url = URL_Servicios_Documentos

        ' Stays True for the whole loop and is set back to False afterwards, so code that reads it
        ' can tell a bulk download is running.
        NoAbrirDocumento = True

        For i = 0 To ListView1.Items.Count - 1

            nombre_documento_a_ver = Trim(ListView1.Items(i).SubItems(1).Text)

            nombre_documento_a_ver = Limpia(nombre_documento_a_ver)
            nombre_documento_a_ver = Trim(nombre_documento_a_ver)

            ' Only rows with no local copy are downloaded, and each one turns red first. Rows
            ' whose file is already present just reset ProgressBarControl1 to 0.
            If Not File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & nombre_documento_a_ver) Then
                ListView1.Items(i).ForeColor = Color.Red
                Nombre_Fichero_Corto = nombre_documento_a_ver
                nombre_documento_a_ver = Numero_Registro_Documento & Tipo_Registro_Documento & nombre_documento_a_ver & ".zip"
                Nombre_Fichero = nombre_documento_a_ver

                Label_Informacion.Text = "Bajando el Documento " & Nombre_Fichero_Corto & " del Servidor Cloud .... "
                ' Refresh repaints the label at once, because the download below runs inside this
                ' same handler before control returns to the message loop.
                Label_Informacion.Refresh()
                Decarga_el_Documento(Nombre_Fichero)
            Else
                ProgressBarControl1.Position = 0
            End If

        Next


        NoAbrirDocumento = False
        Lista_Documentos()

    End Sub

    ''' <summary>
    ''' Starts a video upload. It needs a saved property, loads that property's record from
    ''' Inmuebles01.dat, sets the photo, document and video register numbers from it, and opens the
    ''' file dialog.
    ''' </summary>
    Private Sub SimpleButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click

        ' A property number equal to Nothing means the new property has not been saved yet, so no
        ' upload can be linked to it.
        If Numero_de_Inmueble_al_Abrir = Nothing Then
            MsgBox("Antes de poder subir un Video es necesario que se guarde el Nuevo Inmueble ", MsgBoxStyle.Information, "Ficha de Inmueble no creada")
            Exit Sub
        End If

        Dim LaEstructura01 As New Estructura_Inmueble01
        Dim NumFich As New Integer


        ' FreeFile gives an unused file number. The file is then opened for random access with a
        ' record length equal to the size of the structure.
        NumFich = FreeFile()
        FileClose(NumFich)
        FileOpen(NumFich, Ruta & "Data\Inmuebles01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(LaEstructura01))
        ' Record numbers start at 1, and the record count is file length divided by record length.
        ' For example, 5,000 bytes with 250-byte records gives 20 records, so only 1 to 20 are
        ' read. Any other number closes the file and leaves without a message.
        If Numero_de_Inmueble_al_Abrir > 0 And Numero_de_Inmueble_al_Abrir <= LOF(NumFich) / Len(LaEstructura01) Then
            FileGet(NumFich, LaEstructura01, Numero_de_Inmueble_al_Abrir)
        Else
            FileClose(NumFich)
            Exit Sub
        End If
        FileClose(NumFich)


        ' REFERENCIA is trimmed and left-padded with zeros to 8 characters, so "1234" becomes
        ' "00001234"; PadLeft never cuts a longer value. The photo, document and video registers
        ' all get this value with type "IN".
        Numero_Registro_Foto = Trim$(LaEstructura01.REFERENCIA).PadLeft(8, "0"c)
        Tipo_Registro_Foto = "IN"
    
        Numero_Registro_Documento = Trim$(LaEstructura01.REFERENCIA).PadLeft(8, "0"c)
        Tipo_Registro_Documento = "IN"
 

        Numero_Registro_Video = Trim$(LaEstructura01.REFERENCIA).PadLeft(8, "0"c)
        Tipo_Registro_Video = "IN"

        OpenFileDialog3.Title = "Agregar Videos"
        OpenFileDialog3.FileName = ""
        OpenFileDialog3.Filter = "Todos los Formatos|*.mp4;*.mkv;*.avi;*.dvd;*.wmv;*.mov|MOV files (*.mov)|*.mov|AVI files (*.avi)|*.avi|DVD files (*.dvd)|*.dvd|MP4 files (*.mp4)|*.mp4|WMV files (*.wmv)|*.wmv|MKV files (*.mkv)|*.mkv"
        OpenFileDialog3.FilterIndex = 0

        ' The dialog result is not checked here. Processing starts from the FileOk event.
        OpenFileDialog3.ShowDialog()



    End Sub

    Private Sub OpenFileDialog3_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog3.FileOk


        ' The copying is left to Timer_OpenFile3 instead of being done inside the dialog's own
        ' event.
        Timer_OpenFile3.Enabled = True


    End Sub

    ''' <summary>
    ''' For each chosen file: copy it into the scan folder, rename it if
    ''' Chequea_si_existe_el_Nombre_2 returns a different name, and compress it. It then moves the
    ''' prefixed file to the videos folder, uploads the zip, and removes the zip from the scan
    ''' folder. The video list is rebuilt once, at the end.
    ''' </summary>
    Private Sub Timer_OpenFile3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_OpenFile3.Tick

        Timer_OpenFile3.Enabled = False

        Cursor = Cursors.WaitCursor

        Dim ficheros() As String
        Dim i As Integer
        Dim position As Integer
        Dim nombre As String
        Dim nombrefinal As String

        ficheros = OpenFileDialog3.FileNames
        ' Creates the scan folder when it is missing, so the copies below have somewhere to go.
        If Not IO.Directory.Exists(RUTA_LOCAL_Videos_Scan) Then
            System.IO.Directory.CreateDirectory(RUTA_LOCAL_Videos_Scan)
        End If

        For i = 0 To ficheros.Length - 1

            ' The chosen file's own name, "casa.mp4" for "C:\v\casa.mp4" (or "/v/casa.mp4").
            nombre = Path.GetFileName(ficheros(i))

            ' Removes any earlier copy with the same name before copying the new one in.
            If File.Exists(RUTA_LOCAL_Videos_Scan & "\" & nombre) Then
                File.Delete(RUTA_LOCAL_Videos_Scan & "\" & nombre)
            End If

            FileCopy(ficheros(i), RUTA_LOCAL_Videos_Scan & "\" & nombre)


            nombrefinal = Chequea_si_existe_el_Nombre_2(nombre)
            ' When the checked name differs, the copy on disk is renamed, and the rest of the loop
            ' uses the new name.
            If nombrefinal <> nombre Then
                Rename(RUTA_LOCAL_Videos_Scan & "\" & nombre, RUTA_LOCAL_Videos_Scan & "\" & nombrefinal)
                nombre = nombrefinal
            End If
            Comprime_Video_Nuevo(nombre, RUTA_LOCAL_Videos_Scan & "\" & nombre)

            ' Uses the document register number and type, which SimpleButton7_Click set to the
            ' same values as the video ones. The prefixed file is copied into RUTA_LOCAL_Videos
            ' and then deleted from the scan folder.
            If File.Exists(RUTA_LOCAL_Videos_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & nombre) Then
                FileCopy(RUTA_LOCAL_Videos_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & nombre, RUTA_LOCAL_Videos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & nombre)
                File.Delete(RUTA_LOCAL_Videos_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & nombre)
            End If

            nombre = Numero_Registro_Documento & Tipo_Registro_Documento & nombre
            ' The upload name is the prefixed name plus ".zip", e.g. "00001234INcasa.mp4.zip",
            ' read from the scan folder.
            Sube_Video_Nuevo(nombre & ".zip", RUTA_LOCAL_Videos_Scan & "\" & nombre & ".zip")

            If File.Exists(RUTA_LOCAL_Videos_Scan & "\" & nombre & ".zip") Then
                File.Delete(RUTA_LOCAL_Videos_Scan & "\" & nombre & ".zip")
            End If

            If File.Exists(RUTA_LOCAL_Videos_Scan & "\" & nombre & ".zip") Then
                File.Delete(RUTA_LOCAL_Videos_Scan & "\" & nombre & ".zip")
            End If

        Next

        Lista_Videos()

        Cursor = Cursors.Arrow


    End Sub

    ''' <summary>
    ''' Opens the selected video. If a local copy exists, it is opened with Process.Start and
    ''' nothing is downloaded; otherwise the zip is downloaded and the list rebuilt.
    ''' </summary>
    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click

        Dim nombre_documento_a_ver As String
        Dim i As Integer

        Dim klass_videos As New Servicio_LorleTor_Videos.Service_Videos
        klass_videos.Url = URL_Servicios_Videos

        ' Both flags are cleared to mark a single request rather than a bulk download.
        DescargandoTodo = False
        NoAbrirVideo = False

        nombre_documento_a_ver = ""
        For i = 0 To ListView1_Video.Items.Count - 1
            If ListView1_Video.Items(i).Selected = True Then
                nombre_documento_a_ver = ListView1_Video.Items(i).SubItems(1).Text
                Exit For
            End If
        Next
        If nombre_documento_a_ver = "" Then
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor

        nombre_documento_a_ver = Limpia(nombre_documento_a_ver)
        nombre_documento_a_ver = Trim(nombre_documento_a_ver)

        If File.Exists(RUTA_LOCAL_Videos & "\" & Numero_Registro_Video & Tipo_Registro_Video & nombre_documento_a_ver) Then
            Cursor = Cursors.Arrow
            Dim q As System.Net.HttpListener
            q = New System.Net.HttpListener()
            ' Process.Start on a file path opens the file with the application the shell links to
            ' its extension.
            System.Diagnostics.Process.Start(RUTA_LOCAL_Videos & "\" & Numero_Registro_Video & Tipo_Registro_Video & nombre_documento_a_ver)


            Exit Sub
        End If

        Application.DoEvents()

        Nombre_Fichero_Corto = nombre_documento_a_ver
        nombre_documento_a_ver = Numero_Registro_Video & Tipo_Registro_Video & nombre_documento_a_ver & ".zip"
        Nombre_Fichero = nombre_documento_a_ver

        Label_Video.Text = "Bajando el Video " & Nombre_Fichero_Corto & " del Servidor Cloud .... "
        Label_Video.Refresh()

        Decarga_el_Video(Nombre_Fichero)

        Lista_Videos()

        Cursor = Cursors.Arrow

    End Sub

    Private Sub ListView1_Video_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1_Video.Click

        ' A click on a video row works like pressing SimpleButton9.
        SimpleButton9_Click(SimpleButton9, System.EventArgs.Empty)

    End Sub

    ''' <summary>
    ''' Deletes the selected video in the same way as the document delete, but with the videos
    ''' folder and the video service. A failed service call gives a different message.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click

        Dim nombre_documento_a_borrar As String
        Dim i As Integer
        Dim resultado As String

        Dim respuesta As Integer

        Dim klass_videos As New Servicio_LorleTor_Videos.Service_Videos
        klass_videos.Url = URL_Servicios_Videos

        nombre_documento_a_borrar = ""
        For i = 0 To ListView1_Video.Items.Count - 1
            If ListView1_Video.Items(i).Selected = True Then
                nombre_documento_a_borrar = ListView1_Video.Items(i).SubItems(1).Text
                Exit For
            End If
        Next
        If nombre_documento_a_borrar = "" Then
            Exit Sub
        End If

        nombre_documento_a_borrar = Limpia(nombre_documento_a_borrar)
        nombre_documento_a_borrar = Trim(nombre_documento_a_borrar)

        respuesta = MsgBox("¿Está seguro de querer eliminar este Video?" & Chr(13) & "Video : " & nombre_documento_a_borrar, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Eliminar Video")
        If respuesta = MsgBoxResult.No Then
            Exit Sub
        End If

        If File.Exists(RUTA_LOCAL_Videos & "\" & Numero_Registro_Video & Tipo_Registro_Video & nombre_documento_a_borrar) Then
            File.Delete(RUTA_LOCAL_Videos & "\" & Numero_Registro_Video & Tipo_Registro_Video & nombre_documento_a_borrar)
        End If

        Nombre_Fichero_Corto = nombre_documento_a_borrar
        nombre_documento_a_borrar = Numero_Registro_Video & Tipo_Registro_Video & nombre_documento_a_borrar & ".zip"
        Nombre_Fichero = nombre_documento_a_borrar

        If SinRegistro = False Then
            ' The name sent has ".zip" removed, e.g. "00001234INcasa.mp4".
            resultado = klass_videos.Borra_Video_C2(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Mid(nombre_documento_a_borrar, 1, Len(nombre_documento_a_borrar) - 4))
        Else
            resultado = klass_videos.Borra_Video_C2_SinRegistro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Mid(nombre_documento_a_borrar, 1, Len(nombre_documento_a_borrar) - 4))
        End If

        If resultado = "OK" Then
            If File.Exists(RUTA_LOCAL_Videos & "\" & Mid(nombre_documento_a_borrar, 1, Len(nombre_documento_a_borrar) - 4)) Then
                File.Delete(RUTA_LOCAL_Videos & "\" & Mid(nombre_documento_a_borrar, 1, Len(nombre_documento_a_borrar) - 4))
            End If
        Else
            MsgBox("No se ha podido borrar el Video, Intentelo mas tarde", MsgBoxStyle.Information, "No es posible Borrar")
        End If

        Lista_Videos()


    End Sub

    ''' <summary>
    ''' Starts a bulk video download with the same flag and counter reset as for documents, then
    ''' hands the work to Timer5_Video.
    ''' </summary>
    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click


        If ListView1_Video.Items.Count = 0 Then
            MsgBox("NO existen Videos a Descargar", MsgBoxStyle.Information, "Sin Videos")
            Exit Sub
        End If

        DescargandoTodo = True
        NumLineaDocumento = 0
        Timer5_Video.Enabled = True

    End Sub

    Private Sub Timer5_Video_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5_Video.Tick


        ' The timer is switched off first, so each button press gives one pass. The wait cursor
        ' stays until the loop ends.
        Timer5_Video.Enabled = False
        Cursor = Cursors.WaitCursor

        Dim nombre_documento_a_ver As String
        Dim i As Integer

 

        Dim klass_documentos As New Servicio_LorleTor_Videos.Service_Videos
        klass_documentos.Url = URL_Servicios_Videos


        NoAbrirVideo = True

        For i = 0 To ListView1_Video.Items.Count - 1

            nombre_documento_a_ver = Trim(ListView1_Video.Items(i).SubItems(1).Text)

            nombre_documento_a_ver = Limpia(nombre_documento_a_ver)
            nombre_documento_a_ver = Trim(nombre_documento_a_ver)

            ' Downloads only videos with no local copy and marks those rows red.
            If Not File.Exists(RUTA_LOCAL_Videos & "\" & Numero_Registro_Video & Tipo_Registro_Video & nombre_documento_a_ver) Then
                ListView1_Video.Items(i).ForeColor = Color.Red
                Nombre_Fichero_Corto = nombre_documento_a_ver
                nombre_documento_a_ver = Numero_Registro_Video & Tipo_Registro_Video & nombre_documento_a_ver & ".zip"
                Nombre_Fichero = nombre_documento_a_ver

                Label_Video.Text = "Bajando el Video " & Nombre_Fichero_Corto & " del Servidor Cloud .... "
                Label_Video.Refresh()
                Decarga_el_Video(Nombre_Fichero)
            Else
                ProgressBarControl1.Position = 0
            End If

        Next

        NoAbrirVideo = False
        Lista_Videos()

        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Starts a rename. It stores the cleaned name in NombreInicialVideo and shows TextBox_Rename
    ''' with the last four characters removed, so "casa.mp4" shows "casa".
    ''' </summary>
    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click

        Dim nombre_documento_a_borrar As String
        Dim i As Integer


        Dim klass_videos As New Servicio_LorleTor_Videos.Service_Videos
        klass_videos.Url = URL_Servicios_Videos

        nombre_documento_a_borrar = ""
        For i = 0 To ListView1_Video.Items.Count - 1
            If ListView1_Video.Items(i).Selected = True Then
                nombre_documento_a_borrar = ListView1_Video.Items(i).SubItems(1).Text
                Exit For
            End If
        Next
        If nombre_documento_a_borrar = "" Then
            Exit Sub
        End If

        nombre_documento_a_borrar = Limpia(nombre_documento_a_borrar)
        nombre_documento_a_borrar = Trim(nombre_documento_a_borrar)
        NombreInicialVideo = nombre_documento_a_borrar

        TextBox_Rename.Text = Mid(nombre_documento_a_borrar, 1, Len(nombre_documento_a_borrar) - 4)
        TextBox_Rename.Visible = True


    End Sub

    ''' <summary>
    ''' Finishes a video rename from NombreInicialVideo to Nombre_Fichero_Renombrado. If the names
    ''' match, or the user says No, it only hides the text box. Otherwise it renames the local file
    ''' when possible, asks the service to rename the server entry, and rebuilds the list on "OK".
    ''' </summary>
    Private Sub Renombra_un_Video()

        Dim nombre_documento_a_borrar, nombre_sin_extension, nuevonombresinextension As String


        Dim respuesta As Integer

        Dim klass_videos As New Servicio_LorleTor_Videos.Service_Videos
        klass_videos.Url = URL_Servicios_Videos

        nombre_documento_a_borrar = NombreInicialVideo

        ' The new name is trimmed before the comparison, so a name that differs only by
        ' surrounding spaces counts as unchanged.
        If nombre_documento_a_borrar = Trim(Nombre_Fichero_Renombrado) Then
            TextBox_Rename.Visible = False
            Exit Sub
        End If

        respuesta = MsgBox("¿Está seguro de querer modificar el nombre de este Video?" & Chr(13) & "Video : " & nombre_documento_a_borrar & Chr(13) & "Por este otro : " & Nombre_Fichero_Renombrado, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Modificar nombre Video")
        ' vbNo has the same value as MsgBoxResult.No.
        If respuesta = vbNo Then
            TextBox_Rename.Visible = False
            Exit Sub
        End If

        If File.Exists(RUTA_LOCAL_Videos & "\" & Numero_Registro_Video & Tipo_Registro_Video & nombre_documento_a_borrar) Then
            ' The local rename happens only when the old file exists and no file already has the
            ' target name. The server rename below is asked for in every case.
            If Not File.Exists(RUTA_LOCAL_Videos & "\" & Numero_Registro_Video & Tipo_Registro_Video & Nombre_Fichero_Renombrado) Then
                Rename(RUTA_LOCAL_Videos & "\" & Numero_Registro_Video & Tipo_Registro_Video & nombre_documento_a_borrar, RUTA_LOCAL_Videos & "\" & Numero_Registro_Video & Tipo_Registro_Video & Nombre_Fichero_Renombrado)
            End If
        End If
        Nombre_Fichero_Corto = nombre_documento_a_borrar
        nombre_documento_a_borrar = Numero_Registro_Video & Tipo_Registro_Video & nombre_documento_a_borrar & ".zip"
        Nombre_Fichero = nombre_documento_a_borrar

        ' The old server name is the prefixed old name, e.g. "00001234INcasa.mp4", and the new one
        ' is the prefixed new name. The variable is then reused to hold the service reply.
        nombre_sin_extension = Mid(nombre_documento_a_borrar, 1, Len(nombre_documento_a_borrar) - 4)
        nuevonombresinextension = Numero_Registro_Video & Tipo_Registro_Video & Nombre_Fichero_Renombrado

        If SinRegistro = False Then
            nombre_documento_a_borrar = klass_videos.Modifica_Nombre_Video_C2(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", nombre_sin_extension, nuevonombresinextension)
        Else
            nombre_documento_a_borrar = klass_videos.Modifica_Nombre_Video_C2_SinRegistro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", nombre_sin_extension, nuevonombresinextension)
        End If


        If nombre_documento_a_borrar = "OK" Then
            Lista_Videos()
        Else
            MsgBox("No se ha podido modificar el Video", MsgBoxStyle.Exclamation, "Sin Modificación")
        End If

        ' The rename box is hidden whether or not the service succeeded.
        TextBox_Rename.Visible = False

    End Sub

End Class
