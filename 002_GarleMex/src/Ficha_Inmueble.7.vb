' Downloads and opens photos shown in nine thumbnail boxes, and handles paging of the thumbnail
' list. A button click or a double-click takes the file name from the Tag of the box that has a
' single-line border. If a copy already sits under RUTA_LOCAL_Fotos, in a folder named after the
' first ten characters of that name, it is opened directly. Otherwise Decarga_la_Foto fetches the
' name plus ".zip" over FTP, and Descomprime_Foto extracts it, opens the photo and deletes the
' zip. The shared NoAbrirDocumento flag stops photos from opening during the bulk download, and
' the ten page labels each store their page number before rebuilding the thumbnails.
Imports System.IO
Imports System.Net
Imports Rebex.Net
Imports Rebex.IO.Compression

Partial Public Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds the selected photo, then either opens a local copy or starts the download. The Tag is
    ''' expected to hold a file name whose first ten characters name its local folder and whose
    ''' remainder is shown to the user.
    ''' </summary>
    Private Sub SimpleButton_AbreFoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton_AbreFoto.Click
        Dim SUBDIRECTORIO As String = ""
        Dim Fichero_Foto01 As String = ""
        ' Each check overwrites the previous one, so if several boxes have a single-line border
        ' the highest-numbered one wins. If no box has one, the name stays empty.
        If PictureBox1.BorderStyle = Windows.Forms.BorderStyle.FixedSingle Then
            Fichero_Foto01 = PictureBox1.Tag
        End If
        If PictureBox2.BorderStyle = Windows.Forms.BorderStyle.FixedSingle Then
            Fichero_Foto01 = PictureBox2.Tag
        End If
        If PictureBox3.BorderStyle = Windows.Forms.BorderStyle.FixedSingle Then
            Fichero_Foto01 = PictureBox3.Tag
        End If
        If PictureBox4.BorderStyle = Windows.Forms.BorderStyle.FixedSingle Then
            Fichero_Foto01 = PictureBox4.Tag
        End If
        If PictureBox5.BorderStyle = Windows.Forms.BorderStyle.FixedSingle Then
            Fichero_Foto01 = PictureBox5.Tag
        End If
        If PictureBox6.BorderStyle = Windows.Forms.BorderStyle.FixedSingle Then
            Fichero_Foto01 = PictureBox6.Tag
        End If
        If PictureBox7.BorderStyle = Windows.Forms.BorderStyle.FixedSingle Then
            Fichero_Foto01 = PictureBox7.Tag
        End If
        If PictureBox8.BorderStyle = Windows.Forms.BorderStyle.FixedSingle Then
            Fichero_Foto01 = PictureBox8.Tag
        End If
        If PictureBox9.BorderStyle = Windows.Forms.BorderStyle.FixedSingle Then
            Fichero_Foto01 = PictureBox9.Tag
        End If

        ' An unset Tag converts to Nothing, which VB compares equal to "", so it also ends here
        ' without any download.
        If Fichero_Foto01 = "" Then
            Exit Sub
        End If

        Dim Mi_Servicio As Servicio_LorleTor_Fotos.Service_Fotos

        ' Example: tag "ABCDEFGHIJfoto.jpg" gives folder "ABCDEFGHIJ", and a name shorter than ten
        ' characters becomes its own folder name. The folder is created first so the file check
        ' and the download below have a target directory.
        SUBDIRECTORIO = Mid(Fichero_Foto01, 1, 10)
        If System.IO.Directory.Exists(RUTA_LOCAL_Fotos & "\" & SUBDIRECTORIO) = False Then
            System.IO.Directory.CreateDirectory(RUTA_LOCAL_Fotos & "\" & SUBDIRECTORIO)
        End If

        Mi_Servicio = New Servicio_LorleTor_Fotos.Service_Fotos
        Mi_Servicio.Url = URL_Servicios_Fotos

        Dim Direccion01 As HttpListener
        ' Shortcut for a photo already on disk: the shell opens it with its default program and
        ' nothing is downloaded. During the bulk download NoAbrirDocumento is True, so this step
        ' is skipped and the photo is fetched again.
        If File.Exists(RUTA_LOCAL_Fotos & "\" & SUBDIRECTORIO & "\" & Fichero_Foto01) AndAlso NoAbrirDocumento = False Then
            Direccion01 = New Net.HttpListener
            Process.Start(RUTA_LOCAL_Fotos & "\" & SUBDIRECTORIO & "\" & Fichero_Foto01)
            Exit Sub
        End If

        ' Lets pending window messages run before the blocking FTP work starts on the UI thread.
        Application.DoEvents()
        ' Only a tag made of spaces reaches the Else branch, because an empty tag has already
        ' returned above.
        If Trim(Fichero_Foto01) <> "" Then
            ' These form-level names are set before the download, and Descomprime_Foto shows
            ' Nombre_Fichero_Corto in its status text.
            Nombre_Fichero_Corto = Fichero_Foto01
            Nombre_Fichero = Fichero_Foto01

            ' Removes the ten-character folder prefix for display: "ABCDEFGHIJfoto.jpg" (18
            ' characters) gives Mid from position 11 for 8 characters, which is "foto.jpg". A name
            ' under ten characters gives Mid a negative length, which it rejects with an
            ' exception.
            Label_SubirFoto.Text = "Bajando la foto " & Mid(Fichero_Foto01, 11, Len(Fichero_Foto01) - 10) & " .... "
            Label_SubirFoto.Refresh()

            Decarga_la_Foto(Nombre_Fichero)
        Else
            ' A blank tag runs the upload handler instead, unless a bulk download is in progress.
            If NoAbrirDocumento = True Then
            Else
                SimpleButton_SubirFoto_Click(SimpleButton_SubirFoto, System.EventArgs.Empty)
            End If
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Downloads the named photo's zip from the order's Fotos folder on the FTP server into the
    ''' local photo folder, then hands it to Descomprime_Foto. All of this blocks the UI thread
    ''' apart from the DoEvents calls.
    ''' </summary>
    Private Sub Decarga_la_Foto(ByVal Fichero01 As String)

        Dim SUBDIRECTORIO As String = ""
        ' Uses the same folder rule as SimpleButton_AbreFoto_Click and takes it from the name
        ' before ".zip" is added, so both methods use the same directory.
        SUBDIRECTORIO = Mid(Fichero01, 1, 10)
        If System.IO.Directory.Exists(RUTA_LOCAL_Fotos & "\" & SUBDIRECTORIO) = False Then
            System.IO.Directory.CreateDirectory(RUTA_LOCAL_Fotos & "\" & SUBDIRECTORIO)
        End If

        'Evita que el programa se quede mudo mientras realiza las operaciones el servidor
        Application.DoEvents()

        ' The bar is reset to a 0–100 range before the transfer starts reporting progress.
        ProgressBar_SubeFoto.Properties.Minimum = 0
        ProgressBar_SubeFoto.Properties.Maximum = 100
        ProgressBar_SubeFoto.Position = 0

        ' A new client is created on each call, and the Finally below disposes of it on every
        ' path.
        Dim ftp As New Ftp
        Dim Fichero_LOCAL As String
        Dim Fichero_FTP_PDF As String
        ftp.Disconnect()

        ' From here on Fichero01 is the archive name, used for the local path, the remote path and
        ' the error message.
        Fichero01 = Fichero01 & ".zip"

        ' Progress events from the transfer are sent to client_TransferProgress.
        AddHandler ftp.TransferProgress, AddressOf client_TransferProgress
        ' The timeout is in milliseconds, so 60000 means 60 seconds.
        ftp.Timeout = 60000

        Try

            'Keep-Alive will be sent in the 30 second interval.
            ftp.Settings.KeepAliveDuringTransfer = True
            ftp.KeepAliveDuringTransferInterval = 30

            ' realizar la conexión / iniciar sesión / etc    
            ' Conectamos con el servidor FTP
            ftp.Connect(DOMINIO_FTP)
            ftp.Login("usuario_ftp", "FTP_PASSWORD") ' Con el usuario 'USER'


            ' Colocamos el modo de transferencia en Binario
            ftp.TransferType = FtpTransferType.Binary

            ftp.TransferMode = CType(3, FtpTransferMode)

            ' Example: name "ABCDEFGHIJfoto.jpg" with PEDIDO_NUMERO 123 gives local
            ' "...\ABCDEFGHIJ\ABCDEFGHIJfoto.jpg.zip" and remote
            ' "/123/Fotos/ABCDEFGHIJfoto.jpg.zip".
            Fichero_LOCAL = RUTA_LOCAL_Fotos & "\" & SUBDIRECTORIO & "\" & Fichero01
            Fichero_FTP_PDF = "/" & PEDIDO_NUMERO & "/Fotos/" & Fichero01

            ' Obtener Tamaño del Fichero 
            Tamaño_Fichero = ftp.GetFileLength(Fichero_FTP_PDF)
            ' Any zip left over from an earlier attempt is removed before the new one is written
            ' to the same path.
            If File.Exists(Fichero_LOCAL) Then
                File.Delete(Fichero_LOCAL)
            End If
            ' GetFile returns only after the whole file is written, so extraction always works on
            ' a complete download.
            ftp.GetFile(Fichero_FTP_PDF, Fichero_LOCAL)

            ' Descomprime_Foto handles its own extraction and opening errors, so the FtpException
            ' handler below deals with the connection and transfer steps.
            Descomprime_Foto(Fichero_LOCAL)

        Catch Ex0 As FtpException

            ' FTP errors end the download with a message, the photo is not opened, and the label
            ' is cleared. Exceptions of other types are not caught here and reach the caller.
            ftp.Abort()
            ftp.Disconnect()
            MsgBox("No se ha podido bajar la foto: " & Fichero01, MsgBoxStyle.Information, "Sin Acceso al Fichero")
            Label_SubirFoto.Text = " "
            Label_SubirFoto.Refresh()

        Catch ex As FtpBatchTransferException

            ' Batch-transfer errors close the session without a message and leave the status label
            ' as it was.
            ftp.Abort()
            ftp.Disconnect()

        Finally
            ' The Finally also runs after either Catch, so the client is released even when
            ' Disconnect has already been called.
            ftp.Disconnect()
            ftp.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Extracts a downloaded zip into the photo folder and opens the photo unless NoAbrirDocumento
    ''' is set. It then deletes the zip and resets the status label and progress bar.
    ''' </summary>
    Private Sub Descomprime_Foto(ByVal Documento01 As String)

        '' Carga el Documento
        Dim Nombre_Fichero As String
        ' The photo name is the last path segment without its final four characters:
        ' "...\ABCDEFGHIJfoto.jpg.zip" gives "ABCDEFGHIJfoto.jpg".
        Dim Path_fichero() As String = Split(Documento01, "\")
        ' This local Nombre_Fichero hides the form-level variable of the same name, so the value
        ' set in SimpleButton_AbreFoto_Click is not changed here.
        Nombre_Fichero = Path_fichero(Path_fichero.Count - 1)
        Nombre_Fichero = Mid(Nombre_Fichero, 1, Len(Nombre_Fichero) - 4)

        Dim SUBDIRECTORIO As String = ""
        ' Recomputes the same ten-character folder, so the zip and its extracted contents share
        ' one directory.
        SUBDIRECTORIO = Mid(Nombre_Fichero, 1, 10)
        If System.IO.Directory.Exists(RUTA_LOCAL_Fotos & "\" & SUBDIRECTORIO) = False Then
            System.IO.Directory.CreateDirectory(RUTA_LOCAL_Fotos & "\" & SUBDIRECTORIO)
        End If

        Label_SubirFoto.Text = "Descomprimiendo el Documento " & Nombre_Fichero_Corto & " del Servidor Cloud .... "
        Label_SubirFoto.Refresh()

        Try
            ' The Using block closes the archive before the zip is deleted further down.
            Using archive As New Rebex.IO.Compression.ZipArchive(Documento01)
                ' Extraction progress is reported to archive_ProgressChanged.
                AddHandler archive.ProgressChanged, AddressOf archive_ProgressChanged
                ' Inicializa la Barra de proceso
                ProgressBar_SubeFoto.Properties.Minimum = 0
                ProgressBar_SubeFoto.Properties.Maximum = 100
                ProgressBar_SubeFoto.Position = 0

                'Evita que el programa se quede mudo mientras realiza las operaciones el servidor
                Application.DoEvents()

                ' Extracts every entry into the photo's folder. The second argument controls how
                ' files already on disk are treated.
                Dim result As ArchiveOperationResult = archive.ExtractAll(RUTA_LOCAL_Fotos & "\" & SUBDIRECTORIO, _
                            CType(2, ArchiveActionOnExistingFile))
            End Using
        Catch ax As Exception
            ' Any extraction error shows this message, not only a damaged archive. Afterwards the
            ' code still tries to open the photo and still deletes the zip.
            MsgBox("La Foto no se ha podido descomprimir, por estar dañada, Foto: " & Documento01, MsgBoxStyle.Information, "NO se puede Descomprimir")
        End Try

        ' Skipped during the bulk download. If extraction failed and no file exists, Process.Start
        ' throws and the message below is shown instead.
        If NoAbrirDocumento = False Then
            Try
                Dim Direccion01 As New Net.HttpListener
                ' Expects the archive to hold a file named exactly like the zip without ".zip",
                ' placed at the top of the folder.
                Process.Start(RUTA_LOCAL_Fotos & "\" & SUBDIRECTORIO & "\" & Nombre_Fichero)
            Catch ex As Exception
                MsgBox("No se ha podido abrir la foto", MsgBoxStyle.Information, "Sin Acceso al Fichero")
            End Try

        End If

        '' Borra el fichero comprimido. 
        If File.Exists(Documento01) Then
            ' The zip is deleted whether or not extraction worked, so after a failed extraction
            ' the photo has to be downloaded again.
            File.Delete(Documento01)
        End If

        ' Resets the status text and the progress bar, whatever the outcome.
        Label_SubirFoto.Text = " "
        Label_SubirFoto.Refresh()
        ProgressBar_SubeFoto.Position = 0

    End Sub

    ''' <summary>
    ''' Double-clicking any of the nine boxes behaves exactly like pressing the open button.
    ''' </summary>
    Private Sub PictureBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        SimpleButton_AbreFoto_Click(SimpleButton_AbreFoto, System.EventArgs.Empty)
    End Sub

    Private Sub PictureBox2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.DoubleClick
        SimpleButton_AbreFoto_Click(SimpleButton_AbreFoto, System.EventArgs.Empty)
    End Sub

    Private Sub PictureBox3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.DoubleClick
        SimpleButton_AbreFoto_Click(SimpleButton_AbreFoto, System.EventArgs.Empty)
    End Sub

    Private Sub PictureBox4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.DoubleClick
        SimpleButton_AbreFoto_Click(SimpleButton_AbreFoto, System.EventArgs.Empty)
    End Sub

    Private Sub PictureBox5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.DoubleClick
        SimpleButton_AbreFoto_Click(SimpleButton_AbreFoto, System.EventArgs.Empty)
    End Sub

    Private Sub PictureBox6_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.DoubleClick
        SimpleButton_AbreFoto_Click(SimpleButton_AbreFoto, System.EventArgs.Empty)
    End Sub

    Private Sub PictureBox7_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.DoubleClick
        SimpleButton_AbreFoto_Click(SimpleButton_AbreFoto, System.EventArgs.Empty)
    End Sub

    Private Sub PictureBox8_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.DoubleClick
        SimpleButton_AbreFoto_Click(SimpleButton_AbreFoto, System.EventArgs.Empty)
    End Sub

    Private Sub PictureBox9_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.DoubleClick
        SimpleButton_AbreFoto_Click(SimpleButton_AbreFoto, System.EventArgs.Empty)
    End Sub
    ''' <summary>
    ''' Any change to this text sets the form-level GUARDAR flag.
    ''' </summary>
    Private Sub TextBox_ExplicacionPublicidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_ExplicacionPublicidad.TextChanged
        GUARDAR = True
    End Sub

    ''' <summary>
    ''' Runs the nine boxes' click handlers in order with NoAbrirDocumento set. In this file that
    ''' flag stops photos from being opened and skips the shortcut for photos already on disk.
    ''' </summary>
    Private Sub SimpleButton_DescargarTodas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton_DescargarTodas.Click

        NoAbrirDocumento = True

        Try
        PictureBox1_Click(PictureBox1, System.EventArgs.Empty)
        PictureBox2_Click(PictureBox2, System.EventArgs.Empty)
        PictureBox3_Click(PictureBox3, System.EventArgs.Empty)
        PictureBox4_Click(PictureBox4, System.EventArgs.Empty)
        PictureBox5_Click(PictureBox5, System.EventArgs.Empty)
        PictureBox6_Click(PictureBox6, System.EventArgs.Empty)
        PictureBox7_Click(PictureBox7, System.EventArgs.Empty)
        PictureBox8_Click(PictureBox8, System.EventArgs.Empty)
        PictureBox9_Click(PictureBox9, System.EventArgs.Empty)
        Finally
        ' The Finally clears the flag even if a handler throws, so later single opens launch the
        ' viewer again.
        NoAbrirDocumento = False
        End Try
    End Sub

    ''' <summary>
    ''' All ten page labels follow one pattern. The clicked label turns bold and the others regular,
    ''' the selected photo index is reset to 0, Pagina_Fotos takes the label's number, and
    ''' Lista_Fotos_Miniatura rebuilds the thumbnails.
    ''' </summary>
    Private Sub Label_Pagina1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pagina1.Click
        ' Each Font is built from the label's current font, so family and size are kept and only
        ' the style changes.
        Label_Pagina1.Font = New System.Drawing.Font(Label_Pagina1.Font, System.Drawing.FontStyle.Bold)
        Label_Pagina2.Font = New System.Drawing.Font(Label_Pagina2.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina3.Font = New System.Drawing.Font(Label_Pagina3.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina4.Font = New System.Drawing.Font(Label_Pagina4.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina5.Font = New System.Drawing.Font(Label_Pagina5.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina6.Font = New System.Drawing.Font(Label_Pagina6.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina7.Font = New System.Drawing.Font(Label_Pagina7.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina8.Font = New System.Drawing.Font(Label_Pagina8.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina9.Font = New System.Drawing.Font(Label_Pagina9.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina10.Font = New System.Drawing.Font(Label_Pagina10.Font, System.Drawing.FontStyle.Regular)

        ' Reset before the rebuild so no photo index from the previous page carries over.
        Foto_que_Tocas = 0
        Pagina_Fotos = 1

        ' Must run after Pagina_Fotos is set, since the rebuild happens with whatever page value
        ' is current.
        Lista_Fotos_Miniatura()
    End Sub

    ''' <summary>
    ''' Page 2 works like page 1: this label turns bold and Pagina_Fotos becomes 2.
    ''' </summary>
    Private Sub Label_Pagina2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pagina2.Click
        Label_Pagina1.Font = New System.Drawing.Font(Label_Pagina1.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina2.Font = New System.Drawing.Font(Label_Pagina2.Font, System.Drawing.FontStyle.Bold)
        Label_Pagina3.Font = New System.Drawing.Font(Label_Pagina3.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina4.Font = New System.Drawing.Font(Label_Pagina4.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina5.Font = New System.Drawing.Font(Label_Pagina5.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina6.Font = New System.Drawing.Font(Label_Pagina6.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina7.Font = New System.Drawing.Font(Label_Pagina7.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina8.Font = New System.Drawing.Font(Label_Pagina8.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina9.Font = New System.Drawing.Font(Label_Pagina9.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina10.Font = New System.Drawing.Font(Label_Pagina10.Font, System.Drawing.FontStyle.Regular)

        Foto_que_Tocas = 0
        Pagina_Fotos = 2

        Lista_Fotos_Miniatura()
    End Sub

    ''' <summary>
    ''' Page 3 works the same way, with Pagina_Fotos becoming 3.
    ''' </summary>
    Private Sub Label_Pagina3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pagina3.Click
        Label_Pagina1.Font = New System.Drawing.Font(Label_Pagina1.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina2.Font = New System.Drawing.Font(Label_Pagina2.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina3.Font = New System.Drawing.Font(Label_Pagina3.Font, System.Drawing.FontStyle.Bold)
        Label_Pagina4.Font = New System.Drawing.Font(Label_Pagina4.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina5.Font = New System.Drawing.Font(Label_Pagina5.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina6.Font = New System.Drawing.Font(Label_Pagina6.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina7.Font = New System.Drawing.Font(Label_Pagina7.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina8.Font = New System.Drawing.Font(Label_Pagina8.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina9.Font = New System.Drawing.Font(Label_Pagina9.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina10.Font = New System.Drawing.Font(Label_Pagina10.Font, System.Drawing.FontStyle.Regular)

        Foto_que_Tocas = 0
        Pagina_Fotos = 3

        Lista_Fotos_Miniatura()
    End Sub

    ''' <summary>
    ''' Page 4 works the same way, with Pagina_Fotos becoming 4.
    ''' </summary>
    Private Sub Label_Pagina4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pagina4.Click
        Label_Pagina1.Font = New System.Drawing.Font(Label_Pagina1.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina2.Font = New System.Drawing.Font(Label_Pagina2.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina3.Font = New System.Drawing.Font(Label_Pagina3.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina4.Font = New System.Drawing.Font(Label_Pagina4.Font, System.Drawing.FontStyle.Bold)
        Label_Pagina5.Font = New System.Drawing.Font(Label_Pagina5.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina6.Font = New System.Drawing.Font(Label_Pagina6.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina7.Font = New System.Drawing.Font(Label_Pagina7.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina8.Font = New System.Drawing.Font(Label_Pagina8.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina9.Font = New System.Drawing.Font(Label_Pagina9.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina10.Font = New System.Drawing.Font(Label_Pagina10.Font, System.Drawing.FontStyle.Regular)

        Foto_que_Tocas = 0
        Pagina_Fotos = 4

        Lista_Fotos_Miniatura()
    End Sub

    ''' <summary>
    ''' Page 5 works the same way, with Pagina_Fotos becoming 5.
    ''' </summary>
    Private Sub Label_Pagina5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pagina5.Click
        Label_Pagina1.Font = New System.Drawing.Font(Label_Pagina1.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina2.Font = New System.Drawing.Font(Label_Pagina2.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina3.Font = New System.Drawing.Font(Label_Pagina3.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina4.Font = New System.Drawing.Font(Label_Pagina4.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina5.Font = New System.Drawing.Font(Label_Pagina5.Font, System.Drawing.FontStyle.Bold)
        Label_Pagina6.Font = New System.Drawing.Font(Label_Pagina6.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina7.Font = New System.Drawing.Font(Label_Pagina7.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina8.Font = New System.Drawing.Font(Label_Pagina8.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina9.Font = New System.Drawing.Font(Label_Pagina9.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina10.Font = New System.Drawing.Font(Label_Pagina10.Font, System.Drawing.FontStyle.Regular)

        Foto_que_Tocas = 0
        Pagina_Fotos = 5

        Lista_Fotos_Miniatura()
    End Sub

    ''' <summary>
    ''' Page 6 works the same way, with Pagina_Fotos becoming 6.
    ''' </summary>
    Private Sub Label_Pagina6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pagina6.Click
        Label_Pagina1.Font = New System.Drawing.Font(Label_Pagina1.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina2.Font = New System.Drawing.Font(Label_Pagina2.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina3.Font = New System.Drawing.Font(Label_Pagina3.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina4.Font = New System.Drawing.Font(Label_Pagina4.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina5.Font = New System.Drawing.Font(Label_Pagina5.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina6.Font = New System.Drawing.Font(Label_Pagina6.Font, System.Drawing.FontStyle.Bold)
        Label_Pagina7.Font = New System.Drawing.Font(Label_Pagina7.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina8.Font = New System.Drawing.Font(Label_Pagina8.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina9.Font = New System.Drawing.Font(Label_Pagina9.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina10.Font = New System.Drawing.Font(Label_Pagina10.Font, System.Drawing.FontStyle.Regular)

        Foto_que_Tocas = 0
        Pagina_Fotos = 6

        Lista_Fotos_Miniatura()
    End Sub

    ''' <summary>
    ''' Page 7 works the same way, with Pagina_Fotos becoming 7.
    ''' </summary>
    Private Sub Label_Pagina7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pagina7.Click
        Label_Pagina1.Font = New System.Drawing.Font(Label_Pagina1.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina2.Font = New System.Drawing.Font(Label_Pagina2.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina3.Font = New System.Drawing.Font(Label_Pagina3.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina4.Font = New System.Drawing.Font(Label_Pagina4.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina5.Font = New System.Drawing.Font(Label_Pagina5.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina6.Font = New System.Drawing.Font(Label_Pagina6.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina7.Font = New System.Drawing.Font(Label_Pagina7.Font, System.Drawing.FontStyle.Bold)
        Label_Pagina8.Font = New System.Drawing.Font(Label_Pagina8.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina9.Font = New System.Drawing.Font(Label_Pagina9.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina10.Font = New System.Drawing.Font(Label_Pagina10.Font, System.Drawing.FontStyle.Regular)

        Foto_que_Tocas = 0
        Pagina_Fotos = 7

        Lista_Fotos_Miniatura()
    End Sub

    ''' <summary>
    ''' Page 8 works the same way, with Pagina_Fotos becoming 8.
    ''' </summary>
    Private Sub Label_Pagina8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pagina8.Click
        Label_Pagina1.Font = New System.Drawing.Font(Label_Pagina1.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina2.Font = New System.Drawing.Font(Label_Pagina2.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina3.Font = New System.Drawing.Font(Label_Pagina3.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina4.Font = New System.Drawing.Font(Label_Pagina4.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina5.Font = New System.Drawing.Font(Label_Pagina5.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina6.Font = New System.Drawing.Font(Label_Pagina6.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina7.Font = New System.Drawing.Font(Label_Pagina7.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina8.Font = New System.Drawing.Font(Label_Pagina8.Font, System.Drawing.FontStyle.Bold)
        Label_Pagina9.Font = New System.Drawing.Font(Label_Pagina9.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina10.Font = New System.Drawing.Font(Label_Pagina10.Font, System.Drawing.FontStyle.Regular)

        Foto_que_Tocas = 0
        Pagina_Fotos = 8

        Lista_Fotos_Miniatura()
    End Sub

    ''' <summary>
    ''' Page 9 works the same way, with Pagina_Fotos becoming 9.
    ''' </summary>
    Private Sub Label_Pagina9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pagina9.Click
        Label_Pagina1.Font = New System.Drawing.Font(Label_Pagina1.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina2.Font = New System.Drawing.Font(Label_Pagina2.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina3.Font = New System.Drawing.Font(Label_Pagina3.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina4.Font = New System.Drawing.Font(Label_Pagina4.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina5.Font = New System.Drawing.Font(Label_Pagina5.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina6.Font = New System.Drawing.Font(Label_Pagina6.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina7.Font = New System.Drawing.Font(Label_Pagina7.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina8.Font = New System.Drawing.Font(Label_Pagina8.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina9.Font = New System.Drawing.Font(Label_Pagina9.Font, System.Drawing.FontStyle.Bold)
        Label_Pagina10.Font = New System.Drawing.Font(Label_Pagina10.Font, System.Drawing.FontStyle.Regular)

        Foto_que_Tocas = 0
        Pagina_Fotos = 9

        Lista_Fotos_Miniatura()
    End Sub

    ''' <summary>
    ''' Page 10 works the same way, with Pagina_Fotos becoming 10. There is no handler for pages
    ''' beyond ten.
    ''' </summary>
    Private Sub Label_Pagina10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_Pagina10.Click
        Label_Pagina1.Font = New System.Drawing.Font(Label_Pagina1.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina2.Font = New System.Drawing.Font(Label_Pagina2.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina3.Font = New System.Drawing.Font(Label_Pagina3.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina4.Font = New System.Drawing.Font(Label_Pagina4.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina5.Font = New System.Drawing.Font(Label_Pagina5.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina6.Font = New System.Drawing.Font(Label_Pagina6.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina7.Font = New System.Drawing.Font(Label_Pagina7.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina8.Font = New System.Drawing.Font(Label_Pagina8.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina9.Font = New System.Drawing.Font(Label_Pagina9.Font, System.Drawing.FontStyle.Regular)
        Label_Pagina10.Font = New System.Drawing.Font(Label_Pagina10.Font, System.Drawing.FontStyle.Bold)

        Foto_que_Tocas = 0
        Pagina_Fotos = 10

        Lista_Fotos_Miniatura()
    End Sub

    ''' <summary>
    ''' Sets the hand cursor on every mouse move over the label, and each of the other nine page
    ''' labels does the same for itself.
    ''' </summary>
    Private Sub Label_Pagina1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Pagina1.MouseMove
        Label_Pagina1.Cursor = Cursors.Hand
    End Sub

    Private Sub Label_Pagina2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Pagina2.MouseMove
        Label_Pagina2.Cursor = Cursors.Hand
    End Sub

    Private Sub Label_Pagina3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Pagina3.MouseMove
        Label_Pagina3.Cursor = Cursors.Hand
    End Sub

    Private Sub Label_Pagina4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Pagina4.MouseMove
        Label_Pagina4.Cursor = Cursors.Hand
    End Sub

    Private Sub Label_Pagina5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Pagina5.MouseMove
        Label_Pagina5.Cursor = Cursors.Hand
    End Sub

    Private Sub Label_Pagina6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Pagina6.MouseMove
        Label_Pagina6.Cursor = Cursors.Hand
    End Sub

    Private Sub Label_Pagina7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Pagina7.MouseMove
        Label_Pagina7.Cursor = Cursors.Hand
    End Sub

    Private Sub Label_Pagina8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Pagina8.MouseMove
        Label_Pagina8.Cursor = Cursors.Hand
    End Sub

    Private Sub Label_Pagina9_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Pagina9.MouseMove
        Label_Pagina9.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Last of the ten cursor handlers, identical to the others apart from the label it changes.
    ''' </summary>
    Private Sub Label_Pagina10_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label_Pagina10.MouseMove
        Label_Pagina10.Cursor = Cursors.Hand
    End Sub
End Class
