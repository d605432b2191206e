Imports System.IO
Imports System.Data.OleDb
Imports System.Net
Imports System.Net.Mail
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Rebex.Net
Imports Rebex.IO.Compression

Partial Public Class Ficha_Inmueble
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the document and video lists from a delimited listing string, downloads a chosen file
    ''' over FTP when there is no local copy, extracts it from its zip archive and opens it, and
    ''' sends newly picked documents through compression and upload. Local copies are found by
    ''' putting the record number and type fields in front of the shown name. List rows are painted
    ''' dark green when that copy exists and black when it does not, and a row turns red while its
    ''' download is running. The download methods share Tamaño_Fichero with the transfer progress
    ''' handlers and Nombre_Fichero_Corto with the status messages, so both must be set before a
    ''' transfer starts. A successful download leads to extraction, which opens the result unless
    ''' NoAbrirDocumento or NoAbrirVideo is set, then deletes the zip and recolors the rows.
    ''' </summary>
    Private Sub Lista_C2_ConFecha(ByVal B As String)
        Dim myProcs() As Process
        Dim a As Integer
        Dim x As Integer
        Dim i As Integer
        Dim n As Integer

        Dim Cadena1() As String
        Dim Cadena2() As String

        ' Both lists are emptied first, so each call rebuilds them completely; ListView2 holds the
        ' same entries keyed by raw timestamp, alongside the visible ListView1.
        ListView1.Items.Clear()
        ListView2.Items.Clear()
        ListView1.Refresh()
        ListView2.Refresh()
        ' Lets the cleared lists repaint before a possibly long rebuild.
        Application.DoEvents()
        If Trim(B) <> "" Then
            ' Entries are separated by "|#|", and each entry must hold "|&|" between a file name
            ' and a timestamp, otherwise reading the second part throws.
            Cadena2 = Split(B, "|#|")
            For n = 0 To Cadena2.Count - 1

                Cadena1 = Split(Cadena2(n), "|&|")

                ' The parameter is reused for the trimmed name; the split above has already been
                ' taken, so the loop is unaffected.
                B = Trim(Cadena1(0))

                ' Chooses the image list index from the last four characters, compared in upper
                ' case, so "DOCX" matches without a dot; any unmatched extension gets index 3.
                If UCase(Microsoft.VisualBasic.Right(B, 4)) = ".BMP" Then
                    a = 0
                ElseIf UCase(Microsoft.VisualBasic.Right(B, 4)) = ".RTF" Then
                    a = 1
                ElseIf UCase(Microsoft.VisualBasic.Right(B, 4)) = ".JPG" Then
                    a = 2
                ElseIf UCase(Microsoft.VisualBasic.Right(B, 4)) = ".PDF" Then
                    a = 4
                ElseIf UCase(Microsoft.VisualBasic.Right(B, 4)) = ".RTF" Then
                    a = 5
                ElseIf UCase(Microsoft.VisualBasic.Right(B, 4)) = ".TXT" Then
                    a = 6
                ElseIf UCase(Microsoft.VisualBasic.Right(B, 4)) = ".DOC" Then
                    a = 7
                ElseIf UCase(Microsoft.VisualBasic.Right(B, 4)) = "DOCX" Then
                    a = 8
                Else
                    a = 3
                End If

                ' The item text is the raw timestamp behind three spaces, which is what the
                ' descending sort at the end orders by.
                Dim LvItm = ListView1.Items.Add("   " & Cadena1(1), a)
                ' Drops the first ten characters of the name, which must be at least ten long; a
                ' 22-character name shows its last 12.
                LvItm.SubItems.Add(Mid(Cadena1(0), 11, Len(Cadena1(0)) - 10))
                ' Rearranges a timestamp laid out as YYYYMMDDhhmmss into "DD/MM/YYYY/ hh:mm:ss" by
                ' fixed positions, so timestamps shorter than 14 characters give empty parts.
                LvItm.SubItems.Add(Mid(Cadena1(1), 7, 2) & "/" & Mid(Cadena1(1), 5, 2) & "/" & Mid(Cadena1(1), 1, 4) & "/ " & Mid(Cadena1(1), 9, 2) & ":" & Mid(Cadena1(1), 11, 2) & ":" & Mid(Cadena1(1), 13, 2))

                Dim LvItm2 = ListView2.Items.Add(Cadena1(1))
                LvItm2.SubItems.Add(Mid(Cadena1(0), 11, Len(Cadena1(0)) - 10))

                x += 1
            Next
        End If

        ' A row is green only if its file is already stored locally under the prefixed name in
        ' RUTA_LOCAL_Documentos.
        For i = 0 To ListView1.Items.Count - 1
            If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & ListView1.Items(i).SubItems(1).Text) Then
                ListView1.Items(i).ForeColor = Color.DarkGreen
            Else
                ListView1.Items(i).ForeColor = Color.Black
            End If
        Next

        Me.Cursor = System.Windows.Forms.Cursors.Default

        ' The header shows the row count, for example "Documentos = 3".
        ListView1.Columns(1).Text = "Documentos = " & Trim(Str(ListView1.Items.Count))
        ListView1.Columns(2).Text = "Fecha"
        ListView1.Columns(0).Width = 50
        ListView1.Columns(1).Width = 380
        ListView1.Columns(2).Width = 160
        ' Because every item text is a fixed-width digit timestamp, sorting descending by text
        ' puts the newest entries first.
        ListView1.Sorting = Windows.Forms.SortOrder.Descending
        ListView1.Sort()

    End Sub
    Private Sub Lista_C2_ConFecha_Video(ByVal B As String)
        Dim myProcs() As Process
        Dim a As Integer
        Dim x As Integer
        Dim i As Integer
        Dim n As Integer

        Dim Cadena1() As String
        Dim Cadena2() As String

        ListView1_Video.Items.Clear()
        ListView2_Video.Items.Clear()
        ListView1_Video.Refresh()
        ListView2_Video.Refresh()

        Application.DoEvents()

        If Trim(B) <> "" Then
            Cadena2 = Split(B, "|#|")
            For n = 0 To Cadena2.Count - 1

                Cadena1 = Split(Cadena2(n), "|&|")

                B = Trim(Cadena1(0))

                ' Same parsing and layout as the document list, but with video image indexes; -1
                ' leaves the row without an icon.
                If UCase(Microsoft.VisualBasic.Right(B, 4)) = ".MP4" Then
                    a = 13
                ElseIf UCase(Microsoft.VisualBasic.Right(B, 4)) = ".MKV" Then
                    a = 11
                ElseIf UCase(Microsoft.VisualBasic.Right(B, 4)) = ".AVI" Then
                    a = 9
                ElseIf UCase(Microsoft.VisualBasic.Right(B, 4)) = ".DVD" Then
                    a = 10
                ElseIf UCase(Microsoft.VisualBasic.Right(B, 4)) = ".WMV" Then
                    a = 14
                ElseIf UCase(Microsoft.VisualBasic.Right(B, 4)) = ".MOV" Then
                    a = 12
                Else
                    a = -1
                End If

                Dim LvItm = ListView1_Video.Items.Add("  ", a)
                LvItm.SubItems.Add(Mid(Cadena1(0), 11, Len(Cadena1(0)) - 10))
                LvItm.SubItems.Add(Mid(Cadena1(1), 7, 2) & "/" & Mid(Cadena1(1), 5, 2) & "/" & Mid(Cadena1(1), 1, 4) & "/ " & Mid(Cadena1(1), 9, 2) & ":" & Mid(Cadena1(1), 11, 2) & ":" & Mid(Cadena1(1), 13, 2))


                Dim LvItm2 = ListView2_Video.Items.Add(Cadena1(1))
                LvItm2.SubItems.Add(Mid(Cadena1(0), 11, Len(Cadena1(0)) - 10))

                x += 1
            Next
        End If

        ' Green marks videos already present in RUTA_LOCAL_Videos under the prefixed name.
        For i = 0 To ListView1_Video.Items.Count - 1
            If File.Exists(RUTA_LOCAL_Videos & "\" & Numero_Registro_Video & Tipo_Registro_Video & ListView1_Video.Items(i).SubItems(1).Text) Then
                ListView1_Video.Items(i).ForeColor = Color.DarkGreen
            Else
                ListView1_Video.Items(i).ForeColor = Color.Black
            End If
        Next

        Me.Cursor = Windows.Forms.Cursors.Default

    End Sub

    ''' <summary>
    ''' Processes each file picked in OpenFileDialog2 through copy, renaming, compression and
    ''' upload, then rebuilds the document list.
    ''' </summary>
    Private Sub Timer_OpenFile2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_OpenFile2.Tick
        Dim Nombre_grabado As String
        Dim Fichero As String

        Dim Indice As Integer

        Dim i As Integer

        ' Switches the timer off first so this work runs once per enabling.
        Timer_OpenFile2.Enabled = False

        Dim ss() As String = OpenFileDialog2.FileNames

        If Not Directory.Exists(RUTA_LOCAL_Documentos_Scan) Then
            Directory.CreateDirectory(RUTA_LOCAL_Documentos_Scan)
        End If

        For i = 0 To ss.Length - 1

            Fichero = Path.GetFileName(ss(i))

            ' Any older copy with the same name in the scan folder is removed so FileCopy does not
            ' hit an existing file.
            If File.Exists(RUTA_LOCAL_Documentos_Scan & "\" & Fichero) Then
                File.Delete(RUTA_LOCAL_Documentos_Scan & "\" & Fichero)
            End If

            FileCopy(ss(i), RUTA_LOCAL_Documentos_Scan & "\" & Fichero)

            ' Chequea_si_existe_el_Nombre_2 may return a different name; the copied file is
            ' renamed to it and that name is used for every later step.
            Nombre_grabado = Chequea_si_existe_el_Nombre_2(Fichero)
            If Nombre_grabado <> Fichero Then
                Rename(RUTA_LOCAL_Documentos_Scan & "\" & Fichero, RUTA_LOCAL_Documentos_Scan & "\" & Nombre_grabado)
                Fichero = Nombre_grabado
            End If

            ' Comprime_Documento_Nuevo gets both the plain name and its full path in the scan
            ' folder.
            Comprime_Documento_Nuevo(Fichero, RUTA_LOCAL_Documentos_Scan & "\" & Fichero)

            ' If a copy with the record prefix now sits in the scan folder, it is moved to
            ' RUTA_LOCAL_Documentos, so the new document shows as green in the list.
            If File.Exists(RUTA_LOCAL_Documentos_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Fichero) Then
                FileCopy(RUTA_LOCAL_Documentos_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Fichero, RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Fichero)
                File.Delete(RUTA_LOCAL_Documentos_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Fichero)

            End If

            ' From here on the name carries the record prefix, and the upload expects
            ' "<prefix><name>.zip" in the scan folder.
            Fichero = Numero_Registro_Documento & Tipo_Registro_Documento & Fichero
            Sube_Documento_Nuevo(Fichero & ".zip", RUTA_LOCAL_Documentos_Scan & "\" & Fichero & ".zip")

            If File.Exists(RUTA_LOCAL_Documentos_Scan & "\" & Fichero & ".zip") Then
                File.Delete(RUTA_LOCAL_Documentos_Scan & "\" & Fichero & ".zip")
            End If

            If File.Exists(RUTA_LOCAL_Documentos_Scan & "\" & Fichero & ".zip") Then
                File.Delete(RUTA_LOCAL_Documentos_Scan & "\" & Fichero & ".zip")
            End If
        Next

        ' Rebuilds the lists so the uploaded documents appear.
        Lista_Documentos()

    End Sub

    ''' <summary>
    ''' Opens the first selected document, either from its local copy or by downloading its zip from
    ''' the FTP server first.
    ''' </summary>
    Private Sub Button_AbrirDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AbrirDocumento.Click
        Dim Fichero As String
        Dim Fichero_Seleccionado As String

        Dim i As Integer

        Dim wsDocumentos As New Servicio_LorleTor_Documentos.Service_Documentos

        wsDocumentos.Url = URL_Servicios_Documentos

        DescargandoTodo = False

        ' Clearing this flag makes Descomprime_Documento open the file once it has been extracted.
        NoAbrirDocumento = False

        Fichero_Seleccionado = ""
        ' Only the first selected row is used; with no selection the handler does nothing.
        For i = 0 To ListView1.Items.Count - 1
            If ListView1.Items(i).Selected = True Then
                Fichero_Seleccionado = ListView1.Items(i).SubItems(1).Text
                Exit For
            End If
        Next

        If Fichero_Seleccionado = "" Then
            Exit Sub
        End If

        Fichero_Seleccionado = Limpia(Fichero_Seleccionado)

        Fichero_Seleccionado = Trim(Fichero_Seleccionado)

        ' When a local copy exists, nothing is downloaded and the file is opened straight away.
        If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Fichero_Seleccionado) Then

            Dim Listener As New System.Net.HttpListener()
            Dim Hay_Zip As Boolean

            ' Word and RTF files are opened in the EditaDocumento form, pointed at the local
            ' documents folder, and every other type goes to Process.Start, which uses the program
            ' Windows associates with it.
            If Microsoft.VisualBasic.Right(Fichero_Seleccionado, 3).ToUpper = "DOC" Or Microsoft.VisualBasic.Right(Fichero_Seleccionado, 3).ToUpper = "RTF" Or Microsoft.VisualBasic.Right(Fichero_Seleccionado, 4).ToUpper = "DOCX" Then

                Dim Edita_Documento As New EditaDocumento

                Edita_Documento.StartPosition = FormStartPosition.CenterScreen

                With Edita_Documento

                    .Nombre_Documento = Numero_Registro_Documento & Tipo_Registro_Documento & Fichero_Seleccionado

                    .Ruta_de_la_Plantilla = RUTA_LOCAL_Documentos & "\"
                    .Es_Plantilla = False


                    .Numero_de_Cliente_al_Abrir = 0

                    .Numero_de_Inmueble_al_Abrir = Numero_de_Inmueble_al_Abrir

                    .Numero_de_Propietario_al_Abrir = 0
                    .Numero_de_Visita_al_Abrir = 0

                    .Titulo_Documento_Visita_a_Inmueble_Cliente = Fichero_Seleccionado
                    .Numero_Registro_Documento = Numero_Registro_Documento
                    .Tipo_Registro_Documento = Tipo_Registro_Documento
                    .Impresion_Directa = False

                End With

                Edita_Documento.Show()

                Exit Sub

            End If

            'Si el Fichero es Jped = JPG, PDF, TXT ........  Image file
            Process.Start(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Fichero_Seleccionado)

            Exit Sub

        End If

        Application.DoEvents()

        ' Red marks the row as downloading; the FTP failure path turns red rows back to black, and
        ' extraction recolors every row.
        ListView1.SelectedItems(0).ForeColor = Color.Red

        ' These shared fields feed the status messages and the remote file name; the server copy
        ' is the prefixed name plus ".zip".
        Nombre_Fichero_Corto = Fichero_Seleccionado

        Fichero = Numero_Registro_Documento & Tipo_Registro_Documento & Fichero_Seleccionado & ".zip"

        Nombre_Fichero = Fichero

        Label_Informacion.Text = "Bajando el Documento " & Nombre_Fichero_Corto & " del Servidor Cloud .... "
        Label_Informacion.Refresh()

        Decarga_el_Documento(Nombre_Fichero)

    End Sub

    ''' <summary>
    ''' Downloads one zipped document from the FTP server into RUTA_LOCAL_Documentos and hands it to
    ''' Descomprime_Documento.
    ''' </summary>
    Private Sub Decarga_el_Documento(ByVal Fichero01 As String)
        Dim local As String
        Dim remote As String

        Dim Fichero_Descargado As String

        Application.DoEvents()

        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.Properties.Maximum = 100
        ProgressBarControl1.Position = 0

        Dim client As New Ftp()

        ' Starts from a disconnected client before the progress handler is attached and the
        ' connection is made.
        client.Disconnect()

        AddHandler client.TransferProgress, AddressOf client_TransferProgress_DescargaDocu

        ' The Rebex timeout is in milliseconds, so a stalled operation gives up after 60 seconds.
        client.Timeout = 60000

        Try
            client.Settings.KeepAliveDuringTransfer = True
            client.KeepAliveDuringTransferInterval = 30

            client.Connect(DOMINIO_FTP)

            client.Login("FTP_USER", "FTP_PASSWORD")

            client.TransferType = FtpTransferType.Binary
            ' Zlib mode compresses the data on the wire; the file itself is still the zip archive.
            client.TransferMode = FtpTransferMode.Zlib

            local = RUTA_LOCAL_Documentos & "\" & Fichero01
            remote = "/" & PEDIDO_NUMERO & "/Documentos/" & Fichero01

            ' The size must be stored before GetFile, because the progress handler divides by it.
            Tamaño_Fichero = client.GetFileLength(remote)

            ' Any earlier download of the same zip is removed first.
            If File.Exists(local) Then
                File.Delete(local)

            End If

            client.GetFile(remote, local)

            ' Extraction runs only after GetFile returns; any failure before this skips it.
            Descomprime_Documento(local)

        Catch ex As FtpException
            ' An FTP failure ends the attempt, clears the red download marker and the status
            ' label, and tells the user; other exception types are not caught here.
            client.Abort()
            client.Disconnect()

            For Each Item As ListViewItem In ListView1.Items
                If Item.ForeColor = Color.Red Then Item.ForeColor = Color.Black
            Next
            Label_Informacion.Text = " "
            MsgBox("No se ha podido bajar el Documento " & Nombre_Fichero_Corto & " del Servidor Cloud", MsgBoxStyle.Information, "Sin Acceso al Servidor")

        Catch ex As FtpBatchTransferException

            ' A batch transfer failure is aborted without any message or recoloring.
            client.Abort()
            client.Disconnect()

        End Try

        ' Runs after either path, so the connection is always closed on normal exit and after
        ' caught errors.
        client.Disconnect()


    End Sub

    Public Sub client_TransferProgress_DescargaDocu(ByVal sender As Object, ByVal e As FtpTransferProgressEventArgs)

        '  Display progress info in the window and also update the progress bar.
        ProgressBarControl1.Visible = True

        ' Percentage of the file received so far, for example 512 of 2048 bytes gives 25;
        ' Tamaño_Fichero must be set and non-zero.
        ProgressBarControl1.Position = CInt((e.BytesTransferred / Tamaño_Fichero) * 100)
        ProgressBarControl1.Refresh()
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Extracts the downloaded zip into RUTA_LOCAL_Documentos, opens the extracted file, recolors
    ''' the list and deletes the zip.
    ''' </summary>
    Private Sub Descomprime_Documento(ByVal Documento01 As String)
        Dim Documento_Descomprimido As String
        Dim Documento_Descomprimido_Corto As String

        ' Strips the folder, the backslash and the four-character ".zip"; with a 10-character
        ' folder and "AB.pdf.zip" the full path is 21 long, so Mid starts at 12 and takes 21 - 10
        ' - 5 = 6 characters, "AB.pdf".
        Documento_Descomprimido_Corto = Mid(Documento01, Len(RUTA_LOCAL_Documentos) + 2, Len(Documento01) - Len(RUTA_LOCAL_Documentos) - 5)
        Documento_Descomprimido = RUTA_LOCAL_Documentos & "\" & Documento_Descomprimido_Corto

        Label_Informacion.Text = "Descomprimiendo el Documento " & Nombre_Fichero_Corto & " del Servidor Cloud .... "
        Label_Informacion.Refresh()

        Try
            ' Every entry is extracted into the documents folder and overwrites files that are
            ' already there.
            Using archive As New ZipArchive(Documento01)
                AddHandler archive.ProgressChanged, AddressOf archive_ProgressChanged_Descomprime

                ProgressBarControl1.Properties.Minimum = 0
                ProgressBarControl1.Properties.Maximum = 100
                ProgressBarControl1.Position = 0
                Application.DoEvents()

                ' Extract all files from the archive, overwrite existing files.
                Dim result As ArchiveOperationResult = archive.ExtractAll(RUTA_LOCAL_Documentos, ArchiveActionOnExistingFile.OverwriteAll)

            End Using
        Catch ex As System.Exception
            ' A failed extraction is reported but not returned from, so the open attempt and
            ' clean-up below still run.
            MsgBox("El documento no se ha podido descomprimir, por estar dañado, Documento: " & Documento01, MsgBoxStyle.Information, "NO se puede Descomprimir")

        End Try

        ' The file opened is the zip name without ".zip", so the archive is expected to contain a
        ' file of that name.
        If NoAbrirDocumento = False Then
            'Despues de Descomprimir el Fichero lo abro

            Try
                Dim Listener As New System.Net.HttpListener()
                Process.Start(Trim(Documento_Descomprimido))
            Catch ex As Exception
                MsgBox("No se ha podido abrir el fichero", MsgBoxStyle.Information, "Sin Acceso al Fichero")
            End Try
        End If

        Dim i As Integer

        ' Recoloring after extraction also clears the red marker set when the download started.
        For i = 0 To ListView1.Items.Count - 1
            If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Trim(ListView1.Items(i).SubItems(1).Text)) Then
                ListView1.Items(i).ForeColor = Color.DarkGreen
            Else
                ListView1.Items(i).ForeColor = Color.Black
            End If
        Next

        ' Only the extracted file stays on disk.
        If File.Exists(Documento01) Then
            File.Delete(Documento01)
        End If

        Label_Informacion.Text = " "
        Label_Informacion.Refresh()

        ProgressBarControl1.Position = 0

    End Sub

    ''' <summary>
    ''' Progress follows the library percentage, and each finished file nudges the bar up by one.
    ''' </summary>
    Public Sub archive_ProgressChanged_Descomprime(ByVal sender As Object, ByVal e As ZipProgressChangedEventArgs)

        ProgressBarControl1.Position = e.ProgressPercentage

        Application.DoEvents()

        Select Case e.OperationStep
            Case ArchiveOperationStep.FileCompleted
                ProgressBarControl1.Position = ProgressBarControl1.Position + 1
                Application.DoEvents()

            Case ArchiveOperationStep.OperationCompleted
                ' all files have been extracted
        End Select

    End Sub

    ''' <summary>
    ''' Downloads one zipped video from "/&lt;PEDIDO_NUMERO&gt;/Videos/" into RUTA_LOCAL_Videos,
    ''' using the same steps as Decarga_el_Documento but its own bar, label and progress handler.
    ''' </summary>
    Private Sub Decarga_el_Video(ByVal Fichero01 As String)
        Dim local As String
        Dim remote As String

        Dim Fichero_Descargado As String

        Application.DoEvents()

        ProgressBarControl2.Properties.Minimum = 0
        ProgressBarControl2.Properties.Maximum = 100
        ProgressBarControl2.Position = 0

        Dim client As New Ftp()

        client.Disconnect()

        AddHandler client.TransferProgress, AddressOf client_TransferProgress_Video

        client.Timeout = 60000

        Try
            client.Settings.KeepAliveDuringTransfer = True
            client.KeepAliveDuringTransferInterval = 30

            client.Connect(DOMINIO_FTP)

            client.Login("FTP_USER", "FTP_PASSWORD")

            client.TransferType = FtpTransferType.Binary
            client.TransferMode = FtpTransferMode.Zlib

            local = RUTA_LOCAL_Videos & "\" & Fichero01
            remote = "/" & PEDIDO_NUMERO & "/Videos/" & Fichero01

            ' Shares Tamaño_Fichero with the document download, so two transfers must not overlap.
            Tamaño_Fichero = client.GetFileLength(remote)

            If File.Exists(local) Then
                File.Delete(local)

            End If

            client.GetFile(remote, local)

            ' Extraction follows only a completed GetFile.
            Descomprime_Video(local)

        Catch ex As FtpException
            client.Abort()
            client.Disconnect()

            ' On FTP failure the red marker is cleared in the video list and the user is told,
            ' using the name held in Nombre_Fichero_Corto.
            For Each Item As ListViewItem In ListView1_Video.Items
                If Item.ForeColor = Color.Red Then Item.ForeColor = Color.Black
            Next
            Label_Video.Text = " "
            MsgBox("No se ha podido bajar el Video " & Nombre_Fichero_Corto & " del Servidor Cloud", MsgBoxStyle.Information, "Sin Acceso al Servidor")

        Catch ex As FtpBatchTransferException

            client.Abort()
            client.Disconnect()

        End Try

        client.Disconnect()


    End Sub

    ''' <summary>
    ''' Extracts a downloaded video zip into RUTA_LOCAL_Videos, opens the result unless NoAbrirVideo
    ''' is set, recolors the video list and deletes the zip.
    ''' </summary>
    Private Sub Descomprime_Video(ByVal Video01 As String)
        Dim Video_Descomprimido As String
        Dim Video_Descomprimido_Corto As String
        Dim Fichero_Partido() As String

        ' Takes the last path segment and drops its final four characters, so "...\clip.mp4.zip"
        ' becomes "clip.mp4".
        Fichero_Partido = Split(Video01, "\")
        Video_Descomprimido_Corto = Trim(Fichero_Partido(Fichero_Partido.Count - 1))
        Video_Descomprimido_Corto = Mid(Video_Descomprimido_Corto, 1, Len(Video_Descomprimido_Corto) - 4)

        Video_Descomprimido = RUTA_LOCAL_Videos & "\" & Video_Descomprimido_Corto

        Label_Video.Text = "Descomprimiendo el Video " & Nombre_Fichero_Corto & " del Servidor Cloud .... "
        Label_Video.Refresh()

        Try
            Using archive As New ZipArchive(Video01)
                AddHandler archive.ProgressChanged, AddressOf archive_ProgressChanged_Descomprime_Video

                ProgressBarControl2.Properties.Minimum = 0
                ProgressBarControl2.Properties.Maximum = 100
                ProgressBarControl2.Position = 0
                Application.DoEvents()

                ' Extract all files from the archive, overwrite existing files.
                Dim result As ArchiveOperationResult = archive.ExtractAll(RUTA_LOCAL_Videos, ArchiveActionOnExistingFile.OverwriteAll)

            End Using
        Catch ex As System.Exception
            MsgBox("El Video no se ha podido descomprimir, por estar dañado, Video: " & Video01, MsgBoxStyle.Information, "NO se puede Descomprimir")

        End Try

        ' As with documents, extraction errors do not stop this open attempt on the name derived
        ' from the zip.
        If NoAbrirVideo = False Then
            'Despues de Descomprimir el Fichero lo abro

            Try
                Dim Listener As New System.Net.HttpListener()
                Process.Start(Trim(Video_Descomprimido))
            Catch ex As Exception
                MsgBox("No se ha podido abrir el fichero", MsgBoxStyle.Information, "Sin Acceso al Fichero")
            End Try
        End If

        Dim i As Integer

        For i = 0 To ListView1_Video.Items.Count - 1
            If File.Exists(RUTA_LOCAL_Videos & "\" & Numero_Registro_Video & Tipo_Registro_Video & Trim(ListView1_Video.Items(i).SubItems(1).Text)) Then
                ListView1_Video.Items(i).ForeColor = Color.DarkGreen
            Else
                ListView1_Video.Items(i).ForeColor = Color.Black
            End If
        Next

        ' The zip is removed whether extraction succeeded or not.
        If File.Exists(Video01) Then
            File.Delete(Video01)
        End If

        Label_Video.Text = " "
        Label_Video.Refresh()

        ProgressBarControl2.Position = 0

    End Sub

End Class
