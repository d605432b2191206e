' Form for one owner record that renames, scans and uploads the owner's documents, deletes the
' owner, and shows a visit reminder panel. Scanning is a handshake with an external program. The
' scan button starts it and enables a timer. The timer polls a fixed folder for a marker file
' whose first record names the scanned file. That file is zipped under the document prefix, sent
' by FTP to the order's Documentos folder, and then the document list is reloaded. Renames and
' deletions go through web services and are repeated on local disk. The helpers return the string
' "OK" on success, and any other value stops the caller.
Imports System.IO
Imports Rebex.IO.Compression

Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors
Imports System.Threading
Imports Rebex
Imports Rebex.Net

Partial Public Class Ficha_Propietario
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Owner number the form was opened with. Zero means the record has not been saved yet, which
    ''' blocks scanning and deleting. Otherwise it is also the 1-based record position in the local
    ''' Propietarios01.dat file.
    ''' </summary>
    Public Numero_de_Propietario_al_Abrir As Integer
    ''' <summary>
    ''' Set to True whenever the visit date, hour or text changes.
    ''' </summary>
    Private GUARDAR As Boolean
    ''' <summary>
    ''' Document name shown before editing. The rename compares the new name against it.
    ''' </summary>
    Private NombreInicialDocumento As String

    Friend WithEvents Timer_EsperandoDocumentoScaneado As System.Windows.Forms.Timer
    Friend WithEvents Panel_AVISO As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_Visita_Hora As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextBox_Visita_Texto As System.Windows.Forms.TextBox
    Friend WithEvents Date_Visita_Fecha As DevExpress.XtraEditors.DateEdit

    ''' <summary>
    ''' Renames a document on disk and on the server, undoing the disk rename if the server refuses.
    ''' Every exit path hides TextBox_Rename_Docu.
    ''' </summary>
    Private Sub Renombra_un_Documento()
        Dim Nombre_Largo_Documento As String
        Dim Renombrado_Local As Boolean = False
        Dim Servicio_Documentos As New Servicio_LorleTor_Documentos.Service_Documentos
        Servicio_Documentos.Url = URL_Servicios_Documentos
        Dim Nombre_Fichero_Orig As String
        Nombre_Fichero_Orig = Me.NombreInicialDocumento
        ' If the name is unchanged, the box is hidden with no prompt and no service call.
        If Nombre_Fichero_Orig = Trim(Nombre_Fichero_Renombrado) Then
            Me.TextBox_Rename_Docu.Visible = False
            Exit Sub
        End If
        Dim R As Integer
        R = MsgBox("¿Está seguro de querer modificar el nombre de este Documento?" & Chr(13) & "Documento : " & Nombre_Fichero_Orig & Chr(13) & "Por este otro : " & Nombre_Fichero_Renombrado, MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Modificar nombre Documento")
        If R = vbNo Then Me.TextBox_Rename_Docu.Visible = False : Exit Sub
        ' The local rename happens only when the old file exists and the new name is free.
        ' Renombrado_Local records whether it happened so a failed server call can undo exactly
        ' that.
        If System.IO.File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Orig) = True Then
            If System.IO.File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Renombrado) = False Then
                Rename(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Orig, RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Renombrado)
                Renombrado_Local = True
            End If
        End If
        ' These shared names are set before the server call, so they change even when the rename
        ' fails.
        Nombre_Fichero_Corto = Nombre_Fichero_Orig
        Nombre_Fichero_Orig = Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Orig & ".zip"
        Nombre_Fichero = Nombre_Fichero_Orig
        ' Strips the four characters of ".zip". For example, "XContrato.zip" (13 chars) becomes
        ' Mid(…,1,9) = "XContrato", the prefixed stored name the service expects.
        Nombre_Largo_Documento = Mid(Nombre_Fichero_Orig, 1, Len(Nombre_Fichero_Orig) - 4)
        Dim NFicheroNuevo As String
        NFicheroNuevo = Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Renombrado
        ' SinRegistro picks which service variant is called. Both take the same arguments, and the
        ' "D" flag is passed to either one.
        If SinRegistro = False Then
            ' The variable is reused to hold the service reply, and only "OK" counts as success.
            Nombre_Fichero_Orig = Servicio_Documentos.Modifica_Nombre_Documento_C2(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Nombre_Largo_Documento, NFicheroNuevo)
        Else
            Nombre_Fichero_Orig = Servicio_Documentos.Modifica_Nombre_Documento_C2_SinRegistro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Nombre_Largo_Documento, NFicheroNuevo)
        End If
        If Nombre_Fichero_Orig = "OK" Then
            Call Lista_Documentos()
        Else
            ' Renames the local file from the new prefixed name back to the old one, only if it
            ' was renamed above.
            If Renombrado_Local Then Rename(RUTA_LOCAL_Documentos & "\" & NFicheroNuevo, RUTA_LOCAL_Documentos & "\" & Nombre_Largo_Documento)
            MsgBox("No se ha podido modificar el Documento", MsgBoxStyle.Exclamation, "Sin Modificación")
        End If
        Me.TextBox_Rename_Docu.Visible = False
    End Sub

    Private Sub Button__EscanearDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button__EscanearDocumento.Click
        ' A record that has never been saved has no number, so a scanned document could not be
        ' tied to it.
        If Me.Numero_de_Propietario_al_Abrir = 0 Then
            MsgBox("Antes de poder escanear un Documento para este Propietario es necesario que se guarde", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Ficha de Propietario no Guardada")
            Exit Sub
        End If
        Dim NombreAPP As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EscanearDocumentos.exe")
        If File.Exists(NombreAPP) = False Then MsgBox("La aplicación para utilizar el Scaner no está instalada, por favor contacte con el departamento técnico en el 900 00 00 00", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Falta Aplicación de Scan") : Exit Sub
        ' Removes any old marker before launching the scanner, so the timer cannot fire at once on
        ' a leftover from an earlier scan.
        If File.Exists("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\FIN_Documento_ESCANEADO.dat") = True Then
            File.Delete("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\FIN_Documento_ESCANEADO.dat")
        End If
        If Directory.Exists("C:\LorleTorCloud\Documentos") = False Then Directory.CreateDirectory("C:\LorleTorCloud\Documentos")
        If Directory.Exists("C:\LorleTorCloud\Documentos\Scan") = False Then Directory.CreateDirectory("C:\LorleTorCloud\Documentos\Scan")
        If Directory.Exists("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado") = False Then Directory.CreateDirectory("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado")
        ' The scanner runs as a separate process, and nothing waits for it here. The timer below
        ' watches for its result.
        Process.Start(NombreAPP)
        Me.Timer_EsperandoDocumentoScaneado.Enabled = True
    End Sub

    ''' <summary>
    ''' Polls on each tick for the marker file that the scanner writes when it finishes.
    ''' </summary>
    Private Sub Timer_EsperandoDocumentoScaneado_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_EsperandoDocumentoScaneado.Tick
        If File.Exists("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\FIN_Documento_ESCANEADO.dat") = True Then
            ' The timer is stopped first. The upload path calls Application.DoEvents, which could
            ' otherwise run this handler again while processing is still under way.
            Me.Timer_EsperandoDocumentoScaneado.Enabled = False
            Dim NFic As String
            NFic = "C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\FIN_Documento_ESCANEADO.dat"
            Dim A100 As Estructura_A100
            Dim fl As Integer
            fl = FreeFile()
            FileClose(fl)
            ' Opens the marker as a random-access file with record length Len(A100). Record 1
            ' holds the scanned file name as a fixed-length field.
            FileOpen(fl, NFic, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(A100))
            FileGet(fl, A100, 1)
            Dim NombreFichero As String
            NombreFichero = Limpia(A100.A100.Trim)
            ' FileClose with no argument closes every file opened with FileOpen, including fl, so
            ' the marker can be deleted next.
            FileClose()
            File.Delete("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\FIN_Documento_ESCANEADO.dat")
            ' An empty name means nothing was scanned, and the marker is already gone.
            If NombreFichero = "" Then Exit Sub
            Call Sube_Documento_Scaneado_Proceso(NombreFichero)
        End If
    End Sub
    ''' <summary>
    ''' Zips the scanned file, uploads the zip, removes local copies and reloads the list. Each step
    ''' stops the chain on failure, leaving any files on disk.
    ''' </summary>
    Private Sub Sube_Documento_Scaneado_Proceso(ByVal A As String)
        Dim Ruta_Scan As String
        Ruta_Scan = "C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado"
        Dim R As String
        R = Comprime_Documento_Scaneado(A, Ruta_Scan & "\" & A, Ruta_Scan)
        If R <> "OK" Then Exit Sub
        ' From here on, A is the prefixed name, matching the entry that
        ' Comprime_Documento_Scaneado put in the zip.
        A = Numero_Registro_Documento & Tipo_Registro_Documento & A
        If System.IO.File.Exists(Ruta_Scan & "\" & A) = True Then
            System.IO.File.Delete(Ruta_Scan & "\" & A)
        End If
        If System.IO.File.Exists(RUTA_LOCAL_Documentos & "\" & A) = True Then
            System.IO.File.Delete(RUTA_LOCAL_Documentos & "\" & A)
        End If
        Dim nn As String
        ' The remote name is the prefixed name plus ".zip", the same file that was just created in
        ' the scan folder.
        nn = Sube_Documento_Scaneado(A & ".zip", Ruta_Scan & "\" & A & ".zip")
        If nn <> "OK" Then Exit Sub
        If System.IO.File.Exists(Ruta_Scan & "\" & A & ".zip") = True Then
            System.IO.File.Delete(Ruta_Scan & "\" & A & ".zip")
        End If
        If System.IO.File.Exists(Ruta_Scan & "\" & A & ".zip") = True Then
            System.IO.File.Delete(Ruta_Scan & "\" & A & ".zip")
        End If
        If System.IO.File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & A) = True Then
            System.IO.File.Delete(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & A)
        End If
        ' The list is refreshed only after a successful upload.
        Call Lista_Documentos()
    End Sub

    ''' <summary>
    ''' Builds &lt;prefix&gt;&lt;name&gt;.zip in the scan folder, holding the scanned file under its
    ''' prefixed name. It returns "OK", "ERROR" on any exception, or "SIN DOCUMENTO" for a blank
    ''' name.
    ''' </summary>
    Private Function Comprime_Documento_Scaneado(ByVal NombreFichero As String, ByVal RutayNombreFichero As String, ByVal Ruta_Scan As String) As String
        If Trim(NombreFichero) = "" Then Return "SIN DOCUMENTO"
        Try
            Me.Label_Informacion.Text = "Comprimiendo el Documento nuevo " & NombreFichero
            Me.Label_Informacion.Refresh()
            Application.DoEvents()
            ' Deletes any zip left from before, so the archive holds only this document.
            If System.IO.File.Exists(Ruta_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero & ".zip") = True Then
                System.IO.File.Delete(Ruta_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero & ".zip")
            End If
            Using archive As New ZipArchive(Ruta_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero & ".zip")
                ' Progress events from the archive feed archive_ProgressChanged, which uses the
                ' 0–100 range set just below.
                AddHandler archive.ProgressChanged, AddressOf archive_ProgressChanged
                Me.ProgressBarControl1.Properties.Minimum = 0
                Me.ProgressBarControl1.Properties.Maximum = 100
                Me.ProgressBarControl1.Position = 0
                Application.DoEvents()
                ' The scanner saves the file without the prefix. The file is renamed to the
                ' prefixed name unless a prefixed copy already exists, because archive.Add names
                ' the entry after the file on disk.
                If System.IO.File.Exists(Ruta_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero) = False AndAlso System.IO.File.Exists(Ruta_Scan & "\" & NombreFichero) = True Then Rename(Ruta_Scan & "\" & NombreFichero, Ruta_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero)
                Dim Result As ArchiveOperationResult
                Result = archive.Add(Ruta_Scan & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & NombreFichero)
            End Using
        Catch ex As Exception
            MsgBox("No se ha podido comprimir el Documento nuevo, consulte con nuestro departamento técnico", MsgBoxStyle.Information, "NO COMPRIMIDO")
            Return "ERROR"
        End Try
        Me.Label_Informacion.Text = ""
        Me.ProgressBarControl1.Position = 0
        Application.DoEvents()
        Return "OK"
    End Function
    ''' <summary>
    ''' Uploads one zip by FTP to /&lt;order&gt;/Documentos/&lt;name&gt;. It returns "OK" or "ERROR"
    ''' after showing a message. Exceptions other than the two FTP types shown below pass on to the
    ''' caller, after Dispose in Finally.
    ''' </summary>
    Private Function Sube_Documento_Scaneado(ByVal NombreFichero As String, ByVal RutayNombreFichero As String) As String
        Application.DoEvents()
        Me.ProgressBarControl1.Position = 0
        Me.ProgressBarControl1.Properties.Minimum = 0
        Me.ProgressBarControl1.Properties.Maximum = 100
        Me.ProgressBarControl1.Position = 0
        Dim ftp As New Rebex.Net.Ftp
        ftp.Disconnect()
        ' 60000 ms, so each FTP operation may wait up to a minute.
        ftp.Timeout = 60000
        Try
            ' Shows only the document part of the name. For a 20-character name, Mid(n,11,6) takes
            ' characters 11–16, dropping the first 10 characters and the final ".zip".
            Me.Label_Informacion.Text = "Subiendo el Documento " & Mid(NombreFichero, 11, Len(NombreFichero) - 14) & " al Servidor Cloud ..... "
            Me.Label_Informacion.Refresh()
            ftp.Connect(DOMINIO_FTP)
            ftp.Login("usuario_ftp", "<FTP_PASSWORD>")
            ftp.TransferType = FtpTransferType.Binary
            ' Zlib mode asks the server to compress data on the wire, on top of the file already
            ' being a zip.
            ftp.TransferMode = FtpTransferMode.Zlib
            AddHandler ftp.TransferProgress, AddressOf client_TransferProgress_Documento
            Dim nombreficherolocal, nombreficheroremoto As String
            nombreficherolocal = RutayNombreFichero
            nombreficheroremoto = "/" & PEDIDO_NUMERO & "/Documentos/" & NombreFichero
            ' The shared file size is set before PutFile, so it already holds this file's length
            ' while TransferProgress events are raised.
            Tamaño_Fichero = FileLen(nombreficherolocal)
            ftp.PutFile(nombreficherolocal, nombreficheroremoto)
            ftp.Disconnect()
        Catch ex As Rebex.Net.FtpException
            MsgBox("No se ha podido subir el Documento. Error al conectar con el Servidor para subir, posible causa, el servidor esta apagado o sin conexión", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "NO CONECTADO")
            Return "ERROR"
        Catch ex As Rebex.Net.FtpBatchTransferException
            MsgBox("No se ha podido subir el Documento. Error de tranferencia por FTP, posible causa, fallo en la conexión con el servidor, caida de la linea", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "NO SUBIDO")
            Return "ERROR"
        Finally
            ftp.Dispose()
        End Try
        Return "OK"
    End Function

    ''' <summary>
    ''' Deletes the owner on the server first. Only after an "OK" reply is the local record flagged
    ''' and the form closed.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        If Me.Numero_de_Propietario_al_Abrir = 0 Then
            MsgBox("Este Propietario no se ha guardado todavia, por lo tanto no se puede borrar", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Propietario no guardado")
            Exit Sub
        End If
        Dim CadenaMensaje, NumeroPropietarioX8 As String
        Dim RR
        RR = MsgBox("¿Desea Realmente borrar este Propietario?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Borrar Propietario")
        If RR = MsgBoxResult.No Then Exit Sub
        ' The service takes the owner number as 8 zero-padded characters, so 42 becomes
        ' "00000042".
        NumeroPropietarioX8 = Me.Numero_de_Propietario_al_Abrir.ToString.Trim.PadLeft(8, "0")
        Dim IlServicio As New Servicio_LorleTor.Service1
        IlServicio.Url = URL_Servicios
        CadenaMensaje = IlServicio.Propietarios01_DEL(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, NumeroPropietarioX8, "D")
        If CadenaMensaje = "OK" Then
            ' The local record is marked too, as every list reads the local file.
            Dim Propietario As New Estructura_Propietario01
            Dim Fichero As Integer = FreeFile()
            FileOpen(Fichero, RUTA_LOCAL & "\Data\Propietarios01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Propietario))
            ' The owner number is used directly as the record position. The record is read,
            ' flagged as deleted and written back in place, so the record is kept on disk with its
            ' deleted flag set.
            FileGet(Fichero, Propietario, Numero_de_Propietario_al_Abrir)
            Propietario.BORRADO = BORRADO_SI
            FilePut(Fichero, Propietario, Numero_de_Propietario_al_Abrir)
            FileClose(Fichero)
            MsgBox("El Propietario ha sido BORRADO con EXITO", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "PROPIETARIO BORRADO")
            Me.Close()
        Else
            MsgBox("Este Propietario no se ha podido Borrar", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Propietario NO borrado")
        End If
    End Sub

#Region "Control de Visitas del Propietario"
    ''' <summary>
    ''' Toggles the visit reminder panel. It is re-centred on every click, so it appears in the
    ''' middle even after the form has been resized.
    ''' </summary>
    Private Sub Picture_AVISO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture_AVISO.Click
        Dim Punto1 As System.Drawing.Point
        ' Centring example: a form 800 wide and a panel 300 wide give X = 400 − 150 = 250.
        Punto1.X = (Me.Width / 2) - (Panel_AVISO.Width / 2)
        Punto1.Y = (Me.Height / 2) - (Panel_AVISO.Height / 2)
        Panel_AVISO.Location = Punto1
        If Panel_AVISO.Visible = True Then Panel_AVISO.Visible = False : Exit Sub
        Panel_AVISO.Visible = True
    End Sub

    Private Sub SimpleButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton15.Click
        Panel_AVISO.Visible = False
    End Sub

    ''' <summary>
    ''' The focus handlers colour the visit field that has focus beige and return it to white when
    ''' focus leaves.
    ''' </summary>
    Private Sub Date_Visita_Fecha_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Date_Visita_Fecha.GotFocus
        Date_Visita_Fecha.BackColor = Color.Beige
    End Sub

    Private Sub Date_Visita_Fecha_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Date_Visita_Fecha.LostFocus
        Me.Date_Visita_Fecha.BackColor = Color.White
    End Sub

    Private Sub ComboBox_Visita_Hora_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Visita_Hora.GotFocus
        Me.ComboBox_Visita_Hora.BackColor = Color.Beige
    End Sub

    Private Sub ComboBox_Visita_Hora_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_Visita_Hora.KeyPress
        e.KeyChar = "" 'Impide que se pueda escribir en el COMBO
    End Sub

    Private Sub ComboBox_Visita_Hora_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Visita_Hora.LostFocus
        Me.ComboBox_Visita_Hora.BackColor = Color.White
    End Sub

    Private Sub TextBox_Visita_Texto_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Visita_Texto.GotFocus
        TextBox_Visita_Texto.BackColor = Color.Beige
    End Sub

    Private Sub TextBox_Visita_Texto_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Visita_Texto.LostFocus
        TextBox_Visita_Texto.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The three change handlers below set GUARDAR whenever a visit field changes, whether by
    ''' typing, picking a value or setting it in code.
    ''' </summary>
    Private Sub Date_Visita_Fecha_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date_Visita_Fecha.EditValueChanged
        GUARDAR = True
    End Sub
    Private Sub ComboBox_Visita_Hora_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Visita_Hora.SelectedIndexChanged
        GUARDAR = True
    End Sub

    Private Sub TextBox_Visita_Texto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Visita_Texto.TextChanged
        GUARDAR = True
    End Sub
#End Region

End Class
