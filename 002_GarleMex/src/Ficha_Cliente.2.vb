' Handles the documents attached to a client record and a few client-level actions on the client
' form. Every document has a local file named Numero_Registro_Documento & Tipo_Registro_Documento
' & the name shown in column 1 of ListView1. The document web service knows the same name with
' ".zip" added, and the delete and rename calls receive it with those four characters cut off
' again. Scanning runs as a hand-off: a button starts an external program, then a timer polls for
' a marker file and passes the name it holds to the compress-and-upload step. Renaming also takes
' two steps, a button that remembers the chosen name and the Enter key in the rename box. Deleting
' the client marks both the server and the local Clientes01.dat record.
Imports System.IO
Imports DevExpress.XtraEditors
Partial Public Class Ficha_Cliente
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Zero means the client has not been saved yet, and the scan and delete-client buttons refuse
    ''' to act then. Otherwise it is also the record number read and rewritten in the local
    ''' Clientes01.dat.
    ''' </summary>
    Public Numero_de_Cliente_al_Abrir As Long
    ''' <summary>
    ''' Set to True by each visit field's change handler at the end of the class.
    ''' </summary>
    Dim GUARDAR As Boolean
    ''' <summary>
    ''' Raised for the whole download loop in Timer5_Tick and lowered just before the list is
    ''' rebuilt.
    ''' </summary>
    Dim NoAbrirDocumento As Boolean = False
    Public Asociando_Cliente_a_Visita As Boolean
    ''' <summary>
    ''' Filled by the rename button and read after Enter is pressed in the rename box. Its last four
    ''' characters supply the extension of the new name.
    ''' </summary>
    Dim NombreInicialDocumento As String

    ''' <summary>
    ''' Timer5 disables itself first, so each enabling gives one pass. A row whose cleaned name has
    ''' no prefixed local file is painted red and downloaded. For a row "Factura.pdf", the code
    ''' checks RUTA_LOCAL_Documentos\&lt;number&gt;&lt;type&gt;Factura.pdf and, if it is absent,
    ''' requests &lt;number&gt;&lt;type&gt;Factura.pdf.zip.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Dim Numero_Fichero_Abrir As Integer
        Dim Nombre_a_Poner As String

        Timer5.Enabled = False

        Dim Servicio_Documentos As New Servicio_LorleTor_Documentos.Service_Documentos

        Servicio_Documentos.Url = URL_Servicios_Documentos

        NoAbrirDocumento = True

        ' The loop walks every row, so each missing document is fetched within one tick. A row
        ' with a local copy only resets the progress bar.
        For Numero_Fichero_Abrir = 0 To ListView1.Items.Count - 1
            Nombre_a_Poner = Trim(ListView1.Items(Numero_Fichero_Abrir).SubItems(1).Text)
            Nombre_a_Poner = Limpia(Nombre_a_Poner)
            Nombre_a_Poner = Trim(Nombre_a_Poner)
            If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner) = False Then
                ListView1.Items(Numero_Fichero_Abrir).ForeColor = Color.Red
                ' These shared names hold the plain name and the server name at the moment
                ' Decarga_el_Documento is called.
                Nombre_Fichero_Corto = Nombre_a_Poner
                Nombre_a_Poner = Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner & ".zip"
                Nombre_Fichero = Nombre_a_Poner
                Label_Informacion.Text = "Bajando el Documento " & Nombre_Fichero_Corto & " del Servidor Cloud .... "
                Label_Informacion.Refresh()

                Decarga_el_Documento(Nombre_Fichero)
            Else
                ProgressBarControl1.Position = 0
            End If

        Next

        NoAbrirDocumento = False

        ' The list is rebuilt once, after every row has been handled.
        Lista_Documentos()

    End Sub

    ''' <summary>
    ''' Only the first selected row is used, and with nothing selected the method leaves at once.
    ''' After confirmation it deletes the local copy, then asks the service to drop the entry.
    ''' Whichever answer comes back, the list is rebuilt at the end.
    ''' </summary>
    Private Sub Button_EliminarDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_EliminarDocumento.Click
        Dim Nombre_a_Poner As String
        Dim Numero_Fichero_Abrir As Integer
        Dim Salida As Integer
        Dim Resultadoi As String
        Dim Servicio_Documentos As New Servicio_LorleTor_Documentos.Service_Documentos

        Servicio_Documentos.Url = URL_Servicios_Documentos

        Nombre_a_Poner = ""

        For Numero_Fichero_Abrir = 0 To ListView1.Items.Count - 1
            If ListView1.Items(Numero_Fichero_Abrir).Selected = True Then
                Nombre_a_Poner = ListView1.Items(Numero_Fichero_Abrir).SubItems(1).Text
                Exit For
            End If
        Next
        ' No selection leaves the name empty, so nothing is deleted.
        If Nombre_a_Poner = "" Then Exit Sub

        Nombre_a_Poner = Limpia(Nombre_a_Poner)
        Nombre_a_Poner = Trim(Nombre_a_Poner)

        ' The question shows the cleaned name, which is the same name used to build the paths
        ' below.
        Salida = MsgBox("¿Está seguro de querer eliminar este Documento?" & vbCr & "Documento : " & Nombre_a_Poner, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Eliminar Documento")
        ' Because of DefaultButton2, pressing Enter also answers No.
        If Salida = MsgBoxResult.No Then Exit Sub

        If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner) = True Then
            File.Delete(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner)
        End If

        ' For "Factura.pdf" the server name becomes <number><type>Factura.pdf.zip.
        Nombre_Fichero_Corto = Nombre_a_Poner
        Nombre_a_Poner = Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner & ".zip"
        Nombre_Fichero = Nombre_a_Poner

        ' SinRegistro picks which of the two service methods is called. Both receive the name with
        ' its last four characters cut, which drops ".zip" and leaves <number><type>Factura.pdf.
        If SinRegistro = False Then
            Resultadoi = Servicio_Documentos.Borra_Documento_C2(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Mid$(Nombre_a_Poner, 1, Len(Nombre_a_Poner) - 4))
        Else
            Resultadoi = Servicio_Documentos.Borra_Documento_C2_SinRegistro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Mid$(Nombre_a_Poner, 1, Len(Nombre_a_Poner) - 4))
        End If

        ' Only the exact reply "OK" counts as success. On success, any local file under the
        ' prefixed name is removed once more.
        If Resultadoi = "OK" Then
            If File.Exists(RUTA_LOCAL_Documentos & "\" & Mid$(Nombre_a_Poner, 1, Len(Nombre_a_Poner) - 4)) Then
                File.Delete(RUTA_LOCAL_Documentos & "\" & Mid$(Nombre_a_Poner, 1, Len(Nombre_a_Poner) - 4))
            End If
        Else
            MsgBox("No se ha podido borrar el Documento, recomendamos regenerar el Registro de Documentos", MsgBoxStyle.Information, "No es posible Borrar")

        End If

        Lista_Documentos()

    End Sub

    ''' <summary>
    ''' Scanning needs a saved client and the external scanner program in the application's own
    ''' folder. The marker file is deleted and the folder chain is made before the program starts.
    ''' The polling timer is enabled last.
    ''' </summary>
    Private Sub Button__EscanearDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button__EscanearDocumento.Click

        If Numero_de_Cliente_al_Abrir = 0 Then
            MsgBox("Antes de poder escanear un Documento para este Cliente es necesario que se guarde", MsgBoxStyle.Information, "Ficha de Cliente no Guardada")
            Exit Sub
        End If

        ' The scanner program is looked for beside this one.
        If File.Exists(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EscanearDocumentos.exe")) = False Then
            MsgBox("La aplicación para utilizar el Scaner no está instalada, por favor contacte con el departamento técnico en el 900 00 00 00", MsgBoxStyle.Information, "Falta Aplicación de Scan")
            Exit Sub
        End If

        ' A marker left over from an earlier scan would make the polling timer fire at once with
        ' an old name, so it is removed before the scanner starts.
        If File.Exists("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\FIN_Documento_ESCANEADO.dat") Then
            File.Delete("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\FIN_Documento_ESCANEADO.dat")
        End If

        If Directory.Exists("C:\LorleTorCloud\Documentos") = False Then
            Directory.CreateDirectory("C:\LorleTorCloud\Documentos")
        End If

        If Directory.Exists("C:\LorleTorCloud\Documentos\Scan") = False Then
            Directory.CreateDirectory("C:\LorleTorCloud\Documentos\Scan")
        End If

        If Directory.Exists("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado") = False Then
            Directory.CreateDirectory("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado")
        End If

        Process.Start(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EscanearDocumentos.exe"))

        Timer_EsperandoDocumentoScaneado.Enabled = True

    End Sub

    ''' <summary>
    ''' The first selected row's cleaned name is remembered, and the rename box shows it without its
    ''' last four characters. For example, "Factura.pdf" appears as "Factura". The renaming itself
    ''' waits for Enter in that box.
    ''' </summary>
    Private Sub Button_ModificarNombreDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ModificarNombreDocumento.Click
        Dim Nombre_a_Poner As String
        Dim Numero_Fichero_Abrir As Integer
        Dim Servicio_Documentos As New Servicio_LorleTor_Documentos.Service_Documentos

        Servicio_Documentos.Url = URL_Servicios_Documentos

        Nombre_a_Poner = ""

        For Numero_Fichero_Abrir = 0 To ListView1.Items.Count - 1
            If ListView1.Items(Numero_Fichero_Abrir).Selected = True Then
                Nombre_a_Poner = ListView1.Items(Numero_Fichero_Abrir).SubItems(1).Text
                Exit For
            End If
        Next
        If Nombre_a_Poner = "" Then Exit Sub

        Nombre_a_Poner = Limpia(Nombre_a_Poner)
        Nombre_a_Poner = Trim(Nombre_a_Poner)
        NombreInicialDocumento = Nombre_a_Poner

        TextBox_Rename_Docu.Text = Mid$(Nombre_a_Poner, 1, Len(Nombre_a_Poner) - 4)
        TextBox_Rename_Docu.Visible = True

        Exit Sub

    End Sub

    ''' <summary>
    ''' The existence of the marker file is the signal that scanning finished. The timer is stopped
    ''' first so the file is read only once.
    ''' </summary>
    Private Sub Timer_EsperandoDocumentoScaneado_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_EsperandoDocumentoScaneado.Tick

        If System.IO.File.Exists("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\FIN_Documento_ESCANEADO.dat") Then
            Timer_EsperandoDocumentoScaneado.Enabled = False
            Dim FICHERO_GESTION As String
            Dim TEXTO_CARTA As Estructura_A100
            Dim FICHERO_GESTION_NUMERO As Integer
            Dim Nombre_Documento_Escaneado As String

            FICHERO_GESTION = "C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\FIN_Documento_ESCANEADO.dat"

            ' The marker is read as a random-access file whose record length is the size of
            ' Estructura_A100. Record 1's A100 field, trimmed and cleaned, is the scanned file's
            ' name.
            FICHERO_GESTION_NUMERO = FreeFile()
            FileClose(FICHERO_GESTION_NUMERO)
            FileOpen(FICHERO_GESTION_NUMERO, FICHERO_GESTION, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(TEXTO_CARTA))
            FileGet(FICHERO_GESTION_NUMERO, TEXTO_CARTA, 1)
            Nombre_Documento_Escaneado = Limpia(TEXTO_CARTA.A100.Trim)
            ' FileClose with no argument closes every file opened with FileOpen. The marker is
            ' then deleted so the next scan starts clean.
            FileClose()
            File.Delete("C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\FIN_Documento_ESCANEADO.dat")

            ' An empty name means nothing is uploaded, although the marker is already gone.
            If Nombre_Documento_Escaneado = "" Then
            Else
                Sube_Documento_Scaneado_Proceso(Nombre_Documento_Escaneado)
            End If
        End If

    End Sub

    ''' <summary>
    ''' A is the scanned file's name inside the scan folder. Each step stops the method unless it
    ''' returns "OK": first compression, then upload. For "Scan01.pdf" with prefix
    ''' &lt;number&gt;&lt;type&gt;, the upload is given the name
    ''' &lt;number&gt;&lt;type&gt;Scan01.pdf.zip and the path scan
    ''' folder\&lt;number&gt;&lt;type&gt;Scan01.pdf.zip.
    ''' </summary>
    Private Sub Sube_Documento_Scaneado_Proceso(ByVal A As String)
        Dim Ruta_Escaneado As String
        Ruta_Escaneado = "C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado"

        If Comprime_Documento_Scaneado(A, Ruta_Escaneado & "\" & A, Ruta_Escaneado) <> "OK" Then Exit Sub
        ' From here on, A carries the prefix used for every stored document name.
        A = Numero_Registro_Documento & Tipo_Registro_Documento & A

        If File.Exists(Ruta_Escaneado & "\" & A) Then File.Delete(Ruta_Escaneado & "\" & A)
        ' Any older local copy under the new prefixed name is removed before the upload.
        If File.Exists(RUTA_LOCAL_Documentos & "\" & A) Then File.Delete(RUTA_LOCAL_Documentos & "\" & A)

        If Sube_Documento_Scaneado(A & ".zip", Ruta_Escaneado & "\" & A & ".zip") <> "OK" Then Exit Sub

        ' Once the upload answers "OK", the archive in the scan folder is no longer needed.
        If File.Exists(Ruta_Escaneado & "\" & A & ".zip") Then File.Delete(Ruta_Escaneado & "\" & A & ".zip")
        If File.Exists(Ruta_Escaneado & "\" & A & ".zip") Then File.Delete(Ruta_Escaneado & "\" & A & ".zip")

        If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & A) = True Then
            File.Delete(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & A)
        End If

        ' The list is rebuilt only when compression and upload both answered "OK".
        Lista_Documentos()

    End Sub

    ''' <summary>
    ''' Enter builds the new name from the typed text plus the original extension. Typing "Factura2"
    ''' for "Factura.pdf" gives "Factura2.pdf". DoEvents lets the form repaint before the
    ''' confirmation dialog appears.
    ''' </summary>
    Private Sub TextBox_Rename_Docu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Rename_Docu.KeyPress
        If e.KeyChar = vbCr Then
            Nombre_Fichero_Renombrado = TextBox_Rename_Docu.Text & Microsoft.VisualBasic.Right(NombreInicialDocumento, 4)
            Application.DoEvents()
            Renombra_un_Documento()
        End If
    End Sub

    ''' <summary>
    ''' An unchanged name, or a No answer, just hides the rename box. The local file is renamed
    ''' first, and only when the old file exists and the new name is free. Renombrado_Local records
    ''' this step so it can be undone if the service refuses.
    ''' </summary>
    Private Sub Renombra_un_Documento()
        Dim Nombre_a_Poner As String
        Dim Bueno As String
        Dim Salida As Integer
        Dim Nombre_Fichero_sin_ZIP As String
        Dim Nombre_DOCU_Renombrado As String
        Dim Renombrado_Local As Boolean = False
        Dim Servicio_Documentos As New Servicio_LorleTor_Documentos.Service_Documentos

        Servicio_Documentos.Url = URL_Servicios_Documentos

        Nombre_a_Poner = NombreInicialDocumento
        ' The stored original is compared with the trimmed new name, so added spaces alone do not
        ' count as a change.
        If Nombre_a_Poner = Trim(Nombre_Fichero_Renombrado) Then
            TextBox_Rename_Docu.Visible = False
            Exit Sub
        End If

        Salida = MsgBox("¿Está seguro de querer modificar el nombre de este Documento?" & vbCr & "Documento : " & Nombre_a_Poner & vbCr & "Por este otro : " & Nombre_Fichero_Renombrado, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Modificar nombre Documento")
        If Salida = MsgBoxResult.No Then
            TextBox_Rename_Docu.Visible = False
            Exit Sub
        End If


        If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner) = True Then
            If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Renombrado) = False Then
                Rename(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner, RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Renombrado)
                Renombrado_Local = True
            End If
        End If

        Nombre_Fichero_Corto = Nombre_a_Poner
        ' Nombre_Fichero_sin_ZIP ends up as <number><type> plus the old name.
        ' Nombre_DOCU_Renombrado is the same prefix plus the new name, and the service takes them
        ' in that order.
        Nombre_a_Poner = Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner & ".zip"
        Nombre_Fichero = Nombre_a_Poner
        Nombre_Fichero_sin_ZIP = Mid$(Nombre_a_Poner, 1, Len(Nombre_a_Poner) - 4)
        Nombre_DOCU_Renombrado = Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_Fichero_Renombrado

        If SinRegistro = False Then
            Bueno = Servicio_Documentos.Modifica_Nombre_Documento_C2(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Nombre_Fichero_sin_ZIP, Nombre_DOCU_Renombrado)
        Else
            Bueno = Servicio_Documentos.Modifica_Nombre_Documento_C2_SinRegistro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Nombre_Fichero_sin_ZIP, Nombre_DOCU_Renombrado)
        End If

        If Bueno = "OK" Then
            Lista_Documentos()
        Else
            ' These two names match the local paths used in the rename above, so a refused change
            ' puts the local file back under its old name.
            If Renombrado_Local Then Rename(RUTA_LOCAL_Documentos & "\" & Nombre_DOCU_Renombrado, RUTA_LOCAL_Documentos & "\" & Nombre_Fichero_sin_ZIP)
            MsgBox("No se ha podido modificar el Documento", MsgBoxStyle.Exclamation, "Sin Modificación")
        End If
        TextBox_Rename_Docu.Visible = False

    End Sub

    ''' <summary>
    ''' A double-click does exactly what the open button does.
    ''' </summary>
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Button_AbrirDocumento_Click(Button_AbrirDocumento, System.EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Client deletion needs a saved client and a Yes answer. The service receives the client
    ''' number padded to eight digits, so 123 becomes "00000123".
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Dim Resulta As String
        Dim Cliente_numero As String
        Dim Salida As Object

        If Numero_de_Cliente_al_Abrir = 0 Then
            MsgBox("Este Cliente no se ha guardado todavia, por lo tanto no se puede borrar", MsgBoxStyle.Information, "Cliente no guardado")
            Exit Sub
        End If

        Salida = MsgBox("¿Desea Realmente borrar este Cliente?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Borrar Cliente")
        If Salida = vbNo Then Exit Sub

        Cliente_numero = Numero_de_Cliente_al_Abrir.ToString.Trim.PadLeft(8, "0"c)

        Dim Servicio As New Servicio_LorleTor.Service1
        Servicio.Url = URL_Servicios
        Resulta = Servicio.Clientes01_DEL(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, Cliente_numero, "D")

        If Resulta = "OK" Then
            ' The local record is marked too, as every list reads the local file. Its one-character
            ' Borrado keeps the first letter of BORRADO_SI.
            Dim Cliente As New Estructura_Clientes01
            ' FreeFile supplies an unused file number. Numero_de_Cliente_al_Abrir serves directly
            ' as the record index in Clientes01.dat, and the record is read, changed and written
            ' back in place.
            Dim Fichero As Integer = FreeFile()
            FileOpen(Fichero, RUTA_LOCAL & "\Data\Clientes01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Cliente))
            FileGet(Fichero, Cliente, Numero_de_Cliente_al_Abrir)
            Cliente.Borrado = BORRADO_SI
            FilePut(Fichero, Cliente, Numero_de_Cliente_al_Abrir)
            FileClose(Fichero)
            MsgBox("El Cliente ha sido BORRADO con EXITO", MsgBoxStyle.Information, "CLIENTE BORRADO")
            ' The form closes only after a successful deletion. A failure leaves it open with a
            ' message.
            Me.Close()
        Else
            MsgBox("Este Cliente no se ha podido Borrar", MsgBoxStyle.Information, "Cliente NO borrado")
        End If
    End Sub

    ''' <summary>
    ''' The notice panel is centred on the form, then its visibility is toggled. The divisions give
    ''' Doubles that are rounded to whole pixels: for a form 801 wide and a panel 300 wide, 400.5 −
    ''' 150 = 250.5, which rounds to 250.
    ''' </summary>
    Private Sub Picture_AVISO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picture_AVISO.Click
        Dim PUNTO As Point

        PUNTO.X = (Me.Width / 2) - (Panel_AVISO.Width / 2)
        PUNTO.Y = (Me.Height / 2) - (Panel_AVISO.Height / 2)

        Panel_AVISO.Location = PUNTO

        If Panel_AVISO.Visible Then
            Panel_AVISO.Visible = False
        Else
            Panel_AVISO.Visible = True
        End If
    End Sub

    Private Sub SimpleButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton15.Click
        Panel_AVISO.Visible = False
    End Sub

    ''' <summary>
    ''' Each visit field turns beige while it has focus and back to white when focus leaves.
    ''' </summary>
    Private Sub Date_Visita_Fecha_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date_Visita_Fecha.GotFocus
        Date_Visita_Fecha.BackColor = Color.Beige
    End Sub

    Private Sub Date_Visita_Fecha_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date_Visita_Fecha.LostFocus
        Date_Visita_Fecha.BackColor = Color.White
    End Sub

    Private Sub ComboBox_Visita_Hora_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Visita_Hora.GotFocus
        ComboBox_Visita_Hora.BackColor = Color.Beige
    End Sub

    Private Sub ComboBox_Visita_Hora_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_Visita_Hora.KeyPress
        ' Every typed character is replaced by a null character, so the hour can only be chosen
        ' from the list.
        e.KeyChar = Chr(0)
    End Sub

    Private Sub ComboBox_Visita_Hora_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_Visita_Hora.LostFocus
        ComboBox_Visita_Hora.BackColor = Color.White
    End Sub

    Private Sub TextBox_Visita_Texto_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Visita_Texto.GotFocus
        TextBox_Visita_Texto.BackColor = Color.Beige
    End Sub

    Private Sub TextBox_Visita_Texto_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Visita_Texto.LostFocus
        TextBox_Visita_Texto.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Any change to the date, the hour or the visit text marks the form as changed.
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

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub
End Class
