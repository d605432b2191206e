' Lets the user edit a rich-text document in a DevExpress RichEditControl and adds the actions
' around it: inserting a logo or a chosen picture (re-saved as PNG first), colouring the <||...||>
' fields, and saving. Saving writes a .doc file locally. In template mode (Es_Plantilla) it then
' copies the file to the scan folder and sends it by FTP to the order's Contratos_Documentos
' folder; otherwise it zips the copy and sends the zip to the order's Documentos folder. The save
' handler sets Nombre_Documento and Ruta_del_Documento, which the upload methods read, and each
' upload stores the file length in Tamaño_Fichero so the progress handler can compute a
' percentage. A one-shot timer fills the template and can print and close the form.
Imports System.IO
Imports System.Math
Imports System.Security.Cryptography
Imports System.Drawing.Bitmap
Imports System.Drawing.Imaging
Imports System.Threading
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraRichEdit.Layout
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Layout.Engine
Imports System.Data.SqlClient

Partial Public Class EditaDocumento
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Folder of the saved non-template document; the save handler sets it to the fixed documents
    ''' folder and Sube_el_Documento reads it to find the file to copy.
    ''' </summary>
    Public Ruta_del_Documento As String
    ''' <summary>
    ''' When True, the timer tick prints the document right after filling the template and then
    ''' closes the form.
    ''' </summary>
    Public Impresion_Directa As Boolean
    ''' <summary>
    ''' Numero_Registro_Documento and Tipo_Registro_Documento are put, in that order, in front of
    ''' the title to build the saved document's file name.
    ''' </summary>
    Public Numero_Registro_Documento As String
    Public Tipo_Registro_Documento As String

    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents Timer_otros As System.Windows.Forms.Timer

    ''' <summary>
    ''' Inserts the fixed logo at the caret, and does nothing when the JPG is absent. The JPG is
    ''' first re-saved as PNG, replacing any PNG left from an earlier click, and the PNG is what
    ''' gets inserted.
    ''' </summary>
    Private Sub BarButtonItem28_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem28.ItemClick
        '-->> Escudo LORLETOR
        If File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") Then
            Dim fs As FileStream
            Dim img As Image
            If File.Exists("C:\LorleTorCloud\LOGOTIPO.png") Then
                File.Delete("C:\LorleTorCloud\LOGOTIPO.png")
            End If
            Dim bmp As New Bitmap("C:\LorleTorCloud\LOGOTIPO.JPG")
            bmp.Save("C:\LorleTorCloud\LOGOTIPO.png", ImageFormat.Png)
            ' The image is read through a stream that is closed only after the insertion, because
            ' an Image created from a stream keeps reading from it.
            fs = New FileStream("C:\LorleTorCloud\LOGOTIPO.png", FileMode.Open, FileAccess.Read)
            img = Image.FromStream(fs)
            Try
                ' If inserting into the main document throws, the same image is inserted through
                ' the SubDocument returned by the selection's BeginUpdateDocument instead.
                RichEditControl1.Document.InsertImage(RichEditControl1.Document.CaretPosition, img)
            Catch ex As Exception
                Dim doc As SubDocument = RichEditControl1.Document.Selection.BeginUpdateDocument()
                doc.InsertImage(RichEditControl1.Document.CaretPosition, img)
            End Try
            fs.Close()
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick a picture and inserts it at the caret. Cancelling the dialog leaves
    ''' FileName blank, so nothing is inserted.
    ''' </summary>
    Private Sub BarButtonItem27_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem27.ItemClick
        Dim bmp As Bitmap
        Dim fs As FileStream
        Dim img As Image
        Dim new_foto_png As String

        OpenFileDialog1.Title = "Agregar Imagen"
        OpenFileDialog1.Filter = "Image Files(*.BMP;*.JPG;*.GIF)|*.BMP;*.JPG;*.GIF|All files (*.*)|*.*"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()

        If Not OpenFileDialog1.FileName.Trim = "" Then
            ' The PNG name replaces the last three characters of the chosen name. For example,
            ' C:\img\foto.jpg gives C:\img\foto.png, written next to the original and replacing
            ' any file already there.
            new_foto_png = Mid(OpenFileDialog1.FileName, 1, Len(OpenFileDialog1.FileName) - 3) & "png"
            ' A picture that is already a .png is inserted as it is.
            If String.Compare(new_foto_png, OpenFileDialog1.FileName, True) <> 0 Then
                If File.Exists(new_foto_png) Then
                    File.Delete(new_foto_png)
                End If
                bmp = New Bitmap(OpenFileDialog1.FileName)
                bmp.Save(new_foto_png, ImageFormat.Png)
            End If
            ' Same insertion as the logo button: the main document is tried first, then the
            ' selection SubDocument on failure. The stream stays open until the insertion is done.
            fs = New FileStream(new_foto_png, FileMode.Open, FileAccess.Read)
            img = Image.FromStream(fs)
            Try
                RichEditControl1.Document.InsertImage(RichEditControl1.Document.CaretPosition, img)
            Catch ex As Exception
                Dim doc As SubDocument = RichEditControl1.Document.Selection.BeginUpdateDocument()
                doc.InsertImage(RichEditControl1.Document.CaretPosition, img)
            End Try
            fs.Close()
        End If
    End Sub

    ''' <summary>
    ''' Colours each &lt;||...||&gt; field in the document blue on yellow. It scans Document.Text
    ''' with InStr from the left and pairs each opening marker with the first closing marker after
    ''' it.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        Dim startIndex As Integer
        Dim fromIndex As Integer = 0
        Dim toIndex As Integer = 0
        Dim searchResultFrom As ISearchResult
        Dim searchResultTo As ISearchResult
        Dim x As Integer
        Dim t As String
        Dim longitud_de_search As Integer
        t = "<||"    '   aparece un contador de caracteres para marcar al usuario la longitud del texto que puede usar la variable
        longitud_de_search = t.Length

        Dim rFrom As DocumentRange = RichEditControl1.Document.Range
        searchResultFrom = RichEditControl1.Document.StartSearch("<||", SearchOptions.WholeWord, SearchDirection.Forward, rFrom)

        '<!-- COLOREA EL TEXTO Y FONDO  ::: USANDO LA FUNCION BUSCA Y REEMPLAZA -->
        startIndex = 1
        ' InStr is 1-based and returns 0 when no further opening marker exists, which ends the
        ' loop.
        fromIndex = InStr(startIndex, RichEditControl1.Document.Text, "<||")

        While fromIndex <> 0
            startIndex = fromIndex + 3
            toIndex = InStr(startIndex, RichEditControl1.Document.Text, "||>")
            ' An opening marker with no closing marker after it stops the scan; the fields already
            ' found stay coloured.
            If toIndex <= 0 Then Exit While
            ' A field is the text from an opening "<||" to the end of the next closing "||>". The
            ' range is built from the 1-based InStr positions over Document.Text, so it starts at
            ' fromIndex - 1 (document positions are 0-based) and its length adds the closing
            ' marker's 3 to the gap between the two markers.
            Dim r As DocumentRange = RichEditControl1.Document.CreateRange(fromIndex - 1, toIndex - fromIndex + 3)
            Dim properties As CharacterProperties = RichEditControl1.Document.BeginUpdateCharacters(r)
            properties.ForeColor = Color.Blue
            properties.BackColor = Color.Yellow
            RichEditControl1.Document.EndUpdateCharacters(properties)
            ' The next search starts after the closing marker, so text inside a field is not
            ' scanned again. Recolouring does not change Document.Text, so later positions stay
            ' valid.
            startIndex = toIndex + 3
            fromIndex = InStr(startIndex, RichEditControl1.Document.Text, "<||")
        End While

    End Sub

    Private Sub BarEditItem_BasesdeDatos_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BarEditItem_BasesdeDatos.EditValueChanged
        'Carga la base de datos del documento
        Carga_Datos_BD()
    End Sub

    ''' <summary>
    ''' Saves the editor contents as a Word .doc file and then uploads it. The wait cursor and the
    ''' progress bar stay up for the whole operation.
    ''' </summary>
    Private Sub FileSaveItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles FileSaveItem1.ItemClick

        Me.Cursor = Cursors.WaitCursor

        'Graba el documento
        Nombre_Documento = Limpia(Titulo_Documento.EditValue.ToString).Trim

        'Graba el fichero en local
        If Es_Plantilla = True Then
            ' A template is saved in the template folder under the cleaned title alone; no
            ' extension is added here.
            RichEditControl1.SaveDocument(Ruta_de_la_Plantilla & Nombre_Documento, DevExpress.XtraRichEdit.DocumentFormat.Doc)

        Else
            ' A document's name is number + type + title + .doc, so 123, C and Contrato give
            ' 123CContrato.doc. This value stays in Nombre_Documento for the upload methods.
            Nombre_Documento = Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Documento & ".doc"
            Ruta_del_Documento = "C:\LorleTorCloud\Documentos\"
            RichEditControl1.SaveDocument(Ruta_del_Documento & Nombre_Documento, DevExpress.XtraRichEdit.DocumentFormat.Doc)

        End If


        'Salva el fichero a la nube
        ProgressBarControl1.Visible = True
        ProgressBarControl1.Refresh()
        ' DoEvents lets the progress bar paint before the upload, which then runs on this UI
        ' thread.
        Application.DoEvents()

        ' The same Es_Plantilla test as above picks the upload that matches the folder the file
        ' was saved in.
        If Es_Plantilla = True Then
            Sube_la_Plantilla()

        Else

            Sube_el_Documento()

        End If

        ProgressBarControl1.Visible = False
        ProgressBarControl1.Refresh()
        Application.DoEvents()

        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Copies the saved template into the scan folder, creating the folder if needed, and uploads
    ''' that copy unzipped. The copy is then deleted whether the upload returns OK or ERROR.
    ''' </summary>
    Private Sub Sube_la_Plantilla()
        Dim Nombre_Fichero As String
        Dim Ruta_al_Fichero_local As String

        If Not Directory.Exists(RUTA_LOCAL_Documentos_Scan) Then
            Directory.CreateDirectory(RUTA_LOCAL_Documentos_Scan)
        End If

        Nombre_Fichero = Nombre_Documento.Trim
        ' An older copy with the same name is removed before copying.
        If File.Exists(RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero) Then
            File.Delete(RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero)
        End If
        FileCopy(Ruta_de_la_Plantilla & Nombre_Documento, RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero)
        ' A template is uploaded under its own name, the one the template buttons download.
        Sube_Plantilla_Nueva(Nombre_Fichero, RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero)
        If File.Exists(RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero) Then
            File.Delete(RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero)
        End If
        If File.Exists(RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero) Then
            File.Delete(RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero)
        End If
    End Sub

    ''' <summary>
    ''' Copies the saved document into the scan folder, zips the copy to &lt;name&gt;.zip, and
    ''' uploads the zip to the order's Documentos folder. Both local files in the scan folder are
    ''' deleted afterwards.
    ''' </summary>
    Private Sub Sube_el_Documento()
        Dim Nombre_Fichero As String
        Dim Ruta_al_Fichero_local As String

        If Not Directory.Exists(RUTA_LOCAL_Documentos_Scan) Then
            Directory.CreateDirectory(RUTA_LOCAL_Documentos_Scan)
        End If

        Nombre_Fichero = Nombre_Documento.Trim
        If File.Exists(RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero) Then
            File.Delete(RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero)
        End If
        FileCopy(Ruta_del_Documento & Nombre_Documento, RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero)
        Comprime_Documento_Nuevo(Nombre_Fichero, RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero)
        ' Only a file whose name puts the number and type in front of Nombre_Fichero is moved to
        ' RUTA_LOCAL_Documentos. For 123CContrato.doc, the file looked for is
        ' 123C123CContrato.doc.
        If File.Exists(RUTA_LOCAL_Documentos_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero) Then
            FileCopy(RUTA_LOCAL_Documentos_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero, RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero)
            File.Delete(RUTA_LOCAL_Documentos_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero)

        End If
        ' The remote name is the document name plus .zip, for example 123CContrato.doc.zip.
        Sube_Documento_Nuevo(Nombre_Fichero & ".zip", RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero & ".zip")
        If File.Exists(RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero) Then
            File.Delete(RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero)
        End If

        If File.Exists(RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero & ".zip") Then
            File.Delete(RUTA_LOCAL_Documentos_Scan & "\" & Nombre_Fichero & ".zip")
        End If
    End Sub

    ''' <summary>
    ''' Uploads one local file by FTP to /PEDIDO_NUMERO/Contratos_Documentos/NombreFichero and
    ''' returns OK. When Rebex raises a connection or batch-transfer exception, it shows a message
    ''' and returns ERROR; other exceptions reach the caller.
    ''' </summary>
    Private Function Sube_Plantilla_Nueva(ByVal NombreFichero As String, ByVal RutayNombreFichero As String) As String
        Dim Nombre_Fichero_remoto As String
        Dim Ruta_al_Fichero_local As String
        Dim Nombre_Fichero As String

        Application.DoEvents()
        ProgressBarControl1.Position = 0
        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.Properties.Maximum = 100
        ProgressBarControl1.Position = 0

        Dim ftp As New Rebex.Net.Ftp()
        ftp.Disconnect()
        ftp.Timeout = 60000
        Try
            ftp.Connect(DOMINIO_FTP)
            ftp.Login("LorleTorFTP", "<FTP_PASSWORD>")
            ' Binary type sends the bytes unchanged. The progress handler is attached before
            ' PutFile so it is called during the upload.
            ftp.TransferType = Rebex.Net.FtpTransferType.Binary
            ftp.TransferMode = Rebex.Net.FtpTransferMode.Stream
            AddHandler ftp.TransferProgress, AddressOf client_TransferProgress_Documento

            Ruta_al_Fichero_local = RutayNombreFichero
            Nombre_Fichero_remoto = "/" & PEDIDO_NUMERO & "/Contratos_Documentos/" & NombreFichero

            ' The file length is stored before PutFile because client_TransferProgress_Documento
            ' divides by it to get a percentage.
            Tamaño_Fichero = FileLen(Ruta_al_Fichero_local)
            ftp.PutFile(Ruta_al_Fichero_local, Nombre_Fichero_remoto)

        Catch ex As Rebex.Net.FtpException
            MsgBox("No se ha podido subir la Plantilla. Error al conectar con el Servidor para subir, posible causa, el servidor esta apagado o sin conexión", MsgBoxStyle.Information, "NO CONECTADO")
            Return "ERROR"

        Catch extrans As Rebex.Net.FtpBatchTransferException
            MsgBox("No se ha podido subir la Plantilla. Error de tranferencia por FTP, posible causa, fallo en la conexión con el servidor, caida de la linea", MsgBoxStyle.Information, "NO SUBIDO")
            Return "ERROR"
        End Try
        ftp.Disconnect()

        Return "OK"
    End Function

    ''' <summary>
    ''' Zips RUTA_LOCAL_Documentos_Scan\NombreFichero into NombreFichero.zip in the same folder;
    ''' RutayNombreFichero is not used, since the path is rebuilt from the scan folder. It returns
    ''' SIN DOCUMENTO for a blank name without touching the disk, ERROR with a message on any
    ''' exception, and OK otherwise.
    ''' </summary>
    Private Function Comprime_Documento_Nuevo(ByVal NombreFichero As String, ByVal RutayNombreFichero As String) As String

        If Not Trim(NombreFichero) = "" Then

            Dim archiveName As String
            Dim archiveResult As Rebex.IO.Compression.ArchiveOperationResult
            Dim AReemplazar_para_SPandoWeb As String
            Try
                Application.DoEvents()
                If File.Exists(RUTA_LOCAL_Documentos_Scan & "\" & NombreFichero & ".zip") Then
                    File.Delete(RUTA_LOCAL_Documentos_Scan & "\" & NombreFichero & ".zip")   ' Borra el ZIP del cliente para robustez de archivo
                End If
                ' End Using disposes the archive, closing the zip file before the caller uploads
                ' it.
                Using archive As New Rebex.IO.Compression.ZipArchive(RUTA_LOCAL_Documentos_Scan & "\" & NombreFichero & ".zip")
                    ' Report compression progress
                    AddHandler archive.ProgressChanged, AddressOf archive_ProgressChanged

                    ProgressBarControl1.Properties.Minimum = 0
                    ProgressBarControl1.Properties.Maximum = 100    ' 0 a 100
                    ProgressBarControl1.Position = 0
                    Application.DoEvents()

                    ' Add the file to archive.
                    archiveResult = archive.Add(RUTA_LOCAL_Documentos_Scan & "\" & NombreFichero)

                End Using
            Catch ex As Exception
                MsgBox("No se ha podido comprimir el Documento nuevo, consulte con nuestro departamento técnico", MsgBoxStyle.Information, "NO COMPRIMIDO")
                Return "ERROR"
            End Try
            ProgressBarControl1.Position = 0
            Application.DoEvents()

            Return "OK"
        Else

            Return "SIN DOCUMENTO"

        End If

    End Function

    ''' <summary>
    ''' Same FTP steps as Sube_Plantilla_Nueva, but the target is
    ''' /PEDIDO_NUMERO/Documentos/NombreFichero. It receives the zip built by
    ''' Comprime_Documento_Nuevo.
    ''' </summary>
    Private Function Sube_Documento_Nuevo(ByVal NombreFichero As String, ByVal RutayNombreFichero As String) As String
        Dim Nombre_Fichero_remoto As String
        Dim Ruta_al_Fichero_local As String
        Dim Nombre_Fichero As String

        Application.DoEvents()
        ProgressBarControl1.Position = 0
        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.Properties.Maximum = 100
        ProgressBarControl1.Position = 0

        Dim ftp As New Rebex.Net.Ftp()
        ftp.Disconnect()
        ftp.Timeout = 60000
        Try
            ftp.Connect(DOMINIO_FTP)
            ftp.Login("LorleTorFTP", "<FTP_PASSWORD>")
            ftp.TransferType = Rebex.Net.FtpTransferType.Binary
            ftp.TransferMode = Rebex.Net.FtpTransferMode.Stream
            AddHandler ftp.TransferProgress, AddressOf client_TransferProgress_Documento

            Ruta_al_Fichero_local = RutayNombreFichero
            Nombre_Fichero_remoto = "/" & PEDIDO_NUMERO & "/Documentos/" & NombreFichero

            Tamaño_Fichero = FileLen(Ruta_al_Fichero_local)
            ftp.PutFile(Ruta_al_Fichero_local, Nombre_Fichero_remoto)

        Catch ex As Rebex.Net.FtpException
            MsgBox("No se ha podido subir el Documento. Error al conectar con el Servidor para subir, posible causa, el servidor esta apagado o sin conexión", MsgBoxStyle.Information, "NO CONECTADO")
            Return "ERROR"

        Catch extrans As Rebex.Net.FtpBatchTransferException
            MsgBox("No se ha podido subir el Documento. Error de tranferencia por FTP, posible causa, fallo en la conexión con el servidor, caida de la linea", MsgBoxStyle.Information, "NO SUBIDO")
            Return "ERROR"
        End Try
        ftp.Disconnect()

        Return "OK"
    End Function

    ''' <summary>
    ''' Shows upload progress as a percentage of Tamaño_Fichero: 512 of 2048 bytes gives 512 / 2048
    ''' * 100 = 25. CInt rounds the Double, and DoEvents repaints during the blocking transfer.
    ''' </summary>
    Public Sub client_TransferProgress_Documento(ByVal sender As Object, ByVal e As Rebex.Net.FtpTransferProgressEventArgs)

        ProgressBarControl1.Visible = True
        ProgressBarControl1.Position = CInt(e.BytesTransferred / Tamaño_Fichero * 100)
        ProgressBarControl1.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Shows the archive's ProgressPercentage. At the Compressed step the bar moves one more point,
    ''' and the Finished step changes nothing.
    ''' </summary>
    Public Sub archive_ProgressChanged(ByVal sender As Object, ByVal e As Rebex.IO.Compression.ZipProgressChangedEventArgs)

        ProgressBarControl1.Position = e.ProgressPercentage
        Application.DoEvents()

        Select Case e.OperationStep
            Case Rebex.IO.Compression.ArchiveOperationStep.Compressed
                ProgressBarControl1.Position = ProgressBarControl1.Position + 1
                Application.DoEvents()

            Case Rebex.IO.Compression.ArchiveOperationStep.Finished
                ' end of operation

        End Select

    End Sub

    ''' <summary>
    ''' Disabling the timer first means each enable gives a single tick. The flag is cleared before
    ''' Rellena_la_Plantilla so the filling runs once, and Impresion_Directa then decides whether to
    ''' print and close straight away.
    ''' </summary>
    Private Sub Timer_otros_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_otros.Tick
        Timer_otros.Enabled = False

        If Rellenar_Plantilla01 = True Then
            Rellenar_Plantilla01 = False
            Rellena_la_Plantilla()

            If Impresion_Directa = True Then
                RichEditControl1.Print()
                Me.Close()
            End If

        End If

    End Sub

End Class
