' Code for the advertising brochure form: it renders Panel2 into a bitmap and sends it to the
' printer, to a one-page PDF or to a JPG file; uploads the brochure's two .dat files by FTP; and
' reveals up to six photo boxes. The PDF and JPG exports share the Guarda_Documento flag with
' SaveFileDialog1_FileOk, so each export clears it, shows the dialog and stops unless the FileOk
' handler set it again. Every rendering goes through Dibuja_Panel into a temporary image under
' Ruta, which the print handler, PdfSharp or a file copy then reads before the image is deleted.
' Timer1 runs its work once, calling the two server checks and then loading the brochure if its
' local file exists.
Imports System.Drawing.Printing


Partial Public Class Pagina_Publicitaria
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only SaveFileDialog1_FileOk sets this to True, so a cancelled or closed dialog leaves it
    ''' False and the export handler returns without writing anything.
    ''' </summary>
    Dim Guarda_Documento As Boolean
    Public Venta_o_Alquiler As String
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    ''' <summary>
    ''' Builds both paths from Numero_Registro_Foto and Tipo_Registro_Foto; with "123" and "A",
    ''' Ruta\ModeloPublicitarios\123AModelos.dat is sent to
    ''' /&lt;PEDIDO_NUMERO&gt;/ModeloPublicitarios/123AModelos.dat on the server at DOMINIO_FTP.
    ''' </summary>
    Public Sub Sube_el_Fichero_del_folelto_Publicitario()
        Dim client As New Rebex.Net.Ftp
        Dim remotePath As String
        Dim localPath As String
        client.Disconnect()
        ' Rebex timeouts are in milliseconds, so each operation may wait up to 60 seconds.
        client.Timeout = 60000
        Try
            client.Connect(DOMINIO_FTP)
            client.Login("FTP_USER", "FTP_PASSWORD")
            client.TransferType = Rebex.Net.FtpTransferType.Binary
            ' Binary type sends the bytes unaltered, and Zlib mode compresses them in transit.
            client.TransferMode = Rebex.Net.FtpTransferMode.Zlib
            AddHandler client.TransferProgress, AddressOf client_TransferProgress

            'DATOS GENERALES 
            localPath = Ruta + "ModeloPublicitarios\" + Numero_Registro_Foto + Tipo_Registro_Foto + "Modelos.dat"
            remotePath = "/" + PEDIDO_NUMERO + "/" + "ModeloPublicitarios" + "/" + Numero_Registro_Foto + Tipo_Registro_Foto + "Modelos.dat"
            ' The local size goes into the shared Tamaño_Fichero before the transfer begins; a
            ' missing local file makes FileLen raise an exception that neither Catch below
            ' handles, so it reaches the caller.
            Tamaño_Fichero = FileLen(localPath)

            client.PutFile(localPath, remotePath)
        Catch ex As Rebex.Net.FtpException
            ' Connection, login and transfer errors reported as FtpException end up here; Abort
            ' drops the connection at once and the message blames the server or the link.
            MsgBox("No se ha podido subir el Fichero del Folleto Publicitario. Error al conectar con el Servidor para subir, posible causa, el servidor esta apagado o sin conexión", MsgBoxStyle.Information, "NO CONECTADO")
            ' Use Abort to close connection.
            client.Abort()
            client.Disconnect()
        Catch ex As Rebex.Net.FtpBatchTransferException
            ' Batch transfer failures get their own message but the same abort and disconnect.
            MsgBox("No se ha podido subir el Fichero del Folleto Publicitario. Error de tranferencia por FTP, posible causa, fallo en la conexión con el servidor, caida de la linea", MsgBoxStyle.Information, "NO SUBIDO")
            client.Abort()
            client.Disconnect()
        End Try

        ' Runs after a successful upload and after either handled error.
        client.Disconnect()

    End Sub


    ''' <summary>
    ''' Same steps and settings as the routine above, but for the Modelos2.dat file of the same
    ''' record.
    ''' </summary>
    Public Sub Sube_el_Fichero_del_folelto_Publicitario_Ampliacion()
        Dim client As New Rebex.Net.Ftp
        Dim remotePath As String
        Dim localPath As String
        client.Disconnect()
        client.Timeout = 60000
        Try
            client.Connect(DOMINIO_FTP)
            client.Login("FTP_USER", "FTP_PASSWORD")
            client.TransferType = Rebex.Net.FtpTransferType.Binary
            client.TransferMode = Rebex.Net.FtpTransferMode.Zlib
            AddHandler client.TransferProgress, AddressOf client_TransferProgress

            'DATOS GENERALES 
            localPath = Ruta + "ModeloPublicitarios\" + Numero_Registro_Foto + Tipo_Registro_Foto + "Modelos2.dat"
            remotePath = "/" + PEDIDO_NUMERO + "/" + "ModeloPublicitarios" + "/" + Numero_Registro_Foto + Tipo_Registro_Foto + "Modelos2.dat"
            Tamaño_Fichero = FileLen(localPath)

            client.PutFile(localPath, remotePath)
        Catch ex As Rebex.Net.FtpException
            MsgBox("No se ha podido subir el Fichero del Folleto Publicitario. Error al conectar con el Servidor para subir, posible causa, el servidor esta apagado o sin conexión", MsgBoxStyle.Information, "NO CONECTADO")
            ' Use Abort to close connection.
            client.Abort()
            client.Disconnect()
        Catch ex As Rebex.Net.FtpBatchTransferException
            MsgBox("No se ha podido subir el Fichero del Folleto Publicitario. Error de tranferencia por FTP, posible causa, fallo en la conexión con el servidor, caida de la linea", MsgBoxStyle.Information, "NO SUBIDO")
            client.Abort()
            client.Disconnect()
        End Try

        client.Disconnect()
    End Sub

    ''' <summary>
    ''' Prints Panel2: clears any old GraficoPanel.jpg, draws the panel at its current size, saves
    ''' it, prints it through PrintImage and deletes it again; delete failures are ignored because
    ''' of On Error Resume Next.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        If System.IO.File.Exists(Ruta + "GraficoPanel.jpg") = True Then
            On Error Resume Next
            System.IO.File.Delete(Ruta + "GraficoPanel.jpg")
            On Error GoTo 0
        End If

        Dim Ancho As Integer = Panel2.Width
        Dim Alto As Integer = Panel2.Height
        Dim Dib_PictureBox As New Bitmap(Ancho, Alto)
        Dim Rect_PictureBox As Rectangle = New Rectangle(0, 0, Ancho, Alto)
        Dibuja_Panel(Panel2, Dib_PictureBox, Rect_PictureBox)
        Dib_PictureBox.Save(Ruta + "GraficoPanel.jpg")
        Dim pr As New PrintDocument
        AddHandler pr.PrintPage, AddressOf PrintImage
        ' Print returns only after the PrintPage events have run, so the image file is still
        ' present when PrintImage opens it and can be deleted afterwards.
        pr.Print()
        Dib_PictureBox = Nothing
        pr = Nothing
        If System.IO.File.Exists(Ruta + "GraficoPanel.jpg") = True Then
            On Error Resume Next
            System.IO.File.Delete(Ruta + "GraficoPanel.jpg")
            On Error GoTo 0
        End If
    End Sub


    ''' <summary>
    ''' Draws one page scaled to the full page width, keeping the image's aspect ratio with integer
    ''' division: an 800x1200 image on an 850-wide page gets height 850*1200\800 = 1275. The Using
    ''' block releases the file so the caller can delete it.
    ''' </summary>
    Private Sub PrintImage(ByVal sender As Object, _
                        ByVal e As PrintPageEventArgs)
        Using imageToPrint As Image = Image.FromFile(Ruta + "GraficoPanel.jpg")
            e.Graphics.DrawImage(imageToPrint, 0, 0, e.PageBounds.Width, e.PageBounds.Width * imageToPrint.Height \ imageToPrint.Width)
        End Using
    End Sub

    Private Sub RadioButton9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton9.Click
    End Sub

    Private Sub RadioButton7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton7.Click
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
    End Sub


    ''' <summary>
    ''' Disabling the timer first makes each enable produce one run; the existence check uses a
    ''' fixed path on drive C rather than Ruta.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Cursor = Cursors.WaitCursor
        Chequear_si_existe_en_el_Servidor_Cloud_el_Folleto_Publicitario_del_Inmueble()
        Chequear_si_existe_en_el_Servidor_Cloud_el_Folleto_Publicitario_del_Inmueble_Ampliacion()
        If System.IO.File.Exists("C:\LorleTorCloud\ModeloPublicitarios\" + Numero_Registro_Foto + Tipo_Registro_Foto + "Modelos.dat") = True Then
            LOAD_Folleto_Publicitario_del_Inmueble()
        End If
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Reveals the first hidden photo box of the six, in order, at the form's centre and hides the
    ''' image tools; CInt rounds half to even, so a width of 1025 gives X = 512. With all six shown,
    ''' only the message appears.
    ''' </summary>
    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        Dim Pos As New System.Drawing.Point
        Pos.X = CInt(Me.Width / 2)
        Pos.Y = CInt(Me.Height / 2)
        If Picture_Foto01.Visible = False Then
            Picture_Foto01.Visible = True
            Picture_Foto01.Location = Pos
            Group_HerramientasImagenes.Visible = False
        Else
            If Picture_Foto02.Visible = False Then
                Picture_Foto02.Visible = True
                Picture_Foto02.Location = Pos
                Group_HerramientasImagenes.Visible = False
            Else
                If Picture_Foto03.Visible = False Then
                    Picture_Foto03.Visible = True
                    Picture_Foto03.Location = Pos
                    Group_HerramientasImagenes.Visible = False
                Else
                    If Picture_Foto04.Visible = False Then
                        Picture_Foto04.Visible = True
                        Picture_Foto04.Location = Pos
                        Group_HerramientasImagenes.Visible = False
                    Else
                        If Picture_Foto05.Visible = False Then
                            Picture_Foto05.Visible = True
                            Picture_Foto05.Location = Pos
                            Group_HerramientasImagenes.Visible = False
                        Else
                            If Picture_Foto06.Visible = False Then
                                Picture_Foto06.Visible = True
                                Picture_Foto06.Location = Pos
                                Group_HerramientasImagenes.Visible = False
                            Else
                                MsgBox("El número Máximo de Fotos en el folleto publicitario es de 6 ", MsgBoxStyle.Information, "No se admiten más de 6 fotos)")
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Exports Panel2 as a one-page PDF to the name the user picks; the dialog's return value is
    ''' not used, Guarda_Documento decides.
    ''' </summary>
    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        Dim Ancho As Integer = Panel2.Width
        Dim Alto As Integer = Panel2.Height
        SaveFileDialog1.Title = "Guardar Folleto publicitario en PDF"
        SaveFileDialog1.FileName = "ModeloPublicidad " + Numero_Registro_Foto + Tipo_Registro_Foto + ".pdf"

        Guarda_Documento = False
        Dim result As Boolean = CBool(SaveFileDialog1.ShowDialog())

        If Guarda_Documento = False Then Exit Sub
        Dim ARCHIVO As String = SaveFileDialog1.FileName
        ' Splits the chosen path on backslashes: "D:\Docs\Folleto.PDF" gives NOMBRE_ARCHIVO
        ' "Folleto" and, after the loop, ruta_de_b_sola "D:\Docs\"; the extension is removed in
        ' three casings and ".pdf" is added back.
        Dim Archivos As String() = Split(ARCHIVO, "\")
        Dim NOMBRE_ARCHIVO As String
        Dim Contador As Integer
        NOMBRE_ARCHIVO = Archivos(Archivos.Count - 1).Trim
        NOMBRE_ARCHIVO = Replace(NOMBRE_ARCHIVO, ".pdf", "")
        NOMBRE_ARCHIVO = Replace(NOMBRE_ARCHIVO, ".PDF", "")
        NOMBRE_ARCHIVO = Replace(NOMBRE_ARCHIVO, ".Pdf", "")

        Dim ruta_de_b_sola As String = ""
        For Contador = 0 To Archivos.Count - 2
            ruta_de_b_sola = ruta_de_b_sola + Archivos(Contador) + "\"
        Next
        If IO.Directory.Exists(Ruta + "\Borrar") = False Then
            IO.Directory.CreateDirectory(Ruta + "\Borrar")
        End If

        Dim NOMBRE_IMAGEN As String
        ' A new GUID name keeps each temporary image distinct across repeated exports.
        NOMBRE_IMAGEN = Guid.NewGuid.ToString + ".jpg"


        Dim Dib_Panel As New Bitmap(Ancho, Alto)
        Dim Rect_Panel As Rectangle = New Rectangle(0, 0, Ancho, Alto)

        ' Dibuja_Panel fills the bitmap with the panel's content over the full rectangle.
        Dibuja_Panel(Panel2, Dib_Panel, Rect_Panel)
        Dib_Panel.Save(Ruta + "\Borrar" + NOMBRE_IMAGEN)
        Rect_Panel = Nothing

        Dib_Panel = Nothing
        If System.IO.File.Exists(Ruta + "\Borrar" + NOMBRE_IMAGEN) = True Then
            Dim FOTO As String = Ruta + "\Borrar" + NOMBRE_IMAGEN
            Dim DOCUMENTO_COMPUESTO_ALBARAN As String
            DOCUMENTO_COMPUESTO_ALBARAN = ruta_de_b_sola + NOMBRE_ARCHIVO + ".pdf"

            ' Draws the image across the page width with height scaled by its pixel ratio: a
            ' 600x900 image on a 595-point-wide page is 892.5 points high.
            Dim doc As New PdfSharp.Pdf.PdfDocument()
            doc.Pages.Add(New PdfSharp.Pdf.PdfPage())
            Dim xgr As PdfSharp.Drawing.XGraphics = PdfSharp.Drawing.XGraphics.FromPdfPage(doc.Pages(0))
            Dim img As PdfSharp.Drawing.XImage = PdfSharp.Drawing.XImage.FromFile(FOTO)
            xgr.DrawImage(img, 0, 0, xgr.PageSize.Width, xgr.PageSize.Width * img.PixelHeight / img.PixelWidth)

            doc.Save(DOCUMENTO_COMPUESTO_ALBARAN)
            doc.Close()
            Application.DoEvents()
            ' The temporary image is removed after the PDF is saved; a failed delete is ignored.
            On Error Resume Next
            System.IO.File.Delete(Ruta + "\Borrar" + NOMBRE_IMAGEN)
            On Error GoTo 0
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the PDF export, but the rendered image is copied directly to the chosen name
    ''' with a ".jpg" extension.
    ''' </summary>
    Private Sub SimpleButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click
        Dim Ancho As Integer = Panel2.Width
        Dim Alto As Integer = Panel2.Height
        SaveFileDialog1.Title = "Guardar Folleto publicitario en JPG"
        SaveFileDialog1.FileName = "ModeloPublicidad " + Numero_Registro_Foto + Tipo_Registro_Foto + ".jpg"

        Guarda_Documento = False
        Dim result As Boolean = CBool(SaveFileDialog1.ShowDialog())

        If Guarda_Documento = False Then Exit Sub
        Dim ARCHIVO As String = SaveFileDialog1.FileName
        Dim Archivos As String() = Split(ARCHIVO, "\")
        Dim NOMBRE_ARCHIVO As String
        Dim Contador As Integer
        NOMBRE_ARCHIVO = Archivos(Archivos.Count - 1).Trim
        NOMBRE_ARCHIVO = Replace(NOMBRE_ARCHIVO, ".jpg", "")
        NOMBRE_ARCHIVO = Replace(NOMBRE_ARCHIVO, ".JPG", "")
        NOMBRE_ARCHIVO = Replace(NOMBRE_ARCHIVO, ".Jpg", "")

        Dim ruta_de_b_sola As String = ""
        For Contador = 0 To Archivos.Count - 2
            ruta_de_b_sola = ruta_de_b_sola + Archivos(Contador) + "\"
        Next
        If IO.Directory.Exists(Ruta + "\Borrar") = False Then
            IO.Directory.CreateDirectory(Ruta + "\Borrar")
        End If

        Dim NOMBRE_IMAGEN As String
        NOMBRE_IMAGEN = Guid.NewGuid.ToString + ".jpg"


        Dim Dib_Panel As New Bitmap(Ancho, Alto)
        Dim Rect_Panel As Rectangle = New Rectangle(0, 0, Ancho, Alto)

        Dibuja_Panel(Panel2, Dib_Panel, Rect_Panel)
        Dib_Panel.Save(Ruta + "\Borrar" + NOMBRE_IMAGEN)

        If System.IO.File.Exists(Ruta + "\Borrar" + NOMBRE_IMAGEN) = True Then
            Dim FOTO As String = Ruta + "\Borrar" + NOMBRE_IMAGEN

            Dim DOCUMENTO_COMPUESTO_ALBARAN As String
            DOCUMENTO_COMPUESTO_ALBARAN = ruta_de_b_sola + NOMBRE_ARCHIVO + ".jpg"

            FileCopy(FOTO, DOCUMENTO_COMPUESTO_ALBARAN)
            Application.DoEvents()
            On Error Resume Next
            System.IO.File.Delete(Ruta + "\Borrar" + NOMBRE_IMAGEN)
            On Error GoTo 0
        End If
    End Sub
    ''' <summary>
    ''' FileOk fires only when the user confirms a file name, which is what lets the export handlers
    ''' tell saving from cancelling.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Guarda_Documento = True
    End Sub
    ''' <summary>
    ''' Saves the model numbered NumeroModelo_PaginaPublicitaria.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Save_ModeloPublicitario(NumeroModelo_PaginaPublicitaria)
    End Sub

End Class
