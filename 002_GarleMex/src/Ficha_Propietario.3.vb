' Ficha_Propietario's members that its controls and code call and no file held: the load of the
' owner (record, alert, documents, properties), "Guardar Propietario", "Salir sin Guardar",
' "Editar Inmueble", the documents tab (list, open, download all, add, delete, rename, progress)
' and the fields' focus colours and change mark.
Imports System.IO
Imports Rebex.Net
Imports Rebex.IO.Compression

Partial Public Class Ficha_Propietario

    ' The documents' record is the owner's again when his card is back in front.
    Private Sub Ficha_Propietario_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Owner 7 gives "00000007", so the names of his documents begin "00000007PR".
        Numero_Registro_Documento = Numero_de_Propietario_al_Abrir.ToString.PadLeft(8, "0"c)
        Tipo_Registro_Documento = "PR"
    End Sub

    Private Sub Ficha_Propietario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If File.Exists("C:\LorleTorCloud\LOGOTIPO.JPG") Then
            ' The logo is copied into a new Bitmap, so the shown image does not depend on the
            ' stream, which is closed just after.
            Dim IMAGEN As New FileStream("C:\LorleTorCloud\LOGOTIPO.JPG", FileMode.Open, FileAccess.Read)
            Using Imagen_Leida As System.Drawing.Image = System.Drawing.Image.FromStream(IMAGEN)
                Me.Picture_LogoCliente.Image = New System.Drawing.Bitmap(Imagen_Leida)
            End Using
            IMAGEN.Close()
        End If

        ' Alert hours from 07:00 to 21:55 every 5 minutes, as in the other cards.
        ComboBox_Visita_Hora.Properties.Items.Clear()
        ' 15 hours times 12 steps of 5 minutes gives 180 entries. [IN] is bracketed because In is
        ' a Visual Basic keyword.
        For IH As Integer = 7 To 21
            For [IN] As Integer = 0 To 55 Step 5
                ComboBox_Visita_Hora.Properties.Items.Add(IH.ToString.PadLeft(2, "0") & ":" & [IN].ToString.PadLeft(2, "0"))
            Next
        Next

        ' The owner's documents are kept under his 8-digit number and the type "PR".
        Tipo_Registro_Documento = "PR"
        Numero_Registro_Documento = Numero_de_Propietario_al_Abrir.ToString.PadLeft(8, "0")

        If Numero_de_Propietario_al_Abrir > 0 Then
            Dim Propietario As New Estructura_Propietario01
            Dim Fichero As Integer = FreeFile()
            ' This is a random-access file of fixed-length owner records. The owner's number is
            ' his record number, starting at 1.
            FileOpen(Fichero, RUTA_LOCAL & "\Data\Propietarios01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Propietario))
            FileGet(Fichero, Propietario, Numero_de_Propietario_al_Abrir)
            FileClose(Fichero)
            With Propietario
                TextBox_Propietario_Propietario.Text = LimpiaCaracteres(.Nombre_Apellidos).Trim
                TextBox_Propietario_CIF.Text = LimpiaCaracteres(.Nif).Trim
                TextBox_Propietario_Domiciio.Text = LimpiaCaracteres(.Dirección).Trim
                TextBox_Propietario_Poblacion.Text = LimpiaCaracteres(.Población).Trim
                TextBox_Propietario_Provincia.Text = LimpiaCaracteres(.Provincia).Trim
                TextBox_Propietario_CodigoPostal.Text = LimpiaCaracteres(.Codigo_Postal).Trim
                TextBox_Propietario_Telefono.Text = LimpiaCaracteres(.Teléfono).Trim
                TextBox_Propietario_Movil.Text = LimpiaCaracteres(.Movil).Trim
                TextBox_Propietario_Email.Text = LimpiaCaracteres(.E_Mail).Trim
                TextBox_Propietario_CC_IVAN.Text = LimpiaCaracteres(.Cuenta_Corriente_IVAN).Trim
                TextBox_Propietario_CC_Entidad.Text = LimpiaCaracteres(.Cuenta_Corriente_Entidad).Trim
                TextBox_Propietario_CC_Sucursal.Text = LimpiaCaracteres(.Cuenta_Corriente_Sucursal).Trim
                TextBox_Propietario_CC_DC.Text = LimpiaCaracteres(.Cuenta_Corriente_DC).Trim
                TextBox_Propietario_CC_Cuenta.Text = LimpiaCaracteres(.Cuenta_Corriente_Cuenta).Trim
                Date_Visita_Fecha.EditValue = Fecha_Guardada(.Aviso_Fecha)
                ComboBox_Visita_Hora.EditValue = LimpiaCaracteres(.Aviso_Hora).Trim
                TextBox_Visita_Texto.Text = LimpiaCaracteres(.Aviso_Texto).Trim
            End With
            Label_NumPropietario.Text = Numero_Registro_Documento
            ' Documents and properties are loaded only for a saved owner, so a new one starts with
            ' empty lists.
            Lista_Documentos()
            Lista_Inmuebles_del_Propietario()
        End If

        ' This is cleared last because filling the text boxes above fires Campos_TextChanged,
        ' which sets GUARDAR.
        GUARDAR = False
    End Sub

    ''' <summary>
    ''' The owner's properties: those not deleted whose owner references hold his 8-digit number,
    ''' highest record first, in the columns of the properties tab.
    ''' </summary>
    Private Sub Lista_Inmuebles_del_Propietario()
        Dim Inmueble As New Estructura_Inmueble01
        ' Owner 7 is searched for as "00000007".
        Dim Propietario01 As String = Numero_de_Propietario_al_Abrir.ToString.PadLeft(8, "0")
        Dim Tabla As New DataTable
        ' A new Guid per row serves as the key, so rows with equal values do not clash.
        Tabla.PrimaryKey = New DataColumn() {Tabla.Columns.Add("ID", GetType(System.Guid))}
        For Each Columna As String In {"FechaAlta", "SituacionInmueble", "TipoInmueble", "ImporteVenta", "ImporteAlquiler", "ReferenciaInmueble", "NumInmueble"}
            Tabla.Columns.Add(Columna, GetType(System.String))
        Next
        Dim Fichero As Integer = FreeFile()
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Inmuebles01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Inmueble))
        ' LOF divided by the record length gives the record count. Reading from the last record
        ' down lists the highest records first.
        For Registro As Long = LOF(Fichero) \ Len(Inmueble) To 1 Step -1
            FileGet(Fichero, Inmueble, Registro)
            ' InStr finds the number anywhere in the reference, so a property whose owner
            ' reference holds several numbers shows up for each of those owners.
            If Inmueble.BORRADO <> BORRADO_SI AndAlso InStr(Inmueble.REFERENCIA_PROPIETARIO.Trim, Propietario01) > 0 Then
                ' NumInmueble keeps the record number, which SimpleButton2 pads back to 8 digits
                ' to open the property.
                Tabla.Rows.Add(Guid.NewGuid, Inmueble.Fecha_de_Alta_Inmueble.Trim, Inmueble.Situación_del_Inmueble.Trim, Inmueble.Tipo_Inmueble.Trim, _
                               Inmueble.Ventas_Importe_Total.Trim, Inmueble.Alquiler_Importe_General.Trim, Inmueble.REFERENCIA_INMOBILIARIA.Trim, Registro.ToString)
            End If
        Next
        FileClose(Fichero)
        GridControl_Lista_InmueblesPropietarios.DataSource = Tabla
    End Sub

    ''' <summary>
    ''' Writes the owner at his record of Propietarios01.dat (a new owner takes the record after
    ''' the last one) and sends it to the data service.
    ''' </summary>
    Private Sub Button_GuardarPropietario_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GuardarPropietario.Click
        Dim Propietario As New Estructura_Propietario01
        Dim Fichero As Integer = FreeFile()
        FileOpen(Fichero, RUTA_LOCAL & "\Data\Propietarios01.dat", OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, Len(Propietario))
        If Numero_de_Propietario_al_Abrir > 0 Then
            ' An existing owner's record is read first, so fields the form does not edit, such as
            ' Fax, NOTAS, BORRADO and Vacio, keep their stored values.
            FileGet(Fichero, Propietario, Numero_de_Propietario_al_Abrir)
        Else
            ' A new owner takes the next number: with 12 records in the file he becomes 13, and
            ' FilePut below writes his record after the last one.
            Numero_de_Propietario_al_Abrir = LOF(Fichero) \ Len(Propietario) + 1
        End If
        With Propietario
            .REFERENCIA = Numero_de_Propietario_al_Abrir.ToString.PadLeft(8, "0")
            .Nombre_Apellidos = TextBox_Propietario_Propietario.Text.Trim
            .Nif = TextBox_Propietario_CIF.Text.Trim
            .Dirección = TextBox_Propietario_Domiciio.Text.Trim
            .Población = TextBox_Propietario_Poblacion.Text.Trim
            .Provincia = TextBox_Propietario_Provincia.Text.Trim
            .Codigo_Postal = TextBox_Propietario_CodigoPostal.Text.Trim
            .Teléfono = TextBox_Propietario_Telefono.Text.Trim
            .Movil = TextBox_Propietario_Movil.Text.Trim
            .E_Mail = TextBox_Propietario_Email.Text.Trim
            .Cuenta_Corriente_IVAN = TextBox_Propietario_CC_IVAN.Text.Trim
            .Cuenta_Corriente_Entidad = TextBox_Propietario_CC_Entidad.Text.Trim
            .Cuenta_Corriente_Sucursal = TextBox_Propietario_CC_Sucursal.Text.Trim
            .Cuenta_Corriente_DC = TextBox_Propietario_CC_DC.Text.Trim
            .Cuenta_Corriente_Cuenta = TextBox_Propietario_CC_Cuenta.Text.Trim
            ' The alert of the panel: "SI" while it has a date.
            .Aviso_SiNo = If(Date_Visita_Fecha.Text = "", "NO", "SI")
            .Aviso_Fecha = Date_Visita_Fecha.Text
            .Aviso_Hora = ComboBox_Visita_Hora.Text
            .Aviso_Texto = TextBox_Visita_Texto.Text.Trim
        End With
        Propietario = Sin_Campos_Vacios(Propietario)
        FilePut(Fichero, Propietario, Numero_de_Propietario_al_Abrir)
        FileClose(Fichero)

        ' The service copy is built from the record as just written, with each field passed
        ' through LimpiaCaracteres.
        Dim Propietario02 As New Servicio_LorleTor.Estructura_Propietarios01
        With Propietario02
            .REFERENCIA = LimpiaCaracteres(Propietario.REFERENCIA)
            .Nombre_Apellidos = LimpiaCaracteres(Propietario.Nombre_Apellidos)
            .Nif = LimpiaCaracteres(Propietario.Nif)
            .Dirección = LimpiaCaracteres(Propietario.Dirección)
            .Población = LimpiaCaracteres(Propietario.Población)
            .Provincia = LimpiaCaracteres(Propietario.Provincia)
            .Codigo_Postal = LimpiaCaracteres(Propietario.Codigo_Postal)
            .Teléfono = LimpiaCaracteres(Propietario.Teléfono)
            .Fax = LimpiaCaracteres(Propietario.Fax)
            .Movil = LimpiaCaracteres(Propietario.Movil)
            .E_Mail = LimpiaCaracteres(Propietario.E_Mail)
            .Cuenta_Corriente_IVAN = LimpiaCaracteres(Propietario.Cuenta_Corriente_IVAN)
            .Cuenta_Corriente_Entidad = LimpiaCaracteres(Propietario.Cuenta_Corriente_Entidad)
            .Cuenta_Corriente_Sucursal = LimpiaCaracteres(Propietario.Cuenta_Corriente_Sucursal)
            .Cuenta_Corriente_DC = LimpiaCaracteres(Propietario.Cuenta_Corriente_DC)
            .Cuenta_Corriente_Cuenta = LimpiaCaracteres(Propietario.Cuenta_Corriente_Cuenta)
            .NOTAS = LimpiaCaracteres(Propietario.NOTAS)
            .BORRADO = LimpiaCaracteres(Propietario.BORRADO)
            .Aviso_SiNo = LimpiaCaracteres(Propietario.Aviso_SiNo)
            .Aviso_Fecha = LimpiaCaracteres(Propietario.Aviso_Fecha)
            .Aviso_Hora = LimpiaCaracteres(Propietario.Aviso_Hora)
            .Aviso_Texto = LimpiaCaracteres(Propietario.Aviso_Texto)
            .Vacio = LimpiaCaracteres(Propietario.Vacio)
        End With
        Dim Servicio As New Servicio_LorleTor.Service1
        Servicio.Url = URL_Servicios
        Servicio.Propietarios01_Put(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, Propietario.REFERENCIA, Propietario02, "D")

        ' After a first save the card has a number, so its documents can now be added under
        ' "<number>PR".
        Label_NumPropietario.Text = Propietario.REFERENCIA
        Numero_Registro_Documento = Propietario.REFERENCIA
        Tipo_Registro_Documento = "PR"
        GUARDAR = False
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' The change mark is cleared before closing, so code that reads GUARDAR while the form
        ' closes sees nothing unsaved.
        GUARDAR = False
        Me.Close()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click, GridControl_Lista_InmueblesPropietarios.DoubleClick
        Dim COLUMNA_cc As DevExpress.XtraGrid.Views.Base.ColumnView = Me.GridControl_Lista_InmueblesPropietarios.MainView
        ' Nothing happens without a selected row; with several selected, the first one opens.
        If COLUMNA_cc.GetSelectedRows.Length = 0 Then Exit Sub
        Dim Ficha_Inmueble01 As New Ficha_Inmueble
        ' The record number from the grid, such as "13", becomes "00000013".
        Ficha_Inmueble01.referencia_seleccionada = COLUMNA_cc.GetRowCellDisplayText(COLUMNA_cc.GetSelectedRows.First, "NumInmueble").PadLeft(8, "0")
        INMUEBLE_NUEVO_GUARDADO = False
        Ficha_Inmueble01.StartPosition = FormStartPosition.CenterScreen
        Ficha_Inmueble01.Show()
    End Sub

    Private Sub Campos_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Propietario_Propietario.GotFocus, TextBox_Propietario_CIF.GotFocus, TextBox_Propietario_Domiciio.GotFocus, TextBox_Propietario_Poblacion.GotFocus, TextBox_Propietario_Provincia.GotFocus, TextBox_Propietario_CodigoPostal.GotFocus, TextBox_Propietario_Telefono.GotFocus, TextBox_Propietario_Movil.GotFocus, TextBox_Propietario_Email.GotFocus, TextBox_Propietario_CC_IVAN.GotFocus, TextBox_Propietario_CC_Entidad.GotFocus, TextBox_Propietario_CC_Sucursal.GotFocus, TextBox_Propietario_CC_DC.GotFocus, TextBox_Propietario_CC_Cuenta.GotFocus
        ' A field is beige while it has focus and turns white again when focus leaves, in
        ' Campos_LostFocus.
        CType(sender, Control).BackColor = Color.Beige
    End Sub

    Private Sub Campos_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Propietario_Propietario.LostFocus, TextBox_Propietario_CIF.LostFocus, TextBox_Propietario_Domiciio.LostFocus, TextBox_Propietario_Poblacion.LostFocus, TextBox_Propietario_Provincia.LostFocus, TextBox_Propietario_CodigoPostal.LostFocus, TextBox_Propietario_Telefono.LostFocus, TextBox_Propietario_Movil.LostFocus, TextBox_Propietario_Email.LostFocus, TextBox_Propietario_CC_IVAN.LostFocus, TextBox_Propietario_CC_Entidad.LostFocus, TextBox_Propietario_CC_Sucursal.LostFocus, TextBox_Propietario_CC_DC.LostFocus, TextBox_Propietario_CC_Cuenta.LostFocus
        CType(sender, Control).BackColor = Color.White
    End Sub

    Private Sub Campos_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Propietario_Propietario.TextChanged, TextBox_Propietario_CIF.TextChanged, TextBox_Propietario_Domiciio.TextChanged, TextBox_Propietario_Poblacion.TextChanged, TextBox_Propietario_Provincia.TextChanged, TextBox_Propietario_CodigoPostal.TextChanged, TextBox_Propietario_Telefono.TextChanged, TextBox_Propietario_Movil.TextChanged, TextBox_Propietario_Email.TextChanged, TextBox_Propietario_CC_IVAN.TextChanged, TextBox_Propietario_CC_Entidad.TextChanged, TextBox_Propietario_CC_Sucursal.TextChanged, TextBox_Propietario_CC_DC.TextChanged, TextBox_Propietario_CC_Cuenta.TextChanged
        ' Any edit marks the card as changed. Loading, saving and leaving without saving clear the
        ' mark.
        GUARDAR = True
    End Sub

#Region "Documentos del Propietario"
    ''' <summary>
    ''' The owner's documents in the cloud, newest first: the service answers "name|&|date" blocks
    ''' (the name after the 8-digit number and the type, the date as yyyymmddhhmmss) joined by "|#|".
    ''' Those already downloaded show in green.
    ''' </summary>
    Private Sub Lista_Documentos()
        Dim Servicio_Documentos As New Servicio_LorleTor_Documentos.Service_Documentos
        Servicio_Documentos.Url = URL_Servicios_Documentos
        ' Documents are looked up by the current prefix: the owner's 8-digit number and "PR".
        Dim Lista As String = Servicio_Documentos.Listado_Documentos_C2_SinRegistro_ConFecha(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Numero_Registro_Documento, Tipo_Registro_Documento)
        ListView1.Items.Clear()
        For Each Documento As String In Split(Lista, "|#|")
            If Trim(Documento) = "" Then Continue For
            Dim Partes() As String = Split(Documento, "|&|")
            Dim Icono As Integer
            ' The icon comes from the last 4 characters, so ".DOCX" is matched as "DOCX". Unknown
            ' extensions get icon 3.
            Select Case UCase(Microsoft.VisualBasic.Right(Trim(Partes(0)), 4))
                Case ".BMP" : Icono = 0
                Case ".RTF" : Icono = 1
                Case ".JPG" : Icono = 2
                Case ".PDF" : Icono = 4
                Case ".TXT" : Icono = 6
                Case ".DOC" : Icono = 7
                Case "DOCX" : Icono = 8
                Case Else : Icono = 3
            End Select
            ' The item text is the date stamp, yyyymmddhhmmss, after three spaces, so sorting the
            ' text in descending order below puts the newest first.
            Dim LvItm = ListView1.Items.Add("   " & Partes(1), Icono)
            ' Column 1 is the name without its first 10 characters, the prefix. The open,
            ' download, delete and rename handlers read the name back from this column.
            LvItm.SubItems.Add(Mid(Trim(Partes(0)), 11))
            ' The stamp is reordered as day/month/year/ hour:minute:second, using characters 7-8,
            ' 5-6, 1-4, 9-10, 11-12 and 13-14.
            LvItm.SubItems.Add(Mid(Partes(1), 7, 2) & "/" & Mid(Partes(1), 5, 2) & "/" & Mid(Partes(1), 1, 4) & "/ " & Mid(Partes(1), 9, 2) & ":" & Mid(Partes(1), 11, 2) & ":" & Mid(Partes(1), 13, 2))
            ' Green means a local copy exists under the full prefixed name.
            If File.Exists(RUTA_LOCAL_Documentos & "\" & Trim(Partes(0))) Then LvItm.ForeColor = Color.DarkGreen
        Next
        ListView1.Sorting = SortOrder.Descending
        ListView1.Sort()
    End Sub

    ''' <summary>
    ''' Opens the selected document: a Word or RTF one in the document editor, any other with the
    ''' program the system gives it; one not downloaded yet is fetched first.
    ''' </summary>
    Private Sub Button_AbrirDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AbrirDocumento.Click, ListView1.DoubleClick
        Dim Fichero_Seleccionado As String = ""
        For i As Integer = 0 To ListView1.Items.Count - 1
            If ListView1.Items(i).Selected = True Then
                ' Only the first selected item counts.
                Fichero_Seleccionado = Trim(Limpia(ListView1.Items(i).SubItems(1).Text))
                Exit For
            End If
        Next
        If Fichero_Seleccionado = "" Then Exit Sub
        DescargandoTodo = False
        ' The local copy is looked for under the prefixed name. If it is missing, the zip
        ' "<prefix><name>.zip" is downloaded and unzipped first.
        If Not File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Fichero_Seleccionado) Then
            Nombre_Fichero_Corto = Fichero_Seleccionado
            Nombre_Fichero = Numero_Registro_Documento & Tipo_Registro_Documento & Fichero_Seleccionado & ".zip"
            Label_Informacion.Text = "Bajando el Documento " & Nombre_Fichero_Corto & " del Servidor Cloud .... "
            Label_Informacion.Refresh()
            Decarga_el_Documento(Nombre_Fichero)
            ' If the download or the unzip failed, the file is still missing and nothing opens;
            ' the error message has already been shown.
            If Not File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Fichero_Seleccionado) Then Exit Sub
            Lista_Documentos()
        End If

        ' Word and RTF files are recognised by their last 3 or 4 characters, so "acta.doc",
        ' "acta.rtf" and "acta.docx" open in the editor.
        If Microsoft.VisualBasic.Right(Fichero_Seleccionado, 3).ToUpper = "DOC" Or Microsoft.VisualBasic.Right(Fichero_Seleccionado, 3).ToUpper = "RTF" Or Microsoft.VisualBasic.Right(Fichero_Seleccionado, 4).ToUpper = "DOCX" Then
            Dim Edita_Documento As New EditaDocumento
            Edita_Documento.StartPosition = FormStartPosition.CenterScreen
            With Edita_Documento
                .Nombre_Documento = Numero_Registro_Documento & Tipo_Registro_Documento & Fichero_Seleccionado
                .Ruta_de_la_Plantilla = RUTA_LOCAL_Documentos & "\"
                .Es_Plantilla = False
                ' The editor gets only the owner's number; the client, property and visit numbers
                ' go as 0.
                .Numero_de_Cliente_al_Abrir = 0
                .Numero_de_Inmueble_al_Abrir = 0
                .Numero_de_Propietario_al_Abrir = Numero_de_Propietario_al_Abrir
                .Numero_de_Visita_al_Abrir = 0
                .Titulo_Documento_Visita_a_Inmueble_Cliente = Fichero_Seleccionado
                .Numero_Registro_Documento = Numero_Registro_Documento
                .Tipo_Registro_Documento = Tipo_Registro_Documento
                .Impresion_Directa = False
            End With
            Edita_Documento.Show()
            Exit Sub
        End If
        Try
            ' Any other type opens with the program Windows associates with its extension.
            Process.Start(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Fichero_Seleccionado)
        Catch ex As Exception
            MsgBox("No se ha podido abrir el fichero", MsgBoxStyle.Information, "Sin Acceso al Fichero")
        End Try
    End Sub

    ''' <summary>
    ''' Fetches the zipped document from the cloud's FTP folder /order/Documentos/ and unzips it into
    ''' the local documents.
    ''' </summary>
    Private Sub Decarga_el_Documento(ByVal Fichero01 As String)
        Dim Local As String = RUTA_LOCAL_Documentos & "\" & Fichero01
        Dim Remoto As String = "/" & PEDIDO_NUMERO & "/Documentos/" & Fichero01
        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.Properties.Maximum = 100
        ProgressBarControl1.Position = 0
        Dim client As New Ftp()
        AddHandler client.TransferProgress, AddressOf client_TransferProgress_Documento
        client.Timeout = 60000
        Try
            client.Connect(DOMINIO_FTP)
            client.Login("usuario_ftp", "<FTP_PASSWORD>")
            client.TransferType = FtpTransferType.Binary
            client.TransferMode = FtpTransferMode.Zlib
            ' The remote size is taken before GetFile, so client_TransferProgress_Documento has
            ' its divisor.
            Tamaño_Fichero = client.GetFileLength(Remoto)
            ' A leftover zip with the same name is removed before downloading.
            If File.Exists(Local) Then File.Delete(Local)
            client.GetFile(Remoto, Local)
        Catch ex As FtpException
            ' Abort drops the connection at once, and nothing is unzipped after a failed download.
            client.Abort()
            MsgBox("No se ha podido bajar el Documento. Error al conectar con el Servidor, posible causa, el servidor esta apagado o sin conexión", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "NO CONECTADO")
            Exit Sub
        End Try
        client.Disconnect()

        Label_Informacion.Text = "Descomprimiendo el Documento " & Nombre_Fichero_Corto & " del Servidor Cloud .... "
        Label_Informacion.Refresh()
        Try
            Using archive As New ZipArchive(Local)
                AddHandler archive.ProgressChanged, AddressOf archive_ProgressChanged
                ' Every entry in the zip is extracted into the documents folder, overwriting
                ' existing files. The open handler then expects the prefixed document name to be
                ' among them.
                archive.ExtractAll(RUTA_LOCAL_Documentos, ArchiveActionOnExistingFile.OverwriteAll)
            End Using
        Catch ex As System.Exception
            MsgBox("El documento no se ha podido descomprimir, por estar dañado, Documento: " & Local, MsgBoxStyle.Information, "NO se puede Descomprimir")
        End Try
        ' The zip is removed whether or not it could be unzipped.
        If File.Exists(Local) Then File.Delete(Local)
        Label_Informacion.Text = " "
        ProgressBarControl1.Position = 0
    End Sub

    Public Sub client_TransferProgress_Documento(ByVal sender As Object, ByVal e As Rebex.Net.FtpTransferProgressEventArgs)
        ' The bar is guarded against a zero size and capped at 100: 300 of 200 bytes would give
        ' 150, shown as 100.
        If Tamaño_Fichero > 0 Then ProgressBarControl1.Position = CInt(Math.Min(e.BytesTransferred / Tamaño_Fichero * 100, 100))
        ProgressBarControl1.Refresh()
        Application.DoEvents()
    End Sub

    Public Sub archive_ProgressChanged(ByVal sender As Object, ByVal e As Rebex.IO.Compression.ZipProgressChangedEventArgs)
        ' Unzip progress shows on the same bar as the download.
        ProgressBarControl1.Position = e.ProgressPercentage
        Application.DoEvents()
    End Sub

    Private Sub Button_DescargarTodosDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_DescargarTodosDocumentos.Click
        If ListView1.Items.Count = 0 Then
            MsgBox("NO existen Documentos a Descargar", MsgBoxStyle.Information, "Sin Documentos")
            Exit Sub
        End If
        ' The download runs on the next Timer5 tick.
        DescargandoTodo = True
        NumLineaDocumento = 0
        Timer5.Enabled = True
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Timer5.Enabled = False
        ' Each item without a local copy turns red and is downloaded in turn. A failed one shows
        ' its message and the loop goes on.
        For i As Integer = 0 To ListView1.Items.Count - 1
            Dim Nombre_a_Poner As String = Trim(Limpia(ListView1.Items(i).SubItems(1).Text))
            If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner) = False Then
                ListView1.Items(i).ForeColor = Color.Red
                Nombre_Fichero_Corto = Nombre_a_Poner
                Nombre_Fichero = Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner & ".zip"
                Label_Informacion.Text = "Bajando el Documento " & Nombre_Fichero_Corto & " del Servidor Cloud .... "
                Label_Informacion.Refresh()
                Decarga_el_Documento(Nombre_Fichero)
            End If
        Next
        ' Rebuilding the list recolours it: downloaded documents turn green and the red marks are
        ' gone.
        Lista_Documentos()
    End Sub

    Private Sub Button_AñadirNuevosDocumentos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AñadirNuevosDocumentos.Click
        ' As with photos, the upload runs on Timer_OpenFile2 after the dialog has closed.
        If OpenFileDialog2.ShowDialog() = DialogResult.OK Then Timer_OpenFile2.Enabled = True
    End Sub

    ''' <summary>
    ''' Each chosen file goes up as a scanned one does: copied to the scan folder, zipped under the
    ''' owner's prefix and sent to the cloud by FTP.
    ''' </summary>
    Private Sub Timer_OpenFile2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_OpenFile2.Tick
        Timer_OpenFile2.Enabled = False
        For Each Elegido As String In OpenFileDialog2.FileNames
            Dim Fichero As String = Path.GetFileName(Elegido)
            ' The scan folder must exist for the copy, and a file with the same name there is
            ' overwritten.
            File.Copy(Elegido, "C:\LorleTorCloud\Documentos\Scan\Documento_Escaneado\" & Fichero, True)
            Sube_Documento_Scaneado_Proceso(Fichero)
        Next
    End Sub

    Private Sub Button_EliminarDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_EliminarDocumento.Click
        Dim Nombre_a_Poner As String = ""
        For i As Integer = 0 To ListView1.Items.Count - 1
            If ListView1.Items(i).Selected = True Then
                Nombre_a_Poner = Trim(Limpia(ListView1.Items(i).SubItems(1).Text))
                Exit For
            End If
        Next
        If Nombre_a_Poner = "" Then Exit Sub
        If MsgBox("¿Está seguro de querer eliminar este Documento?" & vbCr & "Documento : " & Nombre_a_Poner, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Eliminar Documento") = MsgBoxResult.No Then Exit Sub

        ' The local copy goes first, before the server is asked, so if the server refuses, the
        ' local copy is already gone.
        If File.Exists(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner) Then
            File.Delete(RUTA_LOCAL_Documentos & "\" & Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner)
        End If
        Nombre_Fichero_Corto = Nombre_a_Poner
        Nombre_Fichero = Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner & ".zip"

        Dim Servicio_Documentos As New Servicio_LorleTor_Documentos.Service_Documentos
        Servicio_Documentos.Url = URL_Servicios_Documentos
        Dim Resultado As String
        ' SinRegistro picks the service call, as Borra_Foto does on the property card.
        If SinRegistro = False Then
            Resultado = Servicio_Documentos.Borra_Documento_C2(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner)
        Else
            Resultado = Servicio_Documentos.Borra_Documento_C2_SinRegistro(PEDIDO_NUMERO, CLAVE_LARGA_PEDIDO, "D", Numero_Registro_Documento & Tipo_Registro_Documento & Nombre_a_Poner)
        End If
        If Resultado <> "OK" Then
            MsgBox("No se ha podido borrar el Documento, recomendamos regenerar el Registro de Documentos", MsgBoxStyle.Information, "No es posible Borrar")
        End If
        ' The list is rebuilt whether or not the server delete succeeded.
        Lista_Documentos()
    End Sub

    Private Sub Button_ModificarNombreDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ModificarNombreDocumento.Click
        Dim Nombre_a_Poner As String = ""
        For i As Integer = 0 To ListView1.Items.Count - 1
            If ListView1.Items(i).Selected = True Then
                Nombre_a_Poner = Trim(Limpia(ListView1.Items(i).SubItems(1).Text))
                Exit For
            End If
        Next
        If Nombre_a_Poner = "" Then Exit Sub
        NombreInicialDocumento = Nombre_a_Poner
        ' The box shows the name without its extension, which the rename keeps.
        TextBox_Rename_Docu.Text = Mid$(Nombre_a_Poner, 1, Len(Nombre_a_Poner) - 4)
        TextBox_Rename_Docu.Visible = True
    End Sub

    Private Sub TextBox_Rename_Docu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Rename_Docu.KeyPress
        If e.KeyChar = vbCr Then
            ' Enter commits the new name; other keys just edit the box. The old name stays in
            ' NombreInicialDocumento and the new one is left in Nombre_Fichero_Renombrado before
            ' Renombra_un_Documento runs.
            Nombre_Fichero_Renombrado = TextBox_Rename_Docu.Text & Microsoft.VisualBasic.Right(NombreInicialDocumento, 4)
            Renombra_un_Documento()
        End If
    End Sub
#End Region

End Class
